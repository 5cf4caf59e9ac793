' Stand-in for the Janus control library (Janus.Windows.Common), which no registry serves: the visual style
' manager and colour scheme the designer sets, kept as plain components that change nothing visible.

Namespace Janus.Windows.Common

    Public Enum VisualStyle
        Standard
        Office2003
        Office2007
    End Enum

    Public Class JanusColorScheme
        Inherits Component

        Public Property Name As String
        Public Property HighlightTextColor As Color
        Public Property Office2007CustomColor As Color
        Public Property VisualStyle As VisualStyle
    End Class

    Public Class VisualStyleManager
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property ColorSchemes As New List(Of JanusColorScheme)
        Public Property DefaultColorScheme As String
    End Class

End Namespace
