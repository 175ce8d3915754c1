Imports System.ComponentModel
Imports System.Windows.Forms.Keys
Imports Microsoft.Win32
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports ComponentFactory.Krypton.Toolkit
Partial Public Class Home
    Inherits KryptonForm

    Sub KontrolaAktualizace()
        Try
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\dwn.txt") = True Then My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\dwn.txt")
            My.Computer.Network.DownloadFile("http://remindboard.example/aktual/vergrb.txt", My.Application.Info.DirectoryPath & "\dwn", Nothing, Nothing, False, 99999, True)
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\dwn") = True Then My.Computer.FileSystem.RenameFile(My.Application.Info.DirectoryPath & "\dwn", "dwn.txt")
            Try
                FileOpen(1, My.Application.Info.DirectoryPath & "\dwn.txt", OpenMode.Input)
                netverze = LineInput(1)
                FileClose(1)
            Catch ex As Exception
                netverze = "0.01"
                HbtnAktualNelze.Visible = True
            End Try
        Catch ex As Exception
            netverze = "0.01"
            Try
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\dwn.txt")
            Catch ex1 As Exception
            End Try
        End Try
    End Sub

    Sub KontrolaAktivace()
        Dim str As String = ini.ReadString("Activate", "Key", "0100-1000-0000-1111")
        Try
            str = str.Replace("-", "")
            str = Int(str.Remove(0, 2)) / Int(str.Substring(0, 2))
            If str.Length = 11 Then
                str = "0" & str
            ElseIf str.Length = 10 Then
                str = "00" & str
            ElseIf str.Length = 9 Then
                str = "000" & str
            End If
            str = str.Substring(8, 4)
            If str = oznaceniprogramu Or str = "9999" Then
                aktivováno = True
            Else
                aktivováno = False
            End If
        Catch ex As Exception
            aktivováno = False
        End Try
    End Sub

    Private Sub KryptonButton2_Click(sender As Object, e As EventArgs)
        HbtnAktivace.Style = PaletteButtonStyle.FormClose
    End Sub

    Private Sub KryptonButton5_Click(sender As Object, e As EventArgs)
        ProgramForm.ShowDialog()
    End Sub

    Private Sub HbtnAktualizace_Click(sender As Object, e As EventArgs) Handles HbtnAktualizace.Click
        If KryptonMessageBox.Show("Novější verze je k dispozici. Chcete ji stáhnout?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Dim webBrowser1 As New WebBrowser()
            webBrowser1.Url = New System.Uri("http://remindboard.example/download/grb.exe")
        End If
    End Sub

    Private Sub bgwAktualizaceAktivac_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwAktualizaceAktivac.DoWork
        KontrolaAktualizace()
        KontrolaAktivace()
    End Sub

    Private Sub bgwAktualizaceAktivac_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwAktualizaceAktivac.RunWorkerCompleted
        If netverze > pcverze Then
            HbtnAktualizace.Visible = True
        ElseIf netverze = "0.01" Then
            HbtnAktualNelze.Visible = True
        End If

        ProgramForm.lblNejnovějšíVerze.Text = "Nejnovější verze: " & netverze
        If Not aktivováno Then
            timNeaktivováno.Enabled = True
            ProgramForm.HbtnAktivaceOnline.Visible = True
            ProgramForm.gbOnlineAktivace.Enabled = True
            ProgramForm.gbOfflineAktivace.Enabled = True
            ProgramForm.lblAktivováno.Visible = False
        Else
            HbtnAktivace.Visible = False
            ProgramForm.gbOnlineAktivace.Enabled = False
            ProgramForm.gbOfflineAktivace.Enabled = False
            ProgramForm.lblAktivováno.Visible = True
        End If
    End Sub

    Private Sub HbtnAktivace_Click(sender As Object, e As EventArgs) Handles HbtnAktivace.Click
        InternCommand = "Aktivace"
        ProgramForm.ShowDialog()
    End Sub

    Private Sub HbtnAktualNelze_Click(sender As Object, e As EventArgs) Handles HbtnAktualNelze.Click
        If KryptonMessageBox.Show("Nepodařilo se zkontrolovat aktualizaci." & vbNewLine & "Chcete přejít na web a ověřit aktuálnost tohoto programu?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Try
                System.Diagnostics.Process.Start("http:\\remindboard.example")
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub niNotify_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles niNotify.MouseDoubleClick
        niNotify.Visible = False
        Me.Show()
        If ini.ReadString("General", "OnTask", "True") Then Me.ShowInTaskbar = True
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub niNotify_Click(sender As Object, e As EventArgs) Handles niNotify.Click
        niNotify.Visible = False
        Me.Show()
        If ini.ReadString("General", "OnTask", "True") Then Me.ShowInTaskbar = True
        Me.WindowState = FormWindowState.Normal
    End Sub

    Sub zápsiJumplistu()
        Try
            MYjumplist = Microsoft.WindowsAPICodePack.Taskbar.JumpList.CreateJumpList()
            MYjumplist.ClearAllUserTasks()

            Dim category1 As JumpListCustomCategory = New JumpListCustomCategory("Úkoly")
            Dim categorynejoblíbenější As JumpListCustomCategory = New JumpListCustomCategory("Nejoblíbenější poznámka")
            Dim categoryonline As JumpListCustomCategory = New JumpListCustomCategory("Online")

            If ini.ReadString("JumpList", "Item1Name", "") <> "" And My.Computer.FileSystem.FileExists(ini.ReadString("JumpList", "Item1Path", "")) Then
                Dim task4 As JumpListLink = New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly().Location, Me.Text)
                task4.Title = ini.ReadString("JumpList", "Item1Name", "")
                task4.Arguments = """" & ini.ReadString("JumpList", "Item1Path", "") & """"
                categorynejoblíbenější.AddJumpListItems(task4)
                MYjumplist.AddCustomCategories(categorynejoblíbenější)
            End If

            Dim task1 As JumpListLink = New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly().Location, Me.Text)
            task1.Title = "Aktivovat program"
            task1.Arguments = "actme"
            category1.AddJumpListItems(task1)
            Dim task2 As JumpListLink = New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly().Location, Me.Text)
            task2.Title = "Zálohování poznámek"
            task2.Arguments = "backup"
            category1.AddJumpListItems(task2)
            Dim task3 As JumpListLink = New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly().Location, Me.Text)
            task3.Title = "Manažer poznámek"
            task3.Arguments = "manager"
            category1.AddJumpListItems(task3)
            MYjumplist.AddCustomCategories(category1)

            categoryonline.AddJumpListItems(New JumpListLink("http:\\remindboard.example", "Navštívit web programu"))
            MYjumplist.AddCustomCategories(categoryonline)
            MYjumplist.Refresh()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub timNeaktivováno_Tick(sender As Object, e As EventArgs) Handles timNeaktivováno.Tick
        HbtnNeaktivováno.Text = "Neaktivováno, počkejte prosím..." & neaktivovanéZdržení
        neaktivovanéZdržení -= 1
        If neaktivovanéZdržení = -1 Then
            timNeaktivováno.Enabled = False
            HbtnNeaktivováno.Visible = False
            HbtnAktivace.Visible = True
            KryptonGroup1.Visible = False
        Else
            HbtnNeaktivováno.Visible = True
            KryptonGroup1.Dock = DockStyle.Fill
            KryptonGroup1.Visible = True
        End If
    End Sub

    Private Sub KryptonButton3_Click(sender As Object, e As EventArgs)
        raldaTroMenuButton.Checked = ButtonCheckState.Checked
        form2.ShowDialog()
    End Sub

    Private Sub lblUpomínka_TextChanged(sender As Object, e As EventArgs) Handles lblUpomínka.TextChanged
        lblPopis.Text = "Popis: " & iniRemind.ReadString(lblUpomínka.Text, "Label", "")
        lblPlánováno.Text = "Plánováno na: " & iniRemind.ReadString(lblUpomínka.Text, "Date", "")
        lblVytvořeno.Text = "Vytvořeno: " & iniRemind.ReadString(lblUpomínka.Text, "Create", "")
        lblStav.Text = "Stav: " & iniRemind.ReadString(lblUpomínka.Text, "State", "")
        If lblStav.Text = "Stav: " And lblUpomínka.Text <> "Název upomínky" Then lblStav.Text = "Stav: Nezadáno"
        lblPeriod.Text = "Perioda: " & iniRemind.ReadString(lblUpomínka.Text, "PeriodD", "0") & "D/" & iniRemind.ReadString(lblUpomínka.Text, "PeriodM", "0") & "M"
        Dim prity As String = iniRemind.ReadString(lblUpomínka.Text, "Priority", "Nezadáno")
        If prity = "Nezadáno" Then
            PictureBox1.Image = My.Resources.pri_neni
        ElseIf prity = "Nízká" Then
            PictureBox1.Image = My.Resources.pri_nizka
        ElseIf prity = "Normální" Then
            PictureBox1.Image = My.Resources.pri_normalni
        ElseIf prity = "Vysoká" Then
            PictureBox1.Image = My.Resources.pri_vysoka
        ElseIf prity = "Nejvyšší" Then
            PictureBox1.Image = My.Resources.pri_nejvyssi
        ElseIf prity = "Žádná" Then
            PictureBox1.Image = My.Resources.pri_zadna
        End If
    End Sub

    Private Sub ButtonSpecHeaderGroup1_Click(sender As Object, e As EventArgs) Handles ButtonSpecHeaderGroup1.Click
        If iniRemind.ReadString(lblUpomínka.Text, "Label", "y76i") = "y76i" Then
            KryptonMessageBox.Show("Nejprve vyberte upomínku, kterou chcete upravit", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            tbEditNázev.Text = lblUpomínka.Text
            tbEditPopis.Text = iniRemind.ReadString(lblUpomínka.Text, "Label", "")
            tbEditPlán.Value = iniRemind.ReadString(lblUpomínka.Text, "Date", "")
            tbEditPriorita.Text = iniRemind.ReadString(lblUpomínka.Text, "Priority", "")
            tbeditvytvořeno.Text = iniRemind.ReadString(lblUpomínka.Text, "Create", "")
            tbEditStav.Text = iniRemind.ReadString(lblUpomínka.Text, "State", "")
            numPerDen.Text = iniRemind.ReadInteger(lblUpomínka.Text, "PeriodD", 0)
            numPerMon.Text = iniRemind.ReadInteger(lblUpomínka.Text, "PeriodM", 0)
            HbtnUložit.Style = PaletteButtonStyle.Inherit
            lblEditLast.Text = lblUpomínka.Text
        End If
    End Sub

    Private Sub lblUpomínka_Paint(sender As Object, e As PaintEventArgs) Handles lblUpomínka.Paint

    End Sub

    Private Sub ButtonSpecHeaderGroup3_Click(sender As Object, e As EventArgs) Handles HbtnUložit.Click

        If iniRemind.GetSectionNames.Count > 24 Then
            KryptonMessageBox.Show("24 upomínek je aktivních, další není možné uložit", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim LetMeSaveIt As Boolean = True
        If iniRemind.ReadString(tbEditNázev.Text, "Create", "není") <> "není" Then
            If tbEditNázev.Text = lblEditLast.Text Then
                'saved
            Else
                If KryptonMessageBox.Show("Upomínka s tímto názvem již existuje. Chcete jí přepsat?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    LetMeSaveIt = False
                    Exit Sub
                End If
            End If
        ElseIf lblEditLast.Text = "Saved" Then

        ElseIf tbEditNázev.Text <> lblEditLast.Text Then
            TaskNahradit.ShowDialog()
            Exit Sub
        End If

        If tbEditNázev.Text.Length < 4 Then
            KryptonMessageBox.Show("Název upomínky je příliž krátký", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            LetMeSaveIt = False
        End If

        If LetMeSaveIt Then
            iniRemind.Write(tbEditNázev.Text, "Label", tbEditPopis.Text)
            iniRemind.Write(tbEditNázev.Text, "Date", tbEditPlán.Text)
            iniRemind.Write(tbEditNázev.Text, "Priority", tbEditPriorita.Text)
            iniRemind.Write(tbEditNázev.Text, "PeriodD", numPerDen.Value)
            iniRemind.Write(tbEditNázev.Text, "PeriodM", numPerMon.Value)
            If tbeditvytvořeno.Text = "-?-" Then
                iniRemind.Write(tbEditNázev.Text, "Create", Today)
            Else
                iniRemind.Write(tbEditNázev.Text, "Create", tbeditvytvořeno.Text)
            End If
            iniRemind.Write(tbEditNázev.Text, "State", tbEditStav.Text)
            tbEditNázev.Text = ""
            tbEditPopis.Text = ""
            tbEditPlán.Value = Today
            tbEditPriorita.Text = "Nezadáno"
            tbeditvytvořeno.Text = ""
            tbEditStav.Text = "Nezadáno"
            lblEditLast.Text = "Saved"
            HbtnUložit.Style = PaletteButtonStyle.Inherit
            ReminderBoardCreator()
            lblUpomínka_TextChanged(Nothing, Nothing)
            KryptonMessageBox.Show("Uloženo", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub tbEditNázev_TextChanged(sender As Object, e As EventArgs) Handles tbEditNázev.TextChanged
        HbtnUložit.Style = PaletteButtonStyle.FormClose
    End Sub

    Private Sub tbEditPopis_TextChanged(sender As Object, e As EventArgs) Handles tbEditPopis.TextChanged
        HbtnUložit.Style = PaletteButtonStyle.FormClose
    End Sub

    Private Sub tbEditPlán_ValueChanged(sender As Object, e As EventArgs) Handles tbEditPlán.ValueChanged
        HbtnUložit.Style = PaletteButtonStyle.FormClose
    End Sub

    Private Sub tbEditPriorita_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tbEditPriorita.SelectedIndexChanged
        HbtnUložit.Style = PaletteButtonStyle.FormClose
    End Sub

    Private Sub tbEditStav_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tbEditStav.SelectedIndexChanged
        HbtnUložit.Style = PaletteButtonStyle.FormClose
    End Sub

    Private Sub KryptonTaskDialogCommand1_Execute(sender As Object, e As EventArgs) Handles KryptonTaskDialogCommand1.Execute
        Dim LetMeSaveIt As Boolean = True
        If tbEditNázev.Text.Length < 4 Then
            KryptonMessageBox.Show("Název upomínky je příliž krátký", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            LetMeSaveIt = False
        End If

        If LetMeSaveIt Then
            iniRemind.Write(tbEditNázev.Text, "Label", tbEditPopis.Text)
            iniRemind.Write(tbEditNázev.Text, "Date", tbEditPlán.Text)
            iniRemind.Write(tbEditNázev.Text, "Priority", tbEditPriorita.Text)
            iniRemind.Write(tbEditNázev.Text, "Create", tbeditvytvořeno.Text)
            iniRemind.Write(tbEditNázev.Text, "State", tbEditStav.Text)
            iniRemind.DeleteSection(lblEditLast.Text)
            tbEditNázev.Text = ""
            tbEditPopis.Text = ""
            tbEditPlán.Value = Today
            tbEditPriorita.Text = "Nezadáno"
            tbeditvytvořeno.Text = ""
            tbEditStav.Text = "Nezadáno"
            lblEditLast.Text = "Saved"
            HbtnUložit.Style = PaletteButtonStyle.Inherit
            ReminderBoardCreator()
            KryptonMessageBox.Show("Uloženo", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub KryptonTaskDialogCommand2_Execute(sender As Object, e As EventArgs) Handles KryptonTaskDialogCommand2.Execute
        Dim LetMeSaveIt As Boolean = True
        If tbEditNázev.Text.Length < 4 Then
            KryptonMessageBox.Show("Název upomínky je příliž krátký", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            LetMeSaveIt = False
        End If

        If LetMeSaveIt Then
            iniRemind.Write(tbEditNázev.Text, "Label", tbEditPopis.Text)
            iniRemind.Write(tbEditNázev.Text, "Date", tbEditPlán.Text)
            iniRemind.Write(tbEditNázev.Text, "Priority", tbEditPriorita.Text)
            iniRemind.Write(tbEditNázev.Text, "Create", tbeditvytvořeno.Text)
            iniRemind.Write(tbEditNázev.Text, "State", tbEditStav.Text)
            tbEditNázev.Text = ""
            tbEditPopis.Text = ""
            tbEditPlán.Value = Today
            tbEditPriorita.Text = "Nezadáno"
            tbeditvytvořeno.Text = ""
            tbEditStav.Text = "Nezadáno"
            lblEditLast.Text = "Saved"
            HbtnUložit.Style = PaletteButtonStyle.Inherit
            ReminderBoardCreator()
            KryptonMessageBox.Show("Uloženo", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub ButtonSpecHeaderGroup3_Click_1(sender As Object, e As EventArgs) Handles ButtonSpecHeaderGroup3.Click
        If iniRemind.ReadString(lblUpomínka.Text, "Label", "y76i") = "y76i" Then
            KryptonMessageBox.Show("Nejprve vyberte upomínku, kterou chcete smazat", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            If KryptonMessageBox.Show("Opravdu chcete odstranit zvolenou upomínku?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                iniRemind.DeleteSection(lblUpomínka.Text)
                ReminderBoardCreator()
                lblUpomínka.Text = "Název upomínky"
                lblPopis.Text = "Popis: "
                lblPlánováno.Text = "Plánováno na: "
                lblVytvořeno.Text = "Vytvořeno: "
                lblStav.Text = "Stav: "
                lblPeriod.Text = "Perioda: "
                PictureBox1.Image = My.Resources.pri_neni
                KryptonMessageBox.Show("Upomínka smazána", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    Private Sub ButtonSpecHeaderGroup4_Click(sender As Object, e As EventArgs) Handles ButtonSpecHeaderGroup4.Click
        ReminderBoardCreator()
    End Sub

    Private Sub cmiZavřítProgram_Click(sender As Object, e As EventArgs) Handles cmiZavřítProgram.Click
        Me.Close()
    End Sub

    Private Sub raldaTroKontextMenu_Opening(sender As Object, e As CancelEventArgs) Handles raldaTroKontextMenu.Opening
    End Sub


End Class
