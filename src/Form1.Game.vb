' Runs the main window of a helper for a chat-hosted clue game. At load it gathers 28 numbered
' designer labels, check boxes and radio buttons into indexed arrays, places them in four groups
' of seven, and opens the Dapi link, which Form1_Closing shuts again. Chat text read through
' DapiGetText is scanned for the game host, and the name placed in TB_HostName then drives both
' the register message and the search for board lines. Board lines carry comma-separated entries
' that fill the 28 labels group by group, after which the guess buttons are enabled. The expected
' order is register (automatically or by picking a host by hand), then get the board; the reset
' menu returns the form to its state before registration.
Imports GetAClueCard.modMain
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters here: SetControlArray fills the arrays that the loops below index, so it must
    ''' run first. Each slot's label and check box are moved into one group box by range, while its
    ''' radio button only gets a click handler. Click and double-click on a label both go to the
    ''' same handler.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = Text & " v1.00"
        ' Opens the Dapi link under the given name; Form1_Closing calls DapiStop to end it when
        ' the form closes.
        DapiStart("SlotsPlayer")
        SetControlArray()
        Dim Cnt As Integer
        ' Slots 1-7 go into the suspects box, and the next three loops do the same for 8-14
        ' (victims), 15-21 (rooms) and 22-28 (weapons). This matches the Cnt * 7 + Cnt2 label
        ' index used when the board is parsed.
        For Cnt = 1 To 7
            GB_Suspects.Controls.Add(GameBoardLabels(Cnt))
            AddHandler GameBoardLabels(Cnt).Click, AddressOf GameBoardLabels_Click
            AddHandler GameBoardLabels(Cnt).DoubleClick, AddressOf GameBoardLabels_Click
            GB_Suspects.Controls.Add(GameBoardCB(Cnt))
            AddHandler GameBoardCB(Cnt).CheckStateChanged, AddressOf GameBoardCB_Click
            AddHandler GameBoardRB(Cnt).Click, AddressOf GameBoardRB_Click
        Next

        For Cnt = 8 To 14
            GB_Victims.Controls.Add(GameBoardLabels(Cnt))
            AddHandler GameBoardLabels(Cnt).Click, AddressOf GameBoardLabels_Click
            AddHandler GameBoardLabels(Cnt).DoubleClick, AddressOf GameBoardLabels_Click
            GB_Victims.Controls.Add(GameBoardCB(Cnt))
            AddHandler GameBoardCB(Cnt).CheckStateChanged, AddressOf GameBoardCB_Click
            AddHandler GameBoardRB(Cnt).Click, AddressOf GameBoardRB_Click
        Next

        For Cnt = 15 To 21
            GB_Rooms.Controls.Add(GameBoardLabels(Cnt))
            AddHandler GameBoardLabels(Cnt).Click, AddressOf GameBoardLabels_Click
            AddHandler GameBoardLabels(Cnt).DoubleClick, AddressOf GameBoardLabels_Click
            GB_Rooms.Controls.Add(GameBoardCB(Cnt))
            AddHandler GameBoardCB(Cnt).CheckStateChanged, AddressOf GameBoardCB_Click
            AddHandler GameBoardRB(Cnt).Click, AddressOf GameBoardRB_Click
        Next

        For Cnt = 22 To 28
            GB_Weapons.Controls.Add(GameBoardLabels(Cnt))
            AddHandler GameBoardLabels(Cnt).Click, AddressOf GameBoardLabels_Click
            AddHandler GameBoardLabels(Cnt).DoubleClick, AddressOf GameBoardLabels_Click
            GB_Weapons.Controls.Add(GameBoardCB(Cnt))
            AddHandler GameBoardCB(Cnt).CheckStateChanged, AddressOf GameBoardCB_Click
            AddHandler GameBoardRB(Cnt).Click, AddressOf GameBoardRB_Click
        Next
        GB_WindowSelect.BringToFront()
        ' Fills the logged-in window list once at startup, exactly as a press of the refresh
        ' button would.
        Button_dapiRefresh.PerformClick()
        ' Keeps the working directory as it stood at startup in recoverpath.
        recoverpath = CurDir()
        RunningSave = False
    End Sub

    Private Sub Form1_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        DapiStop()
    End Sub


    ''' <summary>
    ''' Maps the numbered designer controls into 1-based arrays so the rest of the form can loop
    ''' over slots 1 to 28; index 0 of these three arrays is not assigned here. It also fills the
    ''' colour and font tables.
    ''' </summary>
    Public Sub SetControlArray()

        GameBoardLabels(1) = GameBoard1
        GameBoardLabels(2) = GameBoard2
        GameBoardLabels(3) = GameBoard3
        GameBoardLabels(4) = GameBoard4
        GameBoardLabels(5) = GameBoard5
        GameBoardLabels(6) = GameBoard6
        GameBoardLabels(7) = GameBoard7
        GameBoardLabels(8) = GameBoard8
        GameBoardLabels(9) = GameBoard9
        GameBoardLabels(10) = GameBoard10
        GameBoardLabels(11) = GameBoard11
        GameBoardLabels(12) = GameBoard12
        GameBoardLabels(13) = GameBoard13
        GameBoardLabels(14) = GameBoard14
        GameBoardLabels(15) = GameBoard15
        GameBoardLabels(16) = GameBoard16
        GameBoardLabels(17) = GameBoard17
        GameBoardLabels(18) = GameBoard18
        GameBoardLabels(19) = GameBoard19
        GameBoardLabels(20) = GameBoard20
        GameBoardLabels(21) = GameBoard21
        GameBoardLabels(22) = GameBoard22
        GameBoardLabels(23) = GameBoard23
        GameBoardLabels(24) = GameBoard24
        GameBoardLabels(25) = GameBoard25
        GameBoardLabels(26) = GameBoard26
        GameBoardLabels(27) = GameBoard27
        GameBoardLabels(28) = GameBoard28

        GameBoardCB(1) = CB_GameBoard1
        GameBoardCB(2) = CB_GameBoard2
        GameBoardCB(3) = CB_GameBoard3
        GameBoardCB(4) = CB_GameBoard4
        GameBoardCB(5) = CB_GameBoard5
        GameBoardCB(6) = CB_GameBoard6
        GameBoardCB(7) = CB_GameBoard7
        GameBoardCB(8) = CB_GameBoard8
        GameBoardCB(9) = CB_GameBoard9
        GameBoardCB(10) = CB_GameBoard10
        GameBoardCB(11) = CB_GameBoard11
        GameBoardCB(12) = CB_GameBoard12
        GameBoardCB(13) = CB_GameBoard13
        GameBoardCB(14) = CB_GameBoard14
        GameBoardCB(15) = CB_GameBoard15
        GameBoardCB(16) = CB_GameBoard16
        GameBoardCB(17) = CB_GameBoard17
        GameBoardCB(18) = CB_GameBoard18
        GameBoardCB(19) = CB_GameBoard19
        GameBoardCB(20) = CB_GameBoard20
        GameBoardCB(21) = CB_GameBoard21
        GameBoardCB(22) = CB_GameBoard22
        GameBoardCB(23) = CB_GameBoard23
        GameBoardCB(24) = CB_GameBoard24
        GameBoardCB(25) = CB_GameBoard25
        GameBoardCB(26) = CB_GameBoard26
        GameBoardCB(27) = CB_GameBoard27
        GameBoardCB(28) = CB_GameBoard28

        GameBoardRB(1) = RB_GameBoard1
        GameBoardRB(2) = RB_GameBoard2
        GameBoardRB(3) = RB_GameBoard3
        GameBoardRB(4) = RB_GameBoard4
        GameBoardRB(5) = RB_GameBoard5
        GameBoardRB(6) = RB_GameBoard6
        GameBoardRB(7) = RB_GameBoard7
        GameBoardRB(8) = RB_GameBoard8
        GameBoardRB(9) = RB_GameBoard9
        GameBoardRB(10) = RB_GameBoard10
        GameBoardRB(11) = RB_GameBoard11
        GameBoardRB(12) = RB_GameBoard12
        GameBoardRB(13) = RB_GameBoard13
        GameBoardRB(14) = RB_GameBoard14
        GameBoardRB(15) = RB_GameBoard15
        GameBoardRB(16) = RB_GameBoard16
        GameBoardRB(17) = RB_GameBoard17
        GameBoardRB(18) = RB_GameBoard18
        GameBoardRB(19) = RB_GameBoard19
        GameBoardRB(20) = RB_GameBoard20
        GameBoardRB(21) = RB_GameBoard21
        GameBoardRB(22) = RB_GameBoard22
        GameBoardRB(23) = RB_GameBoard23
        GameBoardRB(24) = RB_GameBoard24
        GameBoardRB(25) = RB_GameBoard25
        GameBoardRB(26) = RB_GameBoard26
        GameBoardRB(27) = RB_GameBoard27
        GameBoardRB(28) = RB_GameBoard28

        ' Colours holds eight background colours for indexes 0-7, and index 0 matches the
        ' WhiteSmoke that MI_ReSet_Click restores. Colours2 gives a second colour for each index,
        ' alternating Black and LightYellow from 0.
        Colours(0) = Color.WhiteSmoke
        Colours(1) = Color.Blue
        Colours(2) = Color.Red
        Colours(3) = Color.Brown
        Colours(4) = Color.Yellow
        Colours(5) = Color.Green
        Colours(6) = Color.Aquamarine
        Colours(7) = Color.Black
        Colours2(0) = Color.Black
        Colours2(1) = Color.LightYellow
        Colours2(2) = Color.Black
        Colours2(3) = Color.LightYellow
        Colours2(4) = Color.Black
        Colours2(5) = Color.LightYellow
        Colours2(6) = Color.Black
        Colours2(7) = Color.LightYellow
        ' All four fonts are bold at 8.25 point; entries 1 to 3 add italic, underline and
        ' strikeout in turn.
        FontTypes(0) = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FontTypes(1) = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold Or FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FontTypes(2) = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold Or FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FontTypes(3) = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold Or FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub

    Private Sub Button_WTG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_WTG.Click
        ' Each message button disables itself, sends, then spins until 300 ms have passed since
        ' the stamp taken before the send. If the send itself took 300 ms or more, the loop exits
        ' at once. The spin runs on the UI thread, so the form handles no other input until it
        ' ends.
        Button_WTG.Enabled = False
        Dim EndTime As DateTime
        Dim DifferentTime As TimeSpan
        TimeWTG = Now
        DapiSpeak("WTG ´", 5000)
        EndTime = Now
        DifferentTime = EndTime.Subtract(TimeWTG)
        While DifferentTime.TotalMilliseconds < 300
            EndTime = Now
            DifferentTime = EndTime.Subtract(TimeWTG)
        End While
        Button_WTG.Enabled = True
    End Sub

    Private Sub Button_GoodLuck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GoodLuck.Click
        Button_GoodLuck.Enabled = False
        Dim EndTime As DateTime
        Dim DifferentTime As TimeSpan
        TimeGoodLuck = Now
        DapiSpeak("Good Luck Everyone ´", 5000)
        EndTime = Now
        DifferentTime = EndTime.Subtract(TimeGoodLuck)
        While DifferentTime.TotalMilliseconds < 300
            EndTime = Now
            DifferentTime = EndTime.Subtract(TimeGoodLuck)
        End While
        Button_GoodLuck.Enabled = True
    End Sub

    Private Sub Button_TYforHosting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_TYforHosting.Click
        Button_TYforHosting.Enabled = False
        ' Needs a host name from registration or from the manual pick. When it is empty, the
        ' button is re-enabled before leaving so it can be pressed again.
        If TB_HostName.Text = "" Then MsgBox("Error, No Host Name") : Button_TYforHosting.Enabled = True : Exit Sub
        Dim EndTime As DateTime
        Dim DifferentTime As TimeSpan
        TimeThankYou = Now
        ' When Dapi button 10 is active, the thanks goes out through DapiSpeak with the host's
        ' name in the text. Otherwise it goes through DapiESP addressed to that name, and the name
        ' is left out of the text.
        If DapiIsButtonActive(10) = True Then
            DapiSpeak("Thank you for hosting " & TB_HostName.Text & "·", 5000)
        Else
            DapiESP(TB_HostName.Text, "Thank you for hosting ·", 5000)
        End If
        EndTime = Now
        DifferentTime = EndTime.Subtract(TimeThankYou)
        While DifferentTime.TotalMilliseconds < 300
            EndTime = Now
            DifferentTime = EndTime.Subtract(TimeThankYou)
        End While
        Button_TYforHosting.Enabled = True
    End Sub

    Private Sub MI_ViewWindowSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_ViewWindowSelect.Click
        GB_WindowSelect.BringToFront()
        GB_WindowSelect.Enabled = True
        GB_WindowSelect.Visible = True
    End Sub

    Private Sub Button_ExitWindowSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ExitWindowSelect.Click
        GB_WindowSelect.SendToBack()
        GB_WindowSelect.Enabled = False
        GB_WindowSelect.Visible = False
    End Sub

    ''' <summary>
    ''' Asks Dapi for the window list in a buffer of 32678 NUL characters. Five 8-character fields
    ''' are cut from it at a fixed 9-character stride, at positions 1, 10, 19, 28 and 37.
    ''' </summary>
    Private Sub Button_dapiRefresh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_dapiRefresh.Click
        Dim temp As String = New String(ChrW(0), 32678)
        temp = DapiGetVZWindowList(temp, Len(temp), 1000)
        TextBox11.Text = Mid(temp, 1, 8)
        TextBox12.Text = Mid(temp, 10, 8)
        TextBox13.Text = Mid(temp, 19, 8)
        TextBox14.Text = Mid(temp, 28, 8)
        TextBox15.Text = Mid(temp, 37, 8)
        ' Selects window 0 before relabelling, so any earlier choice among windows 1-5 is dropped
        ' after each refresh.
        RadioButton6.PerformClick()
        ' An empty field disables its radio button. A filled one gets its ordinal as a prefix; for
        ' example, the field "Name0001" becomes "1st Avie Logged in - Name0001".
        If TextBox11.Text = "" Then
            RadioButton1.Enabled = False
        Else
            RadioButton1.Enabled = True
            temp = TextBox11.Text
            TextBox11.Text = "1st Avie Logged in - "
            TextBox11.AppendText(temp)
        End If
        If TextBox12.Text = "" Then
            RadioButton2.Enabled = False
        Else
            RadioButton2.Enabled = True
            temp = TextBox12.Text
            TextBox12.Text = "2nd Avie Logged in - "
            TextBox12.AppendText(temp)
        End If
        If TextBox13.Text = "" Then
            RadioButton3.Enabled = False
        Else
            RadioButton3.Enabled = True
            temp = TextBox13.Text
            TextBox13.Text = "3rd Avie Logged in - "
            TextBox13.AppendText(temp)
        End If
        If TextBox14.Text = "" Then
            RadioButton4.Enabled = False
        Else
            RadioButton4.Enabled = True
            temp = TextBox14.Text
            TextBox14.Text = "4th Avie Logged in - "
            TextBox14.AppendText(temp)
        End If
        If TextBox15.Text = "" Then
            RadioButton5.Enabled = False
        Else
            RadioButton5.Enabled = True
            temp = TextBox15.Text
            TextBox15.Text = "5th Avie Logged in - "
            TextBox15.AppendText(temp)
        End If
    End Sub

    ''' <summary>
    ''' RadioButton1 to RadioButton5 select windows 1 to 5, in the same order as the five fields
    ''' filled by the refresh; RadioButton6 selects window 0.
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton1.Click
        DapiSetVZWindow(1)
    End Sub


    Private Sub RadioButton2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton2.Click
        DapiSetVZWindow(2)
    End Sub


    Private Sub RadioButton3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton3.Click
        DapiSetVZWindow(3)
    End Sub


    Private Sub RadioButton4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton4.Click
        DapiSetVZWindow(4)
    End Sub


    Private Sub RadioButton5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton5.Click
        DapiSetVZWindow(5)
    End Sub


    Private Sub RadioButton6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RadioButton6.Click
        DapiSetVZWindow(0)
    End Sub

    Private Sub Button_Register_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Register.Click
        Button_Register.Enabled = False
        ' Leaves early, with the button re-enabled, when DapiIsVZThere reports False.
        If DapiIsVZThere() = False Then
            MsgBox("VZones is not running")
            Button_Register.Enabled = True
            Exit Sub
        End If

        Dim temp As String = New String(ChrW(0), 32678)
        Dim ML As Integer = 1
        Dim StartPos As Integer = 1
        Dim EndPos As Integer = 1
        Dim LastPos As Integer = 1
        ' Reads recent chat text into RTB_Temp. A result longer than 5 characters counts as a good
        ' read; anything shorter leads to the timeout message at the end.
        RTB_Temp.Text = DapiGetText(temp, Len(temp), 1500)
        ML = 1
        StartPos = 2
        LastPos = 3
        If RTB_Temp.TextLength > 5 Then
            TB_HostName.Text = ""
            ML = 0
            StartPos = 1
            ' Walks every occurrence of the marker, leaving ML at the last one and LastPos at the
            ' one before it, or 0 when there is only one. When there is none, ML stays 0 and the
            ' host box stays empty.
            While StartPos > 0
                StartPos = InStr(ML + 1, RTB_Temp.Text, ":  ¤ Get A Clue! ¤ ")
                If StartPos > 0 Then
                    LastPos = ML
                    ML = StartPos
                End If
            End While
            If ML > 0 Then
                EndPos = LastPos
                ' Steps forward through line feeds from LastPos. LastPos ends on the last line
                ' feed before the marker, which marks the start of the host's chat line (0 where
                ' that line is the first); the steps end where no line feed follows.
                While EndPos < ML
                    EndPos = InStr(LastPos + 1, RTB_Temp.Text, Chr(10))
                    If EndPos > 0 AndAlso EndPos < ML Then LastPos = EndPos Else Exit While
                End While

                ' The host name is the text from just after that line feed up to the first ": "
                ' after it. For example, with the line feed at 100 and "Bob:  ¤ Get A Clue! ¤ "
                ' starting at 101, EndPos is 104 and Mid(..., 101, 3) gives "Bob".
                EndPos = InStr(LastPos + 1, RTB_Temp.Text, ": ")
                TB_HostName.Text = Mid(RTB_Temp.Text, LastPos + 1, EndPos - LastPos - 1)
            End If
            ' When no host was found, the manual host panel is offered; either way the Register
            ' button becomes usable again.
            If TB_HostName.Text = "" Then
                If MsgBox("Error No Host Found" & Chr(13) & Chr(10) & "Would you like to set the host manually?", MsgBoxStyle.YesNo, Nothing) = MsgBoxResult.Yes Then
                    GB_ManualHost.BringToFront()
                    GB_ManualHost.Visible = True
                    RefreshManualHost()
                End If
                Button_Register.Enabled = True
            Else
                ' On success it sends the register message to the host, enables Get Game Board,
                ' hides Register, disables Recover and calls RunBackUp.
                DapiESP(TB_HostName.Text, "ñregister", 5000)
                Button_GetGameBoard.Enabled = True
                Button_Register.Visible = False
                Button_Register.Enabled = False
                MI_Recover.Enabled = False
                RunBackUp()
            End If
        Else
            MsgBox("DapiTimeOut... Please try again")
            Button_Register.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Keeps only ASCII digit characters (codes 48-57), in order, so "a1b-2" yields the string "12"
    ''' and "007" keeps its zeros. With no digits it returns the Integer 0, which is why the return
    ''' type is Object.
    ''' </summary>
    Private Function MakeNumber(ByVal code As String) As Object
        Dim Cnt As Integer
        Dim Result As String
        Dim C As Integer
        For Cnt = 1 To code.Length
            C = Asc(Mid(code, Cnt, 1))
            If 47 < C And C < 58 Then
                Result = Result & Mid(code, Cnt, 1)
            End If
        Next
        If Result = "" Then
            Return 0
        Else
            Return Result
        End If
    End Function

    ''' <summary>
    ''' Toggles TopMost and the menu check mark together, based on the check mark's current state.
    ''' </summary>
    Private Sub MI_AlwaysOnTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_AlwaysOnTop.Click
        If MI_AlwaysOnTop.Checked = True Then
            Me.TopMost = False
            MI_AlwaysOnTop.Checked = False
        Else
            Me.TopMost = True
            MI_AlwaysOnTop.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' After confirmation, returns the form to its state before registration: Register is shown
    ''' again, the board and guess buttons are disabled, Recover is enabled, and all 28 slots are
    ''' blanked.
    ''' </summary>
    Private Sub MI_ReSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_ReSet.Click
        If MsgBox("Are you sure ?", MsgBoxStyle.YesNo, Nothing) <> MsgBoxResult.Yes Then Exit Sub
        ' RunningSave stays True while the slots are cleared. Unchecking a checked box raises
        ' CheckStateChanged, so GameBoardCB_Click runs while the flag is set.
        RunningSave = True
        Button_Register.Enabled = True
        TB_HostName.Clear()
        TB_HostName.SendToBack()
        Button_Register.Visible = True
        Button_GetGameBoard.Enabled = False
        Button_GetGameBoard.BringToFront()
        Button_SendPrivateGuess.Enabled = False
        Button_SendPublicGuess.Enabled = False
        GB_ManualHost.SendToBack()
        GB_ManualHost.Visible = False
        MI_Recover.Enabled = True
        Dim Cnt As Integer
        For Cnt = 1 To 28
            GameBoardLabels(Cnt).Text = ""
            GameBoardCB(Cnt).Checked = False
            GameBoardRB(Cnt).Checked = False
            ' Restores the same default background as Colours(0).
            GameBoardLabels(Cnt).BackColor = Color.WhiteSmoke
        Next
        RunningSave = False
    End Sub

    Private Sub MI_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Exit.Click
        Me.Close()
    End Sub

    Private Sub Button_GetGameBoard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GetGameBoard.Click
        ' Disables the whole form while the board is read. Every exit path, including both errors,
        ' passes through ExitCodeLine, which enables the form again.
        Me.Enabled = False

        Dim ML As Integer = 1
        Dim StartPos As Integer = 1
        Dim EndPos As Integer = 1
        Dim LastPos As Integer = 1
        Dim NewBoard(4) As Integer
        Dim temp As String = New String(ChrW(0), 32678)
        Dim Cnt As Integer = 1
        RTB_Temp.Text = DapiGetText(temp, Len(temp), 1500)

        If RTB_Temp.TextLength < 6 Then
            MsgBox("Dapi Time Out, Error no text grabbed")
            GoTo ExitCodeLine
        End If

        ' For each board number 0-4, finds the latest line that starts with a line feed followed
        ' by the NewboardN marker from TB_HostName, in either its ESP form or its plain chat form.
        For Cnt = 0 To 4

            ML = 0

            StartPos = 1
            While StartPos > 0
                ' This loop finds the last ESP-form marker, and the next loop resumes after it, so
                ' ML moves only to plain-form markers further on. The net result is the position
                ' of the line feed before the latest marker of either form, or 0 when neither
                ' appears.
                StartPos = InStr(ML + 1, RTB_Temp.Text, Chr(10) & "ESP from " & TB_HostName.Text & ": ñNewboard" & Cnt.ToString & "::")
                If StartPos > 0 Then ML = StartPos
            End While

            StartPos = 1
            While StartPos > 0
                StartPos = InStr(ML + 1, RTB_Temp.Text, Chr(10) & TB_HostName.Text & ": ñNewboard" & Cnt.ToString & "::")
                If StartPos > 0 Then ML = StartPos
            End While

            NewBoard(Cnt) = ML
        Next

        ' Only markers 1-4 are required, because the parsing loop reads NewBoard(Cnt + 1) for
        ' groups 0-3.
        If NewBoard(1) <= 0 OrElse NewBoard(2) <= 0 OrElse NewBoard(3) <= 0 OrElse NewBoard(4) <= 0 Then
            MsgBox("Error, Unable to find the full Game Board")
            GoTo ExitCodeLine
        End If
        Dim Cnt2 As Integer
        For Cnt = 0 To 3
            ' ML finds the "::" of that marker and EndPos the line feed that ends its line. A
            ' board line with no line feed after it gives EndPos 0, and its group is skipped.
            ML = InStr(NewBoard(Cnt + 1), RTB_Temp.Text, "::")
            EndPos = InStr(NewBoard(Cnt + 1) + 2, RTB_Temp.Text, Chr(10))
            If ML < EndPos AndAlso ML > 0 Then
                ML = ML + 2
                StartPos = InStr(ML, RTB_Temp.Text, ",")
                Cnt2 = 1
                ' Each entry ends at a comma, with at most 7 per group and none past the end of
                ' the line; text after the last comma is not used. For example, "::Ann,Bo,Cy," on
                ' board 2 (Cnt 1) fills labels 8, 9 and 10 with Ann, Bo and Cy, and each label
                ' gets the same text as its tooltip.
                While StartPos > 0 AndAlso StartPos < EndPos AndAlso Cnt2 < 8
                    GameBoardLabels(Cnt * 7 + Cnt2).Text = Mid(RTB_Temp.Text, ML, StartPos - ML)
                    ToolTip1.SetToolTip(GameBoardLabels(Cnt * 7 + Cnt2), Mid(RTB_Temp.Text, ML, StartPos - ML))
                    ML = StartPos + 1
                    StartPos = InStr(ML, RTB_Temp.Text, ",")
                    Cnt2 = Cnt2 + 1
                End While
            End If
        Next
        ' On success, swaps Get Game Board for the two guess buttons and saves a backup through
        ' RunBackUp.
        Button_GetGameBoard.SendToBack()
        Button_GetGameBoard.Enabled = False
        Button_SendPrivateGuess.Enabled = True
        Button_SendPrivateGuess.BringToFront()
        Button_SendPublicGuess.Enabled = True
        Button_SendPublicGuess.BringToFront()
        RunBackUp()
ExitCodeLine:
        Me.Enabled = True
    End Sub

    Private Sub Button_SelectManualHost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SelectManualHost.Click
        ' The choice must be an actual host, not the "Host Select" placeholder or blank. It then
        ' sends the same register message as the automatic path and hides the manual panel.
        If CB_ManualHost.Text <> "Host Select" AndAlso CB_ManualHost.Text <> "" Then
            TB_HostName.Text = CB_ManualHost.Text
            DapiESP(TB_HostName.Text, "ñregister", 5000)
            Button_GetGameBoard.Enabled = True
            Button_Register.Visible = False
            Button_Register.Enabled = False
            GB_ManualHost.SendToBack()
            GB_ManualHost.Visible = False
        Else
            MsgBox("Please Select Host From DropDown List")
        End If
    End Sub
    Private Sub Button_RefreshManualHost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_RefreshManualHost.Click
        Call RefreshManualHost()
    End Sub
End Class
