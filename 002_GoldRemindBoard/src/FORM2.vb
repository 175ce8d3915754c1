' Runs a settings window whose collapsible Krypton header-group sections edit three stores:
' set.ini for this window's look, the icon and separator choices and the extension's GeneralGG
' options, the HKLM Run key for starting the extension with Windows, and a per-user dataS.ini list
' of dated entries. Load collapses the sections and opens the one named by Home.InternCommand. It
' then fills the controls from those stores and hides the save buttons that this filling revealed.
' Change handlers reveal a section's save button, and its click writes the values back. Entries
' live in lbSvátky as "MMDD K name" strings, parsed back into the editing fields on selection and
' saved as a whole section on every add or remove.
Imports ComponentFactory.Krypton.Toolkit
Public Class form2
    Dim apppath As String = My.Application.Info.DirectoryPath & "\"
    ''' <summary>
    ''' Shared by the load code and both save handlers, so every section reads and writes the same
    ''' set.ini beside the executable.
    ''' </summary>
    Dim ini As New workIni.IniReader(My.Application.Info.DirectoryPath & "\set.ini")
    Dim iniS As New workIni.IniReader(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\dataS.ini")

    Dim loadFinish As Boolean = False
    Dim InternCommand As String
#Region "Nastavení vzhledu"
    ''' <summary>
    ''' The order matters: sections are collapsed before one is opened, and the save buttons are
    ''' hidden only after every control has been filled.
    ''' </summary>
    Private Sub form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PozavíráníHeaderů()
        ' "Rozšíření" and "O programu" both open the first section. Any other value leaves every
        ' section collapsed.
        Select Case Home.InternCommand
            Case "Rozšíření"
                bgSlot1.Size = bgSlot1.MaximumSize
                hbtnSlot1.Type = PaletteButtonSpecStyle.RibbonMinimize
            Case "Zvýraznit"
                bgSlot2.Size = bgSlot2.MaximumSize
                hbtnSlot2.Type = PaletteButtonSpecStyle.RibbonMinimize
            Case "O programu"
                bgSlot1.Size = bgSlot1.MaximumSize
                hbtnSlot1.Type = PaletteButtonSpecStyle.RibbonMinimize
            Case "Svátky"
                bgSlot3.Size = bgSlot3.MaximumSize
                hbtnSlot3.Type = PaletteButtonSpecStyle.RibbonMinimize
        End Select

        'Načtení ini
        Me.Opacity = ini.ReadInteger("General", "Opac", 100) / 100.0
        ' General holds this window's own opacity and top-most flag. GeneralGG below holds the
        ' extension's settings, which are edited and saved in the Rozšíření section.
        TopMost = ini.ReadBoolean("General", "OnTop", False)

        If chStartup.Checked = True Then
            KryptonLabel2.Text = "True"
        Else
            KryptonLabel2.Text = "False"
        End If
        ' These assignments fire the change handlers and reveal the save button, which is why it
        ' is hidden again at the end of load. The stored strings are converted implicitly to
        ' Boolean, so text other than "True" or "False" throws here.
        tbPrůhlednost.Value = ini.ReadInteger("GeneralGG", "Opac", 100)
        chbOnTop.Checked = ini.ReadString("GeneralGG", "OnTop", "False")
        chbOnTask.Checked = ini.ReadString("GeneralGG", "OnTask", "False")
        chbRozšířeníUAC.Checked = ini.ReadString("GeneralGG", "UAC", "False")

        'ikona
        Select Case ini.ReadString("General", "Ico", "no1")
            ' A missing or unknown Ico value falls through to the first icon. The integer 1
            ' converts to True.
            Case "no2"
                rbIko2.Checked = 1
            Case "no3"
                rbIko3.Checked = 1
            Case "no4"
                rbIko4.Checked = 1
            Case Else
                rbIko1.Checked = 1
        End Select
        'oddělovač
        chbOddělovač.Checked = ini.ReadString("General", "Sep", "True")


        Dim value As String
        Try
            ' The value is looked up under HKLM Run, opened for reading only. A missing value yields
            ' "nothing", which fails FileExists. A missing key throws, and the catch leaves the box
            ' unchecked.
            value = My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run").GetValue("Gold! RemindBoard", "nothing")
            ' The box is ticked only when the Run value names an existing file. KryptonLabel2
            ' keeps that loaded state as "True" or "False" so the save handler can tell whether
            ' the user changed it.
            If My.Computer.FileSystem.FileExists(value) = True Then
                chStartup.Checked = 1
                KryptonLabel2.Text = "True"
            Else
                chStartup.Checked = 0
                KryptonLabel2.Text = "False"
            End If
        Catch ex As Exception
            chStartup.Checked = 0
        End Try

        ' Filling the controls fired their change handlers. Hiding both buttons here means a
        ' button only appears after a real user edit.
        ButtonSpecHeaderGroup5.Visible = False
        HbtnUložitRozšíření.Visible = False

        ' The list is rebuilt from dataS.ini each time the form loads.
        LoadSvátky()

    End Sub
#End Region

#Region "Zavírání a pozaviraní panelu"

    ''' <summary>
    ''' Collapses sections 1 to 4 and gives each button the expand glyph. The fifth section is left
    ''' at its current size.
    ''' </summary>
    Sub PozavíráníHeaderů()


        bgSlot1.Size = bgSlot1.MinimumSize
        bgSlot2.Size = bgSlot2.MinimumSize
        bgSlot3.Size = bgSlot3.MinimumSize
        bgSlot4.Size = bgSlot4.MinimumSize

        hbtnSlot1.Type = PaletteButtonSpecStyle.RibbonExpand
        hbtnSlot2.Type = PaletteButtonSpecStyle.RibbonExpand
        hbtnSlot3.Type = PaletteButtonSpecStyle.RibbonExpand
        hbtnSlot4.Type = PaletteButtonSpecStyle.RibbonExpand

    End Sub

    ''' <summary>
    ''' Only sections 1 to 3 count toward the height. For example, heights 200 + 300 + 100 = 600
    ''' against a form height of 500 give 600 &gt; 450, so the form grows to its maximum size and
    ''' the panel scrolls. Otherwise the form shrinks to its minimum size without scrolling.
    ''' </summary>
    Sub AutoScrollBar()
        Dim výškaSekcí As Integer
        výškaSekcí = bgSlot1.Height + bgSlot2.Height + bgSlot3.Height
        If výškaSekcí > Me.Size.Height - 50 Then
            Me.Size = Me.MaximumSize
            FlowLayoutPanel1.AutoScroll = True
        Else
            Me.Size = Me.MinimumSize
            FlowLayoutPanel1.AutoScroll = False
        End If
    End Sub

    ''' <summary>
    ''' The button's glyph type doubles as the section's open or closed state, so the glyph and the
    ''' size must always change together.
    ''' </summary>
    Private Sub hbtnSlot1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hbtnSlot1.Click
        If hbtnSlot1.Type = PaletteButtonSpecStyle.RibbonExpand Then
            bgSlot1.Size = bgSlot1.MaximumSize
            hbtnSlot1.Type = PaletteButtonSpecStyle.RibbonMinimize
        Else
            bgSlot1.Size = bgSlot1.MinimumSize
            hbtnSlot1.Type = PaletteButtonSpecStyle.RibbonExpand
        End If
        AutoScrollBar()
    End Sub
    Private Sub hbtnSlot2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hbtnSlot2.Click
        If hbtnSlot2.Type = PaletteButtonSpecStyle.RibbonExpand Then
            bgSlot2.Size = bgSlot2.MaximumSize
            hbtnSlot2.Type = PaletteButtonSpecStyle.RibbonMinimize
        Else
            bgSlot2.Size = bgSlot2.MinimumSize
            hbtnSlot2.Type = PaletteButtonSpecStyle.RibbonExpand
        End If
        AutoScrollBar()
    End Sub
    Private Sub hbtnSlot3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hbtnSlot3.Click
        If hbtnSlot3.Type = PaletteButtonSpecStyle.RibbonExpand Then
            bgSlot3.Size = bgSlot3.MaximumSize
            hbtnSlot3.Type = PaletteButtonSpecStyle.RibbonMinimize
        Else
            bgSlot3.Size = bgSlot3.MinimumSize
            hbtnSlot3.Type = PaletteButtonSpecStyle.RibbonExpand
        End If
        AutoScrollBar()
    End Sub
    Private Sub hbtnSlot5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hbtnSlot5.Click
        If hbtnSlot5.Type = PaletteButtonSpecStyle.RibbonExpand Then
            bgSlot5.Size = bgSlot4.MaximumSize
            hbtnSlot5.Type = PaletteButtonSpecStyle.RibbonMinimize
        Else
            bgSlot5.Size = bgSlot4.MinimumSize
            hbtnSlot5.Type = PaletteButtonSpecStyle.RibbonExpand
        End If
        AutoScrollBar()
    End Sub
    Private Sub hbtnSlot4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hbtnSlot4.Click
        If hbtnSlot4.Type = PaletteButtonSpecStyle.RibbonExpand Then
            bgSlot4.Size = bgSlot4.MaximumSize
            hbtnSlot4.Type = PaletteButtonSpecStyle.RibbonMinimize
        Else
            bgSlot4.Size = bgSlot4.MinimumSize
            hbtnSlot4.Type = PaletteButtonSpecStyle.RibbonExpand
        End If
        AutoScrollBar()
    End Sub
#End Region

    ''' <summary>
    ''' Starts the extension executable from the application folder. A missing file or a refused
    ''' start shows an error box instead of an unhandled exception.
    ''' </summary>
    Private Sub btnAktOnline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAktOnline.Click
        Try
            System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\" & "Gold! RemindBoard_GG.exe")

        Catch ex As Exception

            KryptonMessageBox.Show("Problém se spuštěním rozšíření", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub


    Private Sub HbtnUložitRozšíření_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HbtnUložitRozšíření.Click
        ' Only a change against the loaded state touches the registry. Enabling writes the value
        ' to Run and removes it from "Run-" (made if missing), and disabling does the reverse. The
        ' stored state then follows, so a later change in the same window saves too. On failure
        ' the checkbox is set back.
        If chStartup.Checked = True And KryptonLabel2.Text = "False" Then
            Try
                My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True).SetValue("Gold! RemindBoard", My.Application.Info.DirectoryPath & "\Gold! RemindBoard_GG.exe")
                Try
                    My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run-", True).DeleteValue("Gold! RemindBoard")
                Catch ex As Exception
                End Try
                KryptonLabel2.Text = "True"
            Catch ex As Exception
                KryptonMessageBox.Show("Nepodařilo se přidat automatické spouštění rozšíření při startu počítače." & vbCrLf & "Spusťte program jako správce a akci opakujte", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                chStartup.Checked = False
            End Try

        ElseIf chStartup.Checked = False And KryptonLabel2.Text = "True" Then
            Try
                My.Computer.Registry.LocalMachine.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Run-").SetValue("Gold! RemindBoard", My.Application.Info.DirectoryPath & "\Gold! RemindBoard_GG.exe")
                Try
                    My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True).DeleteValue("Gold! RemindBoard")
                Catch ex As Exception
                End Try
                KryptonLabel2.Text = "False"
            Catch ex As Exception
                KryptonMessageBox.Show("Nepodařilo se odebrat automatické spouštění rozšíření při startu počítače." & vbCrLf & "Spusťte program jako správce a akci opakujte", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                chStartup.Checked = True
            End Try
        End If


        ' These INI writes run whether or not the registry step succeeded, so the extension's
        ' options are saved even when the startup change fails.
        ini.Write("GeneralGG", "Opac", tbPrůhlednost.Value)
        ini.Write("GeneralGG", "OnTop", chbOnTop.Checked)
        ini.Write("GeneralGG", "OnTask", chbOnTask.Checked)
        ini.Write("GeneralGG", "UAC", chbRozšířeníUAC.Checked)
        ' Hiding the button marks the section as saved until the next change reveals it again.
        HbtnUložitRozšíření.Visible = False
    End Sub
    ''' <summary>
    ''' Each extension control only reveals the save button. Nothing is written until that button is
    ''' clicked.
    ''' </summary>
    Private Sub tbPrůhlednost_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbPrůhlednost.ValueChanged
        HbtnUložitRozšíření.Visible = True
    End Sub
    Private Sub chbOnTop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbOnTop.CheckedChanged
        HbtnUložitRozšíření.Visible = True
    End Sub
    Private Sub chbOnTask_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbOnTask.CheckedChanged
        HbtnUložitRozšíření.Visible = True
    End Sub
    Private Sub chStartup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chStartup.CheckedChanged
        HbtnUložitRozšíření.Visible = True
    End Sub

    ''' <summary>
    ''' If no icon radio is checked, Ico is left unchanged, while Sep is always written. Both writes
    ''' finish before Home.ReminderBoardCreator is called.
    ''' </summary>
    Private Sub ButtonSpecHeaderGroup5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpecHeaderGroup5.Click
        If rbIko1.Checked = True Then
            ini.Write("General", "Ico", "no1")
        ElseIf rbIko2.Checked = True Then
            ini.Write("General", "Ico", "no2")
        ElseIf rbIko3.Checked = True Then
            ini.Write("General", "Ico", "no3")
        ElseIf rbIko4.Checked = True Then
            ini.Write("General", "Ico", "no4")
        End If
        ini.Write("General", "Sep", chbOddělovač.Checked)
        Home.ReminderBoardCreator()
        ButtonSpecHeaderGroup5.Visible = False
    End Sub

    ''' <summary>
    ''' Any icon or separator change reveals this section's own save button.
    ''' </summary>
    Private Sub chbOddělovač_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbOddělovač.CheckedChanged
        ButtonSpecHeaderGroup5.Visible = True
    End Sub
    Private Sub rbIko1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbIko1.CheckedChanged
        ButtonSpecHeaderGroup5.Visible = True
    End Sub
    Private Sub rbIko2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbIko2.CheckedChanged
        ButtonSpecHeaderGroup5.Visible = True
    End Sub
    Private Sub rbIko3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbIko3.CheckedChanged
        ButtonSpecHeaderGroup5.Visible = True
    End Sub
    Private Sub rbIko4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbIko4.CheckedChanged
        ButtonSpecHeaderGroup5.Visible = True
    End Sub

    ''' <summary>
    ''' The combo text must end in MMDD after one separator character. For example, "Eva 1224" gives
    ''' day "24" and month "12", so the date becomes "24.12.2012". The name is everything before the
    ''' last five characters, here "Eva". The fixed year 2012 is a leap year, so 29 February parses.
    ''' Text shorter than five characters, or an unparsable date, lands in the catch.
    ''' </summary>
    Private Sub ButtonSpecAny1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpecAny1.Click
        Try
            tbDate.Value = CDate(KryptonComboBox1.Text.Substring(KryptonComboBox1.Text.Length - 2, 2) & "." & KryptonComboBox1.Text.Substring(KryptonComboBox1.Text.Length - 4, 2) & ".2012")
            tbJméno.Text = KryptonComboBox1.Text.Substring(0, KryptonComboBox1.Text.Length - 5)
            rbSva.Checked = True
        Catch ex As Exception
            KryptonMessageBox.Show("Nejprve vyhledejte jméno ze seznamu", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Builds an entry as zero-padded month and day, a space, a one-letter kind, a space and the
    ''' name. For example, 5 March as a birthday for "Eva" gives "0305 N Eva". If no kind radio is
    ''' checked, nothing is added, but the list is still saved.
    ''' </summary>
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        If tbJméno.Text.Length < 3 Then
            KryptonMessageBox.Show("Jméno je příliš krátké", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            'datum
            Dim datestr As String
            If tbDate.Value.Month < 10 Then
                datestr = "0" & tbDate.Value.Month
            Else
                datestr = tbDate.Value.Month
            End If
            If tbDate.Value.Day < 10 Then
                datestr = datestr & "0" & tbDate.Value.Day
            Else
                datestr = datestr & tbDate.Value.Day
            End If
            'štítek
            If rbNar.Checked Then
                lbSvátky.Items.Add(datestr & " N " & tbJméno.Text)
            ElseIf rbSva.Checked Then
                lbSvátky.Items.Add(datestr & " S " & tbJméno.Text)
            ElseIf rbOst.Checked Then
                lbSvátky.Items.Add(datestr & " O " & tbJméno.Text)
            End If
            Me.SaveListBoxItems()
        End If

    End Sub

    ''' <summary>
    ''' The section is deleted first because LoadSvátky stops at the first missing key. For example,
    ''' after removing one of three entries, a leftover no2 would otherwise come back on the next
    ''' load.
    ''' </summary>
    Public Sub SaveListBoxItems()
        iniS.DeleteSection("SN")
        Dim i As Integer
        For i = 0 To lbSvátky.Items.Count - 1
            Me.iniS.Write("SN", "no" & i, Me.lbSvátky.Items(i))
        Next
    End Sub

    ''' <summary>
    ''' Reads keys no0, no1, and so on, up to no999, stopping at the first key that returns the
    ''' sentinel default or throws. An entry whose text equals the sentinel would also end the list.
    ''' </summary>
    Public Sub LoadSvátky()
        lbSvátky.Items.Clear()
        Dim i As Integer
        For i = 0 To 999
            Try
                Dim text As String
                text = Me.iniS.ReadString("SN", "no" & i, "EscapeFromThis")
                If text = "EscapeFromThis" Then Exit For
                lbSvátky.Items.Add(text)
            Catch ex As Exception
                Exit For
            End Try
        Next i
    End Sub

    ''' <summary>
    ''' SelectedIndex is -1 when nothing is selected, so the user is warned instead of RemoveAt
    ''' throwing.
    ''' </summary>
    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        If lbSvátky.SelectedIndex = -1 Then
            KryptonMessageBox.Show("Nejprve vyhledejte záznam ze seznamu", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            lbSvátky.Items.RemoveAt(lbSvátky.SelectedIndex)
            Me.SaveListBoxItems()
        End If
    End Sub

    ''' <summary>
    ''' Both selection events call the same routine, so one change may refill the fields twice. This
    ''' is harmless because the routine only copies values out of the selected item.
    ''' </summary>
    Private Sub lbSvátky_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbSvátky.SelectedIndexChanged
        SvátkyZměnaIndexu()
    End Sub

    Private Sub lbSvátky_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbSvátky.SelectedValueChanged
        SvátkyZměnaIndexu()
    End Sub

    ''' <summary>
    ''' Relies on the fixed entry layout: characters 0-1 are the month, 2-3 the day, 5 the kind and
    ''' 7 onward the name. "0305 N Eva" gives the name "Eva", a birthday, and "05.03.2012". With no
    ''' selection, for example after a removal, SelectedItem is Nothing and the catch silently skips
    ''' the refill.
    ''' </summary>
    Public Sub SvátkyZměnaIndexu()
        Try
            tbJméno.Text = lbSvátky.SelectedItem.ToString.Remove(0, 7)

            Dim druh As String
            druh = lbSvátky.SelectedItem.ToString.Substring(5, 1)
            If druh = "N" Then
                rbNar.Checked = True
            ElseIf druh = "S" Then
                rbSva.Checked = True
            Else
                rbOst.Checked = True
            End If

            Dim datestr As String
            datestr = lbSvátky.SelectedItem.ToString.Substring(2, 2) & "." & lbSvátky.SelectedItem.ToString.Substring(0, 2) & ".2012"
            tbDate.Value = datestr
        Catch ex As Exception
            ' nějaký letmý pokus
        End Try
    End Sub


    ''' <summary>
    ''' The UAC option, like the other extension settings, only reveals the save button here.
    ''' </summary>
    Private Sub chbRozšířeníUAC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbRozšířeníUAC.CheckedChanged
        HbtnUložitRozšíření.Visible = True
    End Sub



End Class
