' Stand-in for Excel: a workbook, kept as a ClosedXML XLWorkbook.
Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    Public Class Workbook

        Private ReadOnly m_Book As XLWorkbook
        Private ReadOnly m_Owner As Workbooks

        Friend Sub New(book As XLWorkbook, owner As Workbooks)
            m_Book = book
            m_Owner = owner
        End Sub

        ''' <summary>The sheet at the 1-based position Index.</summary>
        Public ReadOnly Property Worksheets(Index As Integer) As Worksheet
            Get
                Return New Worksheet(m_Book.Worksheet(Index))
            End Get
        End Property

        ''' <summary>Writes the workbook as an .xlsx file.</summary>
        Public Sub SaveAs(Filename As String)
            m_Book.SaveAs(Filename)
        End Sub

        Public Sub Close()
            m_Owner.Forget(Me)
            m_Book.Dispose()
        End Sub

    End Class

End Namespace
