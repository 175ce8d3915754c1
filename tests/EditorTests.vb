''' <summary>The editor, deleting and postponing, through Home's own buttons.</summary>
Public Class EditorTests
    Inherits WindowTest

    Private Function Started(ByVal reminders As String) As Gold_RemindBoard.Home
        Data.Reminders(reminders)
        Data.SetIni("[General]" & vbCrLf & "Sep=False")
        Return StartHome()
    End Function

    Private Function Section(ByVal name As String, ByVal key As String) As String
        Return Data.Ini("data.ini").ReadString(name, key, "-")
    End Function

    <Test> Public Sub EditLoadsThePickedReminderAndSaveWritesItAndRebuildsTheBoard()
        Dim home = Started("[Zubař]" & vbCrLf & "Label=Kontrola" & vbCrLf & "Date=" & Den(3) & vbCrLf & "Priority=Vysoká" & vbCrLf & "Create=1.12.2026" & vbCrLf & "State=Plánováno" & vbCrLf & "PeriodD=7" & vbCrLf & "PeriodM=1")
        Dialogs.Answer("OK")
        Click(home.ButtonSpecHeaderGroup1)
        Assert.That(Dialogs.Seen, Has.One.StartsWith("Nejprve vyberte upomínku, kterou chcete upravit"))
        home.lblUpomínka.Text = "Zubař"
        Click(home.ButtonSpecHeaderGroup1)
        Assert.That(home.tbEditNázev.Text, Iz.EqualTo("Zubař"))
        Assert.That(home.tbEditPlán.Value, Iz.EqualTo(Today.AddDays(3)))
        Assert.That(home.tbEditPriorita.Text & home.tbEditStav.Text & home.numPerDen.Value & home.numPerMon.Value, Iz.EqualTo("VysokáPlánováno71"))
        home.tbEditPopis.Text = "Kontrola zubů"
        home.tbEditPlán.Value = Today
        Dialogs.Answer("OK")
        Click(home.HbtnUložit)
        Assert.That(Dialogs.Seen.Last, Does.StartWith("Uloženo"))
        Assert.That(Section("Zubař", "Label") & " " & Section("Zubař", "Date") & " " & Section("Zubař", "Create"), Iz.EqualTo("Kontrola zubů " & Den(0) & " 1.12.2026"))
        Assert.That(home.gp001.Controls.Find("iko_dnes1", False), Has.Length.EqualTo(1), "the board is rebuilt: now due today")
        Assert.That(home.tbEditNázev.Text, Iz.Empty)
    End Sub

    <Test> Public Sub NewReminderNeedsFourCharactersAndGetsTodayAsCreated()
        Dim home = Started("")
        home.tbEditNázev.Text = "Abc"
        Dialogs.Answer("OK")
        Click(home.HbtnUložit)
        Assert.That(Dialogs.Seen, Has.One.StartsWith("Název upomínky je příliž krátký"))
        Assert.That(Data.Ini("data.ini").GetSectionNames(), Iz.Empty)
        For Each name In {"Abcd", "Efgh"}
            home.tbEditNázev.Text = name
            Dialogs.Answer("OK")
            Click(home.HbtnUložit)
            Assert.That(Section(name, "Create"), Iz.EqualTo(Den(0)), "each new reminder gets today as created")
        Next
        Assert.That(home.gp001.Tag, Iz.EqualTo("Abcd"), "the board is rebuilt")
    End Sub

    <Test> Public Sub NoSaveOnceMoreThan24RemindersExist()
        Dim text As String = ""
        For i = 1 To 25
            text &= "[Upomínka " & i & "]" & vbCrLf & "Date=" & Den(i) & vbCrLf
        Next
        Dim home = Started(text)
        home.tbEditNázev.Text = "Další upomínka"
        Dialogs.Answer("OK")
        Click(home.HbtnUložit)
        Assert.That(Dialogs.Seen, Has.One.StartsWith("24 upomínek je aktivních"))
        Assert.That(Section("Další upomínka", "Label"), Iz.EqualTo("-"))
    End Sub

    <Test> Public Sub AnExistingNameAsksBeforeOverwriting()
        Dim home = Started("[Zubař]" & vbCrLf & "Label=Kontrola" & vbCrLf & "Create=1.12.2026")
        home.tbEditNázev.Text = "Zubař"
        home.tbEditPopis.Text = "Jiná"
        Dialogs.Answer("Ne")
        Click(home.HbtnUložit)
        Assert.That(Dialogs.Seen, Has.One.StartsWith("Upomínka s tímto názvem již existuje"))
        Assert.That(Section("Zubař", "Label"), Iz.EqualTo("Kontrola"))
        Dialogs.Answer("Ano", "OK")
        Click(home.HbtnUložit)
        Assert.That(Section("Zubař", "Label"), Iz.EqualTo("Jiná"))
    End Sub

    <Test> Public Sub ARenamedReminderIsReplacedOrKeptTwice()
        Dim home = Started("[Zubař]" & vbCrLf & "Label=Kontrola" & vbCrLf & "Date=" & Den(1) & vbCrLf & "Create=1.12.2026" & vbCrLf & "Progress=030" & vbCrLf & "PeriodD=7")
        home.lblUpomínka.Text = "Zubař"
        Click(home.ButtonSpecHeaderGroup1)
        home.tbEditNázev.Text = "Zubní lékař"
        Dialogs.Answer("Nahradit upomínku", "OK")
        Click(home.HbtnUložit)
        Assert.That(Data.Ini("data.ini").GetSectionNames(), Iz.EqualTo({"Zubní lékař"}))
        Assert.That(Section("Zubní lékař", "Progress") & Section("Zubní lékař", "PeriodD") & Section("Zubní lékař", "Create"), Iz.EqualTo("03071.12.2026"))

        home.lblUpomínka.Text = "Zubní lékař"
        Click(home.ButtonSpecHeaderGroup1)
        home.tbEditNázev.Text = "Stomatolog"
        Dialogs.Answer("Zachovat obě", "OK")
        Click(home.HbtnUložit)
        Assert.That(Data.Ini("data.ini").GetSectionNames(), Iz.EqualTo({"Zubní lékař", "Stomatolog"}))
        Assert.That(home.KryptonHeaderGroup1.ValuesSecondary.Heading, Iz.EqualTo("Počet aktivních upomínek: 2"))
    End Sub

    <Test> Public Sub DeleteAsksAndRemovesTheReminder()
        Dim home = Started("[Zubař]" & vbCrLf & "Label=Kontrola" & vbCrLf & "Date=" & Den(1) & vbCrLf & "[Nájem]" & vbCrLf & "Label=Prosinec" & vbCrLf & "Date=" & Den(2))
        Dialogs.Answer("OK")
        Click(home.ButtonSpecHeaderGroup3)
        Assert.That(Dialogs.Seen, Has.One.StartsWith("Nejprve vyberte upomínku, kterou chcete smazat"))
        home.lblUpomínka.Text = "Zubař"
        Dialogs.Answer("Ne")
        Click(home.ButtonSpecHeaderGroup3)
        Assert.That(Data.Ini("data.ini").GetSectionNames(), Has.Count.EqualTo(2))
        Dialogs.Answer("Ano", "OK")
        Click(home.ButtonSpecHeaderGroup3)
        Assert.That(Dialogs.Seen.Last, Does.StartWith("Upomínka smazána"))
        Assert.That(Data.Ini("data.ini").GetSectionNames(), Iz.EqualTo({"Nájem"}))
        Assert.That(home.gp001.Tag, Iz.EqualTo("Nájem"))
        Assert.That(home.lblUpomínka.Text, Iz.EqualTo("Název upomínky"))
    End Sub

    <Test> Public Sub PostponeByDaysAndByPeriod()
        Dim home = Started("[Zubař]" & vbCrLf & "Label=Kontrola" & vbCrLf & "Date=30.1.2027" & vbCrLf & "PeriodD=1" & vbCrLf & "PeriodM=1" & vbCrLf & "[Nájem]" & vbCrLf & "Label=Prosinec" & vbCrLf & "Date=" & Den(2))
        home.lblUpomínka.Text = "Zubař"
        home.rbOdložitO.Checked = True
        home.KryptonNumericUpDown1.Value = 5
        Dialogs.Answer("OK")
        Click(home.KryptonButton1)
        Assert.That(Dialogs.Seen.Last, Does.StartWith("Odloženo"))
        Assert.That(CDate(Section("Zubař", "Date")), Iz.EqualTo(#2/4/2027#))
        Assert.That(home.lblPlánováno.Text, Iz.EqualTo("Plánováno na: " & #2/4/2027#.ToShortDateString))
        Data.Ini("data.ini").Write("Zubař", "Date", "30.1.2027")
        home.rbOdložitPerioda.Checked = True
        Dialogs.Answer("OK")
        Click(home.KryptonButton1)
        Assert.That(Dialogs.Seen.Last, Does.StartWith("Odloženo o periodu"))
        Assert.That(CDate(Section("Zubař", "Date")), Iz.EqualTo(#2/28/2027#), "days first, then months")
        Assert.That(home.Panel1.Tag, Iz.EqualTo("Zubař"), "the board is rebuilt in date order")
    End Sub

    <Test> Public Sub PostponeRefusesNoSelectionAZeroPeriodAndNoChoice()
        Dim home = Started("[Zubař]" & vbCrLf & "Label=Kontrola" & vbCrLf & "Date=" & Den(1))
        Dialogs.Answer("OK", "OK", "OK")
        Click(home.KryptonButton1)
        home.lblUpomínka.Text = "Zubař"
        home.rbOdložitO.Checked = False
        home.rbOdložitPerioda.Checked = False
        Click(home.KryptonButton1)
        home.rbOdložitPerioda.Checked = True
        Click(home.KryptonButton1)
        Assert.That(Dialogs.Seen, Iz.EqualTo({"Nejprve vyberte upomínku, kterou chcete odložit", "Nejprve vyberte jaký typ odložení chcete provést", "Nelze odložit o periodu (0D/0M)"}))
        Assert.That(Section("Zubař", "Date"), Iz.EqualTo(Den(1)))
    End Sub
End Class
