''' <summary>
''' Fills the grid on form load from MIG_StrRowDataDGV, one row per MaxRows entry, with the row
''' index in the first column.
''' </summary>
Public Class FrmMigViewValueDataDGV
    Private Sub FrmViewValueDataDGV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Rows.Add appends, so clearing keeps each new row's index equal to nRow.
        Me.DGV_ViewValueDataDGV.Rows.Clear()
        Me.DGV_ViewValueDataDGV.ClearSelection()
        With MIG_ValueDataDGV
            ' The loop counters are fields of MIG_ValueDataDGV, so their values change each time
            ' the form loads.
            For .nRow = 0 To MIG_ValueDataDGV.MaxRows - 1
                Me.DGV_ViewValueDataDGV.Rows.Add()
                Me.DGV_ViewValueDataDGV.Rows(.nRow).Cells(0).Value = CStr(.nRow)
                ' Array columns 0 to 25 go to grid columns 1 to 26, so the grid needs at least 27
                ' columns.
                For .nCol = 0 To 25
                    Me.DGV_ViewValueDataDGV.Rows(.nRow).Cells(.nCol + 1).Value = MIG_StrRowDataDGV(.nRow, .nCol)
                Next .nCol
            Next .nRow
        End With
    End Sub

    Private Sub DGV_ViewValueDataDGV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_ViewValueDataDGV.CellContentClick

    End Sub

End Class
