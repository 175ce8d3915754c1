Imports Gold_RemindBoard_2_GG.My

''' <summary>The desktop widget Form1.</summary>
Public Class WidgetTests
    Inherits WindowTest

    Private Function StartWidget() As Gold_RemindBoard_2_GG.Form1
        Dim widget = MyProject.Forms.Form1
        widget.Show()
        Pump(100)
        Return widget
    End Function

    Private Sub Today(ByVal ParamArray names As String())
        Dim text As String = "[Zítra]" & vbCrLf & "Date=" & Den(1) & vbCrLf
        For Each name In names
            text &= "[" & name & "]" & vbCrLf & "Date=" & Den(0) & vbCrLf & "Priority=" & name.Substring(2) & vbCrLf
        Next
        Data.Reminders(text)
    End Sub

    <Test> Public Sub TodaysRemindersFillTheHeadersWithPriorityColoursAndRefreshWhenDataIniIsWritten()
        Today("1 Nízká", "2 Normální", "3 Vysoká", "4 Nejvyšší", "5 Žádná", "6 -")
        Dim widget = StartWidget()
        Dim headers = {widget.KryptonHeader1, widget.KryptonHeader2, widget.KryptonHeader3, widget.KryptonHeader4, widget.KryptonHeader5}
        Assert.That(headers.Select(Function(h) h.Text), Iz.EqualTo({"1 Nízká", "2 Normální", "3 Vysoká", "4 Nejvyšší", "5 Žádná"}))
        Assert.That(headers.Select(Function(h) h.StateCommon.Back.Color2), Iz.EqualTo({Color.FromArgb(198, 218, 255), Color.FromArgb(199, 189, 255), Color.FromArgb(225, 176, 255), Color.FromArgb(255, 166, 255), Color.FromArgb(209, 246, 255)}))
        Assert.That(widget.KryptonHeader6.Visible, "more than five: ""Další upomínky""")
        For Each header In headers.Append(widget.KryptonHeader6)
            Assert.That(WaitFor(Function() Whole(header)), header.Text & " is seen whole")
        Next
        Assert.That(widget.MaximumSize.Height, Iz.EqualTo(252))

        Today("1 Nízká", "6 -")
        widget.Timer1.Interval = 50
        Assert.That(WaitFor(Function() Not widget.KryptonHeader3.Visible), "writing data.ini refreshes the headers")
        Assert.That(widget.KryptonHeader2.Text & " " & widget.KryptonHeader2.StateCommon.Back.Color2.ToArgb(), Iz.EqualTo("6 - " & Color.FromArgb(230, 230, 230).ToArgb()))
        Assert.That(widget.KryptonHeader6.Visible, Iz.False)
        Assert.That(widget.MaximumSize.Height & " " & widget.MinimumSize.Height, Iz.EqualTo("124 124"))
    End Sub

    <Test> Public Sub NoReminderTodayLeavesTheSmallestWindow()
        Today()
        Dim widget = StartWidget()
        Assert.That(widget.KryptonHeader1.Visible, Iz.False)
        Assert.That(widget.MaximumSize.Height, Iz.EqualTo(92))
    End Sub

    <Test> Public Sub TheTopHeaderAlternatesWithTheNextNameDay()
        Data.Names("[SN]" & vbCrLf & "no0=" & Now.AddDays(1).ToString("MMdd") & " N Petr" & vbCrLf & "no1=" & Now.AddDays(2).ToString("MMdd") & " S Eva")
        Dim widget = StartWidget()
        Dim seen As New HashSet(Of String)
        widget.Timer1.Interval = 20
        WaitFor(Function()
                    seen.Add(widget.KryptonHeader8.Text)
                    Return seen.Count >= 3
                End Function)
        Assert.That(seen, Iz.SupersetOf({"Dnešní upomínky:", Now.AddDays(1).ToString("dd.MM.") & " má Petr narozeniny"}))
        Assert.That(seen, Has.None.Contains("Eva"))
    End Sub

    <Test> Public Sub AfterTheLastNameDayOfTheYearComesTheFirst()
        Data.Names("[SN]" & vbCrLf & "no0=0101 O Nový rok")
        Dim widget = StartWidget()
        widget.Timer1.Interval = 20
        Assert.That(WaitFor(Function() widget.KryptonHeader8.Text = "01.01. Nový rok"))
    End Sub

    <Test> Public Sub OpensTheMainProgramOrTheUACOneAndShowsAFailure()
        Today("1 Nízká", "2 Normální", "3 Vysoká", "4 Nejvyšší", "5 Žádná", "6 -")
        Dim widget = StartWidget()
        Dim before = Processes("Gold! RemindBoard.exe")
        Click(widget.ButtonSpecAny6)
        Assert.That(StartedAndRunning("Gold! RemindBoard.exe", before), "Další upomínky starts the main program")
        Data.SetIni("[GeneralGG]" & vbCrLf & "UAC=True")
        Dialogs.Answer("OK")
        Click(widget.ButtonSpecs(0))
        Dim strip = widget.KryptonContextMenu1.Strip
        strip.Close()
        strip.Items.OfType(Of ToolStripMenuItem).First(Function(i) i.Text = "Spustit Gold! RemindBoard").PerformClick()
        Assert.That(Dialogs.Seen, Has.One.StartsWith("Vyskytl se problém při spouštění hlavního programu:"))
    End Sub

    <Test> Public Sub ClosingFromTheMenuSavesPositionAndWidth()
        Dim widget = StartWidget()
        widget.Location = New Point(333, 222)
        widget.Width = 200
        Click(widget.ButtonSpecs(0))
        Dim strip = widget.KryptonContextMenu1.Strip
        strip.Close()
        strip.Items.OfType(Of ToolStripMenuItem).First(Function(i) i.Text = "Ukončit rozšíření").PerformClick()
        Assert.That(WaitFor(Function() widget.IsDisposed OrElse Not widget.Visible), "the widget closes")
        Dim ini = Data.Ini("set.ini")
        Assert.That({ini.ReadInteger("GeneralGG", "LocX", 0), ini.ReadInteger("GeneralGG", "LocY", 0), ini.ReadInteger("GeneralGG", "Wid", 0)}, Iz.EqualTo({333, 222, 200}))
    End Sub
End Class
