''' <summary>
''' Button column whose constructor makes DataGridViewDisableButtonCell the template for every new
''' cell.
''' </summary>
Public Class DataGridViewDisableButtonColumn
    Inherits DataGridViewButtonColumn
    Public Sub New()
        CellTemplate = New DataGridViewDisableButtonCell()
    End Sub
End Class
