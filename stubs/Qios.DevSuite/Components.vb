' Stand-in for the Qios DevSuite control library (namespace Qios.DevSuite.Components), which no
' package registry serves. It holds only the types and members this program's forms use, built on
' the WinForms controls they resemble. Appearance-only types (shapes, margins, font styles, colour
' schemes, configurations) just hold their values; QGlobalColorSchemeManager.Global.CurrentTheme
' recolours the controls for the themes "LunaBlue", "LunaSilver" and "VistaBlack".
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace Qios.DevSuite.Components

    Public Enum QBaseShapeType
        None
        Rectangle
        RoundedRectangle
        CornerTabClipBR
        SchemeDemi
        TabSheetSides
        BottomRoundRectangle10
    End Enum

    Public Enum QColorStyle
        Solid
        Flat
        Gradient
        Gradient2
        [Transparent]
    End Enum

    Public Enum QPartDirection
        Horizontal
        Vertical
    End Enum

    Public Enum QPartAlignment
        Near
        Center
        Far
    End Enum

    Public Enum QTristateBool
        Undefined
        [False]
        [True]
    End Enum

    Public Structure QMargin
        Public Left, Top, Right, Bottom As Integer

        Public Sub New(ByVal left As Integer, ByVal top As Integer, ByVal right As Integer, ByVal bottom As Integer)
            Me.Left = left
            Me.Top = top
            Me.Right = right
            Me.Bottom = bottom
        End Sub
    End Structure

    Public Class QFontStyle
        Public Bold, Italic, Underline, Strikeout As Boolean

        Public Sub New(ByVal bold As Boolean, ByVal italic As Boolean, ByVal underline As Boolean, ByVal strikeout As Boolean)
            Me.Bold = bold
            Me.Italic = italic
            Me.Underline = underline
            Me.Strikeout = strikeout
        End Sub
    End Class

    ''' <summary>One point of a shape's outline, with its two curve control points when it has them.</summary>
    Public Class QShapeItem
        Public ReadOnly Points As PointF()
        Public ReadOnly Anchor As AnchorStyles
        Public ReadOnly Visible As Boolean

        Public Sub New(ByVal x As Single, ByVal y As Single, ByVal anchor As AnchorStyles, ByVal visible As Boolean)
            Me.Points = {New PointF(x, y)}
            Me.Anchor = anchor
            Me.Visible = visible
        End Sub

        Public Sub New(ByVal x As Single, ByVal y As Single, ByVal control1X As Single, ByVal control1Y As Single,
                       ByVal control2X As Single, ByVal control2Y As Single, ByVal anchor As AnchorStyles, ByVal visible As Boolean)
            Me.Points = {New PointF(x, y), New PointF(control1X, control1Y), New PointF(control2X, control2Y)}
            Me.Anchor = anchor
            Me.Visible = visible
        End Sub
    End Class

    Public Class QShape
        Public Property BaseShapeType As QBaseShapeType
        Public Property ClonedBaseShapeType As QBaseShapeType
        Public Property ContentBounds As Rectangle
        Public Property FocusPoint As Point
        Public Property FocusPointAnchor As AnchorStyles
        Public Property Size As Size
        Public ReadOnly Property Items As New List(Of QShapeItem)

        Public Sub New()
        End Sub

        Public Sub New(ByVal baseShapeType As QBaseShapeType)
            Me.BaseShapeType = baseShapeType
        End Sub
    End Class

    Public Class QAppearance
        Public Property BackgroundStyle As QColorStyle
        Public Property ShowBorders As Boolean = True
        Public Property BorderWidth As Integer = 1
        Public Property Shape As QShape
    End Class

    ''' <summary>Settings of a part of a control; a nested configuration is made when first asked for.</summary>
    Public Class QConfiguration
        Private ReadOnly parts As New Dictionary(Of String, Object)

        Public Property Margin As QMargin
        Public Property MinimumSize As Size
        Public Property MaximumSize As Size
        Public Property AlignmentHorizontal As QPartAlignment
        Public Property Direction As QPartDirection
        Public Property Visible As QTristateBool
        Public Property FontStyleHot As QFontStyle

        Private Function Part(Of T As New)(ByVal name As String) As T
            If Not parts.ContainsKey(name) Then parts(name) = New T()
            Return DirectCast(parts(name), T)
        End Function

        Public ReadOnly Property Appearance As QAppearance
            Get
                Return Part(Of QAppearance)("Appearance")
            End Get
        End Property

        Public ReadOnly Property ContentAppearance As QAppearance
            Get
                Return Part(Of QAppearance)("ContentAppearance")
            End Get
        End Property

        Public ReadOnly Property ItemAreaConfiguration As QConfiguration
            Get
                Return Part(Of QConfiguration)("ItemArea")
            End Get
        End Property

        Public ReadOnly Property IconConfiguration As QConfiguration
            Get
                Return Part(Of QConfiguration)("Icon")
            End Get
        End Property

        Public ReadOnly Property ButtonConfiguration As QConfiguration
            Get
                Return Part(Of QConfiguration)("Button")
            End Get
        End Property
    End Class

    ''' <summary>A colour a control may take per theme, in place of the theme's own.</summary>
    Public Class QColorSchemeColor
        Private ReadOnly colors As New Dictionary(Of String, Color)

        Public Sub SetColor(ByVal theme As String, ByVal color As Color, ByVal raiseChanged As Boolean)
            colors(theme) = color
        End Sub

        Friend Function ColorFor(ByVal theme As String, ByVal themeColor As Color) As Color
            Return If(colors.ContainsKey(theme), colors(theme), themeColor)
        End Function
    End Class

    Public Class QColorScheme
        Public ReadOnly Property PanelBackground1 As New QColorSchemeColor
        Public ReadOnly Property PanelBorder As New QColorSchemeColor
        Public ReadOnly Property ButtonBackground2 As New QColorSchemeColor
        Public ReadOnly Property TabControlBorder As New QColorSchemeColor
    End Class

    ''' <summary>The colours of one theme.</summary>
    Friend Class QPalette
        Public Panel, Button, Strip, StripText As Color

        Public Sub New(ByVal panel As Color, ByVal button As Color, ByVal strip As Color, ByVal stripText As Color)
            Me.Panel = panel
            Me.Button = button
            Me.Strip = strip
            Me.StripText = stripText
        End Sub
    End Class

    Friend Interface IQThemed
        Sub ApplyTheme()
    End Interface

    Friend Module QTheme
        Friend ReadOnly Scheme As New QGlobalColorScheme

        Friend Function Palette() As QPalette
            Select Case Scheme.CurrentTheme
                Case "VistaBlack"
                    Return New QPalette(Color.FromArgb(206, 206, 206), Color.FromArgb(160, 160, 160), Color.FromArgb(38, 38, 38), Color.White)
                Case "LunaSilver"
                    Return New QPalette(Color.FromArgb(233, 235, 241), Color.FromArgb(208, 212, 224), Color.FromArgb(190, 194, 208), Color.Black)
                Case Else
                    Return New QPalette(Color.FromArgb(214, 228, 248), Color.FromArgb(176, 203, 240), Color.FromArgb(141, 178, 227), Color.Black)
            End Select
        End Function

        ''' <summary>Recolours a control and everything in it.</summary>
        Friend Sub Apply(ByVal root As Control)
            If TypeOf root Is IQThemed Then DirectCast(root, IQThemed).ApplyTheme()
            For Each child As Control In root.Controls
                Apply(child)
            Next
        End Sub
    End Module

    Public Class QGlobalColorScheme
        Private theme As String = "LunaBlue"

        Public Property InheritCurrentThemeFromWindows As Boolean

        Public Property CurrentTheme As String
            Get
                Return theme
            End Get
            Set(ByVal value As String)
                theme = value
                For Each openForm As Form In Application.OpenForms
                    QTheme.Apply(openForm)
                Next
            End Set
        End Property
    End Class

    Public Class QGlobalColorSchemeManager
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property [Global] As QGlobalColorScheme
            Get
                Return QTheme.Scheme
            End Get
        End Property
    End Class

    Public Class QPanel
        Inherits Panel
        Implements IQThemed

        Public ReadOnly Property Appearance As New QAppearance
        Public ReadOnly Property ColorScheme As New QColorScheme

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            ApplyTheme()
        End Sub

        Private Sub ApplyTheme() Implements IQThemed.ApplyTheme
            If Appearance.BackgroundStyle = QColorStyle.Transparent Then
                BackColor = Color.Transparent
            Else
                BackColor = ColorScheme.PanelBackground1.ColorFor(QTheme.Scheme.CurrentTheme, QTheme.Palette.Panel)
            End If
            BorderStyle = If(Appearance.ShowBorders, BorderStyle.FixedSingle, BorderStyle.None)
        End Sub
    End Class

    Public Class QButton
        Inherits Button
        Implements IQThemed

        Public ReadOnly Property Appearance As New QAppearance
        Public ReadOnly Property ColorScheme As New QColorScheme
        Public ReadOnly Property Configuration As New QConfiguration

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            ApplyTheme()
        End Sub

        Private Sub ApplyTheme() Implements IQThemed.ApplyTheme
            UseVisualStyleBackColor = False
            BackColor = QTheme.Palette.Button
        End Sub

        ' Mono lays a button's caption out 4 px inside each edge and leaves it out where it does not fit;
        ' the Qios button shows it at any size, so a low button draws its own caption.
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If TextRenderer.MeasureText(Text, Font).Height > ClientSize.Height - 8 Then
                TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, If(Enabled, ForeColor, SystemColors.GrayText), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
            End If
        End Sub
    End Class

    Public Class QTextBox
        Inherits TextBox
    End Class

    Public Class QInputBox
        Inherits TextBox
    End Class

    Public Class QComboBox
        Inherits ComboBox

        Public Event SelectedItemChanged As EventHandler

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent SelectedItemChanged(Me, e)
        End Sub
    End Class

    Public Class QTabPage
        Inherits TabPage

        Public Property ButtonOrder As Integer
        Public Property PersistGuid As Guid

        Public Event Activated As EventHandler
        Public Event Deactivated As EventHandler

        Friend Sub RaiseActivation(ByVal active As Boolean)
            If active Then
                RaiseEvent Activated(Me, EventArgs.Empty)
            Else
                RaiseEvent Deactivated(Me, EventArgs.Empty)
            End If
        End Sub
    End Class

    ''' <summary>Tab control whose pages raise Activated and Deactivated; a disabled page can't be picked by the user.</summary>
    Public Class QTabControl
        Inherits TabControl
        Implements ISupportInitialize, IQThemed

        Private lastPage As QTabPage
        Private settingPage As Boolean

        Public Property PersistGuid As Guid
        Public ReadOnly Property Appearance As New QAppearance
        Public ReadOnly Property ColorScheme As New QColorScheme
        Public ReadOnly Property Configuration As New QConfiguration
        Public ReadOnly Property TabStripTopConfiguration As New QConfiguration

        Public Property ActiveTabPage As QTabPage
            Get
                Return TryCast(SelectedTab, QTabPage)
            End Get
            Set(ByVal value As QTabPage)
                settingPage = True
                Try
                    SelectedTab = value
                Finally
                    settingPage = False
                End Try
            End Set
        End Property

        Protected Overrides Sub OnSelecting(ByVal e As TabControlCancelEventArgs)
            If Not settingPage AndAlso e.TabPage IsNot Nothing AndAlso Not e.TabPage.Enabled Then e.Cancel = True
            MyBase.OnSelecting(e)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Dim page As QTabPage = ActiveTabPage
            If page Is lastPage Then Return
            Dim previous As QTabPage = lastPage
            lastPage = page
            If previous IsNot Nothing Then previous.RaiseActivation(False)
            If page IsNot Nothing Then page.RaiseActivation(True)
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            lastPage = ActiveTabPage
            ApplyTheme()
        End Sub

        Private Sub ApplyTheme() Implements IQThemed.ApplyTheme
            For Each page As TabPage In TabPages
                page.UseVisualStyleBackColor = False
                page.BackColor = QTheme.Palette.Panel
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class QMenuEventArgs
        Inherits EventArgs

        Public ReadOnly Property MenuItem As QMenuItem

        Public Sub New(ByVal menuItem As QMenuItem)
            Me.MenuItem = menuItem
        End Sub
    End Class

    Public Delegate Sub QMenuEventHandler(ByVal sender As Object, ByVal e As QMenuEventArgs)

    Public Class QMenuItem
        Inherits Component

        Friend ReadOnly StripItem As New ToolStripMenuItem

        Public Event MenuItemActivated As QMenuEventHandler

        Public Sub New()
            AddHandler StripItem.Click, Sub() RaiseEvent MenuItemActivated(Me, New QMenuEventArgs(Me))
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            container.Add(Me)
        End Sub

        Public Property Title As String
            Get
                Return StripItem.Text
            End Get
            Set(ByVal value As String)
                StripItem.Text = value
            End Set
        End Property
    End Class

    Public Class QMenuItemCollection
        Inherits Collection(Of QMenuItem)

        Private ReadOnly strip As ContextMenuStrip

        Friend Sub New(ByVal strip As ContextMenuStrip)
            Me.strip = strip
        End Sub

        ''' <summary>
        ''' Only insertions reach the ContextMenuStrip: removing or clearing MenuItems leaves the
        ''' item's ToolStripMenuItem in the strip, whereas an item taken out of the real menu's
        ''' collection is no longer shown.
        ''' </summary>
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As QMenuItem)
            MyBase.InsertItem(index, item)
            strip.Items.Insert(index, item.StripItem)
        End Sub

        Public Sub AddRange(ByVal items As QMenuItem())
            For Each item As QMenuItem In items
                Add(item)
            Next
        End Sub
    End Class

    ''' <summary>A context menu shown on the controls it listens to.</summary>
    Public Class QContextMenu
        Inherits Component

        Friend ReadOnly Strip As New ContextMenuStrip
        Public ReadOnly Property MenuItems As QMenuItemCollection

        Public Sub New()
            MenuItems = New QMenuItemCollection(Strip)
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            container.Add(Me)
        End Sub

        Public Sub AddListener(ByVal control As Control)
            control.ContextMenuStrip = Strip
        End Sub
    End Class
End Namespace
