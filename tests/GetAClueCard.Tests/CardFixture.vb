Imports System.Reflection

''' <summary>
''' Opens Form1 as the program does, in a working folder of its own, where the stand-in for the
''' client reads vzchat.txt and vzwindows.txt and writes vzsaid.txt. Message boxes are answered
''' here: one that no test expects is closed and fails the test, so that none waits for a person.
''' </summary>
Public MustInherit Class CardFixture
    Protected Card As Form1
    Private Folder As String
    Private ReadOnly Answerer As New Timer With {.Interval = 50}
    Private ReadOnly Answers As New Queue(Of String)
    Private ReadOnly Messages, Unexpected As New List(Of String)
    Private ReadOnly Answered As New List(Of Form)

    Public Sub New()
        AddHandler Answerer.Tick, AddressOf AnswerMessageBox
    End Sub

    <SetUp> Public Sub OpenCard()
        Folder = Path.Combine(Path.GetTempPath(), "GetAClueCard-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
        Environment.SetEnvironmentVariable("VZDAPI_BUTTONS", Nothing)
        File.WriteAllText("vzwindows.txt", "Alice123,BobBrown,")
        Answers.Clear()
        Unexpected.Clear()
        Answerer.Start()
        Reopen()
    End Sub

    <TearDown> Public Sub CloseCard()
        If Not Card.IsDisposed Then Card.Close()
        Answerer.Stop()
        Environment.CurrentDirectory = Path.GetTempPath()
        Directory.Delete(Folder, True)
        Assert.IsEmpty(Unexpected, "Message boxes that no test expected")
    End Sub

    ''' <summary>Closes the card, if open, and starts it anew, as a new run of the program would.</summary>
    Protected Sub Reopen()
        If Card IsNot Nothing AndAlso Not Card.IsDisposed Then Card.Close()
        Array.Clear(Form1.LabelColours, 0, Form1.LabelColours.Length)
        Array.Clear(Form1.LabelFonts, 0, Form1.LabelFonts.Length)
        Form1.RightClick = False
        Card = New Form1
        Card.Show()
        Application.DoEvents()
    End Sub

    Protected Sub Chat(ByVal ParamArray lines() As String)
        File.WriteAllText("vzchat.txt", String.Join(vbLf, lines) & vbLf)
    End Sub

    Protected Function Said() As String()
        Return If(File.Exists("vzsaid.txt"), File.ReadAllLines("vzsaid.txt"), New String() {})
    End Function

    Protected Function LastSaid() As String
        Return Said().LastOrDefault()
    End Function

    Protected Function Backup() As String
        Return File.ReadAllText("GetAClueCard.hbu")
    End Function

    ''' <summary>A click on a name, as the mouse gives it.</summary>
    Protected Sub ClickName(ByVal number As Integer)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Form1.GameBoardLabels(number), {EventArgs.Empty})
    End Sub

    ''' <summary>The popup of the names' context menu, as a right-click opens it.</summary>
    Protected Sub OpenRightClickMenu()
        GetType(ContextMenu).GetMethod("OnPopup", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Card.CM_RightClicker, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs the action, answering each message box that it opens with the next of the buttons.
    ''' Returns the messages shown.
    ''' </summary>
    Protected Function Answering(ByVal action As Action, ByVal ParamArray buttons() As String) As List(Of String)
        Array.ForEach(buttons, AddressOf Answers.Enqueue)
        Messages.Clear()
        action()
        Assert.IsEmpty(Answers, "Answers that no message box took")
        Return New List(Of String)(Messages)
    End Function

    ''' <summary>The only message that the action shows, answered with OK.</summary>
    Protected Function MessageOf(ByVal action As Action) As String
        Return Answering(action, "OK").Single()
    End Function

    Private Sub AnswerMessageBox()
        Dim box As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso Not Answered.Contains(f))
        If box Is Nothing Then Return
        Answered.Add(box)
        Messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
        If Answers.Count > 0 Then
            Dim answer As String = Answers.Dequeue()
            box.Controls.OfType(Of Button).First(Function(b) b.Text = answer).PerformClick()
        Else
            Unexpected.Add(Messages.Last())
            box.Close()
        End If
    End Sub
End Class
