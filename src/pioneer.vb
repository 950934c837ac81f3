''' <summary>
''' Button1 closes this page and replaces it with a new Form1; Button2 closes it alone.
''' </summary>
Public Class pioneer

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
        Dim fr As New Form1
        fr.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

End Class
