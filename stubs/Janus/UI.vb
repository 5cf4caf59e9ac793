' Stand-in for the Janus control library (Janus.Windows.UI: Tab, Dock, CommandBars), which no registry
' serves: UITab/UITabPage on TabControl/TabPage, the docking panels on plain Panels docked as the
' designer's AddDockPanelInfo calls say, and UICommandBar on a plain Panel.

Namespace Janus.Windows.UI

    Public Enum InheritableBoolean
        [Default]
        [True]
        [False]
    End Enum

End Namespace

Namespace Janus.Windows.UI.Tab

    Public Class UITab
        Inherits TabControl
        Implements ISupportInitialize

        ' Every page ever added, in order, so that a hidden page (TabVisible False) goes back to its place.
        Friend ReadOnly AllPages As New List(Of UITabPage)

        Public Property VisualStyleManager As Janus.Windows.Common.VisualStyleManager

        Public Shadows Property SelectedTab As UITabPage
            Get
                Return TryCast(MyBase.SelectedTab, UITabPage)
            End Get
            Set(value As UITabPage)
                MyBase.SelectedTab = value
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim page = TryCast(e.Control, UITabPage)
            If page IsNot Nothing AndAlso Not AllPages.Contains(page) Then
                AllPages.Add(page)
                page.Owner = Me
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UITabPage
        Inherits TabPage

        Private visibleTab As Boolean = True
        Friend Owner As UITab

        Public Property Image As Image

        ''' <summary>False takes the page out of its UITab's tabs, True puts it back in its place.</summary>
        Public Property TabVisible As Boolean
            Get
                Return visibleTab
            End Get
            Set(value As Boolean)
                visibleTab = value
                If Owner Is Nothing Then Return
                Dim shown = Owner.TabPages.Contains(Me)
                If Not value AndAlso shown Then
                    Owner.TabPages.Remove(Me)
                ElseIf value AndAlso Not shown Then
                    Dim index = 0
                    For Each page In Owner.AllPages
                        If page Is Me Then Exit For
                        If Owner.TabPages.Contains(page) Then index += 1
                    Next
                    Owner.TabPages.Insert(index, Me)
                End If
            End Set
        End Property
    End Class

End Namespace

Namespace Janus.Windows.UI.Dock

    Public Enum PanelDockStyle
        Left
        Right
        Top
        Bottom
        Fill
    End Enum

    Public Enum PanelGroupStyle
        Tab
        VerticalTiles
        HorizontalTiles
    End Enum

    Public Enum PanelInnerAreaStyle
        UseFormatStyle
        Window
    End Enum

    Public Enum ScrollMode
        None
        Horizontal
        Vertical
        Both
    End Enum

    ''' <summary>What UIPanel and UIPanelGroup share: an Id the manager docks by, and caption settings.</summary>
    Public MustInherit Class UIPanelBase
        Inherits Panel
        Implements ISupportInitialize

        Public Property Id As Guid
        ''' <summary>
        ''' AllowResize and CloseButtonVisible are only stored here, so a panel has no splitter for
        ''' resizing and no close button, whatever their value, unlike Janus panels.
        ''' </summary>
        Public Property AllowResize As Janus.Windows.UI.InheritableBoolean
        Public Property CloseButtonVisible As Janus.Windows.UI.InheritableBoolean
        Public Property InnerAreaStyle As PanelInnerAreaStyle
        Public Property CaptionHeight As Integer = 23

        Public Overridable Property CaptionVisible As Janus.Windows.UI.InheritableBoolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UIPanel
        Inherits UIPanelBase

        Private ReadOnly caption As New Label With {.Dock = DockStyle.Top, .TextAlign = ContentAlignment.MiddleLeft,
                                                    .BackColor = SystemColors.ActiveCaption, .ForeColor = SystemColors.ActiveCaptionText}
        Private inner As UIPanelInnerContainer

        Public Sub New()
            caption.Height = CaptionHeight
            Controls.Add(caption)
        End Sub

        Public Overrides Property CaptionVisible As Janus.Windows.UI.InheritableBoolean
            Get
                Return MyBase.CaptionVisible
            End Get
            Set(value As Janus.Windows.UI.InheritableBoolean)
                MyBase.CaptionVisible = value
                caption.Visible = value <> Janus.Windows.UI.InheritableBoolean.False
            End Set
        End Property

        Public Property InnerContainer As UIPanelInnerContainer
            Get
                Return inner
            End Get
            Set(value As UIPanelInnerContainer)
                If inner IsNot Nothing Then Controls.Remove(inner)
                inner = value
                If inner IsNot Nothing Then
                    inner.Dock = DockStyle.Fill
                    Controls.Add(inner)
                    inner.BringToFront()
                End If
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            caption.Text = Text
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            caption.Height = CaptionHeight
            MyBase.OnLayout(levent)
        End Sub
    End Class

    Public Class UIPanelGroup
        Inherits UIPanelBase

        Public Sub New()
            Panels = New UIPanelCollection(Me)
        End Sub

        Public Property StaticGroup As Boolean
        Public ReadOnly Property Panels As UIPanelCollection
    End Class

    Public Class UIPanelInnerContainer
        Inherits Panel
    End Class

    Public Class UIPanelCaptionContainer
        Inherits Panel
    End Class

    ''' <summary>The panels of a manager or a group; a group shows its panels filling it.</summary>
    Public Class UIPanelCollection
        Inherits System.Collections.ObjectModel.Collection(Of UIPanelBase)

        Private ReadOnly group As UIPanelGroup

        Friend Sub New(group As UIPanelGroup)
            Me.group = group
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As UIPanelBase)
            MyBase.InsertItem(index, item)
            If group IsNot Nothing Then
                item.Dock = DockStyle.Fill
                group.Controls.Add(item)
            End If
        End Sub
    End Class

    Public Class UIPanelManager
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly docks As New List(Of KeyValuePair(Of Guid, Tuple(Of PanelDockStyle, Size)))

        Public Sub New()
            Panels = New UIPanelCollection(Nothing)
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            container.Add(Me)
        End Sub

        Public Property AllowPanelDrag As Boolean
        Public Property AllowPanelDrop As Boolean
        Public Property ContainerControl As ContainerControl
        Public Property VisualStyleManager As Janus.Windows.Common.VisualStyleManager
        Public ReadOnly Property Panels As UIPanelCollection

        Public Sub BeginPanelInfo()
            docks.Clear()
        End Sub

        ''' <summary>A top-level panel (or group) docked to a side of the container, or filling it.</summary>
        Public Sub AddDockPanelInfo(id As Guid, groupStyle As PanelGroupStyle, dockStyle As PanelDockStyle, staticGroup As Boolean, size As Size, visible As Boolean)
            ' groupStyle, staticGroup and visible are dropped, so a panel recorded as hidden still
            ' shows after EndPanelInfo, and a group lays out only by its Panels collection, where
            ' Janus hides such a panel and arranges the group by its style.
            AddDockPanelInfo(id, dockStyle, size, visible)
        End Sub

        Public Sub AddDockPanelInfo(id As Guid, dockStyle As PanelDockStyle, size As Size, visible As Boolean)
            docks.RemoveAll(Function(d) d.Key = id)
            docks.Add(New KeyValuePair(Of Guid, Tuple(Of PanelDockStyle, Size))(id, Tuple.Create(dockStyle, size)))
        End Sub

        ''' <summary>A panel inside a group: the group's Panels collection already fills the group with it.</summary>
        Public Sub AddDockPanelInfo(id As Guid, groupId As Guid, size As Integer, visible As Boolean)
        End Sub

        ''' <summary>
        ''' Both floating overloads discard their data in this stub, so such a panel is never
        ''' floated and keeps whatever Dock it already had, while Janus shows it in its own floating
        ''' window.
        ''' </summary>
        Public Sub AddFloatingPanelInfo(id As Guid, location As Point, size As Size, visible As Boolean)
        End Sub

        Public Sub AddFloatingPanelInfo(id As Guid, groupStyle As PanelGroupStyle, staticGroup As Boolean, location As Point, size As Size, visible As Boolean)
        End Sub

        Public Sub EndPanelInfo()
            For Each d In docks
                Dim panel = Panels.FirstOrDefault(Function(p) p.Id = d.Key)
                If panel Is Nothing Then Continue For
                Dim size = d.Value.Item2
                Select Case d.Value.Item1
                    Case PanelDockStyle.Left : panel.Dock = DockStyle.Left : panel.Width = size.Width
                    Case PanelDockStyle.Right : panel.Dock = DockStyle.Right : panel.Width = size.Width
                    Case PanelDockStyle.Top : panel.Dock = DockStyle.Top : panel.Height = size.Height
                    Case PanelDockStyle.Bottom : panel.Dock = DockStyle.Bottom : panel.Height = size.Height
                    Case Else : panel.Dock = DockStyle.Fill
                End Select
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace Janus.Windows.UI.CommandBars

    ''' <summary>
    ''' CommandManager and Key are only stored: the bar is an empty panel with no command buttons,
    ''' unlike Janus, which draws the bar's commands.
    ''' </summary>
    Public Class UICommandBar
        Inherits Panel
        Implements ISupportInitialize

        Public Property CommandManager As Object
        Public Property Key As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
