' Stand-in for GrapeCity's MultiRow for Windows Forms, which no registry serves here.
' Styles, borders and the enumerations hold the values a designer gives them; nothing draws them.

Public Class CellStyle
    Public Property BackColor As Color
    Public Property ForeColor As Color
    Public Property DisabledForeColor As Color
    Public Property SelectionForeColor As Color
    Public Property Font As Font
    Public Property Border As Border
    Public Property ImeMode As ImeMode
    Public Property ImeSentenceMode As ImeSentenceMode
    Public Property Multiline As MultiRowTriState
    Public Property WordWrap As MultiRowTriState
    Public Property UseCompatibleTextRendering As MultiRowTriState
    Public Property TextAlign As MultiRowContentAlignment
    Public Property ImageAlign As MultiRowContentAlignment
    Public Property TextAdjustment As TextAdjustment
    Public Property TextAngle As Single
    Public Property TextEffect As TextEffect
    Public Property TextImageRelation As MultiRowTextImageRelation
    Public Property TextIndent As Integer
End Class

Public Class Border
    Public Property Outline As Line
    Public Property Top As Line
    Public Property Bottom As Line
    Public Property Left As Line
    Public Property Right As Line
End Class

Public Structure Line
    Public Sub New(style As LineStyle, color As Color)
        Me.Style = style
        Me.Color = color
    End Sub

    Public ReadOnly Property Style As LineStyle
    Public ReadOnly Property Color As Color
End Structure

''' <summary>
''' Only Thin is declared here, while MultiRow's LineStyle also offers other line styles.
''' </summary>
Public Enum LineStyle
    Thin
End Enum

''' <summary>
''' MultiRow's own enumeration also has NotSet; this stub lists only False and True.
''' </summary>
Public Enum MultiRowTriState
    [False]
    [True]
End Enum

Public Enum MultiRowContentAlignment
    MiddleLeft
    MiddleCenter
    MiddleRight
End Enum

Public Enum MultiRowTextImageRelation
    ImageBeforeText
    TextBeforeImage
End Enum

Public Enum MultiRowSelectionMode
    None
End Enum

Public Enum HoverDirection
    None
End Enum

Public Enum ResizeMode
    None
End Enum

Public Enum CellButtonVisibility
    ShowForCurrentCell
End Enum

Public Enum ImeSentenceMode
    NoControl
End Enum

Public Enum TextAdjustment
    ClearTypeGridFit
End Enum

Public Enum TextEffect
    Flat
End Enum
