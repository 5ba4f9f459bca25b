' Stand-in for the Qios DevSuite ribbon (namespace Qios.DevSuite.Components.Ribbon), see
' Components.vb. The ribbon draws its pages as tabs, each page's panels as titled groups and their
' items as buttons, texts, images or the hosted controls; the caption above it holds the
' application button and the launch bar.
Imports System.ComponentModel

Namespace Qios.DevSuite.Components.Ribbon

    Public Class QRibbonForm
        Inherits Form
    End Class

    ''' <summary>The ribbon: a tab control of QRibbonPage, ordered by their ButtonOrder.</summary>
    Public Class QRibbon
        Inherits QTabControl

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            Dim active As TabPage = SelectedTab
            Dim pages = TabPages.OfType(Of QRibbonPage)().OrderBy(Function(p) p.ButtonOrder).ToArray()
            For i As Integer = 0 To pages.Length - 1
                If TabPages.IndexOf(pages(i)) <> i Then
                    TabPages.Remove(pages(i))
                    TabPages.Insert(i, pages(i))
                End If
            Next
            MyBase.OnHandleCreated(e)
            If active IsNot Nothing Then SelectedTab = active
        End Sub
    End Class

    Public Class QRibbonPage
        Inherits QTabPage
        Implements ISupportInitialize

        Private ReadOnly strip As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False}
        Public ReadOnly Property Items As QCompositeItemCollection

        Public Sub New()
            Controls.Add(strip)
            Items = New QCompositeItemCollection(strip)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A titled group of items on a ribbon page.</summary>
    Public Class QRibbonPanel
        Inherits QCompositeItem

        Public ReadOnly Property Items As QCompositeItemCollection

        Public Sub New()
            MyBase.New(New GroupBox With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .MinimumSize = New Size(60, 86)})
            Dim area As New FlowLayoutPanel With {.Location = New Point(4, 16), .FlowDirection = FlowDirection.TopDown,
                                                  .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .MaximumSize = New Size(0, 64)}
            View.Controls.Add(area)
            Items = New QCompositeItemCollection(area)
        End Sub
    End Class

    Public Class QRibbonItem
        Inherits QCompositeMenuItem
    End Class

    Public Class QRibbonApplicationButton
        Inherits QCompositeMenuItem

        Public Sub New()
            Title = "Menu"
        End Sub
    End Class

    Public Class QRibbonLaunchBar
        Inherits Component

        Friend ReadOnly View As New FlowLayoutPanel With {.AutoSize = True, .WrapContents = False, .BackColor = Color.Transparent}
        Public ReadOnly Property Items As QCompositeItemCollection

        Public Sub New()
            Items = New QCompositeItemCollection(View)
        End Sub
    End Class

    ''' <summary>The strip above the ribbon: the application button, then the launch bar.</summary>
    Public Class QRibbonCaption
        Inherits Control
        Implements ISupportInitialize, IQThemed

        Private ReadOnly bar As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .BackColor = Color.Transparent}
        Private appButton As QRibbonApplicationButton
        Private launch As QRibbonLaunchBar
        Public ReadOnly Property Configuration As New QConfiguration

        Public Sub New()
            Dock = DockStyle.Top
            Height = 28
            Controls.Add(bar)
        End Sub

        Public Property ApplicationButton As QRibbonApplicationButton
            Get
                Return appButton
            End Get
            Set(ByVal value As QRibbonApplicationButton)
                appButton = value
                bar.Controls.Add(value.View)
                bar.Controls.SetChildIndex(value.View, 0)
            End Set
        End Property

        Public Property LaunchBar As QRibbonLaunchBar
            Get
                Return launch
            End Get
            Set(ByVal value As QRibbonLaunchBar)
                launch = value
                bar.Controls.Add(value.View)
            End Set
        End Property

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            ApplyTheme()
        End Sub

        Private Sub ApplyTheme() Implements IQThemed.ApplyTheme
            BackColor = QTheme.Palette.Strip
            ForeColor = QTheme.Palette.StripText
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
