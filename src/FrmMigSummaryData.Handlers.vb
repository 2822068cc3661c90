' Event handlers for the summary form: Back closes it, Print opens the report form modally, and
' each consumption or time checkbox calls ConsumptionCalculationTotal whenever its checked state
' changes. CB_Total acts as a master switch that copies its own state to the eight component
' checkboxes and then calls ConsumptionCalculationTotal itself. Because each component box has its
' own handler, toggling CB_Total runs ConsumptionCalculationTotal once for every box whose state
' actually changes, and then once more.
Partial Public Class FrmMigSummaryData
    Inherits System.Windows.Forms.Form

    Private Sub BT_Back_Click(sender As Object, e As EventArgs) Handles BT_Back.Click
        Me.Close()
    End Sub

    Private Sub BT_Print_Click(sender As Object, e As EventArgs) Handles BT_Print.Click
        ' The wait cursor stays until ShowDialog returns, which happens only when the report form
        ' is closed.
        Me.Cursor = Cursors.WaitCursor
        FrmMigSummaryDataReport.ShowDialog()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub CB_Total_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Total.CheckedChanged
        If CB_Total.Checked = True Then
            CB_Energy.Checked = True
            CB_Wire.Checked = True
            CB_Gas.Checked = True
            CB_JobTime.Checked = True
            CB_BreakTime.Checked = True
            CB_MachineSetup.Checked = True
            CB_WireCoilChange.Checked = True
            CB_GasChange.Checked = True
        Else
            ' Unchecking the master clears every component box, including any the user had checked
            ' individually.
            CB_Energy.Checked = False
            CB_Wire.Checked = False
            CB_Gas.Checked = False
            CB_JobTime.Checked = False
            CB_BreakTime.Checked = False
            CB_MachineSetup.Checked = False
            CB_WireCoilChange.Checked = False
            CB_GasChange.Checked = False
        End If
        ' This call comes after all eight boxes are set, so it sees the complete selection.
        ConsumptionCalculationTotal()
    End Sub
    Private Sub CB_Energy_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Energy.CheckedChanged
        ' This handler also runs when CB_Total changes this box.
        ConsumptionCalculationTotal()
    End Sub
    Private Sub CB_Wire_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Wire.CheckedChanged
        ConsumptionCalculationTotal()
    End Sub
    Private Sub CB_Gas_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Gas.CheckedChanged
        ConsumptionCalculationTotal()
    End Sub
    Private Sub TB_AvgVoltage2_TextChanged(sender As Object, e As EventArgs) Handles TB_AvgVoltage2.TextChanged

    End Sub

    Private Sub TB_AvgWireSpeed5_TextChanged(sender As Object, e As EventArgs) Handles TB_AvgWireSpeed5.TextChanged

    End Sub

    Private Sub CB_JobTime_CheckedChanged(sender As Object, e As EventArgs) Handles CB_JobTime.CheckedChanged
        ConsumptionCalculationTotal()
    End Sub

    Private Sub CB_BreakTime_CheckedChanged(sender As Object, e As EventArgs) Handles CB_BreakTime.CheckedChanged
        ConsumptionCalculationTotal()
    End Sub

    Private Sub CB_MachineSetup_CheckedChanged(sender As Object, e As EventArgs) Handles CB_MachineSetup.CheckedChanged
        ConsumptionCalculationTotal()
    End Sub

    Private Sub CB_WireCoilChange_CheckedChanged(sender As Object, e As EventArgs) Handles CB_WireCoilChange.CheckedChanged
        ConsumptionCalculationTotal()
    End Sub

    Private Sub CB_GasChange_CheckedChanged(sender As Object, e As EventArgs) Handles CB_GasChange.CheckedChanged
        ConsumptionCalculationTotal()

    End Sub
End Class
