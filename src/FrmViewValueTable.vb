''' <summary>
''' A viewer of one of the loaded tables: the row number, then one column per array column, for
''' the first MaxRows rows. FrmMigViewValueData, FrmMigViewValueDataFilter, FrmTigViewValueData and
''' FrmTigViewValueDataFilter show their table through it.
''' </summary>
Public Class FrmViewValueTable
    Inherits Form

    Protected DGV_ViewValueData As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}

    Public Sub New()
        Me.Size = New Size(1200, 630)
        Me.Controls.Add(DGV_ViewValueData)
    End Sub

    Protected Sub ViewValueData_Show(Title As String, Data(,) As String, MaxRows As Integer)
        Me.Text = Title
        DGV_ViewValueData.Rows.Clear()
        DGV_ViewValueData.Columns.Clear()
        DGV_ViewValueData.Columns.Add("nRighe", "nRighe")
        For nCol As Integer = 0 To Data.GetUpperBound(1)
            DGV_ViewValueData.Columns.Add("Column" & nCol, CStr(nCol))
        Next
        For nRow As Integer = 0 To MaxRows - 1
            DGV_ViewValueData.Rows.Add()
            DGV_ViewValueData.Rows(nRow).Cells(0).Value = CStr(nRow)
            For nCol As Integer = 0 To Data.GetUpperBound(1)
                DGV_ViewValueData.Rows(nRow).Cells(nCol + 1).Value = Data(nRow, nCol)
            Next
        Next
    End Sub
End Class

Public Class FrmMigViewValueData
    Inherits FrmViewValueTable
    Private Sub FrmMigViewValueData_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ViewValueData_Show("View ValueData", MIG_StrRowData, MIG_ValueData.MaxRows)
    End Sub
End Class

Public Class FrmMigViewValueDataFilter
    Inherits FrmViewValueTable
    Private Sub FrmMigViewValueDataFilter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ViewValueData_Show("View ValueDataFilter", MIG_StrRowDataFilter, MIG_ValueDataFilter.MaxRows)
    End Sub
End Class

Public Class FrmTigViewValueData
    Inherits FrmViewValueTable
    Private Sub FrmTigViewValueData_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ViewValueData_Show("View ValueData", TIG_StrRowData, TIG_ValueData.MaxRows)
    End Sub
End Class

Public Class FrmTigViewValueDataFilter
    Inherits FrmViewValueTable
    Private Sub FrmTigViewValueDataFilter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ViewValueData_Show("View ValueDataFilter", TIG_StrRowDataFilter, TIG_ValueDataFilter.MaxRows)
    End Sub
End Class
