Imports ComponentFactory, ComponentFactory.Krypton
Imports ComponentFactory.Krypton.Toolkit
Imports System.ComponentModel
Imports Microsoft.WindowsAPICodePack
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports Microsoft.WindowsAPICodePack.Shell
Imports Microsoft.WindowsAPICodePack.Shell.PropertySystem

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Home
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer

    Friend WithEvents ButtonSpecAny2 As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents KryptonGroup2 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents KryptonButton4 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents tempOdložení As ComponentFactory.Krypton.Toolkit.KryptonLabel

    ''' <summary>
    ''' My.Application.Info.DirectoryPath has no trailing separator, so the backslash is added here.
    ''' Callers can append a file name directly.
    ''' </summary>
    Public apppath As String = My.Application.Info.DirectoryPath + "\"
    ''' <summary>
    ''' Field initializers run when Home is constructed, before InitializeComponent. The ini reader
    ''' therefore exists before any control does, and its file lives beside the executable rather
    ''' than in a per-user folder.
    ''' </summary>
    Public ini As New workIni.IniReader(My.Application.Info.DirectoryPath + "\" + "set.ini")
    ''' <summary>
    ''' The local version is held as text, not as a number.
    ''' </summary>
    Public pcverze As String = "2.3"
    Public actPointPage As String = "http://www.blueboard.cz/dcounter.php?hid=YOUR_COUNTER_ID&down=true&url=http://activation.example/aktivace/GRB_23"
    Public oznaceniprogramu As String = "7123"
    Dim iniRemind As New workIni.IniReader(My.Application.Info.DirectoryPath + "\" + My.User.Name + "\" + "data.ini")
    Dim iniS As New workIni.IniReader(My.Application.Info.DirectoryPath + "\" + My.User.Name + "\" + "dataS.ini")

    ''' <summary>
    ''' InitializeComponent must run before any control field is used. Until then every WithEvents
    ''' control field is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base class release the window even if disposing the components
        ' throws.
        Try
            ' components is only created when the designer added components that need it. It is
            ' Nothing otherwise.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This must run on both the disposing and the finalizer path, so it stays outside the
            ' If.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
