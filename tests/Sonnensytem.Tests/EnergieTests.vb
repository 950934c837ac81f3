Imports Sonnensytem

''' <summary>The light-speed calculator; its fields hold German numbers, as its users' systems do.</summary>
Public Class EnergieTests

    ''' <summary>
    ''' With 29979,25 entered, Button3 must fill seven boxes. For example, TextBox28 holds a tenth
    ''' of the input (2997,925) and TextBox18 holds 7.5 times it (224844,375). TextBox42 is exactly
    ''' twice TextBox74.
    ''' </summary>
    <Fact>
    Sub GoAnteilFuelltAnteileVerhaeltnisUndEnergien()
        Dim seite = Zeige(Of energie)()
        seite.TextBox30.Text = "29979,25"
        seite.Button3.PerformClick()
        Assert.Equal("224844,375", seite.TextBox18.Text)
        Assert.Equal("2997,925", seite.TextBox28.Text)
        Assert.Equal("0,10000", seite.TextBox17.Text)
        Assert.Equal("29979,250", seite.TextBox29.Text)
        Assert.Equal("8987554305625,0", seite.TextBox31.Text)
        Assert.Equal("17975108611250000,0", seite.TextBox42.Text)
        Assert.Equal("8987554305625000,0", seite.TextBox74.Text)
        SchliesseAlle()
    End Sub

    <Fact>
    Sub SchubFuelltLichtUndAktuelleZeile()
        Dim seite = Zeige(Of energie)()
        ' No input is set, so Button4 works from the form's starting values; 224844375000,0 is a
        ' million times the TextBox18 value above.
        seite.Button4.PerformClick()
        Assert.Equal("224844375000,0", seite.TextBox4.Text)
        Assert.Equal("12750000,0", seite.TextBox81.Text)
        SchliesseAlle()
    End Sub
End Class
