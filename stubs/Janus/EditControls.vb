' Stand-in for the Janus control library (Janus.Windows.EditControls), which no registry serves:
' UIButton on a plain Button and UIComboBox on a plain ComboBox.

Namespace Janus.Windows.EditControls

    Public Enum ComboStyle
        Combo
        DropDownList
    End Enum

    Public Class UIButton
        Inherits Button

        Public Property VisualStyleManager As Janus.Windows.Common.VisualStyleManager
    End Class

    Public Class UIComboBox
        Inherits ComboBox

        Public Property VisualStyleManager As Janus.Windows.Common.VisualStyleManager

        Public Property ComboStyle As ComboStyle
            Get
                Return If(DropDownStyle = ComboBoxStyle.DropDownList, ComboStyle.DropDownList, ComboStyle.Combo)
            End Get
            Set(value As ComboStyle)
                DropDownStyle = If(value = ComboStyle.DropDownList, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            End Set
        End Property
    End Class

End Namespace
