' Stand-in for Microsoft.Reporting.WinForms: the real ReportViewer is Windows-only and no registry
' here serves it. It has only the members WeldingDataManagement's report forms call and draws no
' report layout: RefreshReport lists the parameter values and data rows as plain, read-only text.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        PrintLayout
    End Enum

    Public Enum ZoomMode
        Percent
    End Enum

    Public Class ServerReport
        Public Property BearerToken As String
    End Class

    ' A UserControl rather than a bare Control: under Mono a bare Control does not lay out its
    ' docked child.
    Public Class ReportViewer
        Inherits UserControl

        ' Not a tab stop, so that Mono does not select all the text when the form opens.
        Private ReadOnly _view As New TextBox With {.Multiline = True, .ReadOnly = True, .WordWrap = False,
                                                    .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill, .TabStop = False}

        Public Sub New()
            Controls.Add(_view)
        End Sub

        Public ReadOnly Property LocalReport As New LocalReport()
        Public ReadOnly Property ServerReport As New ServerReport()
        ' There is no export button to show or hide.
        Public Property ShowExportButton As Boolean = True
        Public Property ZoomMode As ZoomMode = ZoomMode.Percent
        ' Scales the text's font.
        Public Property ZoomPercent As Integer = 100

        ' The plain text is the only layout, so every display mode shows the same.
        Public Sub SetDisplayMode(mode As DisplayMode)
        End Sub

        ' Throws what LocalReport refuses (see LocalReport.vb).
        Public Sub RefreshReport()
            _view.Text = LocalReport.RenderText()
            _view.Font = New Font(FontFamily.GenericMonospace, 9.0F * ZoomPercent / 100)
        End Sub
    End Class
End Namespace
