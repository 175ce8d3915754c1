Imports Gold_RemindBoard.My

''' <summary>ProgramForm, the activation check, the update check, the jump list.</summary>
Public Class ProgramTests
    Inherits WindowTest

    ''' <summary>Checks that ProgramForm opens with just the section of this heading open, then closes it.</summary>
    Private Sub ExpectSection(ByVal heading As String)
        Dialogs.OnDialog("ProgramForm", Sub(f)
                                            Dim program As Gold_RemindBoard.ProgramForm = f
                                            For Each section As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup In program.FlowLayoutPanel1.Controls
                                                Assert.That(section.Size, Iz.EqualTo(If(section.ValuesPrimary.Heading = heading, section.MaximumSize, section.MinimumSize)), section.ValuesPrimary.Heading)
                                            Next
                                            Dialogs.Seen.Add(heading)
                                            f.Close()
                                        End Sub)
    End Sub

    <Test> Public Sub EachCommandOpensItsSection()
        Dim home = StartHome()
        For Each item In {home.cmiAktivace, home.cmiAktualizace, home.cmiMožnostiOkna, home.cmiOProgramu}
            ExpectSection(item.Text)
            Choose(home, item)
            MyProject.Forms.ProgramForm = Nothing
        Next
        ExpectSection("Aktivace")
        Assert.That(WaitFor(Function() home.KryptonGroup1.Visible), "the notice with ""Zdarma aktivovat"" shows")
        Click(home.KryptonButton4)
        MyProject.Forms.ProgramForm = Nothing
        ExpectSection("Aktivace")
        EndCountdown(home)
        Click(home.HbtnAktivace)
        Assert.That(Dialogs.Seen, Iz.EqualTo({"Aktivace", "Aktualizace", "Možnosti okna", "O programu", "Aktivace", "Aktivace"}))
    End Sub

    <Test> Public Sub UnactivatedCountsDownAndRefusesClosingUntilTheEnd()
        Dim home = StartHome()
        Assert.That(home.aktivováno, Iz.False)
        Assert.That(WaitFor(Function() home.HbtnNeaktivováno.Visible), "the countdown shows")
        Assert.That(home.KryptonGroup1.Visible And Not home.HbtnAktivace.Visible)
        Assert.That(home.HbtnNeaktivováno.Text, Does.StartWith("Neaktivováno, počkejte prosím...60"))
        Assert.That(MyProject.Forms.ProgramForm.gbOfflineAktivace.Enabled And Not MyProject.Forms.ProgramForm.lblAktivováno.Visible)
        Dialogs.Answer("OK")
        home.Close()
        Assert.That(Dialogs.Seen, Iz.EqualTo({"Program je neaktivován, počkejte prosím"}))
        Assert.That(home.Visible, "closing is refused")
        EndCountdown(home)
        Assert.That(Not home.HbtnNeaktivováno.Visible And Not home.KryptonGroup1.Visible And home.HbtnAktivace.Visible)
        home.Close()
        Assert.That(home.Visible, Iz.False)
    End Sub

    <Test> Public Sub AFailedUpdateCheckOffersTheWeb()
        Dim home = StartHome()
        Assert.That(home.HbtnAktualNelze.Visible And Not home.HbtnAktualizace.Visible)
        Assert.That(MyProject.Forms.ProgramForm.lblNejnovějšíVerze.Text, Iz.EqualTo("Nejnovější verze: 0.01"))
        Dialogs.Answer("Ne")
        Click(home.HbtnAktualNelze)
        Assert.That(Dialogs.Seen, Has.One.StartsWith("Nepodařilo se zkontrolovat aktualizaci."))
    End Sub

    <Test> Public Sub ANewerVersionOffersTheDownloadAndTheSameOneNothing()
        Dim server As New UpdateServer.Program(UpdatePort, "2.4")
        Try
            Dim home = StartHome()
            Assert.That(home.HbtnAktualizace.Visible And Not home.HbtnAktualNelze.Visible)
            Assert.That(MyProject.Forms.ProgramForm.lblNejnovějšíVerze.Text, Iz.EqualTo("Nejnovější verze: 2.4"))
            Dialogs.Answer("Ne")
            Click(home.HbtnAktualizace)
            Assert.That(Dialogs.Seen, Iz.EqualTo({"Novější verze je k dispozici. Chcete ji stáhnout?"}))
        Finally
            server.Stop()
        End Try
        MyProject.Forms.Home = Nothing
        server = New UpdateServer.Program(UpdatePort, "2.3")
        Try
            Dim home = MyProject.Forms.Home
            home.Show()
            Assert.That(WaitFor(Function() Not home.bgwAktualizaceAktivac.IsBusy AndAlso home.timNeaktivováno.Enabled))
            Assert.That(home.HbtnAktualizace.Visible Or home.HbtnAktualNelze.Visible, Iz.False)
        Finally
            server.Stop()
        End Try
    End Sub

    <Test> Public Sub WindowOptionsSavedInProgramFormAreWhatTheNextHomeLoads()
        Dim home = StartHome()
        Dialogs.OnDialog("ProgramForm", Sub(f)
                                            Dim program As Gold_RemindBoard.ProgramForm = f
                                            Assert.That(program.tbPrůhlednost.Value & program.chbOnTask.Checked.ToString & program.cbStyl.Text, Iz.EqualTo("100True2010 Blue"))
                                            program.tbPrůhlednost.Value = 60
                                            program.chbOnTop.Checked = True
                                            program.chbOnTask.Checked = False
                                            program.chbHideToSysTray.Checked = True
                                            program.cbStyl.Text = "2007 Silver"
                                            Dialogs.Answer("OK")
                                            Click(program.HbtnUložitMožnosti)
                                            f.Close()
                                        End Sub)
        Choose(home, home.cmiMožnostiOkna)
        Assert.That(Data.Ini("set.ini").ReadBoolean("General", "HideToSysTray", False))
        MyProject.Forms.Home = Nothing
        home = StartHome()
        Assert.That(home.Opacity, Iz.EqualTo(0.6).Within(0.01))
        Assert.That(home.TopMost And Not home.ShowInTaskbar)
        Assert.That(home.KryptonPalette1.BasePaletteMode, Iz.EqualTo(ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Silver))
    End Sub

    <Test> Public Sub AnOfflineKeyIsSavedAndAWrongOneLeavesItUnactivated()
        Dim home = StartHome()
        Dialogs.OnDialog("ProgramForm", Sub(f)
                                            Dim program As Gold_RemindBoard.ProgramForm = f
                                            program.tbKlíč.Text = "1111-2222-3333-4444"
                                            Dialogs.Answer("OK")
                                            Click(program.btnAktivaceOffline)
                                            Assert.That(program.lblAktivováno.Visible, Iz.False)
                                            f.Close()
                                        End Sub)
        Choose(home, home.cmiAktivace)
        Assert.That(Data.Ini("set.ini").ReadString("Activate", "Key", ""), Iz.EqualTo("1111-2222-3333-4444"))
        Assert.That(Dialogs.Seen, Iz.EqualTo({"Aktivační klíč není platný"}))
        Assert.That(home.aktivováno, Iz.False)
    End Sub

    <Test> Public Sub TheJumpListOffersActivationAndItsWordOpensIt()
        Dim home = MyProject.Forms.Home
        ' The jump list's task starts the program with the word "actme" on its command line.
        AddHandler home.Load, Sub() home.GetType().GetField("CommandInputArg", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(home, "actme")
        ExpectSection("Aktivace")
        home.Show()
        Assert.That(WaitFor(Function() Dialogs.Seen.Contains("Aktivace")), "the activation opens")
        Dim úkoly = home.MYjumplist.RefreshedCategories.Single(Function(c) c.Name = "Úkoly")
        Assert.That(úkoly.Items.Select(Function(l) l.Arguments), Iz.EqualTo({"actme", "backup", "manager"}))
        Assert.That(úkoly.Items(0).Title, Iz.EqualTo("Aktivovat program"))
        Assert.That(home.MYjumplist.RefreshedCategories.Select(Function(c) c.Name), Iz.EqualTo({"Úkoly", "Online"}))
    End Sub
End Class
