' Handles the interactive side of the card form. It reads grabbed chat text into a list of
' possible hosts and sends a four-part guess either privately or aloud. Each of the 28 board
' labels can cycle its colour or font, and the whole card is kept in a plain-text backup. Every
' click or note edit calls RunBackUp, which writes labels, check boxes, radio buttons, host name
' and notes into one file under recoverpath, and MI_Recover_Click parses that same format back.
' Both share RTB_Temp as a scratch buffer and the RunningSave flag, and the board is indexed 1 to
' 28 as four groups of seven.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Local Varitables"
    ''' <summary>
    ''' MillSecStart and MillSecEnd time the roll request in Button_RollPls_Click.
    ''' </summary>
    Dim StartTime, MillSecStart, EndTime, MillSecEnd As Date
#End Region
#Region "Controls"
#End Region
#Region "Manual Host"
    ''' <summary>
    ''' Fills CB_ManualHost with the distinct sender names found in the grabbed text, one per line.
    ''' The name is the text before the line's first colon, or, for a line starting "ESP from ", the
    ''' text between those 9 characters and the colon. Example: in "ESP from Ann: hi", LineStart+9
    ''' lands on 'A' and the length ColonPos-LineStart-9 is 3, giving "Ann".
    ''' </summary>
    Private Function RefreshManualHost()
        Dim LineFeedPos As Integer = 1, ColonPos As Integer = 1, LineStart As Integer = 1, NewHost As String
        ' The buffer of 32678 null characters and its length are handed to DapiGetText, and the
        ' string it returns becomes the text to parse.
        Dim TempString As String = New String(vbNullChar, 32678)
        RTB_Temp.Text = DapiGetText(TempString, Len(TempString), 1500)
        If RTB_Temp.TextLength < 6 Then ' if = 5 then no " >:" found, therefore no text grabbed at all
            MsgBox("Dapi Time Out, Error no text grabbed")
        Else
            ' The list is rebuilt from scratch on each refresh, so names no longer in the grabbed
            ' text drop out.
            CB_ManualHost.Items.Clear()
            ' LineFeedPos holds the position of the last line feed found. InStr returns 0 once no
            ' line feed is left, which ends the loop.
            Do While LineFeedPos < RTB_Temp.TextLength - 2 And LineFeedPos > 0
                ' An ESP line that does not start with "ESP from" leaves NewHost at the value from
                ' an earlier line, which the duplicate check below then skips.
                If Mid(RTB_Temp.Text, LineStart, 4) = "ESP " Then 'Only Acts upon ESPs
                    If Mid$(RTB_Temp.Text, LineStart, 8) = "ESP from" Then 'Ignore ESPs for Groups for now
                        ColonPos = InStr(LineStart, RTB_Temp.Text, ":")
                        NewHost = Mid(RTB_Temp.Text, LineStart + 9, ColonPos - LineStart - 9)
                    End If
                Else
                    ColonPos = InStr(LineStart, RTB_Temp.Text, ":")
                    NewHost = Mid(RTB_Temp.Text, LineStart, ColonPos - LineStart)
                End If
                ' Lines from the two fixed sender names are never offered as hosts, nor is an ESP
                ' line read before any name; a name already in the list is not added again.
                If NewHost IsNot Nothing And NewHost <> "<system>" And NewHost <> "Town Crier Thomas" Then ' don''t add duplicate
                    If CB_ManualHost.Items.IndexOf(NewHost) = -1 Then
                        CB_ManualHost.Items.Add(NewHost)
                    End If
                End If
                ' The next search starts one past the current line feed, and the new line begins
                ' just after the one found.
                LineFeedPos = InStr(LineFeedPos + 1, RTB_Temp.Text, Chr(10))
                LineStart = LineFeedPos + 1
            Loop
        End If
    End Function
#End Region
#Region "ESP/Public Solution Code"
    ''' <summary>
    ''' Builds a comma-joined guess from the checked radio button of each group and sends it with
    ''' DapiESP to the name in TB_HostName. Group I1 (0 to 3) holds entries I1*7+1 to I1*7+7; for
    ''' example, the third entry of the second group is 1*7+3 = 10, and its label text goes to
    ''' AfterSend(2).
    ''' </summary>
    Private Sub Button_SendPrivateGuess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SendPrivateGuess.Click
        If (MsgBox("Are you sure you want to send a Private Guess (in ESP)", MsgBoxStyle.YesNo) = vbYes) Then
            Dim guess As String
            Dim AllSelected As Boolean, I1, I2 As Integer, AfterSend() As String = New String(4) {}
            AllSelected = True
            For I1 = 0 To 3
                For I2 = 1 To 7
                    If GameBoardRB(I1 * 7 + I2).Checked = True Then
                        AfterSend(I1 + 1) = GameBoardLabels(I1 * 7 + I2).Text
                        ' Setting the loop variable to 8 makes Next step it to 9, which leaves the
                        ' inner loop after the first checked entry.
                        I2 = 8
                    ElseIf I2 = 7 Then
                        ' Only reached when the seventh entry is unchecked and no earlier entry
                        ' ended the loop, so the group has no selection.
                        AllSelected = False
                    End If
                Next
            Next
            If AllSelected Then
                ' The guess keeps a trailing comma, as in "a,b,c,d,".
                guess = AfterSend(1) & "," & AfterSend(2) & "," & AfterSend(3) & "," & AfterSend(4) & ","
                DapiESP(TB_HostName.Text, guess, 5000)
            Else : MsgBox("Error, You need to select 1 in each of Suspects,Victims,Rooms & Weapons")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses the same selection rule as the private guess, but puts the four texts into a sentence
    ''' and passes it to DapiSpeak instead of sending it to the host.
    ''' </summary>
    Private Sub Button_SendPublicGuess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SendPublicGuess.Click
        If (MsgBox("Are you sure you want to send a Public Guess (Outloud)", MsgBoxStyle.YesNo) = vbYes) Then
            Dim guess As String
            Dim AllSelected As Boolean, I1, I2 As Integer, AfterSend() As String = New String(4) {}
            AllSelected = True
            For I1 = 0 To 3
                For I2 = 1 To 7
                    If GameBoardRB(I1 * 7 + I2).Checked = True Then
                        AfterSend(I1 + 1) = GameBoardLabels(I1 * 7 + I2).Text
                        I2 = 8
                    ElseIf I2 = 7 Then
                        AllSelected = False
                    End If
                Next
            Next
            If AllSelected Then
                guess = AfterSend(1) & " killed " & AfterSend(2) & " in " & AfterSend(3) & " with the " & AfterSend(4)
                DapiSpeak(guess, 5000)
            Else : MsgBox("Error, You need to select 1 in each of Suspects,Victims,Rooms & Weapons")
            End If
        End If
    End Sub
#End Region
#Region "RightClicker Code"
    ''' <summary>
    ''' The flag tells the next label click that it came from the right button, so that click cycles
    ''' the font instead of the colour.
    ''' </summary>
    Private Sub CM_RightClicker_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM_RightClicker.Popup
        RightClick = True
    End Sub
    ''' <summary>
    ''' Each click moves the label's stored index one step round its list and wraps to 0 at the end;
    ''' with four colours, index 3 goes to 4 and wraps to 0. Colours2 is read with the same index as
    ''' Colours, so it must be at least as long.
    ''' </summary>
    Private Sub GameBoardLabels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim LabNum As Integer = MakeNumber(CType(sender, Control).Name), CurIndex As Integer
        If RightClick Then
            CurIndex = LabelFonts(LabNum)
            CurIndex += 1
            If CurIndex >= FontTypes.Length Then CurIndex = 0
            LabelFonts(LabNum) = CurIndex
            GameBoardLabels(LabNum).Font = FontTypes(CurIndex)
        Else
            CurIndex = LabelColours(LabNum)
            CurIndex += 1
            If CurIndex >= Colours.Length Then CurIndex = 0
            LabelColours(LabNum) = CurIndex
            GameBoardLabels(LabNum).BackColor = Colours(CurIndex)
            GameBoardLabels(LabNum).ForeColor = Colours2(CurIndex)
        End If
        RunBackUp()
        ' Clearing the flag after every click means only the click that follows a popup counts as
        ' a right-click.
        RightClick = False
    End Sub
#End Region
#Region "Checkbox, Radiobuttons, and Save Code"
    ''' <summary>
    ''' The Indeterminate state strikes the entry out and disables its controls but leaves
    ''' LabelFonts and LabelColours untouched, so switching to another state restores the label's
    ''' earlier look.
    ''' </summary>
    Private Sub GameBoardCB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim LabNum As Integer = MakeNumber(CType(sender, Control).Name)
        If GameBoardCB(LabNum).CheckState = CheckState.Indeterminate Then
            GameBoardRB(LabNum).Enabled = False
            GameBoardLabels(LabNum).Enabled = False
            ' Unchecking here keeps a struck-out entry out of any guess, since guesses read the
            ' radio buttons' Checked state.
            GameBoardRB(LabNum).Checked = False
            GameBoardLabels(LabNum).Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Strikeout, GraphicsUnit.Point, CType(0, Byte))
            GameBoardLabels(LabNum).BackColor = Color.WhiteSmoke
            GameBoardLabels(LabNum).ForeColor = Color.Black
        Else
            GameBoardRB(LabNum).Enabled = True
            GameBoardLabels(LabNum).Enabled = True
            GameBoardLabels(LabNum).Font = FontTypes(LabelFonts(LabNum))
            GameBoardLabels(LabNum).BackColor = Colours(LabelColours(LabNum))
            GameBoardLabels(LabNum).ForeColor = Colours2(LabelColours(LabNum))
        End If
        RunBackUp()
    End Sub
    Private Sub GameBoardRB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RunBackUp()
    End Sub
    Private Sub TB_Notes_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_Notes.Leave
        RunBackUp()
    End Sub
    ''' <summary>
    ''' Writes one line per setting, joined by line feeds. For each of the 28 entries it writes the
    ''' label text, colour index, font index, check state name and radio state, then the host name,
    ''' the marker line and finally the notes. Notes go last because recovery takes everything after
    ''' the marker as free text. An empty recoverpath turns saving off.
    ''' </summary>
    Private Function RunBackUp()
        If recoverpath <> "" Then 'Can run
            ' RunningSave stops a nested call from rebuilding RTB_Temp while it is being filled or
            ' read by recovery.
            If Not (RunningSave) Then 'is not Already Going
                RunningSave = True
                RTB_Temp.Clear()
                RTB_Temp.Text = "Get A Clue Backup File" & Chr(10)
                For TempCounter As Integer = 1 To 28
                    RTB_Temp.AppendText("Label" & TempCounter.ToString & " Text = " & GameBoardLabels(TempCounter).Text & Chr(10))
                    RTB_Temp.AppendText("Label" & TempCounter.ToString & " Colour = " & LabelColours(TempCounter).ToString & Chr(10))
                    RTB_Temp.AppendText("Label" & TempCounter.ToString & " Font = " & LabelFonts(TempCounter).ToString & Chr(10))
                    RTB_Temp.AppendText("CheckBox" & TempCounter.ToString & " State = " & GameBoardCB(TempCounter).CheckState.ToString & Chr(10))
                    RTB_Temp.AppendText("RadioButton" & TempCounter.ToString & " State = " & GameBoardRB(TempCounter).Checked.ToString & Chr(10))
                Next
                RTB_Temp.AppendText("HostName = " & TB_HostName.Text & Chr(10))
                RTB_Temp.AppendText("*%* MiscFreeText *%*" & Chr(10))
                RTB_Temp.AppendText(TB_Notes.Text)
                RTB_Temp.SaveFile(recoverpath & "\GetAClueCard.hbu", RichTextBoxStreamType.PlainText) 'Save File
                RunningSave = False
            End If
        End If
    End Function
#End Region
#Region "Recover Code"
    ''' <summary>
    ''' Reads the backup back into the card. Each key is looked up with its leading line feed and
    ''' trailing " = ", so "Label1 Text = " cannot match the "Label11 Text = " line. Only matches
    ''' found before the marker count, so the notes text cannot override a setting.
    ''' </summary>
    Private Sub MI_Recover_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Recover.Click
        If File.Exists(recoverpath & "\GetAClueCard.hbu") AndAlso Not (RunningSave) Then 'is not Already Going
            ' Holding RunningSave keeps RunBackUp from overwriting RTB_Temp or the file while they
            ' are parsed, and the form stays disabled for the same span.
            RunningSave = True
            Enabled = False
            RTB_Temp.LoadFile(recoverpath & "\GetAClueCard.hbu", RichTextBoxStreamType.PlainText)
            Dim SaveLoc As Integer = 1, SaveLoc2, LineEnd, StoredIndex As Integer
            ' SaveLoc2 is the position of the marker itself; when the marker is missing, InStr
            ' gives 0, SaveLoc2 becomes 1 and the file is rejected.
            SaveLoc2 = InStr(RTB_Temp.Text, Chr(10) & "*%* MiscFreeText *%*" & Chr(10)) + 1
            If SaveLoc2 > 1 Then
                ' The marker is 20 characters plus its line feed, so SaveLoc2 + 21 is the first
                ' character of the notes; their bare line feeds become CR LF for the text box.
                TB_Notes.Text = Replace(Mid(RTB_Temp.Text, SaveLoc2 + 21), Chr(10), vbCrLf)
                For TempCounter As Integer = 1 To 28
                    SaveLoc = InStr(RTB_Temp.Text, Chr(10) & "Label" & TempCounter.ToString & " Text = ") 'Text
                    If SaveLoc > 0 And SaveLoc < SaveLoc2 Then
                        LineEnd = InStr(SaveLoc + 1, RTB_Temp.Text, Chr(10))
                        ' Adding 3 skips " = ", so a result of 3 or less means no separator was
                        ' found.
                        SaveLoc = InStr(SaveLoc + 1, RTB_Temp.Text, " = ") + 3
                        If SaveLoc > 3 And SaveLoc < LineEnd Then
                            GameBoardLabels(TempCounter).Text = Mid(RTB_Temp.Text, SaveLoc, LineEnd - SaveLoc)
                        End If
                    End If
                    SaveLoc = InStr(RTB_Temp.Text, Chr(10) & "Label" & TempCounter.ToString & " Colour = ") 'Colour
                    If SaveLoc > 0 And SaveLoc < SaveLoc2 Then
                        ' Here SaveLoc stays on the separator, so the text given to MakeNumber
                        ' starts with " = " and runs to the line end.
                        SaveLoc = InStr(SaveLoc + 1, RTB_Temp.Text, " = ")
                        LineEnd = InStr(SaveLoc + 1, RTB_Temp.Text, Chr(10))
                        StoredIndex = MakeNumber(Mid(RTB_Temp.Text, SaveLoc, LineEnd - SaveLoc))
                        ' A stored index at or past the end of Colours falls back to 0, so it
                        ' can't index outside the list.
                        If StoredIndex >= Colours.Length Then StoredIndex = 0
                        LabelColours(TempCounter) = StoredIndex
                        GameBoardLabels(TempCounter).BackColor = Colours(StoredIndex)
                        GameBoardLabels(TempCounter).ForeColor = Colours2(StoredIndex)
                    End If
                    SaveLoc = InStr(RTB_Temp.Text, Chr(10) & "Label" & TempCounter.ToString & " Font = ") 'Font
                    If SaveLoc > 0 And SaveLoc < SaveLoc2 Then
                        SaveLoc = InStr(SaveLoc + 1, RTB_Temp.Text, " = ")
                        LineEnd = InStr(SaveLoc + 1, RTB_Temp.Text, Chr(10))
                        StoredIndex = MakeNumber(Mid(RTB_Temp.Text, SaveLoc, LineEnd - SaveLoc))
                        If StoredIndex >= FontTypes.Length Then StoredIndex = 0
                        LabelFonts(TempCounter) = StoredIndex
                        GameBoardLabels(TempCounter).Font = FontTypes(StoredIndex)
                    End If
                    ' Only an exact "True" line checks the radio button, and a missing line
                    ' unchecks it.
                    If InStr(RTB_Temp.Text, Chr(10) & "RadioButton" & TempCounter.ToString & " State = True" & Chr(10)) > 0 Then
                        GameBoardRB(TempCounter).Checked = True 'RadioButton
                    Else : GameBoardRB(TempCounter).Checked = False
                    End If
                    ' A check box with no matching line falls back to Checked.
                    If InStr(RTB_Temp.Text, Chr(10) & "CheckBox" & TempCounter.ToString & " State = Unchecked" & Chr(10)) > 0 Then
                        GameBoardCB(TempCounter).CheckState = CheckState.Unchecked 'CheckBox
                    ElseIf InStr(RTB_Temp.Text, Chr(10) & "CheckBox" & TempCounter.ToString & " State = Indeterminate" & Chr(10)) > 0 Then
                        GameBoardCB(TempCounter).CheckState = CheckState.Indeterminate
                    Else : GameBoardCB(TempCounter).CheckState = CheckState.Checked
                    End If
                Next
                SaveLoc = InStr(RTB_Temp.Text, Chr(10) & "HostName = ")
                If SaveLoc > 0 And SaveLoc < SaveLoc2 Then
                    ' The search text, a line feed followed by "HostName = ", is 12 characters
                    ' long, so this lands on the first character of the host name.
                    SaveLoc = SaveLoc + 12
                    LineEnd = InStr(SaveLoc, RTB_Temp.Text, Chr(10))
                    TB_HostName.Text = Mid(RTB_Temp.Text, SaveLoc, LineEnd - SaveLoc)
                End If
                ' After recovery the register button is hidden and recovery can't be run again. If
                ' GameBoard1 already has text, the guess buttons are enabled and raised above the
                ' board-fetch button.
                Button_GetGameBoard.Enabled = True
                Button_Register.Visible = False
                Button_Register.Enabled = False
                MI_Recover.Enabled = False
                If GameBoard1.Text <> "" Then
                    Button_GetGameBoard.SendToBack()
                    Button_GetGameBoard.Enabled = False
                    Button_SendPrivateGuess.Enabled = True
                    Button_SendPrivateGuess.BringToFront()
                    Button_SendPublicGuess.Enabled = True
                    Button_SendPublicGuess.BringToFront()
                End If
            Else : MsgBox("Error, Invalid Recover Files")
            End If
            Enabled = True
            RunningSave = False
        Else : MsgBox("Error, No recover file found")
        End If
    End Sub
#End Region
#Region "Roll Code"
    ''' <summary>
    ''' Asks for a roll, aloud when DapiIsButtonActive(10) is true and otherwise by ESP to the host.
    ''' The button stays disabled until at least 300 ms after sending started.
    ''' </summary>
    Private Sub Button_RollPls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_RollPls.Click
        Button_RollPls.Enabled = False
        If TB_HostName.Text <> "" Then
            Dim MillSecSpan As TimeSpan
            MillSecStart = Now
            If DapiIsButtonActive(10) Then
                DapiSpeak("Hoster Roll Pls", 5000)
            Else : DapiESP(TB_HostName.Text, "Hoster Roll Pls", 5000)
            End If
            MillSecEnd = Now
            MillSecSpan = MillSecEnd.Subtract(MillSecStart) ' To Prevent Multiple ESP/Speaks sent
            ' This loop spins on the UI thread instead of sleeping; if sending took 120 ms, it
            ' spins about 180 ms more.
            Do While MillSecSpan.TotalMilliseconds < 300
                MillSecEnd = Now
                MillSecSpan = MillSecEnd.Subtract(MillSecStart)
            Loop
        Else : MsgBox("Error, No Host Name")
        End If
        Button_RollPls.Enabled = True
    End Sub
#End Region
End Class
