''' <summary>
''' Form whose back button closes the form.
''' </summary>
Public Class FrmMigSettingCurrency
    Private Sub BT_SettingCurrencyBack_Click(sender As Object, e As EventArgs) Handles BT_SettingCurrencyBack.Click
        Me.Close()
    End Sub
End Class
