' Adds up the form's per-category cost fields into one total, counting each category only when its
' checkbox is ticked and using zero for unticked ones. The result is kept in TotalPrice and shown
' in TB_TotalPrice, so the individual price fields must already hold current values before
' ConsumptionCalculationTotal runs.
Imports Excel = Microsoft.Office.Interop.Excel
Imports Microsoft.Office.Interop.Excel
Imports Microsoft.Reporting.WinForms

Partial Public Class FrmMigSummaryData
    Inherits System.Windows.Forms.Form

    Private Sub ConsumptionCalculationTotal()
        '---------------------------
        If CB_Energy.Checked = True Then
            ' Writing into the _tmp copies leaves the original prices untouched, so re-ticking a
            ' box restores that cost on the next call.
            EnergyPrice_Tmp = EnergyPrice
        Else
            EnergyPrice_Tmp = 0
        End If
        If CB_Wire.Checked = True Then
            WirePrice_tmp = WirePrice
        Else
            WirePrice_tmp = 0
        End If
        If CB_Gas.Checked = True Then
            GasPrice_tmp = GasPrice
        Else
            GasPrice_tmp = 0
        End If
        '---------------------------
        If CB_JobTime.Checked = True Then
            JobTimePrice_tmp = JobTimePrice
        Else
            JobTimePrice_tmp = 0
        End If
        If CB_BreakTime.Checked = True Then
            BreakTimePrice_tmp = BreakTimePrice
        Else
            BreakTimePrice_tmp = 0
        End If
        If CB_MachineSetup.Checked = True Then
            MachineSetupPrice_tmp = MachineSetupPrice
        Else
            MachineSetupPrice_tmp = 0
        End If
        If CB_WireCoilChange.Checked = True Then
            WireChangePrice_tmp = WireChangePrice
        Else
            WireChangePrice_tmp = 0
        End If
        If CB_GasChange.Checked = True Then
            GasChangePrice_tmp = GasChangePrice
        Else
            GasChangePrice_tmp = 0
        End If
        TotalPrice = EnergyPrice_Tmp + WirePrice_tmp + GasPrice_tmp + JobTimePrice_tmp + BreakTimePrice_tmp _
        + MachineSetupPrice_tmp + WireChangePrice_tmp + GasChangePrice_tmp
        ' For example, energy 1.5 and wire 2.25 ticked with all others unticked gives 3.75, which
        ' is then handed to FormatNumDecimal with 6.
        TB_TotalPrice.Text = FormatNumDecimal(TotalPrice, 6)
    End Sub
End Class
