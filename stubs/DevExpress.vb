' Stand-in for the DevExpress controls (DevExpress.XtraEditors, DevExpress.XtraTab) used by the forms, built on WinForms controls.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports DXBorderStyles = DevExpress.XtraEditors.Controls.BorderStyles

Namespace DevExpress.XtraEditors.Controls
    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
    End Enum
End Namespace

Namespace DevExpress.XtraEditors

    Public Class AppearanceOptions
        Private ReadOnly changed As Action
        Private useBack, useBorder, useFnt, useFore As Boolean
        Friend Sub New(changed As Action)
            Me.changed = changed
        End Sub
        Public Property UseBackColor As Boolean
            Get
                Return useBack
            End Get
            Set(value As Boolean)
                useBack = value : changed()
            End Set
        End Property
        Public Property UseBorderColor As Boolean
            Get
                Return useBorder
            End Get
            Set(value As Boolean)
                useBorder = value : changed()
            End Set
        End Property
        Public Property UseFont As Boolean
            Get
                Return useFnt
            End Get
            Set(value As Boolean)
                useFnt = value : changed()
            End Set
        End Property
        Public Property UseForeColor As Boolean
            Get
                Return useFore
            End Get
            Set(value As Boolean)
                useFore = value : changed()
            End Set
        End Property
    End Class

    ''' Colours and font of a control part; each change calls back the owner, which applies the values whose Options.UseXxx is on.
    Public Class AppearanceObject
        Private ReadOnly changed As Action
        Private back, back2, border, fore As Color, fnt As Font
        Friend Sub New(changed As Action)
            Me.changed = changed
            Options = New AppearanceOptions(changed)
        End Sub
        Public ReadOnly Property Options As AppearanceOptions
        ''' <summary>
        ''' The setters of this class never switch on the matching Options.UseXxx flag, so an owner
        ''' ignores a colour or font until that flag is set too. In DevExpress, setting an
        ''' appearance colour or font also turns its UseXxx option on.
        ''' </summary>
        Public Property BackColor As Color
            Get
                Return back
            End Get
            Set(value As Color)
                back = value : changed()
            End Set
        End Property
        Public Property BackColor2 As Color
            Get
                Return back2
            End Get
            Set(value As Color)
                back2 = value : changed()
            End Set
        End Property
        Public Property BorderColor As Color
            Get
                Return border
            End Get
            Set(value As Color)
                border = value : changed()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return fore
            End Get
            Set(value As Color)
                fore = value : changed()
            End Set
        End Property
        Public Property Font As Font
            Get
                Return fnt
            End Get
            Set(value As Font)
                fnt = value : changed()
            End Set
        End Property
    End Class

    ''' Panel whose Appearance.BackColor (to BackColor2 as a gradient) fills it and which draws a border unless BorderStyle is NoBorder.
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Private brd As DXBorderStyles = DXBorderStyles.Default
        Public Sub New()
            Appearance = New AppearanceObject(AddressOf Apply)
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub
        Public ReadOnly Property Appearance As AppearanceObject
        Private Sub Apply()
            If Appearance Is Nothing Then Return
            If Appearance.Options.UseBackColor AndAlso Not Appearance.BackColor.IsEmpty Then BackColor = Appearance.BackColor
            Invalidate()
        End Sub
        Public Shadows Property BorderStyle As DXBorderStyles
            Get
                Return brd
            End Get
            Set(value As DXBorderStyles)
                brd = value : Invalidate()
            End Set
        End Property
        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            Dim c1 As Color = BackColor, c2 As Color = Appearance.BackColor2
            If Not Appearance.Options.UseBackColor OrElse c2.IsEmpty OrElse c2.A = 0 OrElse c2 = c1 OrElse Width <= 0 OrElse Height <= 0 Then
                MyBase.OnPaintBackground(e)
            Else
                Using b As New LinearGradientBrush(ClientRectangle, c1, c2, 90.0F)
                    e.Graphics.FillRectangle(b, ClientRectangle)
                End Using
            End If
            If brd <> DXBorderStyles.NoBorder Then
                Using p As New Pen(If(Appearance.Options.UseBorderColor AndAlso Not Appearance.BorderColor.IsEmpty, Appearance.BorderColor, SystemColors.ControlDark))
                    e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
                End Using
            End If
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' Label whose Appearance.Font / ForeColor are applied when their Options.UseXxx is on.
    Public Class LabelControl
        Inherits Label
        Public Sub New()
            Appearance = New AppearanceObject(AddressOf Apply)
        End Sub
        Public ReadOnly Property Appearance As AppearanceObject
        ''' <summary>
        ''' Appearance.BackColor and BorderColor are not applied to the label here. DevExpress's
        ''' LabelControl paints its appearance back colour when UseBackColor is on.
        ''' </summary>
        Private Sub Apply()
            If Appearance Is Nothing Then Return
            If Appearance.Options.UseFont AndAlso Appearance.Font IsNot Nothing Then Font = Appearance.Font
            If Appearance.Options.UseForeColor AndAlso Not Appearance.ForeColor.IsEmpty Then ForeColor = Appearance.ForeColor
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTab

    ''' Appearances of the tab headers and page area.
    Public Class PageAppearance
        Friend Sub New(changed As Action)
            Header = New XtraEditors.AppearanceObject(changed) : HeaderActive = New XtraEditors.AppearanceObject(changed)
            HeaderDisabled = New XtraEditors.AppearanceObject(changed) : HeaderHotTracked = New XtraEditors.AppearanceObject(changed)
            PageClient = New XtraEditors.AppearanceObject(changed)
        End Sub
        Public ReadOnly Property Header As XtraEditors.AppearanceObject
        Public ReadOnly Property HeaderActive As XtraEditors.AppearanceObject
        Public ReadOnly Property HeaderDisabled As XtraEditors.AppearanceObject
        Public ReadOnly Property HeaderHotTracked As XtraEditors.AppearanceObject
        Public ReadOnly Property PageClient As XtraEditors.AppearanceObject
    End Class

    ''' Tab control; AppearancePage.Header.Font becomes its font, SelectedTabPage is the shown page.
    Public Class XtraTabControl
        Inherits System.Windows.Forms.TabControl
        Implements ISupportInitialize
        Private pending As XtraTabPage
        Public Sub New()
            AppearancePage = New PageAppearance(AddressOf Apply)
        End Sub
        Public ReadOnly Property AppearancePage As PageAppearance
        ''' <summary>
        ''' Only Header.Font is used here. HeaderActive, HeaderDisabled, HeaderHotTracked and
        ''' PageClient change nothing, whereas DevExpress draws the active, disabled and hot-tracked
        ''' tab headers with them.
        ''' </summary>
        Private Sub Apply()
            If AppearancePage Is Nothing Then Return
            Dim h = AppearancePage.Header
            If h.Options.UseFont AndAlso h.Font IsNot Nothing Then Font = h.Font
        End Sub
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                pending = value
                If value IsNot Nothing AndAlso TabPages.Contains(value) Then SelectedTab = value
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If pending IsNot Nothing AndAlso TabPages.Contains(pending) Then SelectedTab = pending
        End Sub
    End Class

    ''' Tab page; Appearance.PageClient.BackColor becomes its background.
    Public Class XtraTabPage
        Inherits TabPage
        Public Sub New()
            Appearance = New PageAppearance(AddressOf Apply)
        End Sub
        Public ReadOnly Property Appearance As PageAppearance
        ''' <summary>
        ''' Only PageClient is read here, so a page's Header appearances have no effect. In
        ''' DevExpress they style that page's own tab header.
        ''' </summary>
        Private Sub Apply()
            If Appearance Is Nothing Then Return
            Dim p = Appearance.PageClient
            If p.Options.UseBackColor AndAlso Not p.BackColor.IsEmpty Then BackColor = p.BackColor
            If p.Options.UseFont AndAlso p.Font IsNot Nothing Then Font = p.Font
        End Sub
    End Class

End Namespace
