Public Class FrmInfo

    Public Sub New()
        InitializeComponent()
    End Sub
#Region "ROUTINE PER INFO"
    Private Sub Lk_SitoWeb_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
    End Sub
#End Region
#Region "EVENTI FORM"
    Private Sub FrmInfo_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The "info" caption comes from the same language-indexed lookup as the back button's
        ' text.
        Me.Text = STR_TITLE_PROJECT & " - " & STR_INFO(MIG_SettingValue.Type_Language)
        GB_Application.BackColor = Me.BackColor
        L_ApplicationTitle.BackColor = Me.BackColor
        L_ApplicationVersion.BackColor = Me.BackColor
        L_ApplicationTitle.Text = STR_TITLE_PROJECT
        L_ApplicationVersion.Text = STR_VERSION
        L_Copyright.BackColor = Me.BackColor
        L_Copyright.Text = STR_COPYRIGHT
        ' This runs last, after the fixed texts are set, so it only changes the text that depends
        ' on the language.
        FrmInfo_ChangeLanguage()
    End Sub
#End Region
#Region "EVENTI CONTROLLI"
    Private Sub BT_Back_Click(sender As Object, e As EventArgs) Handles BT_Back.Click
        Me.Close()
    End Sub
#End Region
#Region "ROUTINE PER LINGUA"
    Private Sub FrmInfo_ChangeLanguage()
        BT_Back.Text = UCase$(STR_BACK(MIG_SettingValue.Type_Language))

    End Sub
#End Region


End Class
