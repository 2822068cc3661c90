' Stand-in for Excel: the workbooks of the application; only Add is offered.
Imports System.Reflection
Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    Public Class Workbooks

        Private ReadOnly m_Open As New List(Of Workbook)

        Friend Sub New()
        End Sub

        ''' <summary>
        ''' Makes a new workbook holding one empty sheet, "Sheet1". Only a missing template
        ''' (Nothing or System.Reflection.Missing.Value) is supported.
        ''' </summary>
        Public Function Add(Optional Template As Object = Nothing) As Workbook
            If Template IsNot Nothing AndAlso Not TypeOf Template Is Missing Then
                Throw New NotSupportedException("The Excel stand-in makes only blank workbooks.")
            End If
            Dim book As New XLWorkbook()
            book.AddWorksheet("Sheet1")
            Dim result As New Workbook(book, Me)
            m_Open.Add(result)
            Return result
        End Function

        Friend Sub Forget(book As Workbook)
            m_Open.Remove(book)
        End Sub

        Friend Sub CloseAll()
            For Each book In m_Open.ToArray()
                book.Close()
            Next
        End Sub

    End Class

End Namespace
