' Handlers of the Home form for browsing dated entries kept in lbSvátky, plus a few header, help
' and postponement controls. KryptonNumericUpDown2 holds the selected item index, and its
' ValueChanged handler parses that item's text into the name, date, kind and days-left labels. The
' next and previous buttons only change that number, so every display refresh runs through
' ValueChanged, and they wrap around when the control rejects a value.
Imports System.Deployment.Application

Partial Public Class Home
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub KryptonNumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonNumericUpDown2.ValueChanged
        Try
            ' Item text is read by fixed positions: characters 0-1 and 2-3 are swapped into a
            ' "dd.mm." label, character 5 picks the kind, and the name starts at 7; for example,
            ' "0315" at the start gives "15.03.".
            lblSvNázev.Text = Me.lbSvátky.Items.Item(Me.KryptonNumericUpDown2.Value).ToString.Remove(0, 7) & " "
            KryptonLabel12.Text = Me.lbSvátky.Items.Item(Me.KryptonNumericUpDown2.Value).ToString.Substring(2, 2) & "." & Me.lbSvátky.Items.Item(Me.KryptonNumericUpDown2.Value).ToString.Substring(0, 2) & "."

            If Me.lbSvátky.Items.Item(Me.KryptonNumericUpDown2.Value).ToString.Substring(5, 1) = "S" Then
                lblSvTyp.Text = "Sv."
            ElseIf Me.lbSvátky.Items.Item(Me.KryptonNumericUpDown2.Value).ToString.Substring(5, 1) = "N" Then
                lblSvTyp.Text = "Nar."
            ElseIf Me.lbSvátky.Items.Item(Me.KryptonNumericUpDown2.Value).ToString.Substring(5, 1) = "O" Then
                lblSvTyp.Text = "-"
            End If

            'rozsvítit/zhasnout upomínku
            ' The day and month of the "dd.mm." label in the current year. DateSerial carries a day
            ' past the month's end over, so 29 February counts to 1 March in other years.
            tempDate.Value = DateSerial(Now.Year, KryptonLabel12.Text.Substring(3, 2), KryptonLabel12.Text.Substring(0, 2))
            ' Days from today to the date this year; a past date wraps by 365, so today being day
            ' 360 and the date day 5 gives -355 + 365 = 10.
            Me.lblSvaDny.Text = tempDate.Value.DayOfYear - Today.DayOfYear
            If lblSvaDny.Text < 0 Then
                lblSvaDny.Text += 365
            End If

            ' Under 3 days shows Magenta, 3 to 6 shows DarkMagenta, and the default colour is used
            ' otherwise.
            If lblSvaDny.Text < 3 Then
                lblSvaDny.StateCommon.ShortText.Color1 = Color.Magenta
            ElseIf lblSvaDny.Text < 7 Then
                lblSvaDny.StateCommon.ShortText.Color1 = Color.DarkMagenta
            Else
                lblSvaDny.StateCommon.ShortText.Color1 = Nothing
            End If
        Catch ex As Exception
            ' On any parsing failure, such as an index past the list's end, the selection returns
            ' to 0, which raises ValueChanged again; a failing reset is ignored.
            Try
                Me.KryptonNumericUpDown2.Value = 0
            Catch ex2 As Exception

            End Try
        End Try
    End Sub

    Private Sub KryptonButton2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        Try
            ' A value beyond the control's range throws, and the catch wraps the selection to the
            ' first item.
            Me.KryptonNumericUpDown2.Value += 1
        Catch ex As Exception
            Try
                Me.KryptonNumericUpDown2.Value = 0
            Catch ex2 As Exception

            End Try
        End Try
    End Sub

    Private Sub KryptonButton3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click
        Try
            ' Stepping below the range wraps to the last list index.
            Me.KryptonNumericUpDown2.Value -= 1
        Catch ex As Exception
            Try
                Me.KryptonNumericUpDown2.Value = Me.lbSvátky.Items.Count - 1
            Catch ex2 As Exception

            End Try
        End Try
    End Sub

    Private Sub ButtonSpecHeaderGroup5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpecHeaderGroup5.Click
        ' InternCommand is set before form2 is shown modally, and execution waits here until form2
        ' closes.
        InternCommand = "Svátky"
        myGoldMenuButton.Checked = ComponentFactory.Krypton.Toolkit.ButtonCheckState.Checked
        form2.ShowDialog()
    End Sub

    Private Sub KryptonButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton4.Click
        HbtnAktivace_Click(Nothing, Nothing)
    End Sub

    Private Sub ButtonSpecAny2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpecAny2.Click
        Try
            System.Diagnostics.Process.Start("http://help.example/onlinehelp/grb23.html")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub tempOdložení_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tempOdložení.TextChanged
        ' A positive postponement value selects the periodic option and reuses KryptonButton1's
        ' click handler with no sender.
        If tempOdložení.Text > 0 Then
            rbOdložitPerioda.Checked = True
            KryptonButton1_Click(Nothing, Nothing)
        End If

    End Sub

End Class
