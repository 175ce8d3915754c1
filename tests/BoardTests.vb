''' <summary>The board of active reminders, and picking one.</summary>
Public Class BoardTests
    Inherits WindowTest

    Private Sub ThreeReminders()
        Data.Reminders("[Zubař]" & vbCrLf & "Label=Kontrola" & vbCrLf & "Date=" & Den(3) & vbCrLf & "Priority=Vysoká" & vbCrLf & "Create=1.12.2026" & vbCrLf & "State=Plánováno" & vbCrLf & "PeriodD=7" & vbCrLf & "PeriodM=1" & vbCrLf &
                       "[Dárky]" & vbCrLf & "Label=Vánoce" & vbCrLf & "Date=" & Den(0) & vbCrLf & "Priority=Nejvyšší" & vbCrLf & "Progress=050" & vbCrLf &
                       "[Nájem]" & vbCrLf & "Label=Prosinec" & vbCrLf & "Date=" & Den(-2) & vbCrLf & "Priority=Normální")
    End Sub

    Private Function Shown(ByVal home As Gold_RemindBoard.Home) As List(Of String)
        Dim names As New List(Of String)
        For Each panel As Control In home.FlowLayoutPanel2.Controls
            If panel.Visible Then names.Add(CStr(panel.Tag))
        Next
        Return names
    End Function

    <Test> Public Sub ListsRemindersInDateOrderWithTodayRowAndIcon()
        ThreeReminders()
        Data.SetIni("[General]" & vbCrLf & "Ico=no3" & vbCrLf & "Sep=True")
        Dim home = StartHome()
        Assert.That(Shown(home), Iz.EqualTo({"Nájem", "", "Dárky", "Zubař"}))
        Assert.That(home.KryptonHeaderGroup1.ValuesSecondary.Heading, Iz.EqualTo("Počet aktivních upomínek: 3"))
        Assert.That(home.Panel1.Controls.Find("iko_dnes3", False), Iz.Empty)
        Assert.That(home.Panel1.Controls.OfType(Of Label).Any(Function(l) l.Text = Den(0)), "the today row shows today's date")
        Assert.That(home.Panel2.Controls.Find("iko_dnes3", False), Has.Length.EqualTo(1))
        Assert.That(home.Panel3.Controls.Find("iko_dnes3", False), Iz.Empty)
        Assert.That(home.Panel2.BackgroundImage, Iz.Not.Null, "Progress picture")
        Assert.That(home.gp001.BackgroundImage, Iz.Null)
    End Sub

    <Test> Public Sub WithoutSepNoTodayRowAndReloadReadsTheFileAgain()
        ThreeReminders()
        Data.SetIni("[General]" & vbCrLf & "Sep=False")
        Dim home = StartHome()
        Assert.That(Shown(home), Iz.EqualTo({"Nájem", "Dárky", "Zubař"}))
        Assert.That(home.Panel1.Controls.Find("iko_dnes1", False), Has.Length.EqualTo(1))
        Data.Ini("data.ini").DeleteSection("Nájem")
        Click(home.ButtonSpecHeaderGroup4)
        Assert.That(Shown(home), Iz.EqualTo({"Dárky", "Zubař"}))
        Assert.That(home.KryptonHeaderGroup1.ValuesSecondary.Heading, Iz.EqualTo("Počet aktivních upomínek: 2"))
    End Sub

    <Test> Public Sub ClickingAPanelShowsItsDetails()
        ThreeReminders()
        Dim home = StartHome()
        Dialogs.Click(home.Panel3.Controls.OfType(Of Label).First())
        Assert.That(home.lblUpomínka.Text, Iz.EqualTo("Zubař"))
        Assert.That(home.lblPopis.Text, Iz.EqualTo("Popis: Kontrola"))
        Assert.That(home.lblPlánováno.Text, Iz.EqualTo("Plánováno na: " & Den(3)))
        Assert.That(home.lblStav.Text, Iz.EqualTo("Stav: Plánováno"))
        Assert.That(home.lblPeriod.Text, Iz.EqualTo("Perioda: 7D/1M"))
        Dialogs.Click(home.gp001)
        Assert.That(home.lblStav.Text, Iz.EqualTo("Stav: Nezadáno"), "an empty state")
    End Sub
End Class
