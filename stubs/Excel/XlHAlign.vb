' Stand-in for Excel: horizontal alignment; the export routines use only the centre value.

Namespace Microsoft.Office.Interop.Excel

    Public Enum XlHAlign
        xlHAlignCenter = -4108
    End Enum

End Namespace
