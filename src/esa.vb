''' <summary>
''' Acts as a navigation screen: each handler closes this form, and all but Button2 then create and
''' show a new instance of another form (Form1, Russland, USA or alleine).
''' </summary>
Public Class esa

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
        Dim fr As New Form1
        fr.Show()
    End Sub

    ''' <summary>
    ''' Unlike the other handlers, this one opens no other form.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Me.Close()
        Dim frm As New Russland
        frm.Show()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Me.Close()
        Dim frm As New USA
        frm.Show()
    End Sub

    ''' <summary>
    ''' The label is clickable and navigates the same way as the buttons.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        Me.Close()
        Dim fml As New alleine
        fml.Show()
    End Sub

End Class
