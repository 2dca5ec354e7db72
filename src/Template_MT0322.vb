' A MultiRow grid template offered in the designer toolbox, whose constructor only calls
' InitializeComponent.
<System.ComponentModel.ToolboxItem(True)> Partial Public Class Template_MT0322
    Inherits GrapeCity.Win.MultiRow.Template

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
