''' <summary>Each program opens where and as set.ini says.</summary>
Public Class StartTests
    Inherits WindowTest

    <Test> Public Sub HomeOpensAsSetIniSays()
        Data.SetIni("[General]" & vbCrLf & "LocX=120" & vbCrLf & "LocY=60" & vbCrLf & "SizX=5000" & vbCrLf & "SizY=5000" & vbCrLf & "Opac=80" & vbCrLf & "OnTop=True" & vbCrLf & "OnTask=False")
        Dim home = StartHome()
        Assert.That(home.Location, Iz.EqualTo(New Point(120, 60)))
        Assert.That(home.Size, Iz.EqualTo(home.MaximumSize), "the saved size, within the limits of the window")
        Assert.That(home.Opacity, Iz.EqualTo(0.8).Within(0.01))
        Assert.That(home.TopMost, Iz.True)
        Assert.That(home.ShowInTaskbar, Iz.False)
        Assert.That(Dialogs.Seen, Iz.Empty)
    End Sub

    <Test> Public Sub HomeOffTheScreenIsResetWithAMessage()
        Data.SetIni("[General]" & vbCrLf & "LocX=50000" & vbCrLf & "LocY=60")
        Dialogs.Answer("OK")
        Dim home = StartHome()
        Assert.That(home.Location, Iz.EqualTo(New Point(0, 0)))
        Assert.That(Dialogs.Seen, Has.One.StartsWith("Pravděpodobně došlo k chybnému umístění okna"))
    End Sub

    <Test> Public Sub WidgetOpensAsGeneralGGSaysAndMakesTheUserFolder()
        IO.Directory.Delete(Data.UserFolder, True)
        Data.SetIni("[GeneralGG]" & vbCrLf & "LocX=300" & vbCrLf & "LocY=200" & vbCrLf & "Opac=70" & vbCrLf & "OnTop=True" & vbCrLf & "OnTask=True" & vbCrLf & "Wid=200" & vbCrLf & "[General]" & vbCrLf & "GrStyle=2007 Black")
        Dim widget = Gold_RemindBoard_2_GG.My.MyProject.Forms.Form1
        widget.Show()
        Pump(100)
        Assert.That(widget.Location, Iz.EqualTo(New Point(300, 200)))
        Assert.That(widget.Width, Iz.EqualTo(200))
        Assert.That(widget.Opacity, Iz.EqualTo(0.7).Within(0.01))
        Assert.That(widget.TopMost And widget.ShowInTaskbar, Iz.True)
        Assert.That(widget.KryptonPalette1.BasePaletteMode, Iz.EqualTo(ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Black))
        Assert.That(IO.Directory.Exists(Data.UserFolder), Iz.True)
    End Sub
End Class
