' Declares the main Krypton window's control fields and the form-wide settings state, and handles
' construction and disposal. Field initializers run first. They create a shared settings reader
' over set.ini in the application folder and two readers over data.ini and dataS.ini in a folder
' named after the current user. The constructor then calls InitializeComponent to create the
' controls. Other partial parts of the class can read and change the public fields, so those
' fields act as shared state for the whole form, and Dispose releases the designer's component
' container before the base form.
Imports System.ServiceProcess
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports Microsoft.WindowsAPICodePack.Shell.PropertySystem
Imports System.Runtime.InteropServices
Imports System.Threading
Imports System.Management
Imports System.Data.SqlTypes
Imports System.Drawing.Drawing2D
Imports System.Security.Cryptography
Imports Gold_RemindBoard.workIni
Imports ComponentFactory, ComponentFactory.Krypton
Imports ComponentFactory.Krypton.Toolkit
Imports System.ComponentModel
Imports Microsoft.WindowsAPICodePack
Imports Microsoft.WindowsAPICodePack.Shell

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Home
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is declared WithEvents, so handler methods with Handles clauses attach to
    ''' whichever instance the field currently holds. Assigning a different control to one of these
    ''' fields moves those handlers to the new instance and detaches them from the old one.
    ''' </summary>
    Friend WithEvents raldaTroMenuButton As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents tbEditNázev As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblEditLast As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents TaskNahradit As ComponentFactory.Krypton.Toolkit.KryptonTaskDialog
    Friend WithEvents KryptonTaskDialogCommand1 As ComponentFactory.Krypton.Toolkit.KryptonTaskDialogCommand
    Friend WithEvents KryptonTaskDialogCommand2 As ComponentFactory.Krypton.Toolkit.KryptonTaskDialogCommand
    Friend WithEvents ButtonSpecHeaderGroup3 As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents ButtonSpecHeaderGroup4 As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents raldaTroKontextMenu As ComponentFactory.Krypton.Toolkit.KryptonContextMenu
    Friend WithEvents KryptonContextMenuHeading2 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading
    Friend WithEvents KryptonContextMenuItems4 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuSeparator1 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator
    Friend WithEvents KryptonContextMenuItems5 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents cmiMožnostiOkna As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents cmiAktualizace As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents cmiAktivace As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents cmiOProgramu As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents cmiZavřítProgram As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents cmiRozšířeníNaPlochu As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents cmiZvýrazněníUpomínek As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonNumericUpDown1 As ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents rbOdložitPerioda As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rbOdložitO As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents KryptonTaskDialog1 As ComponentFactory.Krypton.Toolkit.KryptonTaskDialog
    Friend WithEvents lblPeriod As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents numPerMon As ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
    Friend WithEvents numPerDen As ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
    Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents tempdatecontrol As ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents cmiSvátky As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents ButtonSpecHeaderGroup5 As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents ButtonSpecHeaderGroup6 As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents KryptonButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblSvNázev As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lbSvátky As ComponentFactory.Krypton.Toolkit.KryptonListBox
    ''' <summary>
    ''' A Windows Forms Timer raises its Tick event on the UI thread, so its handler can read and
    ''' change the list box and labels directly without marshalling through Invoke.
    ''' </summary>
    Friend WithEvents timLoadSvátky As System.Windows.Forms.Timer
    Friend WithEvents KryptonNumericUpDown2 As ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
    Friend WithEvents lblSvTyp As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents tempDate As ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker
    Friend WithEvents lblSvaDny As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup1 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ButtonSpecAny2 As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents KryptonGroup2 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonButton4 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents tempOdložení As ComponentFactory.Krypton.Toolkit.KryptonLabel

    ''' <summary>
    ''' My.Application.Info.DirectoryPath has no trailing separator, so the backslash is added here.
    ''' The trailing backslash lets callers append a bare file name. The ini paths below build their
    ''' own separator instead of using this.
    ''' </summary>
    Public apppath As String = My.Application.Info.DirectoryPath & "\"
    ''' <summary>
    ''' Settings kept in set.ini beside the executable are shared by every user of this
    ''' installation, unlike the two per-user files opened further down.
    ''' </summary>
    Public ini As New IniReader(My.Application.Info.DirectoryPath & "\set.ini")
    Public pcverze As String = "2.3"
    Public actPointPage As String = "http://www.blueboard.cz/dcounter.php?hid=YOUR_COUNTER_ID&down=true&url=http://activation.example/aktivace/GRB_23"
    Public oznaceniprogramu As String = "7123"
    ''' <summary>
    ''' No initializer is given, so this stays Nothing until other code assigns it.
    ''' </summary>
    Public netverze As String
    ''' <summary>
    ''' Starts as True, so any code that reads it before an activation check changes it treats the
    ''' program as activated.
    ''' </summary>
    Public aktivováno As Boolean = True
    ''' <summary>
    ''' Only declared here; it holds Nothing until a jump list is created and assigned elsewhere in
    ''' the class.
    ''' </summary>
    Public MYjumplist As JumpList
    Private CommandInputArg As String = ""
    ''' <summary>
    ''' Because this is a field initializer, a WebBrowser control exists as soon as the form object
    ''' is constructed, before InitializeComponent runs and whether or not it is ever placed on the
    ''' form.
    ''' </summary>
    Public nwebbrowser As New WebBrowser

    '-----------------------------------------------------------
    'TEST
    Private setGraphicsEffects As Boolean = True
    ''' <summary>
    ''' Public and without an initializer, so it is Nothing until some caller sets it.
    ''' </summary>
    Public InternCommand As String

    '------------------------------------------------------------
    'Seznam proměnných programu Gold RemindBoard--------
    '------------------------------------------------------------
    Private neaktivovanéZdržení As Integer = 60

    ''' <summary>
    ''' As an Integer field it starts at 0 until assigned.
    ''' </summary>
    Public ŘádekNačítání As Integer


    ''' <summary>
    ''' The path is the application folder, then My.User.Name, then the file name. When My.User.Name
    ''' carries a domain prefix separated by a backslash, that prefix adds one more folder level, so
    ''' each distinct account name gets its own data.ini.
    ''' </summary>
    Private iniRemind As New IniReader(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\data.ini")
    ''' <summary>
    ''' Uses the same per-user folder as the reader above but holds dataS.ini. Both readers are
    ''' built once, when the form object is constructed, so a later change of user name does not
    ''' move them.
    ''' </summary>
    Private iniS As New IniReader(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\dataS.ini")

    ''' <summary>
    ''' InitializeComponent must run before any control field is used. Until then every WithEvents
    ''' control field is Nothing.
    ''' By the time this body runs, the field initializers above have already built the ini readers
    ''' and the browser.
    ''' </summary>
    Public Sub New()
        'This call is required by the designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally guarantees that MyBase.Dispose still runs even if disposing the
        ' component container throws.
        Try
            ' disposing is False when the call comes from a finalizer, and other managed objects
            ' may already be finalized then, so the container is left alone. components also stays
            ' Nothing when the designer created no component that needed it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base KryptonForm disposes its child controls and window handle here. It runs
            ' after the container is released so the form's own cleanup always comes last.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
