Imports ComponentFactory.Krypton.Toolkit
Imports Gold_RemindBoard.workIni

Partial Public Class Home
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Práce s panelem"

    Private Sub cmiRozšířeníNaPlochu_Click(sender As System.Object, e As System.EventArgs) Handles cmiRozšířeníNaPlochu.Click
        InternCommand = "Rozšíření"
        myGoldMenuButton.Checked = ButtonCheckState.Checked
        form2.ShowDialog()
    End Sub

    Private Sub cmiAktivace_Click(sender As System.Object, e As System.EventArgs) Handles cmiAktivace.Click
        InternCommand = "Aktivace"
        myGoldMenuButton.Checked = ButtonCheckState.Checked
        ProgramForm.ShowDialog()
    End Sub

    Private Sub cmiAktualizace_Click(sender As System.Object, e As System.EventArgs) Handles cmiAktualizace.Click
        InternCommand = "Aktualizace"
        myGoldMenuButton.Checked = ButtonCheckState.Checked
        ProgramForm.ShowDialog()
    End Sub

    Private Sub cmiMožnostiOkna_Click(sender As System.Object, e As System.EventArgs) Handles cmiMožnostiOkna.Click
        InternCommand = "Možnosti okna"
        myGoldMenuButton.Checked = ButtonCheckState.Checked
        ProgramForm.ShowDialog()
    End Sub

    Private Sub cmiOProgramu_Click(sender As System.Object, e As System.EventArgs) Handles cmiOProgramu.Click
        InternCommand = "O programu"
        myGoldMenuButton.Checked = ButtonCheckState.Checked
        ProgramForm.ShowDialog()
    End Sub

#End Region

    Private Sub KryptonContextMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles cmiZvýrazněníUpomínek.Click
        InternCommand = "Zvýraznit"
        myGoldMenuButton.Checked = ButtonCheckState.Checked
        form2.ShowDialog()
    End Sub

    'Odložit upomínku
    Private Sub KryptonButton1_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton1.Click
        If iniRemind.ReadString(lblUpomínka.Text, "Label", "y76i") = "y76i" Then
            KryptonMessageBox.Show("Nejprve vyberte upomínku, kterou chcete odložit", Me.Text, MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If rbOdložitO.Checked = True Then
            Dim datum As Date = CDate(iniRemind.ReadString(lblUpomínka.Text, "Date", ""))
            datum = datum.AddDays(KryptonNumericUpDown1.Value)
            tempdatecontrol.Value = datum
            iniRemind.Write(lblUpomínka.Text, "Date", CStr(tempdatecontrol.Value))
            lblUpomínka_TextChanged(Nothing, Nothing)
            ReminderBoardCreator()
            KryptonMessageBox.Show("Odloženo", Me.Text, MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
        ElseIf rbOdložitPerioda.Checked = True Then
            If iniRemind.ReadInteger(lblUpomínka.Text, "PeriodD", 0) + iniRemind.ReadInteger(lblUpomínka.Text, "PeriodM", 0) = 0 Then
                KryptonMessageBox.Show("Nelze odložit o periodu (0D/0M)", Me.Text, MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Exclamation)
            Else
                Dim datum As Date = CDate(iniRemind.ReadString(lblUpomínka.Text, "Date", ""))
                datum = datum.AddDays(iniRemind.ReadInteger(lblUpomínka.Text, "PeriodD", 0))
                datum = datum.AddMonths(iniRemind.ReadInteger(lblUpomínka.Text, "PeriodM", 0))
                tempdatecontrol.Value = datum
                iniRemind.Write(lblUpomínka.Text, "Date", CStr(tempdatecontrol.Value))
                lblUpomínka_TextChanged(Nothing, Nothing)
                ReminderBoardCreator()
                KryptonMessageBox.Show("Odloženo o periodu", Me.Text, MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            End If
        Else
            KryptonMessageBox.Show("Nejprve vyberte jaký typ odložení chcete provést", Me.Text, MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Exclamation)
        End If

    End Sub


#Region "Práce se svátky"

    Private Sub cmiSvátky_Click(sender As System.Object, e As System.EventArgs) Handles cmiSvátky.Click
        InternCommand = "Svátky"
        myGoldMenuButton.Checked = ButtonCheckState.Checked
        form2.ShowDialog()
    End Sub

    Private Sub timLoadSvátky_Tick(sender As System.Object, e As System.EventArgs) Handles timLoadSvátky.Tick
        'Načtení svátků
        lbSvátky.Items.Clear()

        Dim f As Integer
        Dim cTODAY As String

        cTODAY = Today.Month
        If cTODAY < 10 Then
            cTODAY = "0" & Today.Month
        Else
            cTODAY = Today.Month
        End If
        If Today.Day < 10 Then
            cTODAY = cTODAY & "0" & Today.Day
        Else
            cTODAY = cTODAY & Today.Day
        End If
        lbSvátky.Items.Add(cTODAY)

        For f = 0 To 999
            Try
                Dim tempsv = iniS.ReadString("SN", "no" & f, "EscapeFromThis")
                If tempsv = "EscapeFromThis" Then
                    KryptonLabel12.Text = "_._."
                    lblSvTyp.Text = ""
                    lblSvNázev.Text = "-"
                    lblSvaDny.Text = "-"
                    Exit For
                Else
                    lbSvátky.Items.Add(tempsv)
                End If
            Catch ex As Exception
                Exit For
            End Try
        Next

        For c = 0 To lbSvátky.Items.Count - 1
            'Vyhodit aktuální den z dílčího seznamu
            If lbSvátky.Items(c) = cTODAY Then
                Dim cc As Integer = c
                lbSvátky.Items.RemoveAt(c)

                If KryptonNumericUpDown2.TextAlign = HorizontalAlignment.Right Then
                    KryptonNumericUpDown2.TextAlign = HorizontalAlignment.Left
                    KryptonNumericUpDown2.Value = c
                End If

                Exit For
            End If
        Next

        KryptonNumericUpDown2_ValueChanged(Nothing, Nothing)

    End Sub

    Private Sub KryptonNumericUpDown2_ValueChanged(sender As System.Object, e As EventArgs) Handles KryptonNumericUpDown2.ValueChanged
        Try
            lblSvNázev.Text = lbSvátky.Items(Convert.ToInt32(KryptonNumericUpDown2.Value)).ToString.Remove(0, 7) & " "
            KryptonLabel12.Text = lbSvátky.Items(Convert.ToInt32(KryptonNumericUpDown2.Value)).ToString.Substring(2, 2) & "." & lbSvátky.Items(Convert.ToInt32(KryptonNumericUpDown2.Value)).ToString.Substring(0, 2) & "."
            If lbSvátky.Items(Convert.ToInt32(KryptonNumericUpDown2.Value)).ToString.Substring(5, 1) = "S" Then
                lblSvTyp.Text = "Sv."
            ElseIf lbSvátky.Items(Convert.ToInt32(KryptonNumericUpDown2.Value)).ToString.Substring(5, 1) = "N" Then
                lblSvTyp.Text = "Nar."
            ElseIf lbSvátky.Items(Convert.ToInt32(KryptonNumericUpDown2.Value)).ToString.Substring(5, 1) = "O" Then
                lblSvTyp.Text = "-"
            End If

            'rozsvítit/zhasnout upomínku 
            tempDate.Value = CDate(KryptonLabel12.Text & Now.Year)

            lblSvaDny.Text = tempDate.Value.DayOfYear - Today.DayOfYear

            If lblSvaDny.Text < 0 Then
                lblSvaDny.Text += 365
            End If

            If lblSvaDny.Text < 3 Then
                lblSvaDny.StateCommon.ShortText.Color1 = Color.Magenta
            ElseIf lblSvaDny.Text < 7 Then
                lblSvaDny.StateCommon.ShortText.Color1 = Color.DarkMagenta
            Else
                lblSvaDny.StateCommon.ShortText.Color1 = Nothing
            End If


        Catch ex As Exception
            Try
                KryptonNumericUpDown2.Value = 0
            Catch ex2 As Exception
            End Try
        End Try
    End Sub

    Private Sub KryptonButton2_Click_1(sender As System.Object, e As System.EventArgs) Handles KryptonButton2.Click
        Try
            KryptonNumericUpDown2.Value += 1
        Catch ex As Exception
            Try
                KryptonNumericUpDown2.Value = 0
            Catch ex2 As Exception

            End Try
        End Try
    End Sub

    Private Sub KryptonButton3_Click_1(sender As System.Object, e As System.EventArgs) Handles KryptonButton3.Click
        Try
            KryptonNumericUpDown2.Value -= 1
        Catch ex As Exception
            Try
                KryptonNumericUpDown2.Value = lbSvátky.Items.Count - 1
            Catch ex2 As Exception

            End Try
        End Try
    End Sub

#End Region

    Private Sub ButtonSpecHeaderGroup5_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSpecHeaderGroup5.Click
        InternCommand = "Svátky"
        myGoldMenuButton.Checked = ButtonCheckState.Checked
        form2.ShowDialog()
    End Sub
End Class
