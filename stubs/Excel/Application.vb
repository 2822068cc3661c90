' Stand-in for Excel: the application object that CreateObject("Excel.Application") makes.
' There is no COM here; Mono's CreateObject looks for a class whose ProgId attribute fits.
Imports System.Runtime.InteropServices

Namespace Microsoft.Office.Interop.Excel

    <ProgId("Excel.Application")>
    Public Class Application

        Private ReadOnly m_Workbooks As New Workbooks()

        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return m_Workbooks
            End Get
        End Property

        ''' <summary>Closes the workbooks that are still open, without saving them.</summary>
        Public Sub Quit()
            m_Workbooks.CloseAll()
        End Sub

    End Class

End Namespace
