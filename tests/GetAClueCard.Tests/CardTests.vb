''' <summary>The jobs of the card, each through its own buttons, menus and the stand-in's files.</summary>
Public Class CardTests
    Inherits CardFixture

    ''' <summary>
    ''' The chat that every board test starts from: one game line naming HostA as host, a line from
    ''' another sender, and four board lines, two sent by ESP and two said aloud. Each board line
    ''' holds seven names with a comma after every one, so the groups fill labels 1 to 7, 8 to 14,
    ''' 15 to 21 and 22 to 28. That is why Singing lands on 14 and Poison on 28.
    ''' </summary>
    Private Shared ReadOnly Board() As String = {
        "<system>: Welcome to the bar",
        "HostA:  ¤ Get A Clue! ¤ New game, register now",
        "Bob: hi all",
        "ESP from HostA: ñNewboard1::Scarlet,Plum,Mustard,Peacock,Green,White,Orchid,",
        "ESP from HostA: ñNewboard2::Boddy,Tudor,Rusty,Yvette,Wadsworth,Cook,Singing,",
        "HostA: ñNewboard3::Hall,Lounge,Library,Study,Kitchen,Ballroom,Cellar,",
        "HostA: ñNewboard4::Rope,Knife,Pipe,Wrench,Candle,Revolver,Poison,"}

    ''' <summary>
    ''' Registering comes first because the board lines are taken only from the host that
    ''' registering finds. Both clicks read the same chat file, so one Chat call serves them both.
    ''' </summary>
    Private Sub RegisterAndGetBoard()
        Chat(Board)
        Card.Button_Register.PerformClick()
        Card.Button_GetGameBoard.PerformClick()
    End Sub

    ''' <summary>Scarlet, Tudor, Library and Wrench.</summary>
    Private Sub PickOneInEachGroup()
        ' By the layout of Board, label 9 is 8 + 1, the second victim; 17 is 15 + 2, the third
        ' room; and 25 is 22 + 3, the fourth weapon.
        Card.RB_GameBoard1.PerformClick()
        Card.RB_GameBoard9.PerformClick()
        Card.RB_GameBoard17.PerformClick()
        Card.RB_GameBoard25.PerformClick()
    End Sub

    ''' <summary>
    ''' Called only when the chat holds no game line, so Register asks whether to set the host by
    ''' hand, and the Yes opens the manual host panel.
    ''' </summary>
    Private Sub OpenManualHost()
        Answering(Sub() Card.Button_Register.PerformClick(), "Yes")
    End Sub

    ''' <summary>
    ''' Child index 0 is the front of the form's z-order. "Start SlotsPlayer" must be the first line
    ''' the card writes when it opens, before any window is chosen.
    ''' </summary>
    <Test> Public Sub StartOpensTheCardWithTheWindowSelectInFront()
        StringAssert.EndsWith(" v1.00", Card.Text)
        Assert.AreEqual("Start SlotsPlayer", Said()(0))
        Assert.IsTrue(Card.GB_WindowSelect.Visible)
        Assert.AreEqual(0, Card.Controls.GetChildIndex(Card.GB_WindowSelect))
        Assert.AreEqual("1st Avie Logged in - Alice123", Card.TextBox11.Text)
    End Sub

    ''' <summary>
    ''' The fixture's vzwindows.txt names two avatars, so slots 1 and 2 fill while slot 3 stays
    ''' empty and disabled. The sixth radio button, checked by default, makes "Window 0" the second
    ''' line written.
    ''' </summary>
    <Test> Public Sub WindowListShowsTheAvatarsAndDisablesEmptySlots()
        Assert.AreEqual("2nd Avie Logged in - BobBrown", Card.TextBox12.Text)
        Assert.AreEqual("", Card.TextBox13.Text)
        Assert.IsTrue(Card.RadioButton2.Enabled)
        Assert.IsFalse(Card.RadioButton3.Enabled)
        Assert.IsTrue(Card.RadioButton6.Checked)
        Assert.AreEqual("Window 0", Said()(1))

        ' Rewriting the file and pressing refresh makes the card read it again; five entries now
        ' fill slot 5 and enable its button.
        File.WriteAllText("vzwindows.txt", "Ann     ,Ben     ,Cat     ,Dan     ,Eve")
        Card.Button_dapiRefresh.PerformClick()
        Assert.AreEqual("5th Avie Logged in - Eve", Card.TextBox15.Text)
        Assert.IsTrue(Card.RadioButton5.Enabled)
    End Sub

    ''' <summary>
    ''' RadioButton2 maps to window 2 and RadioButton6 to window 0, each written as soon as it is
    ''' clicked.
    ''' </summary>
    <Test> Public Sub RadioButtonsPickTheClientWindow()
        Card.RadioButton2.PerformClick()
        Assert.AreEqual("Window 2", LastSaid())
        Card.RadioButton6.PerformClick()
        Assert.AreEqual("Window 0", LastSaid())
    End Sub

    ''' <summary>
    ''' Reopening the panel from the menu must bring it to the front again, not just make it
    ''' visible.
    ''' </summary>
    <Test> Public Sub WindowSelectHidesAndShowsAgain()
        Card.Button_ExitWindowSelect.PerformClick()
        Assert.IsFalse(Card.GB_WindowSelect.Visible)
        Card.MI_ViewWindowSelect.PerformClick()
        Assert.IsTrue(Card.GB_WindowSelect.Visible)
        Assert.AreEqual(0, Card.Controls.GetChildIndex(Card.GB_WindowSelect))
    End Sub

    ''' <summary>
    ''' One press sends the register request to the host by ESP, fills the host box, enables
    ''' fetching the board, disables Recover and writes a backup that already holds the host line.
    ''' </summary>
    <Test> Public Sub RegisterFindsTheHostAndRegisters()
        Chat(Board)
        Card.Button_Register.PerformClick()
        Assert.AreEqual("ESP HostA ñregister", LastSaid())
        Assert.AreEqual("HostA", Card.TB_HostName.Text)
        Assert.IsTrue(Card.Button_GetGameBoard.Enabled)
        Assert.IsFalse(Card.MI_Recover.Enabled)
        StringAssert.Contains(vbLf & "HostName = HostA" & vbLf, Backup())
    End Sub

    ''' <summary>
    ''' The first chat is a single line with no trailing newline, and it must still be read. In the
    ''' second chat, game lines come from two senders; the later one wins, and the space in "Host B"
    ''' is kept. The reset, answered Yes, clears the first host before the second press.
    ''' </summary>
    <Test> Public Sub RegisterTakesTheSenderOfTheLastGameLineEvenTheFirst()
        File.WriteAllText("vzchat.txt", "HostA:  ¤ Get A Clue! ¤ New game")
        Card.Button_Register.PerformClick()
        Assert.AreEqual("HostA", Card.TB_HostName.Text)

        Answering(Sub() Card.MI_ReSet.PerformClick(), "Yes")
        Chat("HostA:  ¤ Get A Clue! ¤ Game over", "Bob: gg", "Host B:  ¤ Get A Clue! ¤ New game")
        Card.Button_Register.PerformClick()
        Assert.AreEqual("Host B", Card.TB_HostName.Text)
    End Sub

    ''' <summary>
    ''' Three failures in turn. With no chat file yet, the card reports that the client is not
    ''' running, and a chat of just "hi" is treated as a time-out. A chat with no game line asks to
    ''' set the host by hand; after Yes the manual panel shows, Register stays enabled, the host box
    ''' stays empty and no backup is written.
    ''' </summary>
    <Test> Public Sub RegisterReportsNoClientAShortChatAndNoHost()
        Assert.AreEqual("VZones is not running", MessageOf(Sub() Card.Button_Register.PerformClick()))
        Chat("hi")
        Assert.AreEqual("DapiTimeOut... Please try again", MessageOf(Sub() Card.Button_Register.PerformClick()))

        Chat("Bob: hi all", "ESP from Carol: psst")
        Dim messages As List(Of String) = Answering(Sub() Card.Button_Register.PerformClick(), "Yes")
        Assert.AreEqual("Error No Host Found" & vbCrLf & "Would you like to set the host manually?", messages.Single())
        Assert.IsTrue(Card.GB_ManualHost.Visible)
        Assert.IsTrue(Card.Button_Register.Enabled)
        Assert.AreEqual("", Card.TB_HostName.Text)
        Assert.IsFalse(File.Exists("GetAClueCard.hbu"))
    End Sub

    ''' <summary>
    ''' The chat is rewritten after the panel opens, so refresh must read it again. Lines sent or
    ''' received by ESP, system lines and Town Crier lines give no sender. Bob appears twice but is
    ''' listed once, in order of first appearance.
    ''' </summary>
    <Test> Public Sub ManualHostListsTheSendersAndSelectsOne()
        Chat("Bob: hi all")
        OpenManualHost()
        Chat("ESP to Dave: psst", "<system>: Welcome", "Bob: hi", "ESP from Carol: psst", "Town Crier Thomas: news", "Bob: again", "Carol: hey")
        Card.Button_RefreshManualHost.PerformClick()
        CollectionAssert.AreEqual({"Bob", "Carol"}, Card.CB_ManualHost.Items)

        ' Index 1 is Carol. Selecting her registers with her just as with a found host, and the
        ' panel closes.
        Card.CB_ManualHost.SelectedIndex = 1
        Card.Button_SelectManualHost.PerformClick()
        Assert.AreEqual("ESP Carol ñregister", LastSaid())
        Assert.AreEqual("Carol", Card.TB_HostName.Text)
        Assert.IsTrue(Card.Button_GetGameBoard.Enabled)
        Assert.IsFalse(Card.GB_ManualHost.Visible)
    End Sub

    ''' <summary>
    ''' Both the placeholder text and an empty box count as no choice. A failed refresh keeps the
    ''' list from the opening chat, and nothing after the window line reaches vzsaid.txt.
    ''' </summary>
    <Test> Public Sub ManualHostNeedsAChoiceAndChatText()
        Chat("Bob: hi all")
        OpenManualHost()
        Card.CB_ManualHost.Text = "Host Select"
        Assert.AreEqual("Please Select Host From DropDown List", MessageOf(Sub() Card.Button_SelectManualHost.PerformClick()))
        Card.CB_ManualHost.Text = ""
        Assert.AreEqual("Please Select Host From DropDown List", MessageOf(Sub() Card.Button_SelectManualHost.PerformClick()))
        Chat("hi")
        Assert.AreEqual("Dapi Time Out, Error no text grabbed", MessageOf(Sub() Card.Button_RefreshManualHost.PerformClick()))
        CollectionAssert.AreEqual({"Bob"}, Card.CB_ManualHost.Items)
        Assert.AreEqual("Window 0", LastSaid())
    End Sub

    ''' <summary>
    ''' Each label's tooltip carries its name too, and the backup records every label's text.
    ''' </summary>
    <Test> Public Sub GetGameBoardFillsTheFourGroups()
        RegisterAndGetBoard()
        Assert.AreEqual("Scarlet", Form1.GameBoardLabels(1).Text)
        Assert.AreEqual("Singing", Form1.GameBoardLabels(14).Text)
        Assert.AreEqual("Hall", Form1.GameBoardLabels(15).Text)
        Assert.AreEqual("Poison", Form1.GameBoardLabels(28).Text)
        Assert.AreEqual("Poison", Card.ToolTip1.GetToolTip(Form1.GameBoardLabels(28)))
        Assert.IsTrue(Card.Button_SendPrivateGuess.Enabled)
        Assert.IsTrue(Card.Button_SendPublicGuess.Enabled)
        Assert.IsFalse(Card.Button_GetGameBoard.Enabled)
        StringAssert.Contains(vbLf & "Label28 Text = Poison" & vbLf, Backup())
    End Sub

    ''' <summary>
    ''' Several traps in one chat. Newboard1 appears twice, and only the later line counts.
    ''' Newboard3 ends without a comma, so Lounge is dropped and label 16 stays empty. The last
    ''' Newboard4 line is Bob's, so it is ignored. Short groups don't shift the next one: Rope still
    ''' lands on label 22.
    ''' </summary>
    <Test> Public Sub GetGameBoardTakesTheHostsLastLinesAndNamesEndingInCommas()
        Chat("Bob: hi",
             "HostA:  ¤ Get A Clue! ¤ New game",
             "HostA: ñNewboard1::Old,Older,",
             "ESP from HostA: ñNewboard1::Scarlet,Plum,",
             "HostA: ñNewboard2::Boddy,",
             "HostA: ñNewboard3::Hall,Lounge",
             "ESP from HostA: ñNewboard4::Rope,",
             "Bob: ñNewboard4::Fake,")
        Card.Button_Register.PerformClick()
        Card.Button_GetGameBoard.PerformClick()
        Assert.AreEqual("Scarlet", Form1.GameBoardLabels(1).Text)
        Assert.AreEqual("Plum", Form1.GameBoardLabels(2).Text)
        Assert.AreEqual("Hall", Form1.GameBoardLabels(15).Text)
        Assert.AreEqual("", Form1.GameBoardLabels(16).Text)
        Assert.AreEqual("Rope", Form1.GameBoardLabels(22).Text)
    End Sub

    ''' <summary>
    ''' Board.Take(6) drops the fourth board line. Neither failure fills a label. Afterwards the
    ''' card is still enabled, fetching is still possible and guessing is still off.
    ''' </summary>
    <Test> Public Sub GetGameBoardReportsAShortChatAndAMissingBoard()
        Chat(Board)
        Card.Button_Register.PerformClick()
        Chat("hi")
        Assert.AreEqual("Dapi Time Out, Error no text grabbed", MessageOf(Sub() Card.Button_GetGameBoard.PerformClick()))
        Chat(Board.Take(6).ToArray())
        Assert.AreEqual("Error, Unable to find the full Game Board", MessageOf(Sub() Card.Button_GetGameBoard.PerformClick()))
        Assert.AreEqual("", Form1.GameBoardLabels(1).Text)
        Assert.IsTrue(Card.Enabled)
        Assert.IsTrue(Card.Button_GetGameBoard.Enabled)
        Assert.IsFalse(Card.Button_SendPrivateGuess.Enabled)
    End Sub

    ''' <summary>
    ''' One click gives blue on light yellow, and eight clicks in all bring the label back to
    ''' WhiteSmoke. Opening the right-click menu turns only the next click into a font change that
    ''' leaves the colour alone. The click after that steps the colour again, from WhiteSmoke to
    ''' Blue.
    ''' </summary>
    <Test> Public Sub ClicksCycleColoursAndAfterARightClickFonts()
        ClickName(3)
        Assert.AreEqual(Color.Blue, Form1.GameBoardLabels(3).BackColor)
        Assert.AreEqual(Color.LightYellow, Form1.GameBoardLabels(3).ForeColor)
        For Each times As Integer In Enumerable.Range(1, 7)
            ClickName(3)
        Next
        Assert.AreEqual(Color.WhiteSmoke, Form1.GameBoardLabels(3).BackColor)

        OpenRightClickMenu()
        ClickName(3)
        Assert.IsTrue(Form1.GameBoardLabels(3).Font.Italic)
        Assert.AreEqual(Color.WhiteSmoke, Form1.GameBoardLabels(3).BackColor)
        ClickName(3)
        Assert.AreEqual(Color.Blue, Form1.GameBoardLabels(3).BackColor)
    End Sub

    ''' <summary>
    ''' Label 5 gets a colour and a font and its radio button is picked before it is crossed out.
    ''' The indeterminate state strikes the name, disables the label and its button, drops the pick
    ''' and shows WhiteSmoke. Moving on to Checked must bring back the same blue and italic, so
    ''' neither is lost while the name is crossed out.
    ''' </summary>
    <Test> Public Sub ThirdCheckStateCrossesTheNameOutAndLeavingItRestores()
        ClickName(5)
        OpenRightClickMenu()
        ClickName(5)
        Card.RB_GameBoard5.PerformClick()

        Card.CB_GameBoard5.CheckState = CheckState.Indeterminate
        Assert.IsTrue(Form1.GameBoardLabels(5).Font.Strikeout)
        Assert.IsFalse(Form1.GameBoardLabels(5).Enabled)
        Assert.IsFalse(Card.RB_GameBoard5.Enabled)
        Assert.IsFalse(Card.RB_GameBoard5.Checked)
        Assert.AreEqual(Color.WhiteSmoke, Form1.GameBoardLabels(5).BackColor)

        Card.CB_GameBoard5.CheckState = CheckState.Checked
        Assert.IsTrue(Form1.GameBoardLabels(5).Enabled)
        Assert.IsTrue(Card.RB_GameBoard5.Enabled)
        Assert.IsTrue(Form1.GameBoardLabels(5).Font.Italic)
        Assert.AreEqual(Color.Blue, Form1.GameBoardLabels(5).BackColor)
    End Sub

    ''' <summary>
    ''' With picks 1, 9, 17 and 25, the private guess sends the four names, each followed by a
    ''' comma, once the confirmation is answered Yes.
    ''' </summary>
    <Test> Public Sub PrivateGuessGoesToTheHostByESP()
        RegisterAndGetBoard()
        PickOneInEachGroup()
        Answering(Sub() Card.Button_SendPrivateGuess.PerformClick(), "Yes")
        Assert.AreEqual("ESP HostA Scarlet,Tudor,Library,Wrench,", LastSaid())
    End Sub

    ''' <summary>
    ''' The public guess puts the same four picks into one spoken sentence.
    ''' </summary>
    <Test> Public Sub PublicGuessIsSpoken()
        RegisterAndGetBoard()
        PickOneInEachGroup()
        Answering(Sub() Card.Button_SendPublicGuess.PerformClick(), "Yes")
        Assert.AreEqual("Speak Scarlet killed Tudor in Library with the Wrench", LastSaid())
    End Sub

    ''' <summary>
    ''' Crossing out label 17 unpicks the room, so each confirmed guess shows a second message, and
    ''' index 1 of the answered messages is that error. Once the room is picked again, answering No
    ''' must send nothing, so the last line written is still the register request.
    ''' </summary>
    <Test> Public Sub GuessesNeedOneInEachGroupAndAYes()
        Const OneInEach As String = "Error, You need to select 1 in each of Suspects,Victims,Rooms & Weapons"
        RegisterAndGetBoard()
        PickOneInEachGroup()
        Card.CB_GameBoard17.CheckState = CheckState.Indeterminate
        Assert.AreEqual(OneInEach, Answering(Sub() Card.Button_SendPrivateGuess.PerformClick(), "Yes", "OK")(1))
        Assert.AreEqual(OneInEach, Answering(Sub() Card.Button_SendPublicGuess.PerformClick(), "Yes", "OK")(1))

        Card.RB_GameBoard17.PerformClick()
        Answering(Sub() Card.Button_SendPrivateGuess.PerformClick(), "No")
        Answering(Sub() Card.Button_SendPublicGuess.PerformClick(), "No")
        Assert.AreEqual("ESP HostA ñregister", LastSaid())
    End Sub

    ''' <summary>
    ''' Both spoken lines end with the same trailing mark and the thanks with another. Thanks and
    ''' roll go to the registered host by ESP.
    ''' </summary>
    <Test> Public Sub ChatButtonsSpeakAndThankTheHost()
        Chat(Board)
        Card.Button_Register.PerformClick()
        Card.Button_GoodLuck.PerformClick()
        Assert.AreEqual("Speak Good Luck Everyone ´", LastSaid())
        Card.Button_WTG.PerformClick()
        Assert.AreEqual("Speak WTG ´", LastSaid())
        Card.Button_TYforHosting.PerformClick()
        Assert.AreEqual("ESP HostA Thank you for hosting ·", LastSaid())
        Card.Button_RollPls.PerformClick()
        Assert.AreEqual("ESP HostA Hoster Roll Pls", LastSaid())
    End Sub

    ''' <summary>
    ''' Setup clears VZDAPI_BUTTONS for every test. With it listing 10, thanks and roll are spoken
    ''' aloud instead of sent by ESP, and the host's name moves into the spoken thanks.
    ''' </summary>
    <Test> Public Sub ThanksAndRollAreSpokenWhileButtonTenIsActive()
        Chat(Board)
        Card.Button_Register.PerformClick()
        Environment.SetEnvironmentVariable("VZDAPI_BUTTONS", "3,10")
        Card.Button_TYforHosting.PerformClick()
        Assert.AreEqual("Speak Thank you for hosting HostA·", LastSaid())
        Card.Button_RollPls.PerformClick()
        Assert.AreEqual("Speak Hoster Roll Pls", LastSaid())
    End Sub

    ''' <summary>
    ''' With no host, both buttons show the error, stay enabled and write nothing past the window
    ''' line.
    ''' </summary>
    <Test> Public Sub ThanksAndRollNeedAHost()
        Assert.AreEqual("Error, No Host Name", MessageOf(Sub() Card.Button_TYforHosting.PerformClick()))
        Assert.AreEqual("Error, No Host Name", MessageOf(Sub() Card.Button_RollPls.PerformClick()))
        Assert.IsTrue(Card.Button_TYforHosting.Enabled)
        Assert.IsTrue(Card.Button_RollPls.Enabled)
        Assert.AreEqual("Window 0", LastSaid())
    End Sub

    ''' <summary>
    ''' Focus is moved into and then out of the notes box before the backup is read. One click shows
    ''' as Colour = 1, and an untouched font as 0. The notes come last, after the marker line, with
    ''' their CRLF stored as a bare line feed.
    ''' </summary>
    <Test> Public Sub BackupHoldsEveryEntryTheHostAndTheNotes()
        RegisterAndGetBoard()
        ClickName(1)
        Card.CB_GameBoard2.CheckState = CheckState.Indeterminate
        Card.RB_GameBoard3.PerformClick()
        Card.TB_Notes.Text = "Plum lied" & vbCrLf & "ask Tudor"
        Card.TB_Notes.Focus()
        Card.Button_WTG.Focus()
        Dim lines As String = Backup()
        StringAssert.StartsWith("Get A Clue Backup File" & vbLf & "Label1 Text = Scarlet" & vbLf & "Label1 Colour = 1" & vbLf & "Label1 Font = 0" & vbLf, lines)
        StringAssert.Contains(vbLf & "CheckBox2 State = Indeterminate" & vbLf, lines)
        StringAssert.Contains(vbLf & "RadioButton3 State = True" & vbLf, lines)
        StringAssert.EndsWith(vbLf & "HostName = HostA" & vbLf & "*%* MiscFreeText *%*" & vbLf & "Plum lied" & vbLf & "ask Tudor", lines)
    End Sub

    ''' <summary>
    ''' Reopen stands for a new run and clears the shared colour and font arrays, so everything
    ''' checked after Recover must come from the backup. Label 4 was italicised after the
    ''' right-click menu, and label 2 was crossed out. Because the board comes back, the guesses are
    ''' enabled; Register is hidden and Recover is off.
    ''' </summary>
    <Test> Public Sub RecoverRestoresTheCard()
        RegisterAndGetBoard()
        Card.TB_Notes.Text = "Plum lied" & vbCrLf & "ask Tudor"
        ClickName(1)
        OpenRightClickMenu()
        ClickName(4)
        Card.CB_GameBoard2.CheckState = CheckState.Indeterminate
        Card.RB_GameBoard3.PerformClick()
        Reopen()

        Card.MI_Recover.PerformClick()
        Assert.AreEqual("Scarlet", Form1.GameBoardLabels(1).Text)
        Assert.AreEqual(Color.Blue, Form1.GameBoardLabels(1).BackColor)
        Assert.IsTrue(Form1.GameBoardLabels(4).Font.Italic)
        Assert.AreEqual(CheckState.Indeterminate, Card.CB_GameBoard2.CheckState)
        Assert.IsTrue(Form1.GameBoardLabels(2).Font.Strikeout)
        Assert.IsTrue(Card.RB_GameBoard3.Checked)
        Assert.AreEqual("HostA", Card.TB_HostName.Text)
        Assert.AreEqual("Plum lied" & vbCrLf & "ask Tudor", Card.TB_Notes.Text)
        Assert.IsTrue(Card.Button_SendPrivateGuess.Enabled)
        Assert.IsTrue(Card.Button_SendPublicGuess.Enabled)
        Assert.IsFalse(Card.Button_Register.Visible)
        Assert.IsFalse(Card.MI_Recover.Enabled)
    End Sub

    ''' <summary>
    ''' A file with the right header but only one entry is refused and leaves the board empty. A
    ''' backup written at registration, before any board, restores the host and leaves the board to
    ''' be fetched, so guessing stays off.
    ''' </summary>
    <Test> Public Sub RecoverNeedsAValidFileAndABoardForTheGuesses()
        Assert.AreEqual("Error, No recover file found", MessageOf(Sub() Card.MI_Recover.PerformClick()))
        File.WriteAllText("GetAClueCard.hbu", "Get A Clue Backup File" & vbLf & "Label1 Text = Scarlet" & vbLf)
        Assert.AreEqual("Error, Invalid Recover Files", MessageOf(Sub() Card.MI_Recover.PerformClick()))
        Assert.AreEqual("", Form1.GameBoardLabels(1).Text)
        Assert.IsTrue(Card.Enabled)

        Chat(Board)
        Card.Button_Register.PerformClick()
        Reopen()
        Card.MI_Recover.PerformClick()
        Assert.AreEqual("HostA", Card.TB_HostName.Text)
        Assert.IsTrue(Card.Button_GetGameBoard.Enabled)
        Assert.IsFalse(Card.Button_SendPrivateGuess.Enabled)
    End Sub

    ''' <summary>
    ''' Answered No, the reset changes nothing. Answered Yes, it clears names, colours, check boxes,
    ''' picks and host, and returns Register, Recover and the guess buttons to their state before
    ''' registration.
    ''' </summary>
    <Test> Public Sub ResetClearsTheCardAfterAYes()
        RegisterAndGetBoard()
        ClickName(1)
        Card.CB_GameBoard2.CheckState = CheckState.Checked
        Card.RB_GameBoard3.PerformClick()
        Answering(Sub() Card.MI_ReSet.PerformClick(), "No")
        Assert.AreEqual("Scarlet", Form1.GameBoardLabels(1).Text)
        Assert.AreEqual("HostA", Card.TB_HostName.Text)

        Answering(Sub() Card.MI_ReSet.PerformClick(), "Yes")
        Assert.AreEqual("", Form1.GameBoardLabels(1).Text)
        Assert.AreEqual(Color.WhiteSmoke, Form1.GameBoardLabels(1).BackColor)
        Assert.AreEqual(CheckState.Unchecked, Card.CB_GameBoard2.CheckState)
        Assert.IsFalse(Card.RB_GameBoard3.Checked)
        Assert.AreEqual("", Card.TB_HostName.Text)
        Assert.IsTrue(Card.Button_Register.Visible)
        Assert.IsTrue(Card.Button_Register.Enabled)
        Assert.IsTrue(Card.MI_Recover.Enabled)
        Assert.IsFalse(Card.Button_SendPrivateGuess.Enabled)
    End Sub

    ''' <summary>
    ''' Each click flips both the form's TopMost and the menu item's check mark.
    ''' </summary>
    <Test> Public Sub AlwaysOnTopToggles()
        Card.MI_AlwaysOnTop.PerformClick()
        Assert.IsTrue(Card.TopMost)
        Assert.IsTrue(Card.MI_AlwaysOnTop.Checked)
        Card.MI_AlwaysOnTop.PerformClick()
        Assert.IsFalse(Card.TopMost)
        Assert.IsFalse(Card.MI_AlwaysOnTop.Checked)
    End Sub

    ''' <summary>
    ''' Exiting disposes the form and writes Stop as the last line.
    ''' </summary>
    <Test> Public Sub ExitClosesTheCardAndStopsTheDapi()
        Card.MI_Exit.PerformClick()
        Assert.IsTrue(Card.IsDisposed)
        Assert.AreEqual("Stop", LastSaid())
    End Sub
End Class
