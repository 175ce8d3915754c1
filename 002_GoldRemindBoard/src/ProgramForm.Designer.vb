<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProgramForm
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Four sections, one under another: Aktivace, Aktualizace, Možnosti okna and O programu. Each
    ''' is 32 pixels high when closed and its MaximumSize when open.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.bgAktivace = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.HbtnAktivaceOnline = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.hbtnAktivace = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.gbOnlineAktivace = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox
        Me.btnAktivaceOnline = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.gbOfflineAktivace = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox
        Me.tbKlíč = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.btnAktivaceOffline = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.lblAktivováno = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.bgAktualizace = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.hbtnAktualizace = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.lblVerze = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.lblNejnovějšíVerze = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.bgMožnostiOkna = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.HbtnUložitMožnosti = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.hbtnMožnostiOkna = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.tbPrůhlednost = New ComponentFactory.Krypton.Toolkit.KryptonTrackBar
        Me.chbOnTop = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.chbOnTask = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.chbHideToSysTray = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.cbStyl = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.bgOProgramu = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.hbtnOProgramu = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.lblOProgramu = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.bgAktivace)
        Me.FlowLayoutPanel1.Controls.Add(Me.bgAktualizace)
        Me.FlowLayoutPanel1.Controls.Add(Me.bgMožnostiOkna)
        Me.FlowLayoutPanel1.Controls.Add(Me.bgOProgramu)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.WrapContents = False
        Me.FlowLayoutPanel1.AutoScroll = True
        '
        'bgAktivace
        '
        Me.bgAktivace.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.HbtnAktivaceOnline, Me.hbtnAktivace})
        Me.bgAktivace.MaximumSize = New System.Drawing.Size(560, 230)
        Me.bgAktivace.MinimumSize = New System.Drawing.Size(560, 32)
        Me.bgAktivace.Panel.Controls.Add(Me.gbOnlineAktivace)
        Me.bgAktivace.Panel.Controls.Add(Me.gbOfflineAktivace)
        Me.bgAktivace.Panel.Controls.Add(Me.lblAktivováno)
        Me.bgAktivace.ValuesPrimary.Heading = "Aktivace"
        Me.bgAktivace.ValuesSecondary.Heading = "Aktivujte si program online nebo klíčem"
        Me.HbtnAktivaceOnline.Text = "Aktivovat program online"
        Me.HbtnAktivaceOnline.Visible = False
        Me.hbtnAktivace.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.RibbonExpand
        Me.gbOnlineAktivace.Location = New System.Drawing.Point(10, 8)
        Me.gbOnlineAktivace.Size = New System.Drawing.Size(260, 110)
        Me.gbOnlineAktivace.Values.Heading = "Online aktivace"
        Me.gbOnlineAktivace.Panel.Controls.Add(Me.btnAktivaceOnline)
        Me.btnAktivaceOnline.Location = New System.Drawing.Point(20, 30)
        Me.btnAktivaceOnline.Size = New System.Drawing.Size(200, 25)
        Me.btnAktivaceOnline.Values.Text = "Aktivovat online"
        Me.gbOfflineAktivace.Location = New System.Drawing.Point(285, 8)
        Me.gbOfflineAktivace.Size = New System.Drawing.Size(260, 110)
        Me.gbOfflineAktivace.Values.Heading = "Aktivační klíč"
        Me.gbOfflineAktivace.Panel.Controls.Add(Me.tbKlíč)
        Me.gbOfflineAktivace.Panel.Controls.Add(Me.btnAktivaceOffline)
        Me.tbKlíč.Location = New System.Drawing.Point(20, 10)
        Me.tbKlíč.Size = New System.Drawing.Size(200, 20)
        Me.btnAktivaceOffline.Location = New System.Drawing.Point(20, 45)
        Me.btnAktivaceOffline.Size = New System.Drawing.Size(200, 25)
        Me.btnAktivaceOffline.Values.Text = "Aktivovat klíčem"
        Me.lblAktivováno.Location = New System.Drawing.Point(10, 130)
        Me.lblAktivováno.Values.Text = "Program je aktivován"
        Me.lblAktivováno.Visible = False
        '
        'bgAktualizace
        '
        Me.bgAktualizace.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.hbtnAktualizace})
        Me.bgAktualizace.MaximumSize = New System.Drawing.Size(560, 120)
        Me.bgAktualizace.MinimumSize = New System.Drawing.Size(560, 32)
        Me.bgAktualizace.Panel.Controls.Add(Me.lblVerze)
        Me.bgAktualizace.Panel.Controls.Add(Me.lblNejnovějšíVerze)
        Me.bgAktualizace.ValuesPrimary.Heading = "Aktualizace"
        Me.hbtnAktualizace.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.RibbonExpand
        Me.lblVerze.Location = New System.Drawing.Point(10, 10)
        Me.lblNejnovějšíVerze.Location = New System.Drawing.Point(10, 35)
        Me.lblNejnovějšíVerze.Values.Text = "Nejnovější verze: -"
        '
        'bgMožnostiOkna
        '
        Me.bgMožnostiOkna.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.HbtnUložitMožnosti, Me.hbtnMožnostiOkna})
        Me.bgMožnostiOkna.MaximumSize = New System.Drawing.Size(560, 200)
        Me.bgMožnostiOkna.MinimumSize = New System.Drawing.Size(560, 32)
        Me.bgMožnostiOkna.Panel.Controls.Add(Me.KryptonLabel1)
        Me.bgMožnostiOkna.Panel.Controls.Add(Me.tbPrůhlednost)
        Me.bgMožnostiOkna.Panel.Controls.Add(Me.chbOnTop)
        Me.bgMožnostiOkna.Panel.Controls.Add(Me.chbOnTask)
        Me.bgMožnostiOkna.Panel.Controls.Add(Me.chbHideToSysTray)
        Me.bgMožnostiOkna.Panel.Controls.Add(Me.KryptonLabel2)
        Me.bgMožnostiOkna.Panel.Controls.Add(Me.cbStyl)
        Me.bgMožnostiOkna.ValuesPrimary.Heading = "Možnosti okna"
        Me.bgMožnostiOkna.ValuesSecondary.Heading = "Projeví se při příštím spuštění"
        Me.HbtnUložitMožnosti.Text = "Uložit"
        Me.hbtnMožnostiOkna.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.RibbonExpand
        Me.KryptonLabel1.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel1.Values.Text = "Průhlednost:"
        Me.tbPrůhlednost.Location = New System.Drawing.Point(100, 5)
        Me.tbPrůhlednost.Size = New System.Drawing.Size(200, 30)
        Me.tbPrůhlednost.Minimum = 20
        Me.tbPrůhlednost.Maximum = 100
        Me.tbPrůhlednost.Value = 100
        Me.chbOnTop.Location = New System.Drawing.Point(10, 45)
        Me.chbOnTop.Values.Text = "Vždy navrchu"
        Me.chbOnTask.Location = New System.Drawing.Point(10, 70)
        Me.chbOnTask.Values.Text = "Zobrazit na hlavním panelu"
        Me.chbHideToSysTray.Location = New System.Drawing.Point(10, 95)
        Me.chbHideToSysTray.Values.Text = "Při minimalizaci skrýt do oznamovací oblasti"
        Me.KryptonLabel2.Location = New System.Drawing.Point(320, 10)
        Me.KryptonLabel2.Values.Text = "Styl:"
        Me.cbStyl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbStyl.Items.AddRange(New Object() {"2007 Blue", "2007 Silver", "2007 Black", "2010 Blue", "2010 Silver", "2010 Black", "2003 Office", "SparkleBlue", "System"})
        Me.cbStyl.Location = New System.Drawing.Point(360, 7)
        Me.cbStyl.Size = New System.Drawing.Size(150, 21)
        '
        'bgOProgramu
        '
        Me.bgOProgramu.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.hbtnOProgramu})
        Me.bgOProgramu.MaximumSize = New System.Drawing.Size(560, 100)
        Me.bgOProgramu.MinimumSize = New System.Drawing.Size(560, 32)
        Me.bgOProgramu.Panel.Controls.Add(Me.lblOProgramu)
        Me.bgOProgramu.ValuesPrimary.Heading = "O programu"
        Me.hbtnOProgramu.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.RibbonExpand
        Me.lblOProgramu.Location = New System.Drawing.Point(10, 10)
        Me.lblOProgramu.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        '
        'ProgramForm
        '
        Me.ClientSize = New System.Drawing.Size(580, 480)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.MaximizeBox = False
        Me.Name = "ProgramForm"
        Me.ShowIcon = False
        Me.Text = "Gold! RemindBoard 2: Program"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents bgAktivace As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents HbtnAktivaceOnline As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents hbtnAktivace As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents gbOnlineAktivace As ComponentFactory.Krypton.Toolkit.KryptonGroupBox
    Friend WithEvents btnAktivaceOnline As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents gbOfflineAktivace As ComponentFactory.Krypton.Toolkit.KryptonGroupBox
    Friend WithEvents tbKlíč As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents btnAktivaceOffline As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblAktivováno As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents bgAktualizace As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents hbtnAktualizace As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents lblVerze As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblNejnovějšíVerze As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents bgMožnostiOkna As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents HbtnUložitMožnosti As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents hbtnMožnostiOkna As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents tbPrůhlednost As ComponentFactory.Krypton.Toolkit.KryptonTrackBar
    Friend WithEvents chbOnTop As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents chbOnTask As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents chbHideToSysTray As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cbStyl As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents bgOProgramu As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents hbtnOProgramu As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents lblOProgramu As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
