Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Windows.Forms.DataVisualization.Charting
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Drawing.Printing

''' <summary>
''' The summary form's BT_Print opens this form modally through its default instance.
''' </summary>
Partial Public Class FrmTigSummaryDataReport

End Class
