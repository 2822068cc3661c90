''' <summary>
''' Fills the grid on load from the shared TIG_StrRowDataDGV table, one grid row per table row up to
''' TIG_ValueDataDGV.MaxRows.
''' </summary>
Public Class FrmTigViewValueDataDGV

    Private Sub FrmViewValueDataDGV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Clearing first makes each load rebuild the grid rather than append to it.
        DGV_ViewValueDataDGV.Rows.Clear()
        DGV_ViewValueDataDGV.ClearSelection()

        ' The loop counters are fields of TIG_ValueDataDGV, so loading leaves its nRow at MaxRows.
        With TIG_ValueDataDGV
            'SCRIVO IL VALORE INSERITO NELLA DATAGRIDVIEW
            For .nRow = 0 To .MaxRows - 1 Step 1
                With DGV_ViewValueDataDGV
                    .Rows.Add()
                    ' Cell 0 holds the row index; table column c goes to cell c+1, so table column
                    ' 20 needs grid cell 21.
                    .Rows(TIG_ValueDataDGV.nRow).Cells(0).Value = CStr(TIG_ValueDataDGV.nRow)
                    'SPOSTAMENTO VERSO DESTRA
                    For TIG_ValueDataDGV.nCol = 0 To 20 Step 1
                        ' SCORRE TUTTE LE CELLE PER OGNI RIGA CON "nRow"
                        .Rows(TIG_ValueDataDGV.nRow).Cells(TIG_ValueDataDGV.nCol + 1).Value = TIG_StrRowDataDGV(TIG_ValueDataDGV.nRow, TIG_ValueDataDGV.nCol)
                    Next
                End With
            Next .nRow
        End With
    End Sub

    Private Sub DGV_ViewValueDataDGV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_ViewValueDataDGV.CellContentClick

    End Sub

End Class
