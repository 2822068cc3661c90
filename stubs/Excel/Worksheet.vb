' Stand-in for Excel: a sheet, kept as a ClosedXML IXLWorksheet.
Imports System.Reflection
Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    Public Class Worksheet

        Private ReadOnly m_Sheet As IXLWorksheet

        Friend Sub New(sheet As IXLWorksheet)
            m_Sheet = sheet
        End Sub

        ''' <summary>
        ''' The cell or block named by Cell1 ("A1"), or the block from Cell1 to Cell2 ("E1", "Z1").
        ''' Cell2 may be left out, Nothing or System.Reflection.Missing.Value.
        ''' </summary>
        Public ReadOnly Property Range(Cell1 As Object, Optional Cell2 As Object = Nothing) As Range
            Get
                Dim first = m_Sheet.Cell(CStr(Cell1)).Address
                Dim last = first
                If Cell2 IsNot Nothing AndAlso Not TypeOf Cell2 Is Missing Then
                    last = m_Sheet.Cell(CStr(Cell2)).Address
                End If
                Return New Range(m_Sheet, first.RowNumber, first.ColumnNumber, last.RowNumber, last.ColumnNumber)
            End Get
        End Property

        ''' <summary>The whole sheet row RowIndex (1-based).</summary>
        Public ReadOnly Property Rows(RowIndex As Integer) As Range
            Get
                Return New Range(m_Sheet, RowIndex, 1, RowIndex, XLHelper.MaxColumnNumber)
            End Get
        End Property

        ''' <summary>All the cells of the sheet; its default property gives one cell.</summary>
        Public ReadOnly Property Cells As Range
            Get
                Return New Range(m_Sheet, 1, 1, XLHelper.MaxRowNumber, XLHelper.MaxColumnNumber)
            End Get
        End Property

    End Class

End Namespace
