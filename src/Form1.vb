' Declares the controls and shared state of a Windows Forms window whose board is built from
' numbered labels, check boxes and radio buttons, along with group boxes, buttons, text boxes and
' menus. The constructor calls InitializeComponent after the base Form constructor, and Dispose
' releases the component container before handing off to the base class. Native functions from an
' external DLL are declared for starting and stopping a session, reading and sending text,
' pressing buttons and choosing a window, each passing strings and timeouts. Shared arrays sized 0
' to 28 line up with the board numbers, so any board element, along with its colour and font
' entry, can be reached by number instead of by field name.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The base Form constructor runs first, then InitializeComponent; setup code that touches the
    ''' control fields below belongs after that call.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call; a finalizer pass passes False and
        ' must not touch other managed objects, so the container is released only in the first
        ' case.
        If disposing Then
            ' The container can be Nothing when the form holds no components that needed one, so
            ' the guard prevents a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base class is disposed on both paths, so the form's own window handle is released
        ' whether or not components existed.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Board controls come in three families sharing a number from 1 to 28: GameBoardN labels,
    ''' CB_GameBoardN check boxes and RB_GameBoardN radio buttons. The declarations are not in
    ''' numeric order, so look a control up by its name and not by its position in this list.
    ''' </summary>
    Friend WithEvents GameBoard12 As System.Windows.Forms.Label
    Friend WithEvents GameBoard11 As System.Windows.Forms.Label
    Friend WithEvents GameBoard10 As System.Windows.Forms.Label
    Friend WithEvents GameBoard9 As System.Windows.Forms.Label
    Friend WithEvents GameBoard8 As System.Windows.Forms.Label
    Friend WithEvents GameBoard7 As System.Windows.Forms.Label
    Friend WithEvents CB_GameBoard6 As System.Windows.Forms.CheckBox
    Friend WithEvents GameBoard6 As System.Windows.Forms.Label
    Friend WithEvents GameBoard5 As System.Windows.Forms.Label
    Friend WithEvents CB_GameBoard5 As System.Windows.Forms.CheckBox
    Friend WithEvents GameBoard4 As System.Windows.Forms.Label
    Friend WithEvents GameBoard13 As System.Windows.Forms.Label
    Friend WithEvents GameBoard3 As System.Windows.Forms.Label
    Friend WithEvents GameBoard2 As System.Windows.Forms.Label
    Friend WithEvents GameBoard1 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets event handlers attach to these group boxes, buttons and combo box through
    ''' Handles clauses; renaming a field breaks any Handles clause that names it.
    ''' </summary>
    Friend WithEvents GB_ManualHost As System.Windows.Forms.GroupBox
    Friend WithEvents Button_SelectManualHost As System.Windows.Forms.Button
    Friend WithEvents Button_RefreshManualHost As System.Windows.Forms.Button
    Friend WithEvents CB_ManualHost As System.Windows.Forms.ComboBox
    Friend WithEvents TB_Notes As System.Windows.Forms.TextBox
    Friend WithEvents CB_GameBoard7 As System.Windows.Forms.CheckBox
    Friend WithEvents GB_Suspects As System.Windows.Forms.GroupBox
    Friend WithEvents CB_GameBoard4 As System.Windows.Forms.CheckBox
    Friend WithEvents Button_GetGameBoard As System.Windows.Forms.Button
    ''' <summary>
    ''' These menu items and the MainMenu, ToolTip and ContextMenu components are the form's
    ''' non-board controls, held as WithEvents so their Click handlers can bind by field name.
    ''' </summary>
    Friend WithEvents MI_Exit As System.Windows.Forms.MenuItem
    Friend WithEvents MI_ReSet As System.Windows.Forms.MenuItem
    Friend WithEvents GameBoard14 As System.Windows.Forms.Label
    Friend WithEvents MI_AlwaysOnTop As System.Windows.Forms.MenuItem
    Friend WithEvents MI_ViewWindowSelect As System.Windows.Forms.MenuItem
    Friend WithEvents MI_View As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MI_File As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CB_GameBoard8 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_GameBoard3 As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Register As System.Windows.Forms.Button
    Friend WithEvents GB_WindowSelect As System.Windows.Forms.GroupBox
    Friend WithEvents Button_ExitWindowSelect As System.Windows.Forms.Button
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents GameBoard22 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents Button_dapiRefresh As System.Windows.Forms.Button
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents CB_GameBoard2 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_GameBoard9 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button_TYforHosting As System.Windows.Forms.Button
    Friend WithEvents GameBoard23 As System.Windows.Forms.Label
    Friend WithEvents Button_GoodLuck As System.Windows.Forms.Button
    Friend WithEvents Button_WTG As System.Windows.Forms.Button
    Friend WithEvents TB_HostName As System.Windows.Forms.TextBox
    Friend WithEvents RTB_Temp As System.Windows.Forms.RichTextBox
    Friend WithEvents CB_GameBoard1 As System.Windows.Forms.CheckBox
    Friend WithEvents CM_RightClicker As System.Windows.Forms.ContextMenu
    Friend WithEvents CB_GameBoard10 As System.Windows.Forms.CheckBox
    Friend WithEvents Button_RollPls As System.Windows.Forms.Button
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MI_Recover As System.Windows.Forms.MenuItem
    Friend WithEvents GB_Rooms As System.Windows.Forms.GroupBox
    Friend WithEvents GB_Weapons As System.Windows.Forms.GroupBox
    Friend WithEvents GB_Victims As System.Windows.Forms.GroupBox
    Friend WithEvents Button_SendPublicGuess As System.Windows.Forms.Button
    Friend WithEvents GameBoard24 As System.Windows.Forms.Label
    Friend WithEvents Button_SendPrivateGuess As System.Windows.Forms.Button
    Friend WithEvents GameBoard21 As System.Windows.Forms.Label
    Friend WithEvents RB_GameBoard23 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_GameBoard26 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_GameBoard24 As System.Windows.Forms.RadioButton
    Friend WithEvents CB_GameBoard11 As System.Windows.Forms.CheckBox
    Friend WithEvents RB_GameBoard22 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_GameBoard28 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_GameBoard25 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_GameBoard27 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_GameBoard16 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_GameBoard20 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_GameBoard18 As System.Windows.Forms.RadioButton
    Friend WithEvents GameBoard20 As System.Windows.Forms.Label
    Friend WithEvents RB_GameBoard21 As System.Windows.Forms.RadioButton
    Friend WithEvents GameBoard25 As System.Windows.Forms.Label
    Friend WithEvents CB_GameBoard24 As System.Windows.Forms.CheckBox
    Friend WithEvents RB_GameBoard15 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_GameBoard17 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_GameBoard19 As System.Windows.Forms.RadioButton
    Friend WithEvents CB_GameBoard12 As System.Windows.Forms.CheckBox
    Friend WithEvents RB_GameBoard10 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_GameBoard12 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_GameBoard9 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_GameBoard13 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_GameBoard11 As System.Windows.Forms.RadioButton
    Friend WithEvents GameBoard19 As System.Windows.Forms.Label
    Friend WithEvents RB_GameBoard14 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_GameBoard8 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_GameBoard7 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_GameBoard6 As System.Windows.Forms.RadioButton
    Friend WithEvents GameBoard26 As System.Windows.Forms.Label
    Friend WithEvents RB_GameBoard5 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_GameBoard4 As System.Windows.Forms.RadioButton
    Friend WithEvents CB_GameBoard13 As System.Windows.Forms.CheckBox
    Friend WithEvents RB_GameBoard3 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_GameBoard2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_GameBoard1 As System.Windows.Forms.RadioButton
    Friend WithEvents CB_GameBoard21 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_GameBoard20 As System.Windows.Forms.CheckBox
    Friend WithEvents GameBoard15 As System.Windows.Forms.Label
    Friend WithEvents CB_GameBoard19 As System.Windows.Forms.CheckBox
    Friend WithEvents GameBoard18 As System.Windows.Forms.Label
    Friend WithEvents CB_GameBoard18 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_GameBoard17 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_GameBoard16 As System.Windows.Forms.CheckBox
    Friend WithEvents GameBoard27 As System.Windows.Forms.Label
    Friend WithEvents CB_GameBoard15 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_GameBoard14 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_GameBoard28 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_GameBoard27 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_GameBoard26 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_GameBoard23 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_GameBoard25 As System.Windows.Forms.CheckBox
    Friend WithEvents GameBoard16 As System.Windows.Forms.Label
    Friend WithEvents GameBoard17 As System.Windows.Forms.Label
    Friend WithEvents CB_GameBoard22 As System.Windows.Forms.CheckBox
    Friend WithEvents GameBoard28 As System.Windows.Forms.Label

#End Region
#Region " dapi Declares "

    ''' <summary>
    ''' A Declare with no Ansi or Unicode modifier marshals each String argument as an ANSI string,
    ''' and each Boolean return as a 32-bit Win32 BOOL, where any nonzero value reads as True.
    ''' </summary>
    Private Declare Function DapiStart Lib "vzdapiold.dll" (ByVal AppName As String) As Boolean
    ''' <summary>
    ''' DapiStop returns an Integer status, not a Boolean as DapiStart does, so callers must test a
    ''' number rather than True or False.
    ''' </summary>
    Private Declare Function DapiStop Lib "vzdapiold.dll" () As Integer
    Private Declare Function DapiIsVZThere Lib "vzdapiold.dll" () As Boolean
    ''' <summary>
    ''' The caller passes Buffer together with its length and a Timeout; length should not exceed
    ''' the number of characters actually in Buffer, or the native side may write past it.
    ''' </summary>
    Private Declare Function DapiGetText Lib "vzdapiold.dll" (ByVal Buffer As String, ByVal length As Integer, ByVal Timeout As Integer) As String
    ''' <summary>
    ''' DapiSpeak, DapiThink and DapiESP each take the text plus a timeout, and DapiESP also takes
    ''' an Avatar string naming the recipient; each reports success as a Boolean.
    ''' </summary>
    Private Declare Function DapiSpeak Lib "vzdapiold.dll" (ByVal txt As String, ByVal Timeout As Integer) As Boolean
    Private Declare Function DapiThink Lib "vzdapiold.dll" (ByVal txt As String, ByVal Timeout As Integer) As Boolean
    Private Declare Function DapiESP Lib "vzdapiold.dll" (ByVal Avatar As String, ByVal txt As String, ByVal Timeout As Integer) As Boolean

    ''' <summary>
    ''' ButtonNumber is a Short, which marshals as a 16-bit value, so a button number above 32767
    ''' cannot be passed.
    ''' </summary>
    Private Declare Function DapiPressButton Lib "vzdapiold.dll" (ByVal ButtonNumber As Short) As Boolean
    Private Declare Function DapiIsButtonActive Lib "vzdapiold.dll" (ByVal ButtonNumber As Short) As Boolean
    ''' <summary>
    ''' Window is a 32-bit Integer, chosen by the caller from the list that DapiGetVZWindowList
    ''' returns.
    ''' </summary>
    Private Declare Function DapiSetVZWindow Lib "vzdapiold.dll" (ByVal Window As Integer) As Boolean
    ''' <summary>
    ''' DapiGetVZWindowList follows the same buffer, length and timeout pattern as DapiGetText.
    ''' </summary>
    Private Declare Function DapiGetVZWindowList Lib "vzdapiold.dll" (ByVal Buffer As String, ByVal length As Integer, ByVal Timeout As Integer) As String

#End Region
#Region " General Form Stuffs "

    ''' <summary>
    ''' Shared fields belong to the Form1 type, not to one window, so every instance of the form
    ''' reads and writes the same values.
    ''' </summary>
    Public Shared recoverpath As String
    ''' <summary>
    ''' An upper bound of 28 gives 29 slots, 0 to 28, so GameBoardLabels(5) can hold GameBoard5 and
    ''' slot 0 matches no numbered control; GameBoardCB and GameBoardRB use the same numbering.
    ''' </summary>
    Public Shared GameBoardLabels(28) As Label
    Public Shared GameBoardCB(28) As CheckBox
    Public Shared GameBoardRB(28) As RadioButton
    ''' <summary>
    ''' RunningSave starts True and RightClick starts False, and both keep their values across every
    ''' instance because they are Shared.
    ''' </summary>
    Public Shared RunningSave As Boolean = True
    Public Shared RightClick As Boolean = False
    ''' <summary>
    ''' LabelColours and LabelFonts hold one Integer per board slot, with the same 0 to 28 range and
    ''' numbering as GameBoardLabels.
    ''' </summary>
    Public Shared LabelColours(28) As Integer
    Public Shared LabelFonts(28) As Integer
    ''' <summary>
    ''' In a Dim list with one As clause, both Colours and Colours2 are Drawing.Color arrays, each
    ''' with 8 slots numbered 0 to 7.
    ''' </summary>
    Public Shared Colours(7), Colours2(7) As Drawing.Color
    ''' <summary>
    ''' FontTypes holds 4 Font slots, 0 to 3, and every slot is Nothing until it is assigned.
    ''' </summary>
    Public Shared FontTypes(3) As Font

#End Region
End Class
