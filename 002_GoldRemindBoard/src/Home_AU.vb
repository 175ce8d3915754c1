' Persists the main window's position and size to the ini store on closing and restores them, plus
' opacity, topmost, taskbar, effects and palette settings, on loading. Closing is refused while
' the inactive indicator button is visible, and geometry is saved only for an ordinary window.
Imports System.Threading
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class Home
    Inherits KryptonForm

    Private Sub Home_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If HbtnNeaktivováno.Visible Then
            KryptonMessageBox.Show("Program je neaktivován, počkejte prosím", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            e.Cancel = True
            Exit Sub
        End If
        
            ' A window exactly filling the working area, maximized, minimized or half its width
            ' keeps the previously saved geometry instead of overwriting it.
            If Me.Size.Width = My.Computer.Screen.WorkingArea.Width And Me.Size.Height = My.Computer.Screen.WorkingArea.Height Then
                Exit Sub
            End If
            If Me.WindowState = FormWindowState.Maximized Or Me.WindowState = FormWindowState.Minimized Then
                Exit Sub
            End If
        ' The Integer width is compared with a Double, so an odd working-area width never matches;
        ' for 1920 a width of 960 skips the save.
        If Me.Size.Width = My.Computer.Screen.WorkingArea.Width / 2 Then Exit Sub
        ini.Write("General", "LocX", Me.Location.X)
        ini.Write("General", "LocY", Me.Location.Y)
        ini.Write("General", "SizX", Me.Size.Width)
        ini.Write("General", "SizY", Me.Size.Height)
    End Sub
    Private Sub Home_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Location = New Point(ini.ReadInteger("General", "LocX", 150), ini.ReadInteger("General", "LocY", 150))
        ' Only the top-left corner is checked, so a saved X of -8 resets the window to 0,0, while
        ' a corner on screen with the body off-screen passes.
        If Me.Location.X < 0 Or Me.Location.X > My.Computer.Screen.WorkingArea.Width Or Me.Location.Y < 0 Or Me.Location.Y > My.Computer.Screen.WorkingArea.Height Then
            KryptonMessageBox.Show("Pravděpodobně došlo k chybnému umístění okna. Jeho pozice byla resetována", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Location = New Point(0, 0)
        End If
        ' Missing keys fall back to the form's current size.
        Me.Size = New Size(ini.ReadInteger("General", "SizX", Me.Size.Width), ini.ReadInteger("General", "SizY", Me.Size.Height))
        ' Opacity is stored as a percentage, so 80 becomes 0.8.
        Me.Opacity = ini.ReadInteger("General", "Opac", 100) / 100
        Me.TopMost = ini.ReadBoolean("General", "OnTop", False)
        Me.ShowInTaskbar = ini.ReadBoolean("General", "OnTask", True)
        setGraphicsEffects = ini.ReadBoolean("General", "GrEff", False)
        ' An unrecognized style name leaves the palette mode unchanged.
        Select Case ini.ReadString("General", "GrStyle", "2010 Blue")
            Case "2007 Blue"
                KryptonPalette1.BasePaletteMode = PaletteMode.Office2007Blue
            Case "2007 Silver"
                KryptonPalette1.BasePaletteMode = PaletteMode.Office2007Silver
            Case "2007 Black"
                KryptonPalette1.BasePaletteMode = PaletteMode.Office2007Black
            Case "2010 Blue"
                KryptonPalette1.BasePaletteMode = PaletteMode.Office2010Blue
            Case "2010 Silver"
                KryptonPalette1.BasePaletteMode = PaletteMode.Office2010Silver
            Case "2010 Black"
                KryptonPalette1.BasePaletteMode = PaletteMode.Office2010Black
            Case "2003 Office"
                KryptonPalette1.BasePaletteMode = PaletteMode.ProfessionalSystem
            Case "SparkleBlue"
                KryptonPalette1.BasePaletteMode = PaletteMode.SparkleBlue
            Case "System"
                KryptonPalette1.BasePaletteMode = PaletteMode.Global
        End Select
        
        Dim clickOnceTag As String = ""
        Dim msg As String = ""
        ' The last argument starting with the tag wins, with the tag stripped.
        For Each arg In My.Application.CommandLineArgs
            If arg.ToLower.StartsWith(clickOnceTag) Then
                msg = arg.Remove(0, clickOnceTag.Length)
            End If
        Next
        CommandInputArg = msg
        HbtnUložit.Style = PaletteButtonStyle.Inherit
        
        ' Runs the timer handler once immediately with no sender or event arguments.
        timLoadSvátky_Tick(Nothing, Nothing)
    End Sub
End Class
