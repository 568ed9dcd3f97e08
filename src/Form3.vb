''' <summary>
''' Hosts a grid inside the Form1 MDI parent and exposes two public routines. ClearForm3 empties
''' workTable and the grid, and Form3DataGridView1Reform numbers and colors the rows. Closing runs
''' the clear only when the grid has columns.
''' </summary>
Public Class Form3
    Public workTable As DataTable

    Private Sub Form3_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' With no columns there is nothing loaded to clear.
        If DataGridView1.ColumnCount > 0 Then
            ClearForm3()
        End If
        Application.DoEvents()
    End Sub

    Private Sub Form3_Load(sender As Object, e As EventArgs) _
    Handles MyBase.Load
        Me.SuspendLayout()
        MdiParent = Form1
        WindowState = FormWindowState.Normal
        Me.ResumeLayout()
    End Sub

    Public Sub ClearForm3()
        Cursor.Current = Cursors.WaitCursor
        DataGridView1.SuspendLayout()
        ' Clear drops the rows, then Reset also drops columns and constraints, so a later load
        ' starts from an empty schema.
        workTable.Clear()
        workTable.Reset()
        DataGridView1.Columns.Clear()
        DataGridView1.DataSource = Nothing
        DataGridView1.ResumeLayout()
        Cursor.Current = Cursors.Default
    End Sub

    Public Sub Form3DataGridView1Reform()
        DataGridView1.SuspendLayout()
        With DataGridView1
            .RowHeadersWidth = 60
            For i As Integer = 0 To .RowCount - 1
                ' Row numbers are 1-based, so index 0 shows 1.
                .Rows(i).HeaderCell.Value = String.Format("{0}", i + 1)
                .Rows(i).HeaderCell.Style.BackColor = Color.LightGray
                .Rows(i).HeaderCell.Style.ForeColor = Color.Red
                .Rows(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            Next
            .ColumnHeadersDefaultCellStyle.BackColor = Color.LightGray
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.Red
        End With
        DataGridView1.ResumeLayout()
    End Sub

    Private Sub DataGridView1_ColumnAdded(sender As Object, e As DataGridViewColumnEventArgs) Handles DataGridView1.ColumnAdded
        ' Giving every column the same weight matters only under Fill sizing, where each column
        ' then gets an equal share of the width.
        e.Column.FillWeight = 1
    End Sub

    Private Sub DataGridView1_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.ColumnHeaderMouseClick
        ' Sorting makes the rows anew, without their numbers.
        Form3DataGridView1Reform()
    End Sub
End Class
