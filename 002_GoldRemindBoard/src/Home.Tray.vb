Partial Public Class Home
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Friend WithEvents myGoldKontextMenu As ComponentFactory.Krypton.Toolkit.KryptonContextMenu
    Private WithEvents KryptonHeaderGroup3 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup

    ''' <summary>
    ''' Minimizing raises Deactivate, so this handler runs on every minimize as well as on ordinary
    ''' focus loss.
    ''' </summary>
    Private Sub Home_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' The HideToSysTray setting is read as text and converted to Boolean.
        ' The hide only happens while the window is minimized and the HideToSysTray setting is
        ' true, so losing focus to another window never hides it. CBool accepts "True" or "False"
        ' in any letter case, or a number where 0 is false and anything else is true. Any other
        ' text in the setting throws InvalidCastException on every deactivation.
        If Me.WindowState = FormWindowState.Minimized And CBool(ini.ReadString("General", "HideToSysTray", "False")) Then
            ' The notification icon is shown before the window is hidden, so there is always an
            ' icon left to bring the window back.
            niNotify.Visible = True
            Me.Hide()
            ' This removes the taskbar button as well, so the tray icon is the only way back.
            ' Whatever restores the window has to undo all three steps.
            Me.ShowInTaskbar = False
        End If
    End Sub
End Class
