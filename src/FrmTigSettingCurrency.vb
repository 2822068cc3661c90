''' <summary>
''' Form that closes itself when its back button is clicked; its load handler performs no setup.
''' </summary>
Public Class FrmTigSettingCurrency
    Private Sub BT_SettingCurrencyBack_Click(sender As Object, e As EventArgs) Handles BT_SettingCurrencyBack.Click
        Me.Close()
    End Sub

    Private Sub FrmTigSettingCurrency_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
