
Namespace Sistem

    ''' <summary>
    ''' Prints the rows of a grid as a plain table: the company and the title at the top of every
    ''' page, then the column headers and the rows as the grid shows them (its visible columns, in
    ''' their order, widths and alignment), and the page number at the foot of the page.
    ''' </summary>
    Public Class Listare
        Private m_Grid As DataGridView
        Private m_Societate As String
        Private m_Titlu As String
        Private m_Rand As Integer
        Private m_Pagina As Integer

        ''' <summary>
        ''' Orientare "L" prints the page in landscape, anything else in portrait.
        ''' </summary>
        Public Shared Sub Preview(ByVal Grid As DataGridView, ByVal Societate As String, ByVal Titlu As String, ByVal Orientare As String)
            Dim lista As New Listare
            lista.m_Grid = Grid
            lista.m_Societate = Societate
            lista.m_Titlu = Titlu
            Using doc As New PrintDocument, dialog As New PrintPreviewDialog
                doc.DocumentName = Titlu
                doc.DefaultPageSettings.Landscape = (Orientare = "L")
                AddHandler doc.BeginPrint, Sub()
                                               lista.m_Rand = 0
                                               lista.m_Pagina = 0
                                           End Sub
                AddHandler doc.PrintPage, AddressOf lista.PrintPage
                dialog.Document = doc
                dialog.Text = Titlu
                dialog.WindowState = FormWindowState.Maximized
                dialog.ShowDialog()
            End Using
        End Sub

        Private Sub PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
            Dim coloane = m_Grid.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
            ' The columns share the page's width in the proportions they have on the screen.
            Dim scara As Single = e.MarginBounds.Width / Math.Max(1, coloane.Sum(Function(c) c.Width))
            Dim x As Single
            m_Pagina += 1

            Using font As New Font("Tahoma", 8.25!), bold As New Font("Tahoma", 8.25!, FontStyle.Bold)
                Dim linie As Single = font.GetHeight(e.Graphics) + 4
                Dim y As Single = e.MarginBounds.Top
                Dim jos As Single = e.MarginBounds.Bottom - linie

                e.Graphics.DrawString(m_Societate, bold, Brushes.Black, e.MarginBounds.Left, y)
                y += linie
                e.Graphics.DrawString(m_Titlu, bold, Brushes.Black, e.MarginBounds.Left, y)
                y += linie * 2

                x = e.MarginBounds.Left
                For Each c In coloane
                    Celula(e.Graphics, c.HeaderText, bold, c, x, y, c.Width * scara, linie)
                    x += c.Width * scara
                Next
                y += linie
                e.Graphics.DrawLine(Pens.Black, e.MarginBounds.Left, y - 2, e.MarginBounds.Right, y - 2)

                While m_Rand < m_Grid.Rows.Count AndAlso y + linie <= jos
                    x = e.MarginBounds.Left
                    For Each c In coloane
                        Celula(e.Graphics, CStr(m_Grid.Rows(m_Rand).Cells(c.Index).FormattedValue), font, c, x, y, c.Width * scara, linie)
                        x += c.Width * scara
                    Next
                    m_Rand += 1
                    y += linie
                End While

                e.Graphics.DrawLine(Pens.Black, e.MarginBounds.Left, jos, e.MarginBounds.Right, jos)
                Using sf As New StringFormat With {.Alignment = StringAlignment.Far}
                    e.Graphics.DrawString("Pagina " & m_Pagina, font, Brushes.Black, New RectangleF(e.MarginBounds.Left, jos + 2, e.MarginBounds.Width, linie), sf)
                End Using
            End Using
            e.HasMorePages = m_Rand < m_Grid.Rows.Count
        End Sub

        ''' <summary>
        ''' One cell on one line, cut with an ellipsis where it is wider than its column, aligned
        ''' as the grid column aligns its cells (amounts to the right).
        ''' </summary>
        Private Shared Sub Celula(ByVal g As Graphics, ByVal text As String, ByVal font As Font, ByVal coloana As DataGridViewColumn, ByVal x As Single, ByVal y As Single, ByVal latime As Single, ByVal inaltime As Single)
            Using sf As New StringFormat(StringFormatFlags.NoWrap)
                sf.Trimming = StringTrimming.EllipsisCharacter
                Select Case coloana.InheritedStyle.Alignment
                    Case DataGridViewContentAlignment.TopRight, DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.BottomRight
                        sf.Alignment = StringAlignment.Far
                    Case DataGridViewContentAlignment.TopCenter, DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.BottomCenter
                        sf.Alignment = StringAlignment.Center
                End Select
                g.DrawString(text, font, Brushes.Black, New RectangleF(x + 2, y, latime - 4, inaltime), sf)
            End Using
        End Sub
    End Class

End Namespace
