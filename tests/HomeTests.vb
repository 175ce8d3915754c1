''' <summary>Name days, the tray, the bounds saved on close, help.</summary>
Public Class HomeTests
    Inherits WindowTest

    Private Shared Function Klíč(ByVal offset As Integer) As String
        Return Today.AddDays(offset).ToString("MMdd")
    End Function

    <Test> Public Sub NameDaysShowTheNextOneWithDaysLeftAndColour()
        Data.Names("[SN]" & vbCrLf & "no0=" & Klíč(20) & " O Výročí" & vbCrLf & "no1=" & Klíč(1) & " N Petr" & vbCrLf & "no2=" & Klíč(5) & " S Eva")
        Dim home = StartHome()
        Assert.That(home.lblSvNázev.Text & home.lblSvTyp.Text & home.lblSvaDny.Text, Iz.EqualTo("Petr Nar.1"))
        Assert.That(home.KryptonLabel12.Text, Iz.EqualTo(Today.AddDays(1).ToString("dd.MM.")))
        Assert.That(home.lblSvaDny.StateCommon.ShortText.Color1, Iz.EqualTo(Color.Magenta))
        Click(home.KryptonButton2)
        Assert.That(home.lblSvNázev.Text & home.lblSvTyp.Text & home.lblSvaDny.Text, Iz.EqualTo("Eva Sv.5"))
        Assert.That(home.lblSvaDny.StateCommon.ShortText.Color1, Iz.EqualTo(Color.DarkMagenta))
        Click(home.KryptonButton2)
        Assert.That(home.lblSvNázev.Text & home.lblSvTyp.Text & home.lblSvaDny.Text, Iz.EqualTo("Výročí -20"))
        Assert.That(home.lblSvaDny.StateCommon.ShortText.Color1, Iz.EqualTo(Color.Empty))
        Click(home.KryptonButton3)
        Click(home.KryptonButton3)
        Click(home.KryptonButton3)
        Assert.That(home.lblSvNázev.Text.Trim(), Iz.AnyOf("Výročí", "Eva"), "before the first one comes the last")
    End Sub

    <Test> Public Sub TwentyNinthFebruaryIsShownInEveryYear()
        Data.Names("[SN]" & vbCrLf & "no0=0101 O Nový rok" & vbCrLf & "no1=0229 N Horymír")
        Dim home = StartHome()
        For i = 1 To 3
            If home.lblSvNázev.Text = "Nový rok " Then Exit For
            Click(home.KryptonButton2)
        Next
        Click(home.KryptonButton2)
        ' Day 60 of the year: 29 February, or 1 March in a year without it.
        Dim dny As Integer = 60 - Today.DayOfYear
        If dny < 0 Then dny += 365
        Assert.That(home.lblSvNázev.Text & home.KryptonLabel12.Text & home.lblSvaDny.Text, Iz.EqualTo("Horymír 29.02." & dny))
    End Sub

    <Test> Public Sub NoNameDaysShowDashes()
        Dim home = StartHome()
        Assert.That(home.KryptonLabel12.Text & home.lblSvNázev.Text & home.lblSvaDny.Text, Iz.EqualTo("_._.--"))
    End Sub

    <Test> Public Sub MinimisedHidesToTheTrayAndAClickRestores()
        Data.SetIni("[General]" & vbCrLf & "HideToSysTray=True")
        Dim home = StartHome()
        home.WindowState = FormWindowState.Minimized
        WaitFor(Function() Not home.Visible)
        Assert.That(home.niNotify.Visible And Not home.Visible And Not home.ShowInTaskbar, "hidden to the tray")
        home.GetType().GetMethod("niNotify_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(home, {home.niNotify, EventArgs.Empty})
        Assert.That(Not home.niNotify.Visible And home.Visible And home.ShowInTaskbar, "restored")
        Assert.That(home.WindowState, Iz.EqualTo(FormWindowState.Normal))
    End Sub

    <Test> Public Sub MinimisedStaysOnTheTaskbarWithoutHideToSysTray()
        Dim home = StartHome()
        home.WindowState = FormWindowState.Minimized
        Pump(500)
        Assert.That(home.niNotify.Visible Or Not home.Visible, Iz.False)
    End Sub

    <Test> Public Sub HelpKeepsHomeOpenWhereNoBrowserStarts()
        Dim home = StartHome()
        EndCountdown(home)
        Click(home.ButtonSpecAny2)
        Assert.That(home.Visible And Dialogs.Seen.Count = 0)
    End Sub

    <Test> Public Sub ClosingSavesTheWindowBounds()
        Dim home = StartHome()
        EndCountdown(home)
        home.Location = New Point(40, 30)
        home.Size = New Size(810, 500)
        home.Close()
        Dim ini = Data.Ini("set.ini")
        Assert.That({ini.ReadInteger("General", "LocX", 0), ini.ReadInteger("General", "LocY", 0), ini.ReadInteger("General", "SizX", 0), ini.ReadInteger("General", "SizY", 0)}, Iz.EqualTo({40, 30, 810, 500}))
    End Sub
End Class
