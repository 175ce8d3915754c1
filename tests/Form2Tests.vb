Imports Gold_RemindBoard.My
Imports Microsoft.Win32

''' <summary>The settings dialog form2, opened from Home's menu and its "Nastavení" button.</summary>
Public Class Form2Tests
    Inherits WindowTest

    Private Shared Function RunKey(ByVal name As String) As RegistryKey
        Return Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\" & name, True)
    End Function

    <TearDown> Public Sub RemoveRunValues()
        For Each name In {"Run", "Run-"}
            RunKey(name)?.DeleteValue("Gold! RemindBoard", False)
        Next
    End Sub

    <Test> Public Sub WidgetSettingsAndStartWithTheComputer()
        Dim home = StartHome()
        Dialogs.OnDialog("form2", Sub(f)
                                      Dim form2 As Gold_RemindBoard.form2 = f
                                      Assert.That(form2.bgSlot1.Size, Iz.EqualTo(form2.bgSlot1.MaximumSize))
                                      Assert.That(form2.bgSlot2.Size, Iz.EqualTo(form2.bgSlot2.MinimumSize))
                                      Assert.That(form2.chStartup.Checked, Iz.False)
                                      form2.tbPrůhlednost.Value = 60
                                      form2.chbOnTop.Checked = True
                                      form2.chbRozšířeníUAC.Checked = True
                                      form2.chStartup.Checked = True
                                      Click(form2.HbtnUložitRozšíření)
                                      f.Close()
                                  End Sub)
        Choose(home, home.cmiRozšířeníNaPlochu)
        Dim ini = Data.Ini("set.ini")
        Assert.That(ini.ReadString("GeneralGG", "Opac", "") & ini.ReadString("GeneralGG", "OnTop", "") & ini.ReadString("GeneralGG", "OnTask", "") & ini.ReadString("GeneralGG", "UAC", ""), Iz.EqualTo("60TrueFalseTrue"))
        Assert.That(RunKey("Run").GetValue("Gold! RemindBoard"), Iz.EqualTo(home.apppath & "Gold! RemindBoard_GG.exe"))

        MyProject.Forms.form2 = Nothing
        Registry.LocalMachine.DeleteSubKey("Software\Microsoft\Windows\CurrentVersion\Run-", False)
        Dim offThenOn As New List(Of Object)
        Dialogs.OnDialog("form2", Sub(f)
                                      Dim form2 As Gold_RemindBoard.form2 = f
                                      Assert.That(form2.chStartup.Checked, "the start is read back from the Run key")
                                      Assert.That(form2.HbtnUložitRozšíření.Visible, Iz.False, "loading is no change to save")
                                      form2.chStartup.Checked = False
                                      Click(form2.HbtnUložitRozšíření)
                                      offThenOn.Add(RunKey("Run").GetValue("Gold! RemindBoard"))
                                      offThenOn.Add(RunKey("Run-")?.GetValue("Gold! RemindBoard"))
                                      form2.chStartup.Checked = True
                                      Click(form2.HbtnUložitRozšíření)
                                      f.Close()
                                  End Sub)
        Choose(home, home.cmiRozšířeníNaPlochu)
        Assert.That(Dialogs.Seen, Iz.Empty)
        Assert.That(offThenOn, Iz.EqualTo({Nothing, home.apppath & "Gold! RemindBoard_GG.exe"}), "off: moved from Run to Run-, which is made")
        Assert.That(RunKey("Run").GetValue("Gold! RemindBoard"), Iz.EqualTo(home.apppath & "Gold! RemindBoard_GG.exe"), "on again in the same window")
    End Sub

    <Test> Public Sub StartsTheWidgetOrSaysItCannot()
        Dim home = StartHome()
        Dim before = Processes("RemindBoard_GG.exe")
        Dim widget As String = IO.Path.Combine(Data.Folder, "Gold! RemindBoard_GG.exe")
        Dim started As Boolean
        Dialogs.OnDialog("form2", Sub(f)
                                      Dim form2 As Gold_RemindBoard.form2 = f
                                      Click(form2.btnAktOnline)
                                      started = StartedAndRunning("RemindBoard_GG.exe", before)
                                      IO.File.Move(widget, widget & ".bak")
                                      Try
                                          Dialogs.Answer("OK")
                                          Click(form2.btnAktOnline)
                                      Finally
                                          IO.File.Move(widget & ".bak", widget)
                                      End Try
                                      f.Close()
                                  End Sub)
        Choose(home, home.cmiRozšířeníNaPlochu)
        Assert.That(started, "the widget started")
        Assert.That(Dialogs.Seen, Iz.EqualTo({"Problém se spuštěním rozšíření"}))
    End Sub

    <Test> Public Sub TodayIconAndSeparatorRebuildTheBoard()
        Data.Reminders("[Dárky]" & vbCrLf & "Label=Vánoce" & vbCrLf & "Date=" & Den(0))
        Dim home = StartHome()
        Assert.That(home.gp001.Tag, Iz.EqualTo(""), "the today row comes first by default")
        Dialogs.OnDialog("form2", Sub(f)
                                      Dim form2 As Gold_RemindBoard.form2 = f
                                      Assert.That(form2.bgSlot2.Size, Iz.EqualTo(form2.bgSlot2.MaximumSize))
                                      form2.rbIko4.Checked = True
                                      form2.chbOddělovač.Checked = False
                                      Click(form2.ButtonSpecHeaderGroup5)
                                      f.Close()
                                  End Sub)
        Choose(home, home.cmiZvýrazněníUpomínek)
        Assert.That(Data.Ini("set.ini").ReadString("General", "Ico", "") & Data.Ini("set.ini").ReadString("General", "Sep", ""), Iz.EqualTo("no4False"))
        Assert.That(home.gp001.Tag, Iz.EqualTo("Dárky"))
        Assert.That(home.gp001.Controls.Find("iko_dnes4", False), Has.Length.EqualTo(1))
    End Sub

    <Test> Public Sub NameDayListAddsRemovesAndPicksFromTheList()
        Data.Names("[SN]" & vbCrLf & "no0=0101 O Nový rok")
        Dim home = StartHome()
        Dialogs.OnDialog("form2", Sub(f)
                                      Dim form2 As Gold_RemindBoard.form2 = f
                                      Assert.That(form2.bgSlot3.Size, Iz.EqualTo(form2.bgSlot3.MaximumSize))
                                      Dialogs.Answer("OK", "OK")
                                      form2.tbJméno.Text = "Al"
                                      Click(form2.KryptonButton1)
                                      form2.KryptonComboBox1.Text = ""
                                      Click(form2.ButtonSpecAny1)
                                      form2.KryptonComboBox1.Text = "Adam 1224"
                                      Click(form2.ButtonSpecAny1)
                                      Assert.That(form2.tbJméno.Text & form2.tbDate.Value.ToString("ddMM") & form2.rbSva.Checked, Iz.EqualTo("Adam2412True"))
                                      Click(form2.KryptonButton1)
                                      form2.lbSvátky.SelectedIndex = 0
                                      Assert.That(form2.tbJméno.Text & form2.rbOst.Checked, Iz.EqualTo("Nový rokTrue"))
                                      Click(form2.KryptonButton2)
                                      f.Close()
                                  End Sub)
        Click(home.ButtonSpecHeaderGroup5)
        Assert.That(Dialogs.Seen, Iz.EqualTo({"Jméno je příliš krátké", "Nejprve vyhledejte jméno ze seznamu"}))
        Assert.That(IO.File.ReadAllText(IO.Path.Combine(Data.UserFolder, "dataS.ini")).Trim(), Iz.EqualTo("[SN]" & Environment.NewLine & "no0=1224 S Adam"))
    End Sub
End Class
