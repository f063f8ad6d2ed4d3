' Stand-in for the DevComponents DotNetBar controls (DevComponents.DotNetBar, DevComponents.DotNetBar.Controls) used by the forms, built on WinForms controls.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace DevComponents.DotNetBar

    Public Enum eCornerType
        Square
        Rounded
        Round
    End Enum

    Public Enum eDotNetBarStyle
        StyleManagerControlled
        Office2007
        Office2010
        Metro
        OfficeMobile2014
    End Enum

    Public Enum eColorSchemePart
        None
        PanelText
        PanelBorder
        PanelBackground
        PanelBackground2
        ItemText
        ItemSeparator
        ItemPressedText
        ItemPressedBorder
        BarDockedBorder
        ButtonText
    End Enum

    Public Enum eCheckBoxStyle
        CheckBox
        RadioButton
    End Enum

    Public Enum eButtonColor
        Flat
        Office2007WithBackground
        OrangeWithBackground
    End Enum

    Public Enum eBorderType
        None
        SingleLine
    End Enum

    <Flags>
    Public Enum eBorderSide
        None = 0
        Left = 1
        Right = 2
        Top = 4
        Bottom = 8
        All = 15
    End Enum

    Public Enum eSymbolSet
        Awesome
        Material
    End Enum

    Public Enum eTabStripStyle
        Office2007
    End Enum

    Public Enum eTabLayoutType
        FixedWithNavigationBox
    End Enum

    ''' A colour given either directly or by a colour-scheme part; changes repaint the owner.
    Public Class ElementColor
        Private ReadOnly owner As Control
        Private c As Color = Color.Empty
        Private part As eColorSchemePart
        Friend Sub New(owner As Control)
            Me.owner = owner
        End Sub
        Public Property Color As Color
            Get
                Return c
            End Get
            Set(value As Color)
                c = value
                If owner IsNot Nothing Then owner.Invalidate()
            End Set
        End Property
        ''' <summary>
        ''' The part is only stored: nothing here turns a scheme part into a colour. A colour given
        ''' only by part therefore reads as Color.Empty, and painting falls back to the control's
        ''' own colours. DotNetBar resolves the part from the current colour scheme.
        ''' </summary>
        Public Property ColorSchemePart As eColorSchemePart
            Get
                Return part
            End Get
            Set(value As eColorSchemePart)
                part = value
                If owner IsNot Nothing Then owner.Invalidate()
            End Set
        End Property
    End Class

    ''' Appearance settings of a DotNetBar control (background, border, corners, text alignment).
    Public Class ElementStyle
        Private ReadOnly owner As Control
        Private corner As eCornerType, diameter As Integer = 8, brd As eBorderType, sides As eBorderSide = eBorderSide.All, angle As Integer = 90
        Friend Sub New(owner As Control)
            Me.owner = owner
            BackColor1 = New ElementColor(owner) : BackColor2 = New ElementColor(owner)
            BorderColor = New ElementColor(owner) : ForeColor = New ElementColor(owner)
        End Sub
        Public ReadOnly Property BackColor1 As ElementColor
        Public ReadOnly Property BackColor2 As ElementColor
        Public ReadOnly Property BorderColor As ElementColor
        Public ReadOnly Property ForeColor As ElementColor
        Public Property Alignment As StringAlignment = StringAlignment.Near
        ''' <summary>
        ''' The value is only stored and no style class is looked up. DotNetBar takes the named
        ''' class's settings from its style manager.
        ''' </summary>
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType
            Get
                Return corner
            End Get
            Set(value As eCornerType)
                corner = value : Changed()
            End Set
        End Property
        Public Property CornerDiameter As Integer
            Get
                Return diameter
            End Get
            Set(value As Integer)
                diameter = value : Changed()
            End Set
        End Property
        Public Property Border As eBorderType
            Get
                Return brd
            End Get
            Set(value As eBorderType)
                brd = value : Changed()
            End Set
        End Property
        Public Property BorderSide As eBorderSide
            Get
                Return sides
            End Get
            Set(value As eBorderSide)
                sides = value : Changed()
            End Set
        End Property
        Public Property GradientAngle As Integer
            Get
                Return angle
            End Get
            Set(value As Integer)
                angle = value : Changed()
            End Set
        End Property
        Private Sub Changed()
            If owner IsNot Nothing Then owner.Invalidate()
        End Sub
    End Class

    ''' Form base class of the program's windows; glass and corner rounding are designer settings (windows stay square).
    Public Class OfficeForm
        Inherits Form
        Public Property EnableGlass As Boolean = True
        Public Property TopLeftCornerSize As Integer
        Public Property TopRightCornerSize As Integer
        Public Property BottomLeftCornerSize As Integer
        Public Property BottomRightCornerSize As Integer
    End Class

    ''' Label that draws its text with TextAlignment (horizontal), vertically centred, optionally wrapped and bold.
    Public Class LabelX
        Inherits Label
        Private align As StringAlignment = StringAlignment.Near, wrap As Boolean, bold As Boolean
        Public Sub New()
            BackgroundStyle = New ElementStyle(Me)
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub
        Public ReadOnly Property BackgroundStyle As ElementStyle
        ''' <summary>
        ''' This colour is never drawn here, and BackgroundStyle is not painted either. DotNetBar's
        ''' LabelX draws both.
        ''' </summary>
        Public Property SingleLineColor As Color
        Public Property TextAlignment As StringAlignment
            Get
                Return align
            End Get
            Set(value As StringAlignment)
                align = value : Invalidate()
            End Set
        End Property
        Public Property WordWrap As Boolean
            Get
                Return wrap
            End Get
            Set(value As Boolean)
                wrap = value : Invalidate()
            End Set
        End Property
        Public Property FontBold As Boolean
            Get
                Return bold
            End Get
            Set(value As Boolean)
                bold = value : Invalidate()
            End Set
        End Property
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Using sf As New StringFormat(), br As New SolidBrush(If(Enabled, ForeColor, SystemColors.GrayText))
                sf.Alignment = align
                sf.LineAlignment = StringAlignment.Center
                If Not wrap Then sf.FormatFlags = StringFormatFlags.NoWrap
                sf.Trimming = StringTrimming.None
                Dim f As Font = If(bold AndAlso Not Font.Bold, New Font(Font, Font.Style Or FontStyle.Bold), Font)
                Dim r As Rectangle = ClientRectangle
                r.X += Padding.Left : r.Y += Padding.Top : r.Width -= Padding.Horizontal : r.Height -= Padding.Vertical
                e.Graphics.DrawString(Text, f, br, r, sf)
                If f IsNot Font Then f.Dispose()
            End Using
        End Sub
    End Class

    ''' Panel that paints Style: BackColor1 (solid) or BackColor1 to BackColor2 (gradient), rounded corners, border and Text.
    Public Class PanelEx
        Inherits Panel
        Public Sub New()
            Style = New ElementStyle(Me)
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
        End Sub
        Public ReadOnly Property Style As ElementStyle
        Public Property CanvasColor As Color = SystemColors.Control
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color = Color.Empty
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub
        Private Function Shape(r As Rectangle) As GraphicsPath
            Dim p As New GraphicsPath()
            Dim d As Integer = Math.Min(Style.CornerDiameter * 2, Math.Min(r.Width, r.Height))
            If Style.CornerType = eCornerType.Square OrElse d < 2 Then
                p.AddRectangle(r)
            Else
                p.AddArc(r.X, r.Y, d, d, 180, 90)
                p.AddArc(r.Right - d, r.Y, d, d, 270, 90)
                p.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
                p.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
                p.CloseFigure()
            End If
            Return p
        End Function
        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            Dim r As Rectangle = ClientRectangle
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            Dim c1 As Color = Style.BackColor1.Color, c2 As Color = Style.BackColor2.Color
            If c1.IsEmpty Then c1 = If(c2.IsEmpty, BackColor, c2)
            If Not Enabled AndAlso Not DisabledBackColor.IsEmpty Then c1 = DisabledBackColor : c2 = Color.Empty
            If Style.CornerType <> eCornerType.Square Then
                Using b As New SolidBrush(If(CanvasColor.IsEmpty OrElse CanvasColor.A = 0, If(Parent IsNot Nothing, Parent.BackColor, SystemColors.Control), CanvasColor))
                    e.Graphics.FillRectangle(b, r)
                End Using
                e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            End If
            Using p As GraphicsPath = Shape(New Rectangle(0, 0, r.Width - 1, r.Height - 1)),
                  b As Brush = If(c2.IsEmpty OrElse c2 = c1, CType(New SolidBrush(c1), Brush), New LinearGradientBrush(r, c1, c2, CSng(Style.GradientAngle)))
                If Style.CornerType = eCornerType.Square Then e.Graphics.FillRectangle(b, r) Else e.Graphics.FillPath(b, p)
                If Style.Border <> eBorderType.None AndAlso Not Style.BorderColor.Color.IsEmpty Then
                    Using pen As New Pen(Style.BorderColor.Color)
                        If Style.CornerType <> eCornerType.Square OrElse Style.BorderSide = eBorderSide.All Then
                            e.Graphics.DrawPath(pen, p)
                        Else
                            Dim w As Integer = r.Width - 1, h As Integer = r.Height - 1
                            If (Style.BorderSide And eBorderSide.Left) <> 0 Then e.Graphics.DrawLine(pen, 0, 0, 0, h)
                            If (Style.BorderSide And eBorderSide.Right) <> 0 Then e.Graphics.DrawLine(pen, w, 0, w, h)
                            If (Style.BorderSide And eBorderSide.Top) <> 0 Then e.Graphics.DrawLine(pen, 0, 0, w, 0)
                            If (Style.BorderSide And eBorderSide.Bottom) <> 0 Then e.Graphics.DrawLine(pen, 0, h, w, h)
                        End If
                    End Using
                End If
            End Using
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If String.IsNullOrEmpty(Text) Then Return
            Dim fc As Color = If(Style.ForeColor.Color.IsEmpty, ForeColor, Style.ForeColor.Color)
            Using sf As New StringFormat(), br As New SolidBrush(fc)
                sf.Alignment = Style.Alignment
                sf.LineAlignment = StringAlignment.Center
                e.Graphics.DrawString(Text, Font, br, ClientRectangle, sf)
            End Using
        End Sub
        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            Invalidate()
        End Sub
    End Class

    ''' Push button; TextColor is its ForeColor.
    Public Class ButtonX
        Inherits Button
        Public Property Style As eDotNetBarStyle
        Public Property ColorTable As eButtonColor
        Public Property ImageTextSpacing As Integer
        Public Property SubItemsExpandWidth As Integer
        ''' <summary>
        ''' Symbol, SymbolSet and SymbolSize are kept, but no glyph is drawn. Style and ColorTable
        ''' also leave the standard button look. DotNetBar's ButtonX renders the symbol from its
        ''' icon font and colours the button from the colour table.
        ''' </summary>
        Public Property Symbol As String = ""
        Public Property SymbolSet As eSymbolSet
        Public Property SymbolSize As Single
        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property
    End Class

    ''' Button that lets the person pick a colour (ColorDialog on click) and shows it in SelectedColorImageRectangle.
    Public Class ColorPickerButton
        Inherits Button
        Private sel As Color = Color.Empty
        Public Property Style As eDotNetBarStyle
        Public Property SelectedColorImageRectangle As Rectangle
        Public Event SelectedColorChanged As EventHandler
        Public Property SelectedColor As Color
            Get
                Return sel
            End Get
            Set(value As Color)
                If value = sel Then Return
                sel = value
                Invalidate()
                RaiseEvent SelectedColorChanged(Me, EventArgs.Empty)
            End Set
        End Property
        ''' <summary>
        ''' A click opens the standard ColorDialog. DotNetBar's ColorPickerButton instead drops down
        ''' a colour palette.
        ''' </summary>
        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Using dlg As New ColorDialog()
                dlg.Color = If(sel.IsEmpty, Color.Black, sel)
                dlg.FullOpen = True
                If dlg.ShowDialog(FindForm()) = DialogResult.OK Then SelectedColor = dlg.Color
            End Using
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If sel.IsEmpty OrElse SelectedColorImageRectangle.IsEmpty Then Return
            Dim r As Rectangle = SelectedColorImageRectangle
            If Image IsNot Nothing Then
                Dim ix As Integer = (Width - Image.Width) \ 2, iy As Integer = (Height - Image.Height) \ 2
                Select Case ImageAlign
                    Case ContentAlignment.TopLeft, ContentAlignment.MiddleLeft, ContentAlignment.BottomLeft : ix = 3
                    Case ContentAlignment.TopRight, ContentAlignment.MiddleRight, ContentAlignment.BottomRight : ix = Width - Image.Width - 3
                End Select
                r.Offset(ix, iy)
            Else
                r.Offset((Width - r.Width) \ 2 - r.X, (Height - r.Height) \ 2 - r.Y)
            End If
            Using b As New SolidBrush(sel)
                e.Graphics.FillRectangle(b, r)
            End Using
        End Sub
    End Class

    ''' Tab of a TabControl; AttachedControl is the panel shown while it is selected. Click is raised when the person picks it.
    <DesignTimeVisible(False)>
    Public Class TabItem
        Inherits Component
        Private attached As Control, txt As String = ""
        Friend Owner As TabControl
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Property Name As String = ""
        Public Event Click As EventHandler
        Public Property Text As String
            Get
                Return txt
            End Get
            Set(value As String)
                txt = value
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property
        Public Property AttachedControl As Control
            Get
                Return attached
            End Get
            Set(value As Control)
                attached = value
                Dim p = TryCast(value, TabControlPanel)
                If p IsNot Nothing AndAlso p.TabItem IsNot Me Then p.TabItem = Me
                If Owner IsNot Nothing Then Owner.ShowSelected()
            End Set
        End Property
        Friend Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' Page panel of a TabControl.
    Public Class TabControlPanel
        Inherits PanelEx
        Private item As TabItem
        Public Property TabItem As TabItem
            Get
                Return item
            End Get
            Set(value As TabItem)
                item = value
                If value IsNot Nothing AndAlso value.AttachedControl IsNot Me Then value.AttachedControl = Me
            End Set
        End Property
    End Class

    Public Class TabItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of TabItem)
        Private ReadOnly owner As TabControl
        Friend Sub New(owner As TabControl)
            Me.owner = owner
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As TabItem)
            MyBase.InsertItem(index, item)
            item.Owner = owner
            owner.ShowSelected()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Owner = Nothing
            MyBase.RemoveItem(index)
            owner.ShowSelected()
        End Sub
    End Class

    ''' Tab container: a strip of tab headers on top; SelectedTabIndex shows that tab's AttachedControl and hides the others.
    Public Class TabControl
        Inherits Panel
        Implements ISupportInitialize
        Private Const StripHeight As Integer = 25
        Private selIndex As Integer = -1, selFont As Font
        Public Sub New()
            Tabs = New TabItemCollection(Me)
            Padding = New Padding(0, StripHeight, 0, 0)
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
        End Sub
        Public ReadOnly Property Tabs As TabItemCollection
        ''' <summary>
        ''' This setting is ignored: tabs cannot be dragged into a new order here, unlike in
        ''' DotNetBar.
        ''' </summary>
        Public Property CanReorderTabs As Boolean
        Public Property Style As eTabStripStyle
        ''' <summary>
        ''' No navigation box is drawn here. Headers are laid out left to right at their measured
        ''' widths, and any that run past the control's width are clipped.
        ''' </summary>
        Public Property TabLayoutType As eTabLayoutType
        Public Property SelectedTabFont As Font
            Get
                Return If(selFont, Font)
            End Get
            Set(value As Font)
                selFont = value : Invalidate()
            End Set
        End Property
        Public Property SelectedTabIndex As Integer
            Get
                Return selIndex
            End Get
            Set(value As Integer)
                If value = selIndex Then Return
                selIndex = value
                ShowSelected()
            End Set
        End Property
        Friend Sub ShowSelected()
            Dim shown As Control = Nothing
            For i As Integer = 0 To Tabs.Count - 1
                Dim c As Control = Tabs(i).AttachedControl
                If c Is Nothing Then Continue For
                c.Visible = (i = selIndex)
                If i = selIndex Then shown = c
            Next
            If shown IsNot Nothing Then shown.BringToFront()
            Invalidate()
        End Sub
        Private Function HeaderBounds(g As Graphics) As List(Of Rectangle)
            Dim list As New List(Of Rectangle)(), x As Integer = 2
            For i As Integer = 0 To Tabs.Count - 1
                Dim w As Integer = CInt(g.MeasureString(Tabs(i).Text, If(i = selIndex, SelectedTabFont, Font)).Width) + 16
                list.Add(New Rectangle(x, 2, w, StripHeight - 2))
                x += w
            Next
            Return list
        End Function
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics, rs = HeaderBounds(g)
            Using sf As New StringFormat() With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center, .FormatFlags = StringFormatFlags.NoWrap},
                  line As New Pen(SystemColors.ControlDark), fore As New SolidBrush(ForeColor)
                g.DrawLine(line, 0, StripHeight - 1, Width, StripHeight - 1)
                For i As Integer = 0 To rs.Count - 1
                    Dim r As Rectangle = rs(i)
                    g.FillRectangle(If(i = selIndex, Brushes.White, SystemBrushes.ControlLight), r)
                    g.DrawRectangle(line, r)
                    If i = selIndex Then g.DrawLine(Pens.White, r.Left + 1, r.Bottom, r.Right - 1, r.Bottom)
                    g.DrawString(Tabs(i).Text, If(i = selIndex, SelectedTabFont, Font), fore, r, sf)
                Next
            End Using
        End Sub
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left OrElse e.Y >= StripHeight Then Return
            Dim rs As List(Of Rectangle)
            Using g As Graphics = CreateGraphics()
                rs = HeaderBounds(g)
            End Using
            For i As Integer = 0 To rs.Count - 1
                If rs(i).Contains(e.Location) Then
                    SelectedTabIndex = i
                    Tabs(i).PerformClick()
                    Exit For
                End If
            Next
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ShowSelected()
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    ''' Check box; with CheckBoxStyle RadioButton it behaves as a radio button among the RadioButton-style CheckBoxX of the same parent.
    Public Class CheckBoxX
        Inherits CheckBox
        Private boxStyle As eCheckBoxStyle
        Public Sub New()
            BackgroundStyle = New ElementStyle(Me)
        End Sub
        Public ReadOnly Property BackgroundStyle As ElementStyle
        Public Property Style As eDotNetBarStyle
        Public Property CheckValue As Object
        Public Property CheckBoxStyle As eCheckBoxStyle
            Get
                Return boxStyle
            End Get
            Set(value As eCheckBoxStyle)
                boxStyle = value
                AutoCheck = (value <> eCheckBoxStyle.RadioButton)
            End Set
        End Property
        Protected Overrides Sub OnClick(e As EventArgs)
            If boxStyle = eCheckBoxStyle.RadioButton AndAlso Not Checked Then Checked = True
            MyBase.OnClick(e)
        End Sub
        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If Checked AndAlso boxStyle = eCheckBoxStyle.RadioButton AndAlso Parent IsNot Nothing Then
                For Each c As Control In Parent.Controls
                    Dim o = TryCast(c, CheckBoxX)
                    If o IsNot Nothing AndAlso o IsNot Me AndAlso o.CheckBoxStyle = eCheckBoxStyle.RadioButton AndAlso o.Checked Then o.Checked = False
                Next
            End If
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class

    ''' Text box; Border is a designer setting, PreventEnterBeep swallows the Enter key press.
    Public Class TextBoxX
        Inherits TextBox
        Public Sub New()
            Border = New ElementStyle(Me)
        End Sub
        ''' <summary>
        ''' Border is not drawn here, so the box keeps the standard TextBox border. DotNetBar's
        ''' TextBoxX paints this style.
        ''' </summary>
        Public ReadOnly Property Border As ElementStyle
        Public Property PreventEnterBeep As Boolean
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If PreventEnterBeep AndAlso e.KeyChar = ChrW(13) Then e.Handled = True
        End Sub
    End Class

    ''' Combo box that draws its own items when DrawMode is OwnerDraw.
    Public Class ComboBoxEx
        Inherits ComboBox
        Public Property Style As eDotNetBarStyle
        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < Items.Count Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.NoPrefix)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    ''' Slider on a track bar ranging 0 to 100; Step is the keyboard/mouse increment.
    Public Class Slider
        Inherits TrackBar
        Public Sub New()
            AutoSize = False
            TickStyle = TickStyle.None
            Maximum = 100
            BackgroundStyle = New ElementStyle(Me)
        End Sub
        Public ReadOnly Property BackgroundStyle As ElementStyle
        Public Property Style As eDotNetBarStyle
        ''' <summary>
        ''' No label is drawn here whatever this value is. DotNetBar's Slider shows its Text as a
        ''' label when this is true.
        ''' </summary>
        Public Property LabelVisible As Boolean = True
        ''' <summary>
        ''' DotNetBar's Slider also has increase and decrease buttons that move the value by Step.
        ''' This TrackBar has none, so Step only sets SmallChange, LargeChange and TickFrequency.
        ''' </summary>
        Public Property [Step] As Integer
            Get
                Return SmallChange
            End Get
            Set(value As Integer)
                SmallChange = value : LargeChange = value : TickFrequency = value
            End Set
        End Property
    End Class

End Namespace
