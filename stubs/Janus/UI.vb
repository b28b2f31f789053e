' Stand-in for the Janus control suite (Janus.Windows.UI): docking panels built on Panel, tabs on
' TabControl, command bars on ToolStrip. UIPanelManager docks its panels as AddDockPanelInfo says.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace Janus.Windows.UI

    Public Enum InheritableBoolean
        [Default]
        [True]
        [False]
    End Enum

End Namespace

Namespace Janus.Windows.UI.CommandBars

    Public Class UICommandBar
        Inherits ToolStrip
        Implements ISupportInitialize

        Public Property CommandManager As Object
        Public Property Key As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace Janus.Windows.UI.Tab

    Public Class UITab
        Inherits TabControl
        Implements ISupportInitialize

        Public Property VisualStyleManager As Common.VisualStyleManager

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UITabPage
        Inherits TabPage

        Public Property Image As Image
    End Class

End Namespace

Namespace Janus.Windows.UI.Dock

    Public Enum PanelDockStyle
        Bottom = DockStyle.Bottom
        Left = DockStyle.Left
        Fill = DockStyle.Fill
    End Enum

    Public Enum PanelGroupStyle
        Tab
    End Enum

    Public Enum PanelInnerAreaStyle
        None
        GradientUnderline
    End Enum

    Public Enum ScrollMode
        Automatic
    End Enum

    Public Class UIPanelInnerContainer
        Inherits Panel
    End Class

    Public Class UIPanelCaptionContainer
        Inherits Panel
    End Class

    ''' <summary>Panels of a manager or a group; a group shows the panels added to it.</summary>
    Public Class UIPanelCollection
        Inherits Collection(Of UIPanelBase)

        Private ReadOnly _owner As Control

        Public Sub New(owner As Control)
            _owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As UIPanelBase)
            MyBase.InsertItem(index, item)
            If _owner IsNot Nothing Then
                item.Dock = DockStyle.Fill
                _owner.Controls.Add(item)
            End If
        End Sub
    End Class

    Public MustInherit Class UIPanelBase
        Inherits Panel
        Implements ISupportInitialize

        Public Property Id As Guid
        Public Property AllowResize As InheritableBoolean
        Public Property CaptionVisible As InheritableBoolean
        Public Property CloseButtonVisible As InheritableBoolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UIPanel
        Inherits UIPanelBase

        Private _innerContainer As UIPanelInnerContainer

        Public Property CaptionHeight As Integer
        Public Property InnerAreaStyle As PanelInnerAreaStyle

        Public Property InnerContainer As UIPanelInnerContainer
            Get
                Return _innerContainer
            End Get
            Set(value As UIPanelInnerContainer)
                _innerContainer = value
                value.Dock = DockStyle.Fill
                Controls.Add(value)
            End Set
        End Property
    End Class

    Public Class UIPanelGroup
        Inherits UIPanelBase

        Public ReadOnly Property Panels As UIPanelCollection
        Public Property StaticGroup As Boolean

        Public Sub New()
            Panels = New UIPanelCollection(Me)
        End Sub
    End Class

    Public Class UIPanelManager
        Inherits Component
        Implements ISupportInitialize

        ''' <summary>
        ''' Panels added to the manager go into no control, and ContainerControl is only stored;
        ''' AddDockPanelInfo just sizes, docks and shows them by Id, unlike Janus, where the manager
        ''' places its panels in ContainerControl.
        ''' </summary>
        Public ReadOnly Property Panels As New UIPanelCollection(Nothing)
        Public Property AllowPanelDrag As Boolean
        Public Property AllowPanelDrop As Boolean
        Public Property ContainerControl As ContainerControl
        Public Property VisualStyleManager As Common.VisualStyleManager

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>
        ''' groupStyle and selected are ignored, so every panel of a group is docked Fill and they
        ''' overlap, rather than showing one tab each as PanelGroupStyle.Tab gives in Janus.
        ''' </summary>
        Public Sub AddDockPanelInfo(id As Guid, groupStyle As PanelGroupStyle, dockStyle As PanelDockStyle, selected As Boolean, size As Size, visible As Boolean)
            AddDockPanelInfo(id, dockStyle, size, visible)
        End Sub

        ''' <summary>A panel inside a group: the group already shows it.</summary>
        Public Sub AddDockPanelInfo(id As Guid, parentId As Guid, size As Integer, visible As Boolean)
        End Sub

        Public Sub AddDockPanelInfo(id As Guid, dockStyle As PanelDockStyle, size As Size, visible As Boolean)
            For Each panel In Panels.Where(Function(p) p.Id = id)
                panel.Size = size
                panel.Dock = CType(dockStyle, DockStyle)
                panel.Visible = visible
            Next
        End Sub

        ''' <summary>
        ''' Floating panel info is dropped here, so no panel floats in a window of its own as it
        ''' does in Janus.
        ''' </summary>
        Public Sub AddFloatingPanelInfo(id As Guid, location As Point, size As Size, visible As Boolean)
        End Sub

        Public Sub AddFloatingPanelInfo(id As Guid, groupStyle As PanelGroupStyle, selected As Boolean, location As Point, size As Size, visible As Boolean)
        End Sub

        Public Sub BeginPanelInfo()
        End Sub

        Public Sub EndPanelInfo()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
