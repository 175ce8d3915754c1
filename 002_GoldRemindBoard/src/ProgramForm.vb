Imports ComponentFactory.Krypton.Toolkit
''' <summary>
''' Aktivace, Aktualizace, Možnosti okna and O programu. Home sets InternCommand to the section
''' that opens, and fills the activation and version controls from its update and activation check.
''' </summary>
Public Class ProgramForm
    Dim ini As New workIni.IniReader(My.Application.Info.DirectoryPath & "\set.ini")

    Private Sub ProgramForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each sekce As KryptonHeaderGroup In FlowLayoutPanel1.Controls
            OtevřítSekci(sekce, sekce.ValuesPrimary.Heading = Home.InternCommand)
        Next
        lblVerze.Text = "Používaná verze: " & Home.pcverze
        lblOProgramu.Text = "Gold! RemindBoard " & Home.pcverze

        'Možnosti okna, jak je čte Home při spuštění
        tbPrůhlednost.Value = ini.ReadInteger("General", "Opac", 100)
        chbOnTop.Checked = ini.ReadBoolean("General", "OnTop", False)
        chbOnTask.Checked = ini.ReadBoolean("General", "OnTask", True)
        chbHideToSysTray.Checked = ini.ReadBoolean("General", "HideToSysTray", False)
        cbStyl.Text = ini.ReadString("General", "GrStyle", "2010 Blue")
    End Sub

    Private Sub OtevřítSekci(ByVal sekce As KryptonHeaderGroup, ByVal otevřít As Boolean)
        sekce.Size = If(otevřít, sekce.MaximumSize, sekce.MinimumSize)
        sekce.ButtonSpecs(sekce.ButtonSpecs.Count - 1).Type = If(otevřít, PaletteButtonSpecStyle.RibbonMinimize, PaletteButtonSpecStyle.RibbonExpand)
    End Sub

    Private Sub hbtnSekce_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hbtnAktivace.Click, hbtnAktualizace.Click, hbtnMožnostiOkna.Click, hbtnOProgramu.Click
        Dim tlačítko As ButtonSpecHeaderGroup = sender
        For Each sekce As KryptonHeaderGroup In FlowLayoutPanel1.Controls
            If sekce.ButtonSpecs.Contains(tlačítko) Then OtevřítSekci(sekce, tlačítko.Type = PaletteButtonSpecStyle.RibbonExpand)
        Next
    End Sub

    Private Sub HbtnAktivaceOnline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HbtnAktivaceOnline.Click, btnAktivaceOnline.Click
        Try
            System.Diagnostics.Process.Start(Home.actPointPage)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>The key typed in is saved to [Activate] Key and checked again as at the start.</summary>
    Private Sub btnAktivaceOffline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAktivaceOffline.Click
        ini.Write("Activate", "Key", tbKlíč.Text)
        Home.KontrolaAktivace()
        If Home.aktivováno Then
            Home.HbtnAktivace.Visible = False
            gbOnlineAktivace.Enabled = False
            gbOfflineAktivace.Enabled = False
            HbtnAktivaceOnline.Visible = False
            lblAktivováno.Visible = True
        Else
            KryptonMessageBox.Show("Aktivační klíč není platný", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub HbtnUložitMožnosti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HbtnUložitMožnosti.Click
        ini.Write("General", "Opac", tbPrůhlednost.Value)
        ini.Write("General", "OnTop", chbOnTop.Checked)
        ini.Write("General", "OnTask", chbOnTask.Checked)
        ini.Write("General", "HideToSysTray", chbHideToSysTray.Checked)
        ini.Write("General", "GrStyle", cbStyl.Text)
        KryptonMessageBox.Show("Uloženo, projeví se při příštím spuštění", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
