''' <summary>
''' About: the program's name, version and stardate.
''' </summary>
Public Class Form5

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label1.Text = "Frame-Q" & vbCrLf & "Plane Frame Analysis by FEM" & vbCrLf & version & vbCrLf & stardate
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Close()
    End Sub

End Class
