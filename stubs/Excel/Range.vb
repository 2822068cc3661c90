' Stand-in for Excel: a block of cells (one cell, whole rows or a rectangle) of a sheet.
Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    Public Class Range

        Private ReadOnly m_Sheet As IXLWorksheet
        Private ReadOnly m_FirstRow, m_FirstColumn, m_LastRow, m_LastColumn As Integer

        Friend Sub New(sheet As IXLWorksheet, firstRow As Integer, firstColumn As Integer, lastRow As Integer, lastColumn As Integer)
            m_Sheet = sheet
            m_FirstRow = firstRow
            m_FirstColumn = firstColumn
            m_LastRow = lastRow
            m_LastColumn = lastColumn
        End Sub

        ''' <summary>
        ''' The cell at (RowIndex, ColumnIndex), counted from 1 at the top left of this block.
        ''' Reading gives that cell as a Range; assigning writes the value into it, so both
        ''' ".Cells(r, c) = text" and ".Cells(r, c).Value = text" fill the cell.
        ''' </summary>
        Default Public Property Item(RowIndex As Integer, ColumnIndex As Integer) As Object
            Get
                Return CellAt(RowIndex, ColumnIndex)
            End Get
            Set(value As Object)
                CellAt(RowIndex, ColumnIndex).Value = value
            End Set
        End Property

        ''' <summary>
        ''' Writes the value into every cell of the block. Text is kept as text, just as written:
        ''' unlike Excel, "0012" or "01/02/2023" are not turned into a number or a date.
        ''' </summary>
        Public WriteOnly Property Value As Object
            Set(value As Object)
                For Each cell In m_Sheet.Range(m_FirstRow, m_FirstColumn, m_LastRow, m_LastColumn).Cells()
                    If TypeOf value Is String Then
                        cell.SetValue(CStr(value))
                    Else
                        cell.Value = value
                    End If
                Next
            End Set
        End Property

        ''' <summary>Width, in characters, of every column the block touches.</summary>
        Public WriteOnly Property ColumnWidth As Double
            Set(value As Double)
                m_Sheet.Columns(m_FirstColumn, m_LastColumn).Width = value
            End Set
        End Property

        ''' <summary>Height, in points, of every row the block touches.</summary>
        Public WriteOnly Property RowHeight As Double
            Set(value As Double)
                m_Sheet.Rows(m_FirstRow, m_LastRow).Height = value
            End Set
        End Property

        Public ReadOnly Property Font As Font
            Get
                Return New Font(Me)
            End Get
        End Property

        ''' <summary>Only XlHAlign.xlHAlignCenter (-4108) is supported.</summary>
        Public WriteOnly Property HorizontalAlignment As Object
            Set(value As Object)
                CheckCentre(value)
                Style().Alignment.Horizontal = XLAlignmentHorizontalValues.Center
            End Set
        End Property

        ''' <summary>Only the centre value, -4108, is supported.</summary>
        Public WriteOnly Property VerticalAlignment As Object
            Set(value As Object)
                CheckCentre(value)
                Style().Alignment.Vertical = XLAlignmentVerticalValues.Center
            End Set
        End Property

        Private Function CellAt(rowIndex As Integer, columnIndex As Integer) As Range
            Dim row = m_FirstRow + rowIndex - 1
            Dim column = m_FirstColumn + columnIndex - 1
            Return New Range(m_Sheet, row, column, row, column)
        End Function

        ''' <summary>
        ''' The style to change: that of the sheet rows when the block spans whole rows, so that
        ''' cells written later take it too; otherwise that of the block's cells.
        ''' </summary>
        Friend Function Style() As IXLStyle
            If m_FirstColumn = 1 AndAlso m_LastColumn = XLHelper.MaxColumnNumber Then
                Return m_Sheet.Rows(m_FirstRow, m_LastRow).Style
            End If
            Return m_Sheet.Range(m_FirstRow, m_FirstColumn, m_LastRow, m_LastColumn).Style
        End Function

        Private Shared Sub CheckCentre(value As Object)
            If CInt(value) <> XlHAlign.xlHAlignCenter Then
                Throw New NotSupportedException("The Excel stand-in only centres cells.")
            End If
        End Sub

    End Class

End Namespace
