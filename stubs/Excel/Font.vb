' Stand-in for Excel: the font of a Range; changing it changes the range's style.

Namespace Microsoft.Office.Interop.Excel

    Public Class Font

        Private ReadOnly m_Range As Range

        Friend Sub New(range As Range)
            m_Range = range
        End Sub

        Public WriteOnly Property Bold As Boolean
            Set(value As Boolean)
                m_Range.Style().Font.Bold = value
            End Set
        End Property

        ''' <summary>Size in points.</summary>
        Public WriteOnly Property Size As Double
            Set(value As Double)
                m_Range.Style().Font.FontSize = value
            End Set
        End Property

    End Class

End Namespace
