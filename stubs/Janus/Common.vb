' Stand-in for the Janus control suite (Janus.Windows.Common, EditControls, FilterEditor): these
' types only hold what frmMain sets on them.
Imports System.ComponentModel

Namespace Janus.Windows.Common

    Public Enum VisualStyle
        Office2007
    End Enum

    Public Class JanusColorScheme
        Public Property HighlightTextColor As Color
        Public Property Name As String
        Public Property Office2007CustomColor As Color
        Public Property VisualStyle As VisualStyle
    End Class

    Public Class VisualStyleManager
        Inherits Component

        Public ReadOnly Property ColorSchemes As New List(Of JanusColorScheme)
        Public Property DefaultColorScheme As String

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

End Namespace

Namespace Janus.Windows.EditControls

    Public Class UIButton
        Inherits Button

        Public Property VisualStyleManager As Common.VisualStyleManager
    End Class

End Namespace

Namespace Janus.Windows.FilterEditor

    Public Class FilterEditor
        Inherits Panel

        Public Property AutomaticHeightResize As Boolean
        Public Property BuiltInTextsData As String
        Public Property InnerAreaStyle As UI.Dock.PanelInnerAreaStyle
        Public Property MinSize As Size
        Public Property ScrollMode As UI.Dock.ScrollMode
        Public Property ScrollStep As Integer
        Public Property SourceControl As Control
    End Class

End Namespace
