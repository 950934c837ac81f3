Imports Sonnensytem

''' <summary>
''' Clicks each page button of Form1 in turn and reads one control of the single instance that
''' opened, while every earlier page stays open.
''' </summary>
Public Class StartseiteTests

    <Fact>
    Sub JederSeitenknopfOeffnetSeineSeiteUndSchliessenSchliesst()
        Dim start = Zeige(Of Form1)()
        start.Button3.PerformClick()
        Assert.Equal("", Offen(Of Neues)().Single().Label6.Text)
        start.Button4.PerformClick()
        Assert.NotNull(Offen(Of Textanzeige)().Single().PrintPreviewDialog1.Icon)
        start.Button5.PerformClick()
        Assert.NotNull(Offen(Of daeniken)().Single().PictureBox1.Image)
        start.Button6.PerformClick()
        Assert.Equal("", Offen(Of energie)().Single().Label5.Text)
        start.Button7.PerformClick()
        Assert.NotNull(Offen(Of esa)().Single().PictureBox2.Image)
        start.Button8.PerformClick()
        Assert.NotNull(Offen(Of sputnik1)().Single().PictureBox1.Image)
        Assert.True(start.Visible)

        ' Button2 disposes the start page only after all six pages were opened from it while it
        ' stayed visible.
        start.Button2.PerformClick()
        Assert.True(start.IsDisposed)
        SchliesseAlle()
    End Sub
End Class
