''' <summary>
''' Computes a table of fractions of the shared value clicht and a set of products from it, and lets
''' the user switch to other forms. Button3 fills the fraction boxes first. It then reads those same
''' boxes back as text to build the product columns, so it must keep that order. Button4 reuses
''' TextBox5 and TextBox29, so it needs Button3 or the user to have filled them. The other buttons
''' close this form and may open another one.
''' </summary>
Public Class energie
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The new form is created and shown after Close, so closing this one does not stop the
        ' next one from opening.
        Me.Close()

        Dim x As New Form1()
        x.Show()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()

        Dim x As New erdenjahre
        x.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Each result is a fixed share of clicht. For example, clicht = 200 gives clicht75 = 150
        ' and clicht5 = 10.
        clicht75 = 0.75 * clicht
        clicht50 = 0.5 * clicht
        clicht25 = 0.25 * clicht
        clicht10 = 0.1 * clicht
        clicht5 = 0.05 * clicht
        clicht4 = 0.04 * clicht
        clicht3 = 0.03 * clicht
        clicht2 = 0.02 * clicht
        clicht1 = 0.01 * clicht
        ' The text is converted to a number implicitly. With TextBox30 = 50 and clicht = 200 the
        ' ratio is 0.25.
        clichtzzt = Me.TextBox30.Text / clicht

        ' The "000.000" pattern pads to three integer digits, so 7.5 shows as "007.500". Later
        ' lines read this text back, and that padding still converts back to the same number.
        Me.TextBox18.Text = Format(clicht75, "000.000")
        Me.TextBox20.Text = Format(clicht50, "000.000")
        Me.TextBox21.Text = Format(clicht25, "0.000")
        Me.TextBox22.Text = Format(clicht10, "0.000")
        Me.TextBox23.Text = Format(clicht5, "0.000")
        Me.TextBox24.Text = Format(clicht4, "0.000")
        Me.TextBox25.Text = Format(clicht3, "0.000")
        Me.TextBox26.Text = Format(clicht2, "0.000")
        Me.TextBox28.Text = Format(clicht1, "0.000")
        ' The ratio times clicht gives back the TextBox30 value (50 in the example), rounded to
        ' three decimals.
        Me.TextBox29.Text = Format(clichtzzt * clicht, "0.000")

        Me.TextBox17.Text = Format(clichtzzt, "0.00000")

        ' Each product is the label's factor times the square of a box value. Because the boxes
        ' are read after formatting, three-decimal rounding is carried into the square. For
        ' example, a factor of 2 and "50.000" gives "5000.0".
        Me.TextBox31.Text = Format(Label21.Text * TextBox5.Text * TextBox5.Text, "0.0")
        Me.TextBox32.Text = Format(Label21.Text * TextBox18.Text * TextBox18.Text, "0.0")
        Me.TextBox33.Text = Format(Label21.Text * TextBox20.Text * TextBox20.Text, "0.0")
        Me.TextBox34.Text = Format(Label21.Text * TextBox21.Text * TextBox21.Text, "0.0")
        Me.TextBox35.Text = Format(Label21.Text * TextBox22.Text * TextBox22.Text, "0.0")
        Me.TextBox36.Text = Format(Label21.Text * TextBox23.Text * TextBox23.Text, "0.0")
        Me.TextBox37.Text = Format(Label21.Text * TextBox24.Text * TextBox24.Text, "0.0")
        Me.TextBox38.Text = Format(Label21.Text * TextBox25.Text * TextBox25.Text, "0.0")
        Me.TextBox39.Text = Format(Label21.Text * TextBox26.Text * TextBox26.Text, "0.0")
        Me.TextBox40.Text = Format(Label21.Text * TextBox28.Text * TextBox28.Text, "0.0")
        Me.TextBox41.Text = Format(Label21.Text * TextBox29.Text * TextBox29.Text, "0.0")

        Me.TextBox42.Text = Format(Label23.Text * TextBox5.Text * TextBox5.Text, "0.0")
        Me.TextBox43.Text = Format(Label23.Text * TextBox18.Text * TextBox18.Text, "0.0")
        Me.TextBox44.Text = Format(Label23.Text * TextBox20.Text * TextBox20.Text, "0.0")
        Me.TextBox45.Text = Format(Label23.Text * TextBox21.Text * TextBox21.Text, "0.0")
        Me.TextBox46.Text = Format(Label23.Text * TextBox22.Text * TextBox22.Text, "0.0")
        Me.TextBox47.Text = Format(Label23.Text * TextBox23.Text * TextBox23.Text, "0.0")
        Me.TextBox48.Text = Format(Label23.Text * TextBox24.Text * TextBox24.Text, "0.0")
        Me.TextBox49.Text = Format(Label23.Text * TextBox25.Text * TextBox25.Text, "0.0")
        Me.TextBox50.Text = Format(Label23.Text * TextBox26.Text * TextBox26.Text, "0.0")
        Me.TextBox51.Text = Format(Label23.Text * TextBox28.Text * TextBox28.Text, "0.0")
        Me.TextBox52.Text = Format(Label23.Text * TextBox29.Text * TextBox29.Text, "0.0")

        ' Only the first and last rows are filled for the Label24 and Label25 factors.
        Me.TextBox53.Text = Format(Label24.Text * TextBox5.Text * TextBox5.Text, "0.0")
        Me.TextBox63.Text = Format(Label24.Text * TextBox29.Text * TextBox29.Text, "0.0")
        Me.TextBox64.Text = Format(Label25.Text * TextBox5.Text * TextBox5.Text, "0.0")
        Me.TextBox74.Text = Format(Label25.Text * TextBox29.Text * TextBox29.Text, "0.0")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The product is linear here, not squared.
        Me.TextBox4.Text = Format(Label47.Text * TextBox5.Text, "0.0")
        Me.TextBox81.Text = Format(Label47.Text * TextBox29.Text, "0.0")
    End Sub
End Class
