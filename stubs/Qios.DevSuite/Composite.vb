' Stand-in for the Qios DevSuite composite items (see Components.vb): each item shows itself as a
' plain WinForms control. Buttons raise ItemActivated when clicked; a button with ChildItems opens
' them as a drop-down menu. Title, Enabled and Visible show at once.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace Qios.DevSuite.Components

    Public Class QCompositeEventArgs
        Inherits EventArgs

        Public ReadOnly Property Item As QCompositeItem

        Public Sub New(ByVal item As QCompositeItem)
            Me.Item = item
        End Sub
    End Class

    Public Delegate Sub QCompositeEventHandler(ByVal sender As Object, ByVal e As QCompositeEventArgs)

    Public Class QCompositeItemCollection
        Inherits Collection(Of QCompositeItem)

        Private ReadOnly host As Control

        Friend Sub New(ByVal host As Control)
            Me.host = host
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As QCompositeItem)
            MyBase.InsertItem(index, item)
            If host IsNot Nothing Then host.Controls.Add(item.View)
        End Sub
    End Class

    ''' <summary>Base of the composite items; View is the control that shows the item.</summary>
    Public MustInherit Class QCompositeItem
        Inherits Component

        Private itemTitle As String = ""
        Private itemEnabled As Boolean = True
        Private itemVisible As Boolean = True

        Friend ReadOnly View As Control
        Public ReadOnly Property Configuration As New QConfiguration
        Public ReadOnly Property ChildItems As New QCompositeItemCollection(Nothing)

        Public Event ItemActivated As QCompositeEventHandler

        Protected Sub New(ByVal view As Control)
            Me.View = view
            view.Margin = New Padding(3)
        End Sub

        Public Property Title As String
            Get
                Return itemTitle
            End Get
            Set(ByVal value As String)
                itemTitle = value
                View.Text = value
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return itemEnabled
            End Get
            Set(ByVal value As Boolean)
                itemEnabled = value
                View.Enabled = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return itemVisible
            End Get
            Set(ByVal value As Boolean)
                itemVisible = value
                View.Visible = value
            End Set
        End Property

        ''' <summary>What a click on the item does: opens its child items, or raises ItemActivated.</summary>
        Friend Sub Activate()
            If Not itemEnabled Then Return
            If ChildItems.Count > 0 Then
                Dim menu As New ContextMenuStrip
                AddChildren(menu.Items, Me)
                menu.Show(View, New Point(0, View.Height))
            Else
                RaiseEvent ItemActivated(Me, New QCompositeEventArgs(Me))
            End If
        End Sub

        Private Shared Sub AddChildren(ByVal items As ToolStripItemCollection, ByVal parent As QCompositeItem)
            For Each child As QCompositeItem In parent.ChildItems
                If Not child.Visible Then Continue For
                Dim entry As New ToolStripMenuItem(child.Title) With {.Enabled = child.Enabled}
                If child.ChildItems.Count > 0 Then
                    AddChildren(entry.DropDownItems, child)
                Else
                    Dim target As QCompositeItem = child
                    AddHandler entry.Click, Sub() target.Activate()
                End If
                items.Add(entry)
            Next
        End Sub
    End Class

    ''' <summary>An item shown as a flat button that, like a drawn ribbon item, never takes the focus.</summary>
    Public Class QCompositeMenuItem
        Inherits QCompositeItem

        Public Sub New()
            MyBase.New(New ItemButton With {.FlatStyle = FlatStyle.Flat, .AutoSize = True, .MinimumSize = New Size(90, 24)})
            DirectCast(View, Button).FlatAppearance.BorderSize = 0
            AddHandler View.Click, Sub() Activate()
        End Sub

        Private Class ItemButton
            Inherits Button

            Public Sub New()
                SetStyle(ControlStyles.Selectable, False)
            End Sub
        End Class
    End Class

    Public Class QCompositeButton
        Inherits QCompositeMenuItem
    End Class

    Public Class QCompositeText
        Inherits QCompositeItem

        Public Sub New()
            MyBase.New(New Label With {.AutoSize = True, .BackColor = Color.Transparent})
        End Sub
    End Class

    Public Class QCompositeImage
        Inherits QCompositeItem

        Public Sub New()
            MyBase.New(New PictureBox With {.Size = New Size(70, 60), .SizeMode = PictureBoxSizeMode.Zoom})
        End Sub

        Public Property Image As Image
            Get
                Return DirectCast(View, PictureBox).Image
            End Get
            Set(ByVal value As Image)
                DirectCast(View, PictureBox).Image = value
            End Set
        End Property
    End Class

    ''' <summary>An item that shows a control of the form in its place.</summary>
    Public Class QCompositeItemControl
        Inherits QCompositeItem

        Private hosted As Control

        Public Sub New()
            MyBase.New(New Panel With {.BackColor = Color.Transparent})
        End Sub

        Public Property Control As Control
            Get
                Return hosted
            End Get
            Set(ByVal value As Control)
                hosted = value
                View.Controls.Clear()
                View.Controls.Add(value)
                value.Dock = DockStyle.Fill
            End Set
        End Property

        Public Property ControlSize As Size
            Get
                Return View.Size
            End Get
            Set(ByVal value As Size)
                View.Size = value
            End Set
        End Property
    End Class
End Namespace
