Imports Sonnensytem

''' <summary>The Neues list: adding, saving, loading and deleting rows.</summary>
Public Class NeuesTests

    ''' <summary>
    ''' These are the six input boxes in the order Fuege fills them; added rows carry a seventh,
    ''' leading field, which the tests expect to be Neues.
    ''' </summary>
    Private Shared Function Eingaben(seite As Neues) As TextBox()
        Return {seite.TextBox29, seite.TextBox30, seite.TextBox31, seite.TextBox32, seite.TextBox33, seite.TextBox34}
    End Function

    ''' <summary>
    ''' werte must hold at least six strings; werte(i) throws IndexOutOfRangeException with fewer,
    ''' and extra values are ignored.
    ''' </summary>
    Private Shared Sub Fuege(seite As Neues, ParamArray werte() As String)
        For i = 0 To 5
            Eingaben(seite)(i).Text = werte(i)
        Next
        seite.Button6.PerformClick()
    End Sub

    <Fact>
    Sub HinzufuegenNimmtSiebenFelderUndLeertDieEingaben()
        Dim seite = Zeige(Of Neues)()
        Fuege(seite, "a", "b", "c", "d", "e", "f")
        Assert.Equal({"Neues|a|b|c|d|e|f"}, Zeilen(seite.ListView1))
        Assert.True(Eingaben(seite).All(Function(t) t.Text = ""))
        Assert.Equal("Neues", seite.TextBox7.Text)
        SchliesseAlle()
    End Sub

    <Fact>
    Sub SpeichernSchreibtZeilenMitBackslashes()
        Dim seite = Zeige(Of Neues)()
        Fuege(seite, "a", "b", "c", "d", "e", "f")
        Fuege(seite, "1", "2", "3", "4", "5", "6")
        Dim pfad = TempDatei(".dat")
        MitDialog(Sub() seite.Button4.PerformClick(), Datei(pfad))
        ' On disk, fields are joined with backslashes instead of the "|" that Zeilen uses, one
        ' line per row in insertion order.
        Assert.Equal({"Neues\a\b\c\d\e\f", "Neues\1\2\3\4\5\6"}, IO.File.ReadAllLines(pfad))
        SchliesseAlle()
    End Sub

    <Fact>
    Sub LadenHaengtZeilenAnUndZeigtDieLetzte()
        Dim seite = Zeige(Of Neues)()
        Fuege(seite, "a", "b", "c", "d", "e", "f")
        ' The second line splits into eight parts, yet the expected row keeps "6\7" as its last
        ' field, so a row holds at most seven fields.
        Dim pfad = TempDatei(".dat", "x\1\2\3\4\5\6" & vbLf & "y\1\2\3\4\5\6\7" & vbLf)
        MitDialog(Sub() Feld(Of Button)(seite, "Button5").PerformClick(), Datei(pfad))
        Assert.Equal({"Neues|a|b|c|d|e|f", "x|1|2|3|4|5|6", "y|1|2|3|4|5|6\7"}, Zeilen(seite.ListView1))
        ' Label24 shows the last loaded row, with its fields separated by " - " except for an
        ' underscore before the final one.
        Assert.Equal("y - 1 - 2 - 3 - 4 - 5 _ 6\7", seite.Label24.Text)
        SchliesseAlle()
    End Sub

    <Fact>
    Sub ZeileMitZuWenigBackslashesMeldetFehlerUndBehaeltDieZeilenDavor()
        Dim seite = Zeige(Of Neues)()
        ' The middle line has only two fields, so loading reports one message and keeps the x row;
        ' the z row after it never arrives.
        Dim pfad = TempDatei(".dat", "x\1\2\3\4\5\6" & vbLf & "kaputt\1" & vbLf & "z\1\2\3\4\5\6" & vbLf)
        Dim meldung As New List(Of String)
        MitDialog(Sub() Feld(Of Button)(seite, "Button5").PerformClick(), Datei(pfad), Bestaetige(meldung))
        Assert.NotEmpty(meldung.Single())
        Assert.Equal({"x|1|2|3|4|5|6"}, Zeilen(seite.ListView1))
        SchliesseAlle()
    End Sub

    <Fact>
    Sub EntfEntferntDieMarkiertenZeilen()
        Dim seite = Zeige(Of Neues)()
        ' Rows 0 and 2 (a and c) are selected and deleted, which must leave only b with its five
        ' empty fields.
        Fuege(seite, "a", "", "", "", "", "")
        Fuege(seite, "b", "", "", "", "", "")
        Fuege(seite, "c", "", "", "", "", "")
        seite.ListView1.Items(0).Selected = True
        seite.ListView1.Items(2).Selected = True
        DrueckeEntf(seite.ListView1)
        Assert.Equal({"Neues|b|||||"}, Zeilen(seite.ListView1))
        SchliesseAlle()
    End Sub
End Class
