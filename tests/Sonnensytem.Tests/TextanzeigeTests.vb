Imports Sonnensytem

''' <summary>The Textanzeige list and its printing, on the CUPS PDF printer that stands in for a real one.</summary>
Public Class TextanzeigeTests

    ''' <summary>
    ''' Button5 loads a list file; it is looked up by name through Feld, not through a field of the
    ''' form.
    ''' </summary>
    Private Shared Function Laden(seite As Textanzeige) As Button
        Return Feld(Of Button)(seite, "Button5")
    End Function

    ''' <summary>Prints with btnDrucken, confirming the print dialog, and returns the PDF that the printer writes.</summary>
    Private Shared Function Drucke(seite As Textanzeige) As String
        ' The PDF printer writes into $HOME/PDF; files already present are recorded so that only
        ' the newly printed PDF counts.
        Dim ordner = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        IO.Directory.CreateDirectory(ordner)
        Dim vorher = IO.Directory.GetFiles(ordner)
        MitDialog(Sub() seite.btnDrucken.PerformClick(), Bestaetige())
        Dim pdf As String = Nothing
        ' The file can appear before it is complete, so the loop waits, for up to 60 seconds,
        ' until pdfinfo reports a Pages line.
        Assert.True(Warte(Function()
                              pdf = IO.Directory.GetFiles(ordner, "*.pdf").Except(vorher).FirstOrDefault()
                              Return pdf IsNot Nothing AndAlso Ausgabe("pdfinfo", pdf).Contains("Pages:")
                          End Function, 60), "kein PDF gedruckt")
        Return pdf
    End Function

    ''' <summary>
    ''' Builds the lines "Zeile 1" to "Zeile n" joined by line feeds and opens them through
    ''' btnÖffnen's file dialog; for example, zeilen = 3 gives three lines.
    ''' </summary>
    Private Shared Function Druckdatei(seite As Textanzeige, zeilen As Integer) As String
        Dim text = String.Join(vbLf, Enumerable.Range(1, zeilen).Select(Function(i) "Zeile " & i))
        MitDialog(Sub() seite.btnÖffnen.PerformClick(), Datei(TempDatei(".txt", text)))
        Return text
    End Function

    <Fact>
    Sub HinzufuegenNimmtDateinameUndEingaben()
        Dim seite = Zeige(Of Textanzeige)()
        seite.TextBox29.Text = "a"
        seite.Button6.PerformClick()
        ' Only TextBox29 is changed, so the remaining fields keep their defaults Eingabe 2 to
        ' Eingabe 6, and the leading field is Textdatei.txt.
        Assert.Equal({"Textdatei.txt|a|Eingabe 2|Eingabe 3|Eingabe 4|Eingabe 5|Eingabe 6"}, Zeilen(seite.ListView1))
        SchliesseAlle()
    End Sub

    <Fact>
    Sub SpeichernSchreibtZeilenMitBackslashes()
        Dim seite = Zeige(Of Textanzeige)()
        seite.Button6.PerformClick()
        Dim pfad = TempDatei(".txt")
        MitDialog(Sub() seite.Button4.PerformClick(), Datei(pfad))
        ' With no input changed, all six default texts are saved, Eingabe 1 included.
        Assert.Equal({"Textdatei.txt\Eingabe 1\Eingabe 2\Eingabe 3\Eingabe 4\Eingabe 5\Eingabe 6"}, IO.File.ReadAllLines(pfad))
        SchliesseAlle()
    End Sub

    <Fact>
    Sub LadenErstNachButton3()
        Dim seite = Zeige(Of Textanzeige)()
        Dim pfad = TempDatei(".txt", "x\1\2\3\4\5\6" & vbLf & "y\1\2\3\4\5\6\7" & vbLf)
        MitDialog(Sub() Laden(seite).PerformClick(), Datei(pfad))
        Assert.Empty(Zeilen(seite.ListView1))
        seite.Button3.PerformClick()
        MitDialog(Sub() Laden(seite).PerformClick(), Datei(pfad))
        Assert.Equal({"x|1|2|3|4|5|6", "y|1|2|3|4|5|6\7"}, Zeilen(seite.ListView1))
        SchliesseAlle()
    End Sub

    <Fact>
    Sub EntfEntferntDieMarkiertenZeilen()
        Dim seite = Zeige(Of Textanzeige)()
        For Each wert In {"a", "b", "c"}
            seite.TextBox29.Text = wert
            seite.Button6.PerformClick()
        Next
        seite.ListView1.Items(1).Selected = True
        seite.ListView1.Items(2).Selected = True
        DrueckeEntf(seite.ListView1)
        ' Rows b and c are selected, so reading the second field of each remaining row must give
        ' only a.
        Assert.Equal({"a"}, Zeilen(seite.ListView1).Select(Function(z) z.Split("|"c)(1)))
        SchliesseAlle()
    End Sub

    <Fact>
    Sub Label3ZeigtDieHilfe()
        Dim seite = Zeige(Of Textanzeige)()
        Dim meldung As New List(Of String)
        MitDialog(Sub() Klicke(Feld(Of Label)(seite, "Label3")), Bestaetige(meldung))
        Assert.Equal("Textzeile mit Maus auswählen: farblich hervorgehoben; dann Taste: Entf", meldung.Single())
        SchliesseAlle()
    End Sub

    <Fact>
    Sub DruckdateiOeffnenLaedtTextUndGibtDruckenFrei()
        Dim seite = Zeige(Of Textanzeige)()
        Dim text = Druckdatei(seite, 3)
        Assert.Equal(text, seite.RichTextBox1.Text)
        Assert.True(seite.btnDrucken.Enabled)
        Assert.True(seite.btnSetup.Enabled)
        ' Abbrechen lädt nichts, auch nicht die zuvor gewählte Datei.
        IO.File.WriteAllText(seite.OpenFileDialog1.FileName, "anders")
        MitDialog(Sub() seite.btnÖffnen.PerformClick(), Sub(d) Xdotool("key Escape"))
        Assert.Equal(text, seite.RichTextBox1.Text)
        SchliesseAlle()
    End Sub

    <Fact>
    Sub DruckenVerteiltLangeDateiAufSeiten()
        Dim seite = Zeige(Of Textanzeige)()
        Druckdatei(seite, 200)
        Dim pdf = Drucke(seite)
        ' A 200-line file cannot fit on one page; the pattern accepts a page count whose first
        ' digit is 2 to 9.
        Assert.Matches("Pages:\s+[2-9]", Ausgabe("pdfinfo", pdf))
        Dim gedruckt = Ausgabe("pdftotext", pdf & " -")
        ' The line feed after "Zeile 1" keeps "Zeile 10" to "Zeile 19" from satisfying this check
        ' on their own.
        Assert.Contains("Zeile 1" & vbLf, gedruckt)
        Assert.Contains("Zeile 200", gedruckt)
        SchliesseAlle()
    End Sub

    <Fact>
    Sub SeiteEinrichtenGiltFuerDenNaechstenDruck()
        Dim seite = Zeige(Of Textanzeige)()
        Druckdatei(seite, 3)
        ' The page setup dialog is answered by clicking its Landscape radio button, found by its
        ' text with the & mnemonic removed, and then pressing Return.
        MitDialog(Sub() seite.btnSetup.PerformClick(),
                  Sub(d)
                      Dim quer = AlleSteuerelemente(d).OfType(Of RadioButton)().Single(Function(r) r.Text.Replace("&", "") = "Landscape")
                      quer.PerformClick()
                      Xdotool("key Return")
                  End Sub)
        ' The regex captures the integer parts of width and height, with \S* skipping any
        ' decimals; a landscape page must be wider than it is tall, for example 792 x 612.
        Dim groesse = Text.RegularExpressions.Regex.Match(Ausgabe("pdfinfo", Drucke(seite)), "Page size:\s+(\d+)\S* x (\d+)")
        Assert.True(CInt(groesse.Groups(1).Value) > CInt(groesse.Groups(2).Value), groesse.Value)
        SchliesseAlle()
    End Sub

    ''' <summary>
    ''' Yields every descendant control depth first, each parent before its children, so controls
    ''' nested inside the dialog's containers are found as well.
    ''' </summary>
    Private Shared Iterator Function AlleSteuerelemente(c As Control) As IEnumerable(Of Control)
        For Each k As Control In c.Controls
            Yield k
            For Each u In AlleSteuerelemente(k)
                Yield u
            Next
        Next
    End Function
End Class
