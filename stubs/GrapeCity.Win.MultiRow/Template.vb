' Stand-in for GrapeCity's MultiRow for Windows Forms, which no registry serves here.
' It keeps what a template's designer code sets: no grid control, no painting, no editing.

''' <summary>A grid template: one row, the column header sections above it, and its size.</summary>
Public Class Template
    Inherits System.ComponentModel.Component

    Public ReadOnly Property Row As New Row()
    Public ReadOnly Property ColumnHeaders As New List(Of ColumnHeaderSection)()
    Public Property Width As Integer
    Public Property Height As Integer
End Class

''' <summary>A band of cells laid out by location within its width and height.</summary>
Public MustInherit Class Section
    Public ReadOnly Property Cells As New List(Of Cell)()
    Public Property Width As Integer
    Public Property Height As Integer
End Class

Public Class Row
    Inherits Section

    Public Property Border As Border
End Class

Public Class ColumnHeaderSection
    Inherits Section

    Public Property Name As String
End Class
