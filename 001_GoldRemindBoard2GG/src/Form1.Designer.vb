<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.templistbox1 = New System.Windows.Forms.ListBox()
        Me.KryptonHeader6 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.ButtonSpecAny9 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.ButtonSpecAny6 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.KryptonHeader5 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.ButtonSpecAny2 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.KryptonHeader4 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.ButtonSpecAny1 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.KryptonHeader3 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.ButtonSpecAny3 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.KryptonHeader2 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.ButtonSpecAny7 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.ButtonSpecAny8 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.KryptonHeader7 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.ButtonSpecAny4 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.KryptonHeader8 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ButtonSpecAny5 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.KryptonContextMenu1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.KryptonContextMenuHeading1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.KryptonContextMenuItems1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.KryptonContextMenuItem2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuItem1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuItem3 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuItem4 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonPalette1 = New ComponentFactory.Krypton.Toolkit.KryptonPalette(Me.components)
        Me.KryptonManager1 = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.timLoadSvátky = New System.Windows.Forms.Timer(Me.components)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.templistbox1)
        Me.KryptonPanel1.Controls.Add(Me.KryptonHeader6)
        Me.KryptonPanel1.Controls.Add(Me.KryptonHeader5)
        Me.KryptonPanel1.Controls.Add(Me.KryptonHeader4)
        Me.KryptonPanel1.Controls.Add(Me.KryptonHeader3)
        Me.KryptonPanel1.Controls.Add(Me.KryptonHeader2)
        Me.KryptonPanel1.Controls.Add(Me.KryptonHeader1)
        Me.KryptonPanel1.Controls.Add(Me.KryptonHeader7)
        Me.KryptonPanel1.Controls.Add(Me.KryptonHeader8)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(116, 53)
        Me.KryptonPanel1.TabIndex = 3
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel2.Location = New System.Drawing.Point(31, -6)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(6, 2)
        Me.KryptonLabel2.TabIndex = 11
        Me.KryptonLabel2.Values.Text = ""
        '
        'templistbox1
        '
        Me.templistbox1.FormattingEnabled = True
        Me.templistbox1.Location = New System.Drawing.Point(286, 3)
        Me.templistbox1.Name = "templistbox1"
        Me.templistbox1.Size = New System.Drawing.Size(120, 43)
        Me.templistbox1.Sorted = True
        Me.templistbox1.TabIndex = 4
        Me.templistbox1.Visible = False
        '
        'KryptonHeader6
        '
        Me.KryptonHeader6.AutoSize = False
        Me.KryptonHeader6.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ButtonSpecAny9, Me.ButtonSpecAny6})
        Me.KryptonHeader6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.KryptonHeader6.Location = New System.Drawing.Point(0, 21)
        Me.KryptonHeader6.Margin = New System.Windows.Forms.Padding(5, 5, 0, 0)
        Me.KryptonHeader6.Name = "KryptonHeader6"
        Me.KryptonHeader6.Size = New System.Drawing.Size(116, 32)
        Me.KryptonHeader6.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonHeader6.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.KryptonHeader6.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedDark
        Me.KryptonHeader6.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeader6.TabIndex = 9
        Me.KryptonHeader6.Values.Description = ""
        Me.KryptonHeader6.Values.Heading = ""
        Me.KryptonHeader6.Values.Image = CType(resources.GetObject("KryptonHeader6.Values.Image"), System.Drawing.Image)
        '
        'ButtonSpecAny9
        '
        Me.ButtonSpecAny9.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[False]
        Me.ButtonSpecAny9.Image = CType(resources.GetObject("ButtonSpecAny9.Image"), System.Drawing.Image)
        Me.ButtonSpecAny9.UniqueName = "FA76351231F54306D38E9BABFC53C22E"
        '
        'ButtonSpecAny6
        '
        Me.ButtonSpecAny6.ExtraText = "Další upomínky"
        Me.ButtonSpecAny6.ToolTipTitle = "Na dnešek je více než 5 upomínek. Kliknutím zobrazíte všechny"
        Me.ButtonSpecAny6.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.Next
        Me.ButtonSpecAny6.UniqueName = "48845605453F4F08FEB22A3D45338B9D"
        '
        'KryptonHeader5
        '
        Me.KryptonHeader5.AutoSize = False
        Me.KryptonHeader5.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ButtonSpecAny2})
        Me.KryptonHeader5.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader5.Location = New System.Drawing.Point(0, 150)
        Me.KryptonHeader5.Margin = New System.Windows.Forms.Padding(5, 5, 0, 0)
        Me.KryptonHeader5.Name = "KryptonHeader5"
        Me.KryptonHeader5.Size = New System.Drawing.Size(116, 32)
        Me.KryptonHeader5.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonHeader5.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonHeader5.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedDark
        Me.KryptonHeader5.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeader5.TabIndex = 2
        Me.KryptonHeader5.Values.Description = ""
        Me.KryptonHeader5.Values.Heading = ""
        Me.KryptonHeader5.Values.Image = CType(resources.GetObject("KryptonHeader5.Values.Image"), System.Drawing.Image)
        '
        'ButtonSpecAny2
        '
        Me.ButtonSpecAny2.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[False]
        Me.ButtonSpecAny2.Image = CType(resources.GetObject("ButtonSpecAny2.Image"), System.Drawing.Image)
        Me.ButtonSpecAny2.UniqueName = "FA76351231F54306D38E9BABFC53C22E"
        '
        'KryptonHeader4
        '
        Me.KryptonHeader4.AutoSize = False
        Me.KryptonHeader4.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ButtonSpecAny1})
        Me.KryptonHeader4.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader4.Location = New System.Drawing.Point(0, 118)
        Me.KryptonHeader4.Margin = New System.Windows.Forms.Padding(5, 5, 0, 0)
        Me.KryptonHeader4.Name = "KryptonHeader4"
        Me.KryptonHeader4.Size = New System.Drawing.Size(116, 32)
        Me.KryptonHeader4.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonHeader4.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonHeader4.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedDark
        Me.KryptonHeader4.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeader4.TabIndex = 5
        Me.KryptonHeader4.Values.Description = ""
        Me.KryptonHeader4.Values.Heading = ""
        Me.KryptonHeader4.Values.Image = CType(resources.GetObject("KryptonHeader4.Values.Image"), System.Drawing.Image)
        '
        'ButtonSpecAny1
        '
        Me.ButtonSpecAny1.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[False]
        Me.ButtonSpecAny1.Image = CType(resources.GetObject("ButtonSpecAny1.Image"), System.Drawing.Image)
        Me.ButtonSpecAny1.UniqueName = "FA76351231F54306D38E9BABFC53C22E"
        '
        'KryptonHeader3
        '
        Me.KryptonHeader3.AutoSize = False
        Me.KryptonHeader3.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ButtonSpecAny3})
        Me.KryptonHeader3.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader3.Location = New System.Drawing.Point(0, 86)
        Me.KryptonHeader3.Margin = New System.Windows.Forms.Padding(5, 5, 0, 0)
        Me.KryptonHeader3.Name = "KryptonHeader3"
        Me.KryptonHeader3.Size = New System.Drawing.Size(116, 32)
        Me.KryptonHeader3.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonHeader3.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonHeader3.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedDark
        Me.KryptonHeader3.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeader3.TabIndex = 6
        Me.KryptonHeader3.Values.Description = ""
        Me.KryptonHeader3.Values.Heading = ""
        Me.KryptonHeader3.Values.Image = CType(resources.GetObject("KryptonHeader3.Values.Image"), System.Drawing.Image)
        '
        'ButtonSpecAny3
        '
        Me.ButtonSpecAny3.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[False]
        Me.ButtonSpecAny3.Image = CType(resources.GetObject("ButtonSpecAny3.Image"), System.Drawing.Image)
        Me.ButtonSpecAny3.UniqueName = "FA76351231F54306D38E9BABFC53C22E"
        '
        'KryptonHeader2
        '
        Me.KryptonHeader2.AutoSize = False
        Me.KryptonHeader2.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ButtonSpecAny7})
        Me.KryptonHeader2.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader2.Location = New System.Drawing.Point(0, 54)
        Me.KryptonHeader2.Margin = New System.Windows.Forms.Padding(5, 5, 0, 0)
        Me.KryptonHeader2.Name = "KryptonHeader2"
        Me.KryptonHeader2.Size = New System.Drawing.Size(116, 32)
        Me.KryptonHeader2.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonHeader2.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonHeader2.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedDark
        Me.KryptonHeader2.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeader2.TabIndex = 7
        Me.KryptonHeader2.Values.Description = ""
        Me.KryptonHeader2.Values.Heading = ""
        Me.KryptonHeader2.Values.Image = CType(resources.GetObject("KryptonHeader2.Values.Image"), System.Drawing.Image)
        '
        'ButtonSpecAny7
        '
        Me.ButtonSpecAny7.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[False]
        Me.ButtonSpecAny7.Image = CType(resources.GetObject("ButtonSpecAny7.Image"), System.Drawing.Image)
        Me.ButtonSpecAny7.UniqueName = "FA76351231F54306D38E9BABFC53C22E"
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.AutoSize = False
        Me.KryptonHeader1.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ButtonSpecAny8})
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 22)
        Me.KryptonHeader1.Margin = New System.Windows.Forms.Padding(5, 5, 0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(116, 32)
        Me.KryptonHeader1.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonHeader1.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KryptonHeader1.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedDark
        Me.KryptonHeader1.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeader1.TabIndex = 8
        Me.KryptonHeader1.Values.Description = ""
        Me.KryptonHeader1.Values.Heading = ""
        Me.KryptonHeader1.Values.Image = CType(resources.GetObject("KryptonHeader1.Values.Image"), System.Drawing.Image)
        '
        'ButtonSpecAny8
        '
        Me.ButtonSpecAny8.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[False]
        Me.ButtonSpecAny8.Image = CType(resources.GetObject("ButtonSpecAny8.Image"), System.Drawing.Image)
        Me.ButtonSpecAny8.UniqueName = "FA76351231F54306D38E9BABFC53C22E"
        '
        'KryptonHeader7
        '
        Me.KryptonHeader7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonHeader7.AutoSize = False
        Me.KryptonHeader7.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ButtonSpecAny4})
        Me.KryptonHeader7.Enabled = False
        Me.KryptonHeader7.Location = New System.Drawing.Point(0, 20)
        Me.KryptonHeader7.Margin = New System.Windows.Forms.Padding(5, 5, 0, 0)
        Me.KryptonHeader7.Name = "KryptonHeader7"
        Me.KryptonHeader7.Size = New System.Drawing.Size(116, 32)
        Me.KryptonHeader7.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonHeader7.StateCommon.Back.Color2 = System.Drawing.Color.WhiteSmoke
        Me.KryptonHeader7.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.RoundedDark
        Me.KryptonHeader7.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeader7.TabIndex = 10
        Me.KryptonHeader7.Values.Description = ""
        Me.KryptonHeader7.Values.Heading = ""
        Me.KryptonHeader7.Values.Image = CType(resources.GetObject("KryptonHeader7.Values.Image"), System.Drawing.Image)
        '
        'ButtonSpecAny4
        '
        Me.ButtonSpecAny4.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[False]
        Me.ButtonSpecAny4.Image = CType(resources.GetObject("ButtonSpecAny4.Image"), System.Drawing.Image)
        Me.ButtonSpecAny4.UniqueName = "FA76351231F54306D38E9BABFC53C22E"
        '
        'KryptonHeader8
        '
        Me.KryptonHeader8.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader8.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader8.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader8.Name = "KryptonHeader8"
        Me.KryptonHeader8.Size = New System.Drawing.Size(116, 22)
        Me.KryptonHeader8.TabIndex = 4
        Me.KryptonHeader8.Values.Description = ""
        Me.KryptonHeader8.Values.Heading = "Dnešní upomínky: "
        Me.KryptonHeader8.Values.Image = Nothing
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 5000
        '
        'ButtonSpecAny5
        '
        Me.ButtonSpecAny5.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.ButtonSpecAny5.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[True]
        Me.ButtonSpecAny5.Image = CType(resources.GetObject("ButtonSpecAny5.Image"), System.Drawing.Image)
        Me.ButtonSpecAny5.KryptonContextMenu = Me.KryptonContextMenu1
        Me.ButtonSpecAny5.UniqueName = "DD65DB2166E74168CEBC55A3735B2745"
        '
        'KryptonContextMenu1
        '
        Me.KryptonContextMenu1.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuHeading1, Me.KryptonContextMenuItems1})
        '
        'KryptonContextMenuHeading1
        '
        Me.KryptonContextMenuHeading1.ExtraText = ""
        Me.KryptonContextMenuHeading1.Text = "Gold! RemindBoard 2 GG"
        '
        'KryptonContextMenuItems1
        '
        Me.KryptonContextMenuItems1.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuItem2, Me.KryptonContextMenuItem1})
        '
        'KryptonContextMenuItem2
        '
        Me.KryptonContextMenuItem2.Text = "Spustit Gold! RemindBoard"
        '
        'KryptonContextMenuItem1
        '
        Me.KryptonContextMenuItem1.Text = "Ukončit rozšíření"
        '
        'KryptonContextMenuItem3
        '
        Me.KryptonContextMenuItem3.Text = "Menu Item"
        '
        'KryptonContextMenuItem4
        '
        Me.KryptonContextMenuItem4.Text = "Menu Item"
        '
        'KryptonManager1
        '
        Me.KryptonManager1.GlobalPalette = Me.KryptonPalette1
        Me.KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Custom
        '
        'timLoadSvátky
        '
        Me.timLoadSvátky.Interval = 5000
        '
        'Form1
        '
        Me.AllowButtonSpecToolTips = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ButtonSpecAny5})
        Me.ClientSize = New System.Drawing.Size(116, 53)
        Me.ControlBox = False
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(300, 250)
        Me.Name = "Form1"
        Me.Text = "Gold! RemindBoard 2"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonHeader5 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents ButtonSpecAny2 As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents templistbox1 As System.Windows.Forms.ListBox
    Friend WithEvents ButtonSpecAny5 As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents KryptonHeader3 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents ButtonSpecAny3 As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents KryptonHeader4 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents ButtonSpecAny1 As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents ButtonSpecAny8 As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents KryptonHeader2 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents ButtonSpecAny7 As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents KryptonHeader6 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents ButtonSpecAny9 As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents KryptonContextMenu1 As ComponentFactory.Krypton.Toolkit.KryptonContextMenu
    Friend WithEvents KryptonContextMenuHeading1 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading
    Friend WithEvents KryptonContextMenuItems1 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuItem2 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonContextMenuItem1 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonContextMenuItem3 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonContextMenuItem4 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem
    Friend WithEvents KryptonHeader7 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents ButtonSpecAny4 As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents KryptonPalette1 As ComponentFactory.Krypton.Toolkit.KryptonPalette
    Friend WithEvents KryptonManager1 As ComponentFactory.Krypton.Toolkit.KryptonManager
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ButtonSpecAny6 As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents timLoadSvátky As System.Windows.Forms.Timer
    Friend WithEvents KryptonHeader8 As ComponentFactory.Krypton.Toolkit.KryptonHeader

End Class
