Public Class Form1
    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        If OpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then
            OpenTable(OpenFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Reads comma-separated text, whose first line names the columns, into Form3.
    ''' </summary>
    Public Sub OpenTable(fileName As String)
        ' No columns means the grid holds no table yet.
        If Form3.DataGridView1.ColumnCount > 0 Then
            Form3.ClearForm3()
        End If
        If Form3.workTable Is Nothing Then
            Form3.workTable = New DataTable()
        End If
        Try
            Using parser As New FileIO.TextFieldParser(fileName)
                parser.SetDelimiters(",")
                If Not parser.EndOfData Then
                    For Each name As String In parser.ReadFields()
                        Form3.workTable.Columns.Add(name)
                    Next
                End If
                While Not parser.EndOfData
                    Form3.workTable.Rows.Add(parser.ReadFields())
                End While
            End Using
        Catch ex As Exception
            ' A row longer than the first line, a repeated column name or an unreadable file:
            ' drop what was read so the next file starts afresh, and say why.
            Form3.workTable.Reset()
            MessageBox.Show(Me, ex.Message, Text)
            Return
        End Try
        ' Joined before showing: under Mono a child that joins only in its Load fails when it is closed.
        Form3.MdiParent = Me
        Form3.Show()
        ' A new view: under Mono the DefaultView of a reset table misses the rows added later.
        Form3.DataGridView1.DataSource = New DataView(Form3.workTable)
        Form3.Form3DataGridView1Reform()
    End Sub
End Class
