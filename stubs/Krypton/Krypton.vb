' Stand-in for the Krypton toolkit (ComponentFactory.Krypton.Toolkit), which no package registry
' serves here. Each control is a thin subclass of the matching Windows Forms control with only the
' members that Form1 uses; the palette values are kept, and the ones that the program reads back
' (background and border colours) are painted.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace ComponentFactory.Krypton.Toolkit

    Public Enum LabelStyle
        NormalPanel
        BoldPanel
        TitlePanel
        BoldControl
    End Enum

    Public Enum PaletteBackStyle
        PanelClient
        GridBackgroup
        GroupBackLight
        GroupBackLowProfile
        GroupBackletExtraCurvedBottom
        GroupBorderPlain
        HeaderCustom1
    End Enum

    Public Enum PaletteBorderStyle
        ButtonForm
        GroupPanelLight
        GroupBorderLowProfile
        GroupBorderPlain
        GroupBorderHeadingExtraCurvedBottom
        HeaderPrimary
    End Enum

    Public Enum PaletteColorStyle
        Solid
        Control
        OneNote
        RoundedOnlyThree
        TabMouseOver
        GlassCheckedStump
    End Enum

    <Flags()>
    Public Enum PaletteDrawBorders
        None = 0
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
        BottomLeft = 16
        BottomRight = 32
    End Enum

    Public Enum PaletteImageStyle
        FullCenter
        TileFlipXY
    End Enum

    Public Enum PaletteRectangleAlign
        Local
        Form
    End Enum

    Public Enum PaletteRelativeAlign
        Near
        Center
        Far
    End Enum

    Public Enum PaletteMode
        [Global]
        Office2010Blue
    End Enum

    Public Enum PaletteTrackBarSize
        Small
        Medium
        Large
    End Enum

    ''' <summary>Two colours; a change is handed to the owner to repaint.</summary>
    Public MustInherit Class PaletteColors
        Private ReadOnly changed As Action
        Private _color1 As Color
        Private _color2 As Color
        Protected Sub New(changed As Action)
            Me.changed = changed
        End Sub
        Public Property Color1 As Color
            Get
                Return _color1
            End Get
            Set(value As Color)
                _color1 = value
                changed()
            End Set
        End Property
        Public Property Color2 As Color
            Get
                Return _color2
            End Get
            Set(value As Color)
                _color2 = value
                changed()
            End Set
        End Property
    End Class

    ''' <summary>Background values: Color1 is the background.</summary>
    Public Class PaletteBack
        Inherits PaletteColors
        Public Sub New(changed As Action)
            MyBase.New(changed)
        End Sub
        ''' <summary>
        ''' ColorStyle, Image, ImageAlign and ImageStyle are only stored and nothing here paints
        ''' them, unlike Krypton, which draws the background from them; only Color1 reaches the
        ''' screen, through the owner's change callback.
        ''' </summary>
        Public Property ColorStyle As PaletteColorStyle
        Public Property Image As Image
        Public Property ImageAlign As PaletteRectangleAlign
        Public Property ImageStyle As PaletteImageStyle
    End Class

    ''' <summary>Border values; Color1 and Color2 are painted as a gradient around the control.</summary>
    Public Class PaletteBorder
        Inherits PaletteColors
        Public Sub New(changed As Action)
            MyBase.New(changed)
        End Sub
        ''' <summary>
        ''' DrawBorders and Rounding are only stored: KryptonGroup below draws a full square frame
        ''' whatever they hold, unlike Krypton, which leaves out the sides not listed and rounds the
        ''' corners.
        ''' </summary>
        Public Property DrawBorders As PaletteDrawBorders
        Public Property Rounding As Integer
    End Class

    Public Class PaletteContentText
        Public Property TextH As PaletteRelativeAlign
    End Class

    Public Class PaletteState
        Public ReadOnly Property Back As PaletteBack
        Public ReadOnly Property Border As PaletteBorder
        ''' <summary>
        ''' ShortText is only stored here, so TextH never moves any text, unlike Krypton, where it
        ''' aligns the content.
        ''' </summary>
        Public ReadOnly Property ShortText As New PaletteContentText()
        Private _header As PaletteState
        Public Sub New(changed As Action)
            Back = New PaletteBack(changed)
            Border = New PaletteBorder(changed)
        End Sub
        Public ReadOnly Property Header As PaletteState
            Get
                If _header Is Nothing Then _header = New PaletteState(Sub()
                                                                      End Sub)
                Return _header
            End Get
        End Property
    End Class

    Public Class KryptonForm
        Inherits Form
        Private loaded As Boolean
        ''' <summary>
        ''' StateInactive is given a callback that does nothing, so colours set on it are never
        ''' painted, unlike Krypton, which uses them for the inactive window.
        ''' </summary>
        Public ReadOnly Property StateInactive As New PaletteState(Sub()
                                                                   End Sub)
        Private shown As Boolean
        Private taskbarWhenShown As Boolean?
        ' Load comes once, also where Mono makes the window anew (as for ShowInTaskbar).
        Protected Overrides Sub OnLoad(e As EventArgs)
            If loaded Then Return
            loaded = True
            MyBase.OnLoad(e)
        End Sub

        ''' <summary>
        ''' Mono makes the window anew for a change of ShowInTaskbar; one made before the window is
        ''' shown leaves the first one on the screen, so such a change waits until it is shown.
        ''' Either way the window keeps its place.
        ''' </summary>
        Public Shadows Property ShowInTaskbar As Boolean
            Get
                Return If(taskbarWhenShown, MyBase.ShowInTaskbar)
            End Get
            Set(value As Boolean)
                ' Before the first Shown, a new value is only kept and the getter returns it,
                ' unlike Form, which applies ShowInTaskbar as soon as it is set.
                If shown Then SetShowInTaskbar(value) Else taskbarWhenShown = value
            End Set
        End Property

        Private Sub SetShowInTaskbar(value As Boolean)
            Dim place = Location
            MyBase.ShowInTaskbar = value
            Location = place
        End Sub

        Protected Overrides Sub OnShown(e As EventArgs)
            shown = True
            If taskbarWhenShown.HasValue Then SetShowInTaskbar(taskbarWhenShown.Value)
            taskbarWhenShown = Nothing
            MyBase.OnShown(e)
        End Sub
    End Class

    Public Class KryptonPanel
        Inherits Panel
        Implements ISupportInitialize
        Public ReadOnly Property StateCommon As PaletteBack
        Public Sub New()
            StateCommon = New PaletteBack(Sub() If Not StateCommon.Color1.IsEmpty Then BackColor = StateCommon.Color1)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A framed group: its children go into Panel, Back.Color1 is the background and the border is
    ''' drawn from Border.Color1 to Border.Color2.
    ''' </summary>
    Public Class KryptonGroup
        Inherits Control
        Implements ISupportInitialize
        Public ReadOnly Property Panel As New Panel()
        Public ReadOnly Property StateCommon As PaletteState
        ''' <summary>
        ''' GroupBackStyle and GroupBorderStyle are only stored, unlike Krypton, which takes the
        ''' group's look from them; here only StateCommon's colours are painted.
        ''' </summary>
        Public Property GroupBackStyle As PaletteBackStyle
        Public Property GroupBorderStyle As PaletteBorderStyle
        Public Sub New()
            StateCommon = New PaletteState(AddressOf ApplyState)
            Controls.Add(Panel)
        End Sub
        ' The panel follows the group's size at once, so that its anchored children keep their places.
        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            Panel.SetBounds(2, 2, Math.Max(0, Width - 4), Math.Max(0, Height - 4))
        End Sub
        Private Sub ApplyState()
            If Not StateCommon.Back.Color1.IsEmpty Then Panel.BackColor = StateCommon.Back.Color1
            Invalidate()
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim c1 As Color = If(StateCommon.Border.Color1.IsEmpty, SystemColors.ControlDark, StateCommon.Border.Color1)
            Dim c2 As Color = If(StateCommon.Border.Color2.IsEmpty, SystemColors.ControlDark, StateCommon.Border.Color2)
            If Width < 2 OrElse Height < 2 Then Return
            Using brush As New LinearGradientBrush(ClientRectangle, c1, c2, LinearGradientMode.Vertical), pen As New Pen(brush, 4)
                e.Graphics.DrawRectangle(pen, ClientRectangle)
            End Using
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Values.Text is the owner's Text; Values.Image its image.</summary>
    Public Class ContentValues
        Private ReadOnly owner As Control
        Private _extraText As String = ""
        Public Sub New(owner As Control)
            Me.owner = owner
        End Sub
        Public Property Text As String
            Get
                Return owner.Text
            End Get
            Set(value As String)
                owner.Text = value
            End Set
        End Property
        Public Property ExtraText As String
            Get
                Return _extraText
            End Get
            Set(value As String)
                _extraText = value
                owner.Invalidate()
            End Set
        End Property
        Public WriteOnly Property Image As Image
            Set(value As Image)
                DirectCast(owner, ButtonBase).Image = value
            End Set
        End Property
    End Class

    ''' <summary>A label that shows Values.ExtraText after its text.</summary>
    Public Class KryptonLabel
        Inherits Label
        Public ReadOnly Property Values As ContentValues
        Public ReadOnly Property StateCommon As New PaletteState(Sub()
                                                                 End Sub)
        ''' <summary>
        ''' LabelStyle is only stored, unlike Krypton, which sets the label's font and colours from
        ''' it.
        ''' </summary>
        Public Property LabelStyle As LabelStyle
        Public Sub New()
            Values = New ContentValues(Me)
            AutoSize = True
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If String.IsNullOrEmpty(Values.ExtraText) Then
                MyBase.OnPaint(e)
            Else
                TextRenderer.DrawText(e.Graphics, Text & " " & Values.ExtraText, Font, ClientRectangle, ForeColor, TextFormatFlags.Left)
            End If
        End Sub
        Public Overrides Function GetPreferredSize(proposedSize As Size) As Size
            If String.IsNullOrEmpty(Values.ExtraText) Then Return MyBase.GetPreferredSize(proposedSize)
            Return TextRenderer.MeasureText(Text & " " & Values.ExtraText, Font) + Padding.Size
        End Function
    End Class

    Public Class KryptonLinkLabel
        Inherits LinkLabel
        Public ReadOnly Property Values As ContentValues
        Public Sub New()
            Values = New ContentValues(Me)
            AutoSize = True
        End Sub
    End Class

    Public Class KryptonButton
        Inherits Button
        Public ReadOnly Property Values As ContentValues
        ''' <summary>
        ''' The button's StateCommon gets a callback that does nothing, so its colours never reach
        ''' the button, unlike Krypton.
        ''' </summary>
        Public ReadOnly Property StateCommon As New PaletteState(Sub()
                                                                 End Sub)
        Public Sub New()
            Values = New ContentValues(Me)
        End Sub
    End Class

    Public Class KryptonCheckBox
        Inherits CheckBox
        Public ReadOnly Property Values As ContentValues
        Public Sub New()
            Values = New ContentValues(Me)
            AutoSize = True
        End Sub
    End Class

    Public Class KryptonComboBox
        Inherits ComboBox
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonTextBox
        Inherits TextBox
    End Class

    Public Class KryptonMaskedTextBox
        Inherits MaskedTextBox
    End Class

    Public Class KryptonListBox
        Inherits ListBox
    End Class

    Public Class KryptonTrackBar
        Inherits TrackBar
        ' Keeps the size that the designer gives it, where TrackBar takes a height of its own.
        Public Sub New()
            AutoSize = False
        End Sub
        Public Property BackStyle As PaletteBackStyle
        Public Property DrawBackground As Boolean
        Public Property PaletteMode As PaletteMode
        ''' <summary>
        ''' BackStyle, DrawBackground, PaletteMode and TrackBarSize are only stored; TrackBar draws
        ''' its usual look whatever they hold.
        ''' </summary>
        Public Property TrackBarSize As PaletteTrackBarSize
    End Class

    ''' <summary>
    ''' A date picker in the short date format, so that its Text reads back with CDate.
    ''' CalendarTodayDate is today; ValueNullable sets the value.
    ''' </summary>
    Public Class KryptonDateTimePicker
        Inherits DateTimePicker
        Public Property CalendarFirstDayOfWeek As Day
        Public Property CalendarShowToday As Boolean
        Public Property CalendarTodayText As String
        ''' <summary>
        ''' CalendarTodayDate and the other Calendar properties are only stored and don't reach the
        ''' drop-down calendar.
        ''' </summary>
        Public Property CalendarTodayDate As Date = Date.Today
        Public Sub New()
            Format = DateTimePickerFormat.Short
        End Sub
        Public Property ValueNullable As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                ' Setting Nothing leaves the value as it was, and the getter always returns a
                ' date, unlike Krypton, where a null value leaves the picker showing no date.
                If value IsNot Nothing Then Me.Value = CDate(value)
            End Set
        End Property
    End Class

    Public Class KryptonGlobalStrings
        Public Property Yes As String = "Yes"
        Public Property No As String = "No"
        Public Property OK As String = "OK"
    End Class

    ''' <summary>Holds the button texts that every KryptonMessageBox uses.</summary>
    Public Class KryptonManager
        Inherits Component
        Friend Shared ReadOnly Strings As New KryptonGlobalStrings()
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public ReadOnly Property GlobalStrings As KryptonGlobalStrings
            Get
                Return Strings
            End Get
        End Property
    End Class

    ''' <summary>A modal message box whose buttons carry the KryptonManager's texts.</summary>
    Public NotInheritable Class KryptonMessageBox
        ''' <summary>
        ''' The icon argument is ignored, and any buttons value other than YesNo gives a single OK
        ''' button, unlike Krypton, which shows the icon and the buttons asked for.
        ''' </summary>
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Using box As New Form() With {.Text = caption, .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterScreen,
                                          .MinimizeBox = False, .MaximizeBox = False, .ShowInTaskbar = False, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink}
                Dim layout As New FlowLayoutPanel() With {.FlowDirection = FlowDirection.TopDown, .AutoSize = True, .Padding = New Padding(12)}
                layout.Controls.Add(New Label() With {.Text = text, .AutoSize = True, .MaximumSize = New Size(480, 0), .Margin = New Padding(0, 0, 0, 12)})
                Dim row As New FlowLayoutPanel() With {.AutoSize = True}
                Dim answers As DialogResult() = If(buttons = MessageBoxButtons.YesNo, {DialogResult.Yes, DialogResult.No}, {DialogResult.OK})
                For Each answer In answers
                    Dim label = If(answer = DialogResult.Yes, KryptonManager.Strings.Yes, If(answer = DialogResult.No, KryptonManager.Strings.No, KryptonManager.Strings.OK))
                    row.Controls.Add(New Button() With {.Text = label, .DialogResult = answer})
                Next
                layout.Controls.Add(row)
                box.Controls.Add(layout)
                Return box.ShowDialog()
            End Using
        End Function
    End Class

End Namespace
