''' <summary>
''' The yellow element window: row i of the grid is element i, its columns those of Form1's CSV
''' (left node, right node, hinge, E/E0, A, I, distributed load).
''' </summary>
Public Class Form3

    Public Sub New()
        InitializeComponent()
        DataGridView1.Rows.Add(50)
        For i As Integer = 0 To 49
            DataGridView1.Rows(i).HeaderCell.Value = CStr(i + 1)
        Next
    End Sub

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Beside Form1.
        Left = Form1.Right : Top = Form1.Top
    End Sub

    ''' <summary>
    ''' An edited cell is read with Val into the arrays. Element i takes input only while element
    ''' i-1 has both node numbers, as node k needs node k-1 in Form1, and a hinge must be 0, 1 or
    ''' 2; otherwise the stored value is put back. nel is the last element with both node numbers.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        Dim i As Integer = e.RowIndex + 1, j As Integer, v As Double
        If i < 1 Or e.ColumnIndex < 0 Then Exit Sub
        Dim cell As DataGridViewCell = DataGridView1(e.ColumnIndex, e.RowIndex)
        v = Val(cell.Value & "")
        If i = 1 OrElse (nbar(1, i - 1) >= 1 And nbar(2, i - 1) >= 1) Then
            Select Case e.ColumnIndex
                Case 0 : nbar(1, i) = v
                Case 1 : nbar(2, i) = v
                Case 2 : If v = 0 Or v = 1 Or v = 2 Then Hinge(i) = v
                Case 3 : Re(i) = v
                Case 4 : Area(i) = v
                Case 5 : SecI(i) = v
                Case 6 : gdist(i) = v
            End Select
        End If
        If cell.Value & "" <> CStr(elementvalue(i, e.ColumnIndex)) Then cell.Value = elementvalue(i, e.ColumnIndex)
        nel = 0
        For j = 1 To 50
            If nbar(1, j) >= 1 And nbar(2, j) >= 1 Then nel = j
        Next
        TextBox256.Text = nel
    End Sub

End Class
