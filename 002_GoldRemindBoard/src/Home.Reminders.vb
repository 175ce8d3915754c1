' Partial of the main form that drives the reminder board, with each reminder stored as an INI
' section in iniRemind named after the reminder. It shows the details of the reminder named in
' lblUpomínka, edits, renames, copies, deletes and postpones reminders, and calls
' ReminderBoardCreator after each change so the board matches the file. The editor marks unsaved
' changes by switching HbtnUložit.Style to FormClose and back to Inherit. Context-menu handlers
' set InternCommand before opening a dialog modally. A timer lists name-day entries from iniS
' around today's date, and a separate routine builds the taskbar jump list.
Imports WinApi = Microsoft.WindowsAPICodePack.Taskbar
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class Home
    Inherits KryptonForm

#Region "Jump listy"
    ''' <summary>
    ''' Rebuilds the taskbar jump list on each call. Every link points at this program's own
    ''' executable with an argument string, so choosing an item starts the program with that
    ''' argument. The favourite-note category is added only when the INI entries allow it, the task
    ''' and online categories are added in every successful run, and any exception is swallowed so a
    ''' failure here does not reach the caller.
    ''' </summary>
    Sub zápsiJumplistu()
        Try
            MYjumplist = WinApi.JumpList.CreateJumpList()
            ' Clears earlier user tasks so that repeated calls do not pile up duplicate entries.
            MYjumplist.ClearAllUserTasks()

            Dim kategorieÚkoly As New WinApi.JumpListCustomCategory("Úkoly")
            Dim kategorieOnline As New WinApi.JumpListCustomCategory("Online")
            Dim kategorieOblíbená As New WinApi.JumpListCustomCategory("Nejoblíbenější poznámka")


            ' Both conditions are evaluated because the operator is And, not AndAlso. The
            ' favourite appears only when Item1Name is non-empty and the file at Item1Path exists.
            If ini.ReadString("JumpList", "Item1Name", "") <> "" And My.Computer.FileSystem.FileExists(ini.ReadString("JumpList", "Item1Path", "")) Then
                Dim oblíbenáPoznámka As New WinApi.JumpListLink(System.Reflection.Assembly.GetExecutingAssembly().Location, Me.Text)
                oblíbenáPoznámka.Title = ini.ReadString("JumpList", "Item1Name", "")
                ' Quotes around the path keep a path that contains spaces as a single command-line
                ' argument.
                oblíbenáPoznámka.Arguments = """" & ini.ReadString("JumpList", "Item1Path", "") & """"

                kategorieOblíbená.AddJumpListItems(oblíbenáPoznámka)
                ' The category is added inside this branch, so an empty favourite category never
                ' reaches the jump list.
                MYjumplist.AddCustomCategories(kategorieOblíbená)
            End If

            Dim aktivujProgram As New WinApi.JumpListLink(System.Reflection.Assembly.GetExecutingAssembly().Location, Me.Text)
            aktivujProgram.Title = "Aktivovat program"
            ' These argument strings ("actme", "backup", "manager") are what the newly started
            ' instance receives on its command line.
            aktivujProgram.Arguments = "actme"
            kategorieÚkoly.AddJumpListItems(aktivujProgram)

            Dim záloha As New WinApi.JumpListLink(System.Reflection.Assembly.GetExecutingAssembly().Location, Me.Text)
            záloha.Title = "Zálohování poznámek"
            záloha.Arguments = "backup"
            kategorieÚkoly.AddJumpListItems(záloha)

            Dim manager As New WinApi.JumpListLink(System.Reflection.Assembly.GetExecutingAssembly().Location, Me.Text)
            manager.Title = "Manažer poznámek"
            manager.Arguments = "manager"
            kategorieÚkoly.AddJumpListItems(manager)

            MYjumplist.AddCustomCategories(kategorieÚkoly)

            Dim web As New WinApi.JumpListLink("http://www.remindboard.example", "Navštívit web programu")
            kategorieOnline.AddJumpListItems(web)
            MYjumplist.AddCustomCategories(kategorieOnline)
            ' The categories added above only take effect on the taskbar once Refresh is called.
            MYjumplist.Refresh()
        Catch ex As Exception : End Try

    End Sub
#End Region

    ''' <summary>
    ''' Countdown that shows the current value and then decrements it. Starting from 3, the ticks
    ''' show 3, 2, 1 and 0. On the tick that shows 0 the value drops to -1, so the timer stops, the
    ''' waiting button and KryptonGroup1 are hidden, and the activation button appears.
    ''' </summary>
    Private Sub timNeaktivováno_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timNeaktivováno.Tick
        HbtnNeaktivováno.Text = "Neaktivováno, počkejte prosím..." & neaktivovanéZdržení

        neaktivovanéZdržení -= 1
        If neaktivovanéZdržení < 0 Then
            timNeaktivováno.Enabled = False
            HbtnNeaktivováno.Visible = False
            HbtnAktivace.Visible = True
            KryptonGroup1.Visible = False
        Else
            HbtnNeaktivováno.Visible = True
            KryptonGroup1.Visible = True
        End If
    End Sub

    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The gold menu button is checked before Form2 opens modally. ShowDialog returns only when
        ' Form2 closes.
        myGoldMenuButton.Checked = ButtonCheckState.Checked
        Form2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Fills the detail panel from the section whose name is the current text of lblUpomínka. Other
    ''' handlers also call it directly with Nothing arguments after a save or a postponement, so it
    ''' must not use sender or e. A key that is missing leaves just the label prefix.
    ''' </summary>
    Private Sub lblUpomínka_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUpomínka.TextChanged
        Dim st As String
        lblPopis.Text = "Popis: " & iniRemind.ReadString(lblUpomínka.Text, "Label", "")
        lblPlánováno.Text = "Plánováno na: " & iniRemind.ReadString(lblUpomínka.Text, "Date", "")
        lblVytvořeno.Text = "Vytvořeno: " & iniRemind.ReadString(lblUpomínka.Text, "Create", "")
        lblStav.Text = "Stav: " & iniRemind.ReadString(lblUpomínka.Text, "State", "")
        ' The placeholder title "Název upomínky" marks an empty panel. "Nezadáno" is shown only
        ' for a real reminder that has no State value.
        If lblStav.Text = "Stav: " And lblUpomínka.Text <> "Název upomínky" Then
            lblStav.Text = "Stav: Nezadáno"
        End If
        ' For example, PeriodD=7 and PeriodM=1 give "Perioda: 7D/1M". Missing keys give "0D/0M".
        lblPeriod.Text = "Perioda: " & iniRemind.ReadString(lblUpomínka.Text, "PeriodD", "0") & "D/" & iniRemind.ReadString(lblUpomínka.Text, "PeriodM", "0") & "M"

        ' Maps the stored priority text to an icon. Text that matches none of the six values
        ' leaves the previous image in place.
        st = iniRemind.ReadString(lblUpomínka.Text, "Priority", "Nezadáno")
        If st = "Nezadáno" Then
            PictureBox1.Image = My.Resources.pri_neni
        ElseIf st = "Nízká" Then
            PictureBox1.Image = My.Resources.pri_nizka
        ElseIf st = "Normální" Then
            PictureBox1.Image = My.Resources.pri_normalni
        ElseIf st = "Vysoká" Then
            PictureBox1.Image = My.Resources.pri_vysoka
        ElseIf st = "Nejvyšší" Then
            PictureBox1.Image = My.Resources.pri_nejvyssi
        ElseIf st = "Žádná" Then
            PictureBox1.Image = My.Resources.pri_zadna
        End If
    End Sub
#Region "Editor"
    ''' <summary>
    ''' Copies the selected reminder into the editor fields. A missing Label key, detected through
    ''' the sentinel default, is treated as no reminder being selected.
    ''' </summary>
    Private Sub ButtonSpecHeaderGroup1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpecHeaderGroup1.Click
        If iniRemind.ReadString(lblUpomínka.Text, "Label", "y76i") = "y76i" Then
            KryptonMessageBox.Show("Nejprve vyberte upomínku, kterou chcete upravit", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else

            tbEditNázev.Text = lblUpomínka.Text
            tbEditPopis.Text = iniRemind.ReadString(lblUpomínka.Text, "Label", "")
            ' The stored Date text reaches the picker's Value through Visual Basic's implicit
            ' string-to-Date conversion.
            tbEditPlán.Value = iniRemind.ReadString(lblUpomínka.Text, "Date", "")
            tbEditPriorita.Text = iniRemind.ReadString(lblUpomínka.Text, "Priority", "")
            tbeditvytvořeno.Text = iniRemind.ReadString(lblUpomínka.Text, "Create", "")
            tbEditStav.Text = iniRemind.ReadString(lblUpomínka.Text, "State", "")
            numPerDen.Text = iniRemind.ReadInteger(lblUpomínka.Text, "PeriodD", 0)
            numPerMon.Text = iniRemind.ReadInteger(lblUpomínka.Text, "PeriodM", 0)
            ' Filling the fields fires their change handlers, which set FormClose. Resetting to
            ' Inherit afterwards makes the freshly loaded reminder count as unchanged.
            HbtnUložit.Style = PaletteButtonStyle.Inherit
            ' Keeps the original name so a later save can tell an edit in place from a rename.
            lblEditLast.Text = lblUpomínka.Text
        End If
    End Sub

    Private Sub lblUpomínka_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles lblUpomínka.Paint

    End Sub
    ''' <summary>
    ''' Saves the editor contents. A name whose section already has a Create key and differs from
    ''' the loaded name asks before overwriting. A new name typed over a loaded reminder is treated
    ''' as a rename and handed to TaskNahradit. A new name while lblEditLast is "Saved" is saved as
    ''' a new reminder.
    ''' </summary>
    Private Sub HbtnUložit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HbtnUložit.Click
        Dim uložit As Boolean = True
        ' A new reminder is refused once 24 sections exist. More than 24 also blocks edits to
        ' existing reminders.
        If iniRemind.GetSectionNames.Count > 24 Or (iniRemind.GetSectionNames.Count = 24 And lblEditLast.Text = "Saved" And iniRemind.ReadString(tbEditNázev.Text, "Create", "není") = "není") Then
            KryptonMessageBox.Show("24 upomínek je aktivních, další není možné uložit", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            If iniRemind.ReadString(tbEditNázev.Text, "Create", "není") <> "není" Then
                If tbEditNázev.Text <> lblEditLast.Text Then
                    If KryptonMessageBox.Show("Upomínka s tímto názvem již existuje. Chcete jí přepsat?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                        uložit = False
                        Exit Sub
                    End If
                End If
            ElseIf tbEditNázev.Text <> lblEditLast.Text Then
                ' The empty branch lets a brand-new reminder fall through to the normal save
                ' below.
                If lblEditLast.Text = "Saved" Then
                Else
                    ' A rename is left to the TaskNahradit dialog, whose command handlers write
                    ' the sections themselves, so nothing is written here.
                    TaskNahradit.ShowDialog()
                    Exit Sub
                End If
            End If

            ' Names shorter than four characters are rejected: "abc" is refused and "abcd" is
            ' accepted.
            If tbEditNázev.Text.Length < 4 Then
                KryptonMessageBox.Show("Název upomínky je příliž krátký", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                uložit = False
            End If

            If uložit Then

                iniRemind.Write(tbEditNázev.Text, "Label", tbEditPopis.Text)
                iniRemind.Write(tbEditNázev.Text, "Date", tbEditPlán.Text)
                iniRemind.Write(tbEditNázev.Text, "Priority", tbEditPriorita.Text)
                iniRemind.Write(tbEditNázev.Text, "PeriodD", numPerDen.Value)
                iniRemind.Write(tbEditNázev.Text, "PeriodM", numPerMon.Value)
                ' "-?-" is the placeholder the editor resets to, so a reminder saved from a
                ' cleared editor gets today's date as its creation date.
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
                tbeditvytvořeno.Text = "-?-"
                tbEditStav.Text = "Nezadáno"
                ' "Saved" marks the editor as not holding a loaded reminder. The next save under
                ' an unused name is therefore taken as a new reminder.
                lblEditLast.Text = "Saved"
                HbtnUložit.Style = PaletteButtonStyle.Inherit
                ReminderBoardCreator()
                ' The panel is refreshed because the reminder just written may be the one it
                ' shows.
                lblUpomínka_TextChanged(Nothing, Nothing)

                KryptonMessageBox.Show("Uloženo", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    Private Sub tbEditNázev_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEditNázev.TextChanged
        HbtnUložit.Style = PaletteButtonStyle.FormClose
    End Sub

    Private Sub tbEditPopis_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEditPopis.TextChanged
        HbtnUložit.Style = PaletteButtonStyle.FormClose
    End Sub

    Private Sub tbEditPlán_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEditPlán.ValueChanged
        HbtnUložit.Style = PaletteButtonStyle.FormClose
    End Sub

    Private Sub tbEditPriorita_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEditPriorita.SelectedIndexChanged
        HbtnUložit.Style = PaletteButtonStyle.FormClose
    End Sub

    Private Sub tbEditStav_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEditStav.SelectedIndexChanged
        HbtnUložit.Style = PaletteButtonStyle.FormClose
    End Sub

    ''' <summary>
    ''' Rename that moves the reminder. It writes every field under the new name, copies Progress
    ''' from the old section (or "090" when the old section has none), and then deletes the old
    ''' section. Create is copied as it stands, without the "-?-" substitution.
    ''' </summary>
    Private Sub KryptonTaskDialogCommand1_Execute(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonTaskDialogCommand1.Execute
        Dim uložit As Boolean = True

        If tbEditNázev.Text.Length < 4 Then
            KryptonMessageBox.Show("Název upomínky je příliž krátký", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If uložit Then

            iniRemind.Write(tbEditNázev.Text, "Label", tbEditPopis.Text)
            iniRemind.Write(tbEditNázev.Text, "Date", tbEditPlán.Text)
            iniRemind.Write(tbEditNázev.Text, "Priority", tbEditPriorita.Text)
            iniRemind.Write(tbEditNázev.Text, "Create", tbeditvytvořeno.Text)
            iniRemind.Write(tbEditNázev.Text, "State", tbEditStav.Text)
            ' Progress must be read from the old section before DeleteSection below. Reversing the
            ' order would always store the default.
            iniRemind.Write(tbEditNázev.Text, "Progress", iniRemind.ReadString(lblEditLast.Text, "Progress", "090"))
            iniRemind.Write(tbEditNázev.Text, "PeriodD", numPerDen.Value)
            iniRemind.Write(tbEditNázev.Text, "PeriodM", numPerMon.Value)
            ' The old section is deleted only after everything has been copied to the new name.
            iniRemind.DeleteSection(lblEditLast.Text)
            tbEditNázev.Text = ""
            tbEditPopis.Text = ""
            tbEditPlán.Value = Today
            tbEditPriorita.Text = "Nezadáno"
            tbeditvytvořeno.Text = "-?-"
            tbEditStav.Text = "Nezadáno"
            lblEditLast.Text = "Saved"
            HbtnUložit.Style = PaletteButtonStyle.Inherit
            ReminderBoardCreator()

            KryptonMessageBox.Show("Uloženo", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Same as the command above, except that the old section is kept, so the reminder ends up
    ''' duplicated under the new name.
    ''' </summary>
    Private Sub KryptonTaskDialogCommand2_Execute(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonTaskDialogCommand2.Execute
        Dim uložit As Boolean = True
        If tbEditNázev.Text.Length < 4 Then
            KryptonMessageBox.Show("Název upomínky je příliž krátký", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If uložit Then

            iniRemind.Write(tbEditNázev.Text, "Label", tbEditPopis.Text)
            iniRemind.Write(tbEditNázev.Text, "Date", tbEditPlán.Text)
            iniRemind.Write(tbEditNázev.Text, "Priority", tbEditPriorita.Text)
            iniRemind.Write(tbEditNázev.Text, "Create", tbeditvytvořeno.Text)
            iniRemind.Write(tbEditNázev.Text, "State", tbEditStav.Text)
            iniRemind.Write(tbEditNázev.Text, "Progress", iniRemind.ReadString(lblEditLast.Text, "Progress", "090"))
            iniRemind.Write(tbEditNázev.Text, "PeriodD", numPerDen.Value)
            iniRemind.Write(tbEditNázev.Text, "PeriodM", numPerMon.Value)
            tbEditNázev.Text = ""
            tbEditPopis.Text = ""
            tbEditPlán.Value = Today
            tbEditPriorita.Text = "Nezadáno"
            tbeditvytvořeno.Text = "-?-"
            tbEditStav.Text = "Nezadáno"
            lblEditLast.Text = "Saved"
            HbtnUložit.Style = PaletteButtonStyle.Inherit
            ReminderBoardCreator()
            KryptonMessageBox.Show("Uloženo", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Deletes the selected reminder after confirmation, rebuilds the board, and then resets the
    ''' detail panel to its placeholder state.
    ''' </summary>
    Private Sub ButtonSpecHeaderGroup3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpecHeaderGroup3.Click
        If iniRemind.ReadString(lblUpomínka.Text, "Label", "y76i") = "y76i" Then
            KryptonMessageBox.Show("Nejprve vyberte upomínku, kterou chcete smazat", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            If KryptonMessageBox.Show("Opravdu chcete odstranit zvolenou upomínku?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                iniRemind.DeleteSection(lblUpomínka.Text)
                ReminderBoardCreator()
                ' Changing this text fires lblUpomínka_TextChanged for the placeholder name. The
                ' assignments that follow overwrite what that handler wrote.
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

    Private Sub ButtonSpecHeaderGroup4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpecHeaderGroup4.Click
        ' Rebuilds the board from the file on request.
        ReminderBoardCreator()
    End Sub

#Region "Kontext menu"
    Private Sub cmiZavřítProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmiZavřítProgram.Click
        Me.Close()
    End Sub

    Private Sub myGoldKontextMenu_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles myGoldKontextMenu.Opening
    End Sub

    Private Sub cmiRozšířeníNaPlochu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmiRozšířeníNaPlochu.Click
        ' InternCommand is set before the modal dialog opens so the dialog can read which function
        ' was requested. The other menu handlers follow the same pattern with their own values.
        InternCommand = "Rozšíření"
        myGoldMenuButton.Checked = ButtonCheckState.Checked
        Form2.ShowDialog()
    End Sub
    Private Sub cmiAktivace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmiAktivace.Click
        InternCommand = "Aktivace"
        myGoldMenuButton.Checked = ButtonCheckState.Checked
        ' Activation, update, window options and About open ProgramForm. Extensions, highlighting
        ' and name days open Form2.
        ProgramForm.ShowDialog()
    End Sub

    Private Sub cmiAktualizace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmiAktualizace.Click
        InternCommand = "Aktualizace"
        myGoldMenuButton.Checked = ButtonCheckState.Checked
        ProgramForm.ShowDialog()
    End Sub

    Private Sub cmiMožnostiOkna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmiMožnostiOkna.Click
        InternCommand = "Možnosti okna"
        myGoldMenuButton.Checked = ButtonCheckState.Checked
        ProgramForm.ShowDialog()
    End Sub

    Private Sub cmiOProgramu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmiOProgramu.Click
        InternCommand = "O programu"
        myGoldMenuButton.Checked = ButtonCheckState.Checked
        ProgramForm.ShowDialog()
    End Sub


    Private Sub cmiZvýrazněníUpomínek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmiZvýrazněníUpomínek.Click
        InternCommand = "Zvýraznit"
        myGoldMenuButton.Checked = ButtonCheckState.Checked
        Form2.ShowDialog()
    End Sub

    'Odložit upomínku
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        ' Postpones the selected reminder, either by the number of days in KryptonNumericUpDown1
        ' (10 March plus 5 gives 15 March) or by its own period. The new date is written back
        ' through tempdatecontrol, after which the panel and the board are refreshed.
        If iniRemind.ReadString(lblUpomínka.Text, "Label", "y76i") = "y76i" Then
            KryptonMessageBox.Show("Nejprve vyberte upomínku, kterou chcete odložit", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            If rbOdložitO.Checked Then
                Dim odlozit As Date = iniRemind.ReadString(lblUpomínka.Text, "Date", "")
                odlozit = odlozit.AddDays(KryptonNumericUpDown1.Value)
                tempdatecontrol.Value = odlozit
                iniRemind.Write(lblUpomínka.Text, "Date", tempdatecontrol.Value)
                lblUpomínka_TextChanged(Nothing, Nothing)
                ReminderBoardCreator()
                KryptonMessageBox.Show("Odloženo", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            ElseIf rbOdložitPerioda.Checked Then
                ' A 0D/0M period would leave the date unchanged, so it is refused.
                If iniRemind.ReadInteger(lblUpomínka.Text, "PeriodD", 0) + iniRemind.ReadInteger(lblUpomínka.Text, "PeriodM", 0) = 0 Then
                    KryptonMessageBox.Show("Nelze odložit o periodu (0D/0M)", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    Dim odlozit As Date = iniRemind.ReadString(lblUpomínka.Text, "Date", "")
                    ' Days are added before months. For 31 January with 1D/1M, adding the day
                    ' gives 1 February and adding the month gives 1 March. With 0D/1M, AddMonths
                    ' clamps 31 January to the last day of February.
                    odlozit = odlozit.AddDays(iniRemind.ReadInteger(lblUpomínka.Text, "PeriodD", 0))
                    odlozit = odlozit.AddMonths(iniRemind.ReadInteger(lblUpomínka.Text, "PeriodM", 0))
                    tempdatecontrol.Value = odlozit
                    iniRemind.Write(lblUpomínka.Text, "Date", tempdatecontrol.Value)
                    lblUpomínka_TextChanged(Nothing, Nothing)
                    ReminderBoardCreator()
                    KryptonMessageBox.Show("Odloženo o periodu", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                ' Reached when neither postponement radio button is checked.
                KryptonMessageBox.Show("Nejprve vyberte jaký typ odložení chcete provést", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
    End Sub

    Private Sub cmiSvátky_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmiSvátky.Click
        InternCommand = "Svátky"
        myGoldMenuButton.Checked = ButtonCheckState.Checked
        Form2.ShowDialog()
    End Sub
#End Region

#Region "Loading svátky"
    ''' <summary>
    ''' Puts today's key into the list in MMDD form (5 March gives "0305"), followed by the entries
    ''' no0, no1 and onward from section SN of iniS. Reading stops at the first missing key or after
    ''' 1000 entries. Today's key is then removed, and its index is passed on to
    ''' KryptonNumericUpDown2.
    ''' </summary>
    Private Sub timLoadSvátky_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timLoadSvátky.Tick
        'Načtení svátků
        lbSvátky.Items.Clear()

        Dim hledat As String = Today.Month
        Dim counter As Integer
        Dim hledaný As String
        ' Pads the month to two digits. The string is compared numerically through implicit
        ' conversion, and the day is padded the same way below.
        If hledat < 10 Then
            hledat = "0" & Today.Month
        Else
            hledat = Today.Month
        End If
        If Today.Day < 10 Then
            hledat = hledat & "0" & Today.Day
        Else
            hledat = hledat & Today.Day
        End If
        lbSvátky.Items.Add(hledat)

        For counter = 0 To 999
            Try
                hledaný = iniS.ReadString("SN", "no" & counter, "EscapeFromThis")
                If hledaný = "EscapeFromThis" Then
                    ' These detail labels are reset on every normal end of reading, because a
                    ' missing key is the loop's stop condition.
                    KryptonLabel12.Text = "_._."
                    lblSvTyp.Text = ""
                    lblSvNázev.Text = "-"
                    lblSvaDny.Text = "-"
                    Exit For
                Else
                    lbSvátky.Items.Add(hledaný)
                End If
            Catch ex As Exception : Exit For : End Try
        Next

        For counter = 0 To lbSvátky.Items.Count - 1
            'Vyhodit aktuální den z dílčího seznamu
            If lbSvátky.Items(counter) = hledat Then
                Dim pocitadlo As Integer = counter
                lbSvátky.Items.RemoveAt(counter)
                ' TextAlign acts as a one-time flag. The index is copied into the numeric control
                ' only while the alignment is still Right, and switching it to Left stops later
                ' ticks from overwriting the value.
                If KryptonNumericUpDown2.TextAlign = HorizontalAlignment.Right Then
                    KryptonNumericUpDown2.TextAlign = HorizontalAlignment.Left
                    KryptonNumericUpDown2.Value = counter
                End If
                Exit For
            End If
        Next
        ' Called directly with Nothing arguments once the list is built, so the handler runs even
        ' when the value did not change.
        KryptonNumericUpDown2_ValueChanged(Nothing, Nothing)
    End Sub
#End Region 'Loading svátek pro zobrazení


End Class
