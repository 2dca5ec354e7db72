' Stand-in for GrapeCity's MultiRow for Windows Forms, which no registry serves here.
' The cells keep the values they are given; none of them paints or edits.

Public MustInherit Class Cell
    Public Property Name As String
    Public Property Location As Point
    Public Property Size As Size
    Public Property Style As CellStyle
    Public Property TabIndex As Integer
    Public Property TabStop As Boolean = True
    Public Property Enabled As Boolean = True
    Public Property Selectable As Boolean = True
    Public Property Value As Object
End Class

Public Class ColumnHeaderCell
    Inherits Cell

    Public Property FlatStyle As FlatStyle
    Public Property HoverDirection As HoverDirection
    Public Property ResizeMode As ResizeMode
    Public Property SelectionMode As MultiRowSelectionMode
End Class

Public Class RowHeaderCell
    Inherits Cell

    Public Property ShowIndicator As Boolean
    Public Property ValueFormat As String
End Class

Public Class TextBoxCell
    Inherits Cell

    Public Property HighlightText As Boolean
    ''' <summary>The longest text the cell takes; as a Windows Forms text box, 32767 until it is set.</summary>
    Public Property MaxLength As Integer = 32767
End Class

Public Class NumericUpDownCell
    Inherits Cell

    Public Property HighlightText As Boolean
    Public Property InterceptArrowKeys As Boolean
    Public Property Minimum As Decimal
    Public Property Maximum As Decimal
    Public Property DecimalPlaces As Integer
    Public Property ThousandsSeparator As Boolean
    Public Property ShowSpinButton As CellButtonVisibility
    Public Property ShowSpinButtonInEditState As Boolean
End Class

Public Class CheckBoxCell
    Inherits Cell

    Public Property CheckAlign As ContentAlignment
    Public Property Text As String
    Public Property TrueValue As Object
End Class

Public Class ButtonCell
    Inherits Cell
End Class
