Public Class FrmSelect
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles MSB_Mig.Click
        ' Hide, not Close: closing this form would end the application through FormClosing.
        Me.Hide()
        My.Forms.FrmMigMenu.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles MSB_Tig.Click
        Me.Hide()

        My.Forms.FrmTigMenu.Show()
    End Sub

    Private Sub FrmSelect_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing this screen exits the whole application, including any menu form opened from it.
        ' Application.Exit closes this form again; that second closing must not exit once more.
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()
    End Sub

    Private Sub MSB_Mig_MouseMove(sender As Object, e As MouseEventArgs) Handles MSB_Mig.MouseMove
        ' Runs on every mouse move over the button; MouseLeave restores the plain image.
        MSB_Mig.Image = My.Resources.Resources.Init_MIG_Select
    End Sub

    Private Sub MSB_Mig_MouseLeave(sender As Object, e As EventArgs) Handles MSB_Mig.MouseLeave
        MSB_Mig.Image = My.Resources.Resources.Init_MIG
    End Sub

    Private Sub MSB_Tig_MouseMove(sender As Object, e As MouseEventArgs) Handles MSB_Tig.MouseMove
        MSB_Tig.Image = My.Resources.Resources.Init_TIG_Select
    End Sub

    Private Sub MSB_Tig_MouseLeave(sender As Object, e As EventArgs) Handles MSB_Tig.MouseLeave
        MSB_Tig.Image = My.Resources.Resources.Init_TIG
    End Sub
End Class
