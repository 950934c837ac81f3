''' <summary>
''' Every click handler here closes this form: Button1 then opens a new Form1, Label2 opens a new
''' alleine form, and Button2 only closes.
''' </summary>
Public Class daeniken
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
        Dim Seite1 As New Form1
        Seite1.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        Me.Close()
        Dim Nr11 As New alleine
        Nr11.Show()

    End Sub
End Class
