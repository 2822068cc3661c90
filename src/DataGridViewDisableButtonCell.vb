''' <summary>
''' The cell template of DataGridViewDisableButtonColumn.
''' </summary>
Public Class DataGridViewDisableButtonCell
    Inherits DataGridViewButtonCell
End Class
