' Stand-in for the Krypton toolkit (ComponentFactory.Krypton.Toolkit), which no registry here serves.
' It holds only the types and members that Gold! RemindBoard calls, built on the plain Windows Forms
' controls that Mono runs. Members that only style (palette colours, borders, unique names) are kept
' and otherwise do nothing.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace ComponentFactory.Krypton.Toolkit

#Region "Enums"
    Public Enum ButtonEnabled
        Container
        [True]
        [False]
    End Enum

    Public Enum ButtonCheckState
        NotCheckButton
        Unchecked
        Checked
    End Enum

    <Flags()> Public Enum PaletteDrawBorders
        None = 0
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
    End Enum

    Public Enum VisualOrientation
        Top
        Bottom
        Left
        Right
    End Enum

    Public Enum LabelStyle
        NormalControl
        TitleControl
        ItalicControl
        BoldControl
    End Enum

    Public Enum PaletteButtonSpecStyle
        Generic
        ArrowUp
        [Next]
        FormClose
        PendantMin
        RibbonExpand
        RibbonMinimize
    End Enum

    Public Enum PaletteColorStyle
        Inherit
        RoundedDark
    End Enum

    Public Enum PaletteButtonStyle
        Inherit
        Standalone
        FormClose
        Command
        Custom1
        ButtonCustom1
        ButtonCustom2
    End Enum

    Public Enum PaletteModeManager
        Office2010Blue
        Custom
    End Enum

    Public Enum PaletteRelativeEdgeAlign
        Inherit
        Near
        Far
    End Enum

    Public Enum PaletteRelativeAlign
        Inherit
        Near
        Center
        Far
    End Enum

    Public Enum HeaderStyle
        Primary
        Secondary
    End Enum

    <Flags()> Public Enum TaskDialogButtons
        None = 0
        OK = 1
    End Enum

    Public Enum PaletteMode
        [Global]
        ProfessionalSystem
        Office2007Blue
        Office2007Silver
        Office2007Black
        Office2010Blue
        Office2010Silver
        Office2010Black
        SparkleBlue
    End Enum

    Public Enum PaletteTrackBarSize
        Small
        Medium
        Large
    End Enum

    Public Enum PaletteImageStyle
        Inherit
        BottomRight
    End Enum

    Public Enum PaletteBackStyle
        ControlClient
    End Enum
#End Region

#Region "Palette state and values"
    ''' <summary>StateCommon of a control: Back colours go to its BackColor, ShortText.Color1 to its ForeColor.</summary>
    Public Class PaletteState
        Public ReadOnly Property Back As PaletteBack
        Public ReadOnly Property Border As New PaletteBorder
        Public ReadOnly Property ShortText As PaletteText
        Public ReadOnly Property HeaderPrimary As PaletteState
        Public Property Image As Image
        Public Property ImageStyle As PaletteImageStyle

        Public Sub New(owner As Control)
            Back = New PaletteBack(owner)
            ShortText = New PaletteText(owner)
            If owner IsNot Nothing Then HeaderPrimary = New PaletteState(Nothing)
        End Sub
    End Class

    Public Class PaletteBack
        Private ReadOnly owner As Control
        Private _color1, _color2 As Color
        Public Property ColorStyle As PaletteColorStyle

        Public Sub New(owner As Control)
            Me.owner = owner
        End Sub

        Public Property Color1 As Color
            Get
                Return _color1
            End Get
            Set(value As Color)
                _color1 = value
                If owner IsNot Nothing AndAlso _color2.IsEmpty Then owner.BackColor = value
            End Set
        End Property

        ''' <summary>The far colour of the background; where it is set, the control shows it.</summary>
        Public Property Color2 As Color
            Get
                Return _color2
            End Get
            Set(value As Color)
                _color2 = value
                If owner IsNot Nothing Then owner.BackColor = If(value.IsEmpty, _color1, value)
            End Set
        End Property
    End Class

    Public Class PaletteBorder
        Public Property DrawBorders As PaletteDrawBorders
    End Class

    Public Class PaletteText
        Private ReadOnly owner As Control
        Private _color1 As Color
        Public Property TextH As PaletteRelativeAlign
        Public Property TextV As PaletteRelativeAlign

        Public Sub New(owner As Control)
            Me.owner = owner
        End Sub

        Public Property Color1 As Color
            Get
                Return _color1
            End Get
            Set(value As Color)
                _color1 = value
                If owner IsNot Nothing Then owner.ForeColor = value
            End Set
        End Property
    End Class

    ''' <summary>Values, ValuesPrimary and ValuesSecondary: the text lives in the control that shows it.</summary>
    Public Class ContentValues
        Private ReadOnly textTarget As Control
        Private ReadOnly imageTarget As Action(Of Image)
        Private _image As Image
        Private _description As String = ""
        Friend DescriptionTarget As Control
        Public Property ExtraText As String = ""

        Public Sub New(textTarget As Control, imageTarget As Action(Of Image))
            Me.textTarget = textTarget
            Me.imageTarget = imageTarget
        End Sub

        Public Property Text As String
            Get
                Return textTarget.Text
            End Get
            Set(value As String)
                textTarget.Text = value
            End Set
        End Property

        ''' <summary>The same value as Text.</summary>
        Public Property Heading As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Property Description As String
            Get
                Return _description
            End Get
            Set(value As String)
                _description = value
                If DescriptionTarget IsNot Nothing Then DescriptionTarget.Text = value
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                If imageTarget IsNot Nothing Then imageTarget(value)
            End Set
        End Property
    End Class
#End Region

#Region "Button specs"
    ''' <summary>A button shown in the header strip of its owner (form, header or header group).</summary>
    Public MustInherit Class ButtonSpec
        Inherits Component
        Friend ReadOnly Button As New Button With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .FlatStyle = FlatStyle.Flat, .Margin = New Padding(1), .MinimumSize = New Size(22, 22), .TextImageRelation = TextImageRelation.ImageBeforeText}
        Private _text As String = ""
        Private _type As PaletteButtonSpecStyle
        Private _visible As Boolean = True
        Private _enabled As ButtonEnabled = ButtonEnabled.Container
        Public Event Click As EventHandler
        Private _extraText As String = ""
        Public Property ToolTipTitle As String = ""
        Public Property UniqueName As String = ""
        Public Property AllowInheritExtraText As Boolean = True
        Public Property Edge As PaletteRelativeEdgeAlign
        Public Property Style As PaletteButtonStyle
        Public Property Checked As ButtonCheckState
        Public Property KryptonContextMenu As KryptonContextMenu

        Protected Sub New()
            Button.FlatAppearance.BorderSize = 0
            AddHandler Button.Click, Sub() PerformClick()
        End Sub

        ''' <summary>Opens the button's context menu where it has one, then raises Click; a disabled button does nothing.</summary>
        Public Sub PerformClick()
            If _enabled = ButtonEnabled.False Then Return
            If KryptonContextMenu IsNot Nothing Then KryptonContextMenu.Show(Button, New Point(0, Button.Height))
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                ShowText()
            End Set
        End Property

        Public Property ExtraText As String
            Get
                Return _extraText
            End Get
            Set(value As String)
                _extraText = value
                ShowText()
            End Set
        End Property

        Public Property Type As PaletteButtonSpecStyle
            Get
                Return _type
            End Get
            Set(value As PaletteButtonSpecStyle)
                _type = value
                ShowText()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return Button.Image
            End Get
            Set(value As Image)
                Button.Image = value
                ShowText()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Button.Visible = value
            End Set
        End Property

        Public Property Enabled As ButtonEnabled
            Get
                Return _enabled
            End Get
            Set(value As ButtonEnabled)
                _enabled = value
                Button.Enabled = value <> ButtonEnabled.False
                ShowText()
            End Set
        End Property

        ''' <summary>A button shows its Text and ExtraText; one without text or image shows the sign of its Type.</summary>
        Private Sub ShowText()
            Dim sign As String = ""
            Select Case _type
                Case PaletteButtonSpecStyle.ArrowUp, PaletteButtonSpecStyle.RibbonMinimize : sign = "▲"
                Case PaletteButtonSpecStyle.RibbonExpand : sign = "▼"
                Case PaletteButtonSpecStyle.Next : sign = "►"
                Case PaletteButtonSpecStyle.FormClose : sign = "×"
                Case PaletteButtonSpecStyle.PendantMin : sign = "_"
            End Select
            Dim shown As String = (_text & " " & _extraText).Trim()
            Button.Text = If(shown <> "" OrElse Button.Image IsNot Nothing, shown, sign)
            ' A button with a picture alone shows its outline, so that it is found whatever the picture.
            Button.FlatAppearance.BorderSize = If(Button.Text = "" AndAlso _enabled <> ButtonEnabled.False, 1, 0)
        End Sub
    End Class

    Public Class ButtonSpecAny
        Inherits ButtonSpec
    End Class

    Public Class ButtonSpecHeaderGroup
        Inherits ButtonSpec
    End Class

    Public Class ButtonSpecCollection(Of T As ButtonSpec)
        Inherits Collection(Of T)
        Private ReadOnly strip As Control

        Public Sub New(strip As Control)
            Me.strip = strip
        End Sub

        Public Sub AddRange(specs As T())
            For Each spec In specs
                Add(spec)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            strip.Controls.Add(item.Button)
        End Sub
    End Class

    Friend Class ButtonStrip
        Inherits FlowLayoutPanel

        Public Sub New(dock As DockStyle)
            Me.Dock = dock
            AutoSize = True
            AutoSizeMode = AutoSizeMode.GrowAndShrink
            WrapContents = False
            FlowDirection = FlowDirection.RightToLeft
            Margin = Padding.Empty
        End Sub
    End Class
#End Region

#Region "Forms and containers"
    Friend Module Scaling
        ''' <summary>
        ''' Scales a control's MinimumSize and MaximumSize with the rest of it, as Windows Forms does
        ''' and Mono does not: what lies inside its edge grows by the factor.
        ''' </summary>
        Friend Sub ScaleWithLimits(control As Control, factor As SizeF, scaleRest As Action)
            Dim edge As Size = control.Size - control.ClientSize
            Dim min As Size = control.MinimumSize, max As Size = control.MaximumSize
            control.MinimumSize = Size.Empty
            control.MaximumSize = Size.Empty
            scaleRest()
            control.MaximumSize = Scaled(max, factor, edge)
            control.MinimumSize = Scaled(min, factor, edge)
        End Sub

        Private Function Scaled(limit As Size, factor As SizeF, edge As Size) As Size
            Return New Size(If(limit.Width = 0, 0, CInt(Math.Round((limit.Width - edge.Width) * factor.Width)) + edge.Width),
                            If(limit.Height = 0, 0, CInt(Math.Round((limit.Height - edge.Height) * factor.Height)) + edge.Height))
        End Function
    End Module

    ''' <summary>
    ''' A Form whose ButtonSpecs stand in a strip along its top. Krypton draws them in its own
    ''' caption, so the window is made taller by the strip: the sizes that the code sets and reads
    ''' are those of the window without it.
    ''' </summary>
    Public Class KryptonForm
        Inherits Form
        Private WithEvents strip As New ButtonStrip(DockStyle.Top)
        Public ReadOnly Property ButtonSpecs As ButtonSpecCollection(Of ButtonSpecAny)
        Public Property AllowButtonSpecToolTips As Boolean
        ''' <summary>The strip's height that the window has been made taller by.</summary>
        Private stripAdded As Integer

        Public Sub New()
            ButtonSpecs = New ButtonSpecCollection(Of ButtonSpecAny)(strip)
            Controls.Add(strip)
        End Sub

        Private Shared Function Taller(size As Size, by As Integer) As Size
            Return If(size.Height = 0, size, New Size(size.Width, size.Height + by))
        End Function

        Public Shadows Property Size As Size
            Get
                Return Taller(MyBase.Size, -stripAdded)
            End Get
            Set(value As Size)
                MyBase.Size = Taller(value, stripAdded)
            End Set
        End Property

        Public Shadows Property ClientSize As Size
            Get
                Return Taller(MyBase.ClientSize, -stripAdded)
            End Get
            Set(value As Size)
                MyBase.ClientSize = Taller(value, stripAdded)
            End Set
        End Property

        Public Shadows Property MinimumSize As Size
            Get
                Return Taller(MyBase.MinimumSize, -stripAdded)
            End Get
            Set(value As Size)
                MyBase.MinimumSize = Taller(value, stripAdded)
            End Set
        End Property

        Public Shadows Property MaximumSize As Size
            Get
                Return Taller(MyBase.MaximumSize, -stripAdded)
            End Get
            Set(value As Size)
                MyBase.MaximumSize = Taller(value, stripAdded)
            End Set
        End Property

        ''' <summary>The window grows or shrinks with its strip, its limits first where they would stop it.</summary>
        Private Sub strip_SizeChanged(sender As Object, e As EventArgs) Handles strip.SizeChanged
            Dim by As Integer = strip.Height - stripAdded
            If by = 0 Then Return
            stripAdded = strip.Height
            If by > 0 Then MyBase.MaximumSize = Taller(MyBase.MaximumSize, by) Else MyBase.MinimumSize = Taller(MyBase.MinimumSize, by)
            MyBase.ClientSize = Taller(MyBase.ClientSize, by)
            If by > 0 Then MyBase.MinimumSize = Taller(MyBase.MinimumSize, by) Else MyBase.MaximumSize = Taller(MyBase.MaximumSize, by)
        End Sub

        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            ScaleWithLimits(Me, factor, Sub() MyBase.ScaleControl(factor, specified))
        End Sub

        ''' <summary>
        ''' A position set in Load stays where the handle is made anew (as ShowInTaskbar does under
        ''' Mono), instead of the system's default position.
        ''' </summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            Dim before As Point = Location
            loading = True
            MyBase.OnLoad(e)
            loading = False
            If Location <> before Then StartPosition = FormStartPosition.Manual
        End Sub

        Private loading As Boolean
        Private taskbarPending As Boolean?

        ''' <summary>
        ''' Under Mono, a change made while the form loads would make its handle anew and leave the
        ''' form without one (Close then skips FormClosing); such a change waits until it has shown.
        ''' </summary>
        Public Shadows Property ShowInTaskbar As Boolean
            Get
                Return If(taskbarPending, MyBase.ShowInTaskbar)
            End Get
            Set(value As Boolean)
                If loading Then taskbarPending = value Else MyBase.ShowInTaskbar = value
            End Set
        End Property

        Protected Overrides Sub OnShown(e As EventArgs)
            If taskbarPending.HasValue Then MyBase.ShowInTaskbar = taskbarPending.Value
            taskbarPending = Nothing
            MyBase.OnShown(e)
        End Sub

        ''' <summary>
        ''' Mono makes the child windows anew in the reverse of their order (after a ShowInTaskbar
        ''' change, say); once they are made, they are stacked as the Controls collections say.
        ''' </summary>
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If RecreatingHandle Then BeginInvoke(New Action(Of Control)(AddressOf Restack), Me)
        End Sub

        Private Shared Sub Restack(parent As Control)
            Dim children(parent.Controls.Count - 1) As Control
            parent.Controls.CopyTo(children, 0)
            For i As Integer = children.Length - 1 To 0 Step -1
                children(i).BringToFront()
                Restack(children(i))
            Next
        End Sub

        ''' <summary>Keeps the strip docked first, above whatever fills the rest.</summary>
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If e.Control IsNot strip Then strip.SendToBack()
        End Sub
    End Class

    Public Class KryptonPanel
        Inherits Panel
        Implements ISupportInitialize
        Public ReadOnly Property StateCommon As PaletteState

        Public Sub New()
            StateCommon = New PaletteState(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A bordered group whose Panel holds the child controls.</summary>
    Public Class KryptonGroup
        Inherits KryptonPanel
        Public ReadOnly Property Panel As New KryptonPanel With {.Dock = DockStyle.Fill}

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
            Controls.Add(Panel)
        End Sub
    End Class

    ''' <summary>A group box whose caption is Values.Heading (the same as Text).</summary>
    Public Class KryptonGroupBox
        Inherits GroupBox
        Implements ISupportInitialize
        Public ReadOnly Property Panel As New KryptonPanel With {.Dock = DockStyle.Fill}
        Public ReadOnly Property Values As ContentValues
        Public ReadOnly Property StateCommon As PaletteState
        Public Property CaptionStyle As LabelStyle

        Public Sub New()
            Values = New ContentValues(Me, Nothing)
            StateCommon = New PaletteState(Me)
            Controls.Add(Panel)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A header line: image and heading, then the description, with its buttons on the right.</summary>
    Public Class KryptonHeader
        Inherits Panel
        Private ReadOnly heading As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleLeft, .ImageAlign = ContentAlignment.MiddleLeft, .AutoEllipsis = True}
        Private ReadOnly description As New Label With {.Dock = DockStyle.Right, .AutoSize = True, .TextAlign = ContentAlignment.MiddleLeft}
        Private ReadOnly strip As New ButtonStrip(DockStyle.Right)
        Public ReadOnly Property Values As ContentValues
        Public ReadOnly Property ButtonSpecs As ButtonSpecCollection(Of ButtonSpecAny)
        Public ReadOnly Property StateCommon As PaletteState
        Public Property HeaderStyle As HeaderStyle

        Public Sub New()
            Values = New ContentValues(heading, AddressOf ShowImage)
            Values.DescriptionTarget = description
            ButtonSpecs = New ButtonSpecCollection(Of ButtonSpecAny)(strip)
            StateCommon = New PaletteState(Me)
            Height = 30
            Controls.Add(heading)
            Controls.Add(description)
            Controls.Add(strip)
            AddHandler heading.Click, Sub(s, e) OnClick(e)
            AddHandler description.Click, Sub(s, e) OnClick(e)
        End Sub

        ''' <summary>
        ''' A header keeps the height it is designed with, as Krypton draws it in its palette's font
        ''' whatever the form's; only its width follows the form's font.
        ''' </summary>
        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            MyBase.ScaleControl(New SizeF(factor.Width, 1), specified)
        End Sub

        Private Sub ShowImage(image As Image)
            heading.Image = image
            heading.Padding = New Padding(If(image Is Nothing, 0, image.Width + 4), 0, 0, 0)
        End Sub

        ''' <summary>The heading.</summary>
        <Browsable(True)> Public Overrides Property Text As String
            Get
                Return heading.Text
            End Get
            Set(value As String)
                heading.Text = value
            End Set
        End Property
    End Class

    ''' <summary>A primary header (heading, image, buttons), a secondary heading under it and a Panel for the children.</summary>
    Public Class KryptonHeaderGroup
        Inherits Panel
        Implements ISupportInitialize
        Private ReadOnly primary As New KryptonHeader With {.Dock = DockStyle.Top}
        Private ReadOnly secondary As New Label With {.Dock = DockStyle.Top, .Height = 20, .TextAlign = ContentAlignment.MiddleLeft}
        Public ReadOnly Property Panel As New KryptonPanel With {.Dock = DockStyle.Fill}
        Public ReadOnly Property ButtonSpecs As ButtonSpecCollection(Of ButtonSpecHeaderGroup)
        Public ReadOnly Property ValuesSecondary As ContentValues
        Public ReadOnly Property StateCommon As PaletteState
        Public Property HeaderPositionSecondary As VisualOrientation

        Public Sub New()
            Dim primaryStrip As New ButtonStrip(DockStyle.Right)
            primary.Controls.Add(primaryStrip)
            ButtonSpecs = New ButtonSpecCollection(Of ButtonSpecHeaderGroup)(primaryStrip)
            ValuesSecondary = New ContentValues(secondary, Nothing)
            StateCommon = New PaletteState(Me)
            BorderStyle = BorderStyle.FixedSingle
            primary.BackColor = SystemColors.ActiveCaption
            Controls.Add(Panel)
            Controls.Add(secondary)
            Controls.Add(primary)
        End Sub

        Public ReadOnly Property ValuesPrimary As ContentValues
            Get
                Return primary.Values
            End Get
        End Property

        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            ScaleWithLimits(Me, factor, Sub() MyBase.ScaleControl(factor, specified))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
#End Region

#Region "Simple controls"
    ''' <summary>A label whose Values.Text is its Text.</summary>
    Public Class KryptonLabel
        Inherits Label
        Public ReadOnly Property Values As ContentValues
        Public ReadOnly Property StateCommon As PaletteState
        Public Property LabelStyle As LabelStyle

        Public Sub New()
            Values = New ContentValues(Me, Sub(i) Image = i)
            StateCommon = New PaletteState(Me)
            AutoSize = True
        End Sub
    End Class

    Public Class KryptonButton
        Inherits Button
        Public ReadOnly Property Values As ContentValues
        Public ReadOnly Property StateCommon As PaletteState

        Public Sub New()
            Values = New ContentValues(Me, Sub(i) Image = i)
            StateCommon = New PaletteState(Me)
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub
    End Class

    Public Class KryptonCheckBox
        Inherits CheckBox
        Public ReadOnly Property Values As ContentValues
        Public Property LabelStyle As LabelStyle

        Public Sub New()
            Values = New ContentValues(Me, Sub(i) Image = i)
            AutoSize = True
        End Sub
    End Class

    Public Class KryptonRadioButton
        Inherits RadioButton
        Public ReadOnly Property Values As ContentValues

        Public Sub New()
            Values = New ContentValues(Me, Sub(i) Image = i)
            AutoSize = True
        End Sub
    End Class

    Public Class KryptonTextBox
        Inherits TextBox
    End Class

    ''' <summary>A combo box with its ButtonSpecs on its right edge.</summary>
    Public Class KryptonComboBox
        Inherits ComboBox
        Implements ISupportInitialize
        Private ReadOnly strip As New ButtonStrip(DockStyle.Right)
        Public ReadOnly Property ButtonSpecs As ButtonSpecCollection(Of ButtonSpecAny)

        Public Sub New()
            ButtonSpecs = New ButtonSpecCollection(Of ButtonSpecAny)(strip)
            Controls.Add(strip)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonListBox
        Inherits ListBox
    End Class

    ''' <summary>A number typed in or set as Text is its Value at once.</summary>
    Public Class KryptonNumericUpDown
        Inherits NumericUpDown

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Dim typed As Decimal
            If Decimal.TryParse(Text, typed) AndAlso typed <> Value AndAlso typed >= Minimum AndAlso typed <= Maximum Then Value = typed
        End Sub
    End Class

    Public Class KryptonDateTimePicker
        Inherits DateTimePicker
        Public Property CalendarTodayText As String
        Public Property CalendarTodayDate As Date
        Public Property CalendarTodayFormat As String
    End Class

    Public Class KryptonTrackBar
        Inherits TrackBar
        Public Property TrackBarSize As PaletteTrackBarSize
        Public Property DrawBackground As Boolean
        Public Property BackStyle As PaletteBackStyle
    End Class
#End Region

#Region "Context menu"
    Public MustInherit Class KryptonContextMenuItemBase
        Inherits Component
        Friend MustOverride Sub AddTo(items As ToolStripItemCollection)
    End Class

    Public Class KryptonContextMenuCollection
        Inherits Collection(Of KryptonContextMenuItemBase)

        Public Sub AddRange(items As KryptonContextMenuItemBase())
            For Each entry As KryptonContextMenuItemBase In items
                Add(entry)
            Next
        End Sub

        Friend Sub AddTo(target As ToolStripItemCollection)
            For Each entry As KryptonContextMenuItemBase In Me
                entry.AddTo(target)
            Next
        End Sub
    End Class

    ''' <summary>Opens as a ContextMenuStrip built from its items; Opening fires first and may cancel it.</summary>
    Public Class KryptonContextMenu
        Inherits Component
        Public ReadOnly Property Items As New KryptonContextMenuCollection
        Public Event Opening As CancelEventHandler
        ''' <summary>The menu last opened, while it is open.</summary>
        Public Property Strip As ContextMenuStrip

        Public Sub Show(control As Control, position As Point)
            Dim e As New CancelEventArgs
            RaiseEvent Opening(Me, e)
            If e.Cancel Then Return
            Strip = New ContextMenuStrip
            Items.AddTo(Strip.Items)
            Strip.Show(control, position)
        End Sub
    End Class

    Public Class KryptonContextMenuHeading
        Inherits KryptonContextMenuItemBase
        Public Property Text As String = ""
        Public Property ExtraText As String = ""

        Friend Overrides Sub AddTo(items As ToolStripItemCollection)
            Dim label As New ToolStripLabel(Text)
            label.Font = New Font(label.Font, FontStyle.Bold)
            items.Add(label)
        End Sub
    End Class

    Public Class KryptonContextMenuItems
        Inherits KryptonContextMenuItemBase
        Public ReadOnly Property Items As New KryptonContextMenuCollection

        Friend Overrides Sub AddTo(items As ToolStripItemCollection)
            Me.Items.AddTo(items)
        End Sub
    End Class

    Public Class KryptonContextMenuSeparator
        Inherits KryptonContextMenuItemBase

        Friend Overrides Sub AddTo(items As ToolStripItemCollection)
            items.Add(New ToolStripSeparator)
        End Sub
    End Class

    Public Class KryptonContextMenuItem
        Inherits KryptonContextMenuItemBase
        Public Property Text As String = ""
        Public Property Image As Image
        Public Event Click As EventHandler

        Friend Overrides Sub AddTo(items As ToolStripItemCollection)
            items.Add(New ToolStripMenuItem(Text, Image, Sub() RaiseEvent Click(Me, EventArgs.Empty)))
        End Sub
    End Class
#End Region

#Region "Dialogs"
    ''' <summary>The dialog window that message boxes and task dialogs share: texts on top, buttons below.</summary>
    Friend Class DialogWindow
        Inherits Form
        Friend ReadOnly Buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .AutoSize = True, .WrapContents = False, .FlowDirection = FlowDirection.RightToLeft, .Padding = New Padding(6)}
        Private ReadOnly body As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoSize = True, .FlowDirection = FlowDirection.TopDown, .Padding = New Padding(12)}

        Public Sub New(caption As String, ParamArray texts As String())
            Text = caption
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterScreen
            MinimizeBox = False
            MaximizeBox = False
            ShowInTaskbar = False
            For Each line In texts
                If Not String.IsNullOrEmpty(line) Then body.Controls.Add(New Label With {.Text = line, .AutoSize = True, .MaximumSize = New Size(420, 0)})
            Next
            Controls.Add(body)
            Controls.Add(Buttons)
        End Sub

        ''' <summary>The window takes the size of its texts and of the row of all its buttons, 300 wide at the least.</summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            Dim texts As Size = body.GetPreferredSize(Size.Empty), row As Size = Buttons.GetPreferredSize(Size.Empty)
            ClientSize = New Size(Math.Max(300, Math.Max(texts.Width, row.Width)), texts.Height + row.Height)
            MyBase.OnLoad(e)
        End Sub

        Friend Function AddButton(text As String, result As DialogResult) As Button
            Dim b As New Button With {.Text = text, .DialogResult = result, .AutoSize = True}
            Buttons.Controls.Add(b)
            Return b
        End Function
    End Class

    Public Class KryptonMessageBox
        ''' <summary>Shows a modal message box and returns the DialogResult of the button clicked.</summary>
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Using box As New DialogWindow(caption, text)
                Dim strings = KryptonManager.Strings
                If buttons = MessageBoxButtons.YesNo Then
                    box.AddButton(strings.No, DialogResult.No)
                    box.AcceptButton = box.AddButton(strings.Yes, DialogResult.Yes)
                Else
                    box.AcceptButton = box.AddButton(strings.OK, DialogResult.OK)
                End If
                Return box.ShowDialog()
            End Using
        End Function
    End Class

    Public Class KryptonTaskDialogCommand
        Inherits Component
        Public Property Text As String = ""
        Public Property ExtraText As String = ""
        Public Property Image As Image
        Public Property DialogResult As DialogResult
        Public Event Execute As EventHandler

        Friend Sub RaiseExecute()
            RaiseEvent Execute(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>Shows its texts with one button a command; the chosen command's Execute is raised once it closes.</summary>
    Public Class KryptonTaskDialog
        Inherits Component
        Public Property WindowTitle As String
        Public Property MainInstruction As String
        Public Property Content As String
        Public Property FooterText As String
        Public Property FooterHyperlink As String
        Public Property CheckboxText As String
        Public Property DefaultRadioButton As Object
        Public Property Tag As Object
        Public Property CommonButtons As TaskDialogButtons
        Public Property AllowDialogClose As Boolean
        Public ReadOnly Property CommandButtons As New KryptonTaskDialogCommandCollection

        Public Function ShowDialog() As DialogResult
            Dim chosen As KryptonTaskDialogCommand = Nothing
            Dim result As DialogResult
            Using box As New DialogWindow(WindowTitle, MainInstruction, Content, FooterText)
                For i = CommandButtons.Count - 1 To 0 Step -1
                    Dim command = CommandButtons(i)
                    Dim b = box.AddButton(If(command.ExtraText <> "", command.Text & " - " & command.ExtraText, command.Text), command.DialogResult)
                    AddHandler b.Click, Sub() chosen = command
                Next
                If (CommonButtons And TaskDialogButtons.OK) <> 0 Then box.AddButton(KryptonManager.Strings.OK, DialogResult.OK)
                box.ControlBox = AllowDialogClose
                result = box.ShowDialog()
            End Using
            If chosen IsNot Nothing Then chosen.RaiseExecute()
            Return result
        End Function
    End Class

    Public Class KryptonTaskDialogCommandCollection
        Inherits Collection(Of KryptonTaskDialogCommand)

        Public Sub AddRange(commands As KryptonTaskDialogCommand())
            For Each entry As KryptonTaskDialogCommand In commands
                Add(entry)
            Next
        End Sub
    End Class
#End Region

#Region "Manager and palette"
    Public Class KryptonGlobalStrings
        Public Property Yes As String = "Yes"
        Public Property No As String = "No"
        Public Property OK As String = "OK"
    End Class

    ''' <summary>Keeps the palette it is given; its GlobalStrings name the buttons of every message box.</summary>
    Public Class KryptonManager
        Inherits Component
        Friend Shared ReadOnly Strings As New KryptonGlobalStrings
        Public Property GlobalPaletteMode As PaletteModeManager
        Public Property GlobalPalette As KryptonPalette

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property GlobalStrings As KryptonGlobalStrings
            Get
                Return Strings
            End Get
        End Property
    End Class

    Public Class KryptonPalette
        Inherits Component
        Public Property BasePaletteMode As PaletteMode
        Public ReadOnly Property ButtonStyles As New PaletteButtonStyles

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class PaletteButtonStyles
        Public ReadOnly Property ButtonCustom1 As New PaletteButtonStyleState
        Public ReadOnly Property ButtonCustom2 As New PaletteButtonStyleState
        Public ReadOnly Property ButtonCustom3 As New PaletteButtonStyleState
    End Class

    Public Class PaletteButtonStyleState
        Public ReadOnly Property StateCommon As New PaletteState(Nothing)
    End Class
#End Region
End Namespace
