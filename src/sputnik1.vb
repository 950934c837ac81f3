''' <summary>
''' Navigation window in which each button closes this form; most then create and show a new
''' instance of another form, while Button2 only closes it.
''' </summary>
Public Class sputnik1

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Close runs before the next form is created, an order every navigation handler here
        ' repeats.
        Close()
        Dim f = New Form1
        f.Show()

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Unlike the other handlers, this one opens no further form.
        Close()
    End Sub

    Private Sub Button18_Click(sender As System.Object, e As System.EventArgs) Handles Button18.Click
        Close()
        Dim p = New Sputnik
        p.Show()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click

        Close()
        Dim r = New Russland
        r.Show()
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click

        Close()
        Dim s = New USA
        s.Show()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        Close()
        Dim p = New pioneer
        p.Show()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click

        Close()
        Dim t = New voyager
        t.Show()
    End Sub

End Class
