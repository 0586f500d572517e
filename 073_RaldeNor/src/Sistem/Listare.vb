Imports System.Drawing.Printing

Namespace Sistem

    ''' <summary>
    ''' Prints the rows of a grid as a plain table: the company and the title at the top of every
    ''' page, then the column headers and the rows as the grid shows them.
    ''' </summary>
    Public Class Listare
        Private m_Grid As DataGridView
        Private m_Societate As String
        Private m_Titlu As String
        Private m_Rand As Integer

        ''' <summary>
        ''' Orientare "L" prints the page in landscape, anything else in portrait.
        ''' </summary>
        Public Shared Sub Preview(ByVal Grid As DataGridView, ByVal Societate As String, ByVal Titlu As String, ByVal Orientare As String)
            Dim lista As New Listare
            lista.m_Grid = Grid
            lista.m_Societate = Societate
            lista.m_Titlu = Titlu
            Using doc As New PrintDocument, dialog As New PrintPreviewDialog
                doc.DefaultPageSettings.Landscape = (Orientare = "L")
                AddHandler doc.BeginPrint, Sub() lista.m_Rand = 0
                AddHandler doc.PrintPage, AddressOf lista.PrintPage
                dialog.Document = doc
                dialog.ShowDialog()
            End Using
        End Sub

        Private Sub PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
            Dim font As New Font("Tahoma", 8.25!)
            Dim y As Single = e.MarginBounds.Top
            Dim linie As Single = font.GetHeight(e.Graphics) + 2
            Dim latime As Single = e.MarginBounds.Width / Math.Max(1, m_Grid.Columns.Count)

            e.Graphics.DrawString(m_Societate, font, Brushes.Black, e.MarginBounds.Left, y)
            y += linie
            e.Graphics.DrawString(m_Titlu, font, Brushes.Black, e.MarginBounds.Left, y)
            y += linie * 2
            For c As Integer = 0 To m_Grid.Columns.Count - 1
                e.Graphics.DrawString(m_Grid.Columns(c).HeaderText, font, Brushes.Black, e.MarginBounds.Left + c * latime, y)
            Next
            y += linie
            While m_Rand < m_Grid.Rows.Count AndAlso y + linie <= e.MarginBounds.Bottom
                For c As Integer = 0 To m_Grid.Columns.Count - 1
                    e.Graphics.DrawString(CStr(m_Grid.Rows(m_Rand).Cells(c).FormattedValue), font, Brushes.Black, e.MarginBounds.Left + c * latime, y)
                Next
                m_Rand += 1
                y += linie
            End While
            e.HasMorePages = m_Rand < m_Grid.Rows.Count
            font.Dispose()
        End Sub
    End Class

End Namespace
