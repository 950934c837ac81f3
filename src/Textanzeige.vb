' Keeps a table of seven-column text rows in a ListView and prints plain-text files. Rows are
' typed in through text boxes, saved to a text file with one backslash-separated line per row, and
' read back by splitting each line at its backslashes. Selected rows are removed with the Delete
' key. A separate path loads a text file into a RichTextBox and prints it page by page. The page
' settings object and the pending print string are form fields shared by the open, setup, print
' and page handlers.
Imports System.Drawing.Printing
Imports System.IO

Public Class Textanzeige


    Private Sub Textanzeige_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Builds the columns once per form load, so calling initUI again would add a second set of
        ' columns.
        initUI()
    End Sub
    Public Sub initUI()

        ' Adjust width of Listviewcolumns based on font size
        Const widthfaktor As Int32 = 10
        ' Convert.ToInt32 rounds the point size, so an 8.25 pt font gives 8 and a base width of 80
        ' pixels. Column two is then 400 pixels and column five is 160.
        Dim fontsize As Int32 = Convert.ToInt32(ListView1.Font.SizeInPoints)

        ' Adds the columns
        ListView1.Columns.Add(TextBox7.Text, widthfaktor * fontsize, HorizontalAlignment.Center)
        ListView1.Columns.Add("Eingabe1", 5 * widthfaktor * fontsize, HorizontalAlignment.Center)
        ListView1.Columns.Add("Eingabe2", widthfaktor * fontsize, HorizontalAlignment.Center)
        ListView1.Columns.Add("Eingabe3", widthfaktor * fontsize, HorizontalAlignment.Center)
        ListView1.Columns.Add("Eingabe4", 2 * widthfaktor * fontsize, HorizontalAlignment.Center)
        ListView1.Columns.Add("Eingabe5", widthfaktor * fontsize, HorizontalAlignment.Left)
        ListView1.Columns.Add("Eingabe6", widthfaktor * fontsize, HorizontalAlignment.Center)

        ' Copies the same load-time TextBox7 value into TextBox36.
        TextBox36.Text = TextBox7.Text

    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Such1 As Form1 = New Form1
        ' Each click opens another non-modal Form1 instance.
        Such1.Show()
    End Sub

    ' Schaltfläche Neuer Eintrag
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' Collect information from Textboxes from User
        Dim fülleit(6) As String
        ' The seven values match the seven columns. Index 0 becomes the item text and 1 to 6
        ' become its subitems, so the save loop below sees seven cells per row.
        fülleit(0) = TextBox7.Text
        fülleit(1) = TextBox29.Text
        fülleit(2) = TextBox30.Text
        fülleit(3) = TextBox31.Text
        fülleit(4) = TextBox32.Text
        fülleit(5) = TextBox33.Text
        fülleit(6) = TextBox34.Text
        ' Fills the ListView with the information of the user
        Dim listviewitem As New ListViewItem(fülleit)
        ListView1.Items.Add(listviewitem)
    End Sub

    ' Schaltfläche speichern
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Try 'Exceptionhandler, überprüft Fehler, Fehlermeldungen werden abgefangen
            With SaveFileDialog1
                'Speichern, Eigenschaften zuweisen
                .Title = "Textdaten speichern"

                .InitialDirectory = Application.StartupPath 'Vorgabeverz.
                .FileName = "Readme.txt" 'Standarddatei
                .Filter = "Dateien (*.txt)|*.txt|Alle Dateien (*.*)|*.*"  'alle Dateien anzeigen
                If .ShowDialog() = DialogResult.OK Then 'Schreibstream anlegen mit OK
                    ' FileMode.Create overwrites an existing file. The stream is handed to the
                    ' StreamWriter and closed when the Using block disposes it.
                    Dim fs As New FileStream(.FileName, FileMode.Create, FileAccess.Write)
                    Using sw As New StreamWriter(fs) 'Daten in Datei schreiben Zeilenweise
                        For i As Integer = 0 To ListView1.Items.Count - 1 'Durchlauf Zeilen von Listview
                            For j As Integer = 0 To ListView1.Items(i).SubItems.Count - 1 'Durchlauf Zellen
                                Dim Trennzeichen As String = String.Empty
                                ' Only the first cell has no separator, so a row a,b,c,d,e,f,g is
                                ' written as a\b\c\d\e\f\g. A backslash typed into a cell is
                                ' written unchanged and shifts the fields when the file is loaded.
                                If j > 0 Then Trennzeichen = "\" 'Separator beim z.B. erstenmal ""
                                'Schrift speichern
                                sw.Write(Trennzeichen & ListView1.Items(i).SubItems(j).Text) 'Zellinhalt nach denTrennzeichen, wenn "" nichts es wird \ gesetzt 
                            Next 'zum nächsten zLauf
                            ' Ends the row, giving one line per ListView item.
                            sw.WriteLine() 'Zeileninhalt
                        Next 'nächste Zeile
                        sw.Flush() 'Puffer leeren
                    End Using
                End If
            End With
        Catch Exc As Exception
            MessageBox.Show(Exc.Message)
        End Try

    End Sub

    ' Schaltfläche Laden
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try 'Lesedialog öffnen
            With OpenFileDialog1
                .Title = "Datei öffnen" 'Titelzeiel
                .InitialDirectory = Application.StartupPath 'Vorgabeverzeichnis
                .FileName = "Readme.txt" 'Standarddateiname
                .Filter = "Dateien (*.txt)|*.txt|Alle Dateien (*.*)|*.*"  'Dateien einsehen
                .RestoreDirectory = True
                If .ShowDialog() = DialogResult.OK Then 'Lesestream anlegen
                    ' Loaded rows are appended, so items already in the list are kept.
                    Dim fs As New FileStream(OpenFileDialog1.FileName, FileMode.Open, FileAccess.Read)
                    Using sr As New StreamReader(fs) 'Daten aus Datei lesen
                        Dim s As String = sr.ReadLine() 'Zeile einlesen
                        Dim letztePos, pos As Integer
                        letztePos = 0 'Initialisierung
                        ' In VB a string compared with Nothing is treated like an empty string.
                        ' This stops the loop at end of file and also at the first empty line, and
                        ' any rows after that line are not read.
                        While s <> Nothing 'Zeile zerlegen nach \
                            pos = s.IndexOf("\", letztePos)
                            ' Here letztePos is 0, so using pos as the length is the same as pos
                            ' minus letztePos.
                            Dim Jahreszahl As String = s.Substring(letztePos, pos)
                            ' Each step moves the start past the separator just found and searches
                            ' for the next one, cutting six fields.
                            letztePos = pos + 1
                            pos = s.IndexOf("\", letztePos)
                            Dim Text As String = s.Substring(letztePos, pos - letztePos)
                            letztePos = pos + 1
                            pos = s.IndexOf("\", letztePos)
                            Dim ganz1 As String = s.Substring(letztePos, pos - letztePos)
                            letztePos = pos + 1
                            pos = s.IndexOf("\", letztePos)
                            Dim ganz2 As String = s.Substring(letztePos, pos - letztePos)
                            letztePos = pos + 1
                            pos = s.IndexOf("\", letztePos)
                            Dim ganz3 As String = s.Substring(letztePos, pos - letztePos)
                            letztePos = pos + 1
                            pos = s.IndexOf("\", letztePos)
                            Dim ganz4 As String = s.Substring(letztePos, pos - letztePos)
                            letztePos = pos + 1
                            ' The seventh field takes everything after the sixth backslash,
                            ' including any further backslashes.
                            Dim Text1 As String = s.Substring(letztePos)
                            ' weil der Separator vor dem Zieltext ist
                            Dim füllung() As String = {Jahreszahl, Text, ganz1, ganz2, ganz3, ganz4, Text1}
                            ' die Textinhalte werden in die einzelnen Spalten eingetragen
                            Dim listitem As New ListViewItem(füllung) 'in die Listviewsets

                            ' If a line has fewer than six backslashes, IndexOf returns -1 and
                            ' Substring throws. The Catch then shows the message, and the rows
                            ' added before that line stay in the list.
                            ListView1.Items.Add(listitem) 'in die Listview wird der Vektor in eine Liste gesetzt und hinzugefügt

                            ' Reset so that the next line is parsed from its first character.
                            letztePos = 0 'zurücksetzen
                            s = sr.ReadLine()
                        End While
                    End Using
                End If
            End With
        Catch ex As Exception 'Fehler abfangen beim Öffnen der Datei
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ' Entf-Taste: markierte Zeilen in der Listview löschen
    Private Sub Textanzeige_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Delete Then
            ' Walks the selection backwards because each removal shrinks SelectedItems. Counting
            ' upward would skip items.
            For i As Integer = ListView1.SelectedItems.Count - 1 To 0 Step -1
                ListView1.Items.Remove(ListView1.SelectedItems(i))
            Next
        End If
    End Sub
    Private Sub Label3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label3.Click
        MsgBox("Textzeile mit Maus auswählen: farblich hervorgehoben; dann Taste: Entf")
    End Sub
#Region "Drucken"
    ''' <summary>
    ''' Shared page settings: btnSetup edits this object and btnDrucken assigns it to the document.
    ''' </summary>
    Dim EinstellungDruckseite As New PageSettings
    ''' <summary>
    ''' Holds the text still to be printed. PrintPage cuts it down page by page.
    ''' </summary>
    Dim DruckZeichenfolge As String
    Dim DruckFont As New Font("Arial", 12)

    ' Druckdatei öffnen
    Private Sub btnÖffnen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnÖffnen.Click

        OpenFileDialog1.Filter = "Textdateien (*.txt)|*.txt|Alle Dateien (*.*)|*.*"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK AndAlso OpenFileDialog1.FileName <> "" Then
            Try
                Using fStrm As New FileStream(OpenFileDialog1.FileName, FileMode.Open)
                    ' Reads the file as plain text, so no RTF formatting is interpreted.
                    RichTextBox1.LoadFile(fStrm, RichTextBoxStreamType.PlainText)
                End Using
                DruckZeichenfolge = RichTextBox1.Text
                ' Printing and page setup are enabled only after a file has been loaded
                ' successfully.
                btnDrucken.Enabled = True
                btnSetup.Enabled = True
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        End If

    End Sub

    Private Sub btnDrucken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDrucken.Click 'Drucken
        Try
            PrintDocument1.DefaultPageSettings = EinstellungDruckseite
            ' Re-reads the box so edits made after loading are printed, and restarts from the
            ' first page.
            DruckZeichenfolge = RichTextBox1.Text
            PrintDialog1.Document = PrintDocument1
            If PrintDialog1.ShowDialog() = DialogResult.OK Then
                ' Print raises PrintPage once per page until HasMorePages is False.
                PrintDocument1.Print()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub


    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage ' Drucken
        Dim sf As New StringFormat
        Dim rectPrintingArea As New RectangleF(e.MarginBounds.Left, e.MarginBounds.Top, e.MarginBounds.Width, e.MarginBounds.Height)
        ' One line height is taken off the measuring height so the last measured line is not
        ' clipped in the drawing rectangle.
        Dim sfPrintingArea As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - DruckFont.GetHeight(e.Graphics))
        Dim iCharsPerPage As Integer
        Dim iLinesPerPage As Integer
        sf.Trimming = StringTrimming.Word
        ' MeasureString returns how many characters fit in the area. With 5000 characters and 1800
        ' fitting per page, the pages get 1800, 1800 and 1400.
        e.Graphics.MeasureString(DruckZeichenfolge, DruckFont, sfPrintingArea, sf, iCharsPerPage, iLinesPerPage)
        Dim DruckenZeilen As String
        ' Draws only the part that fits. The remainder is kept for the next PrintPage call.
        DruckenZeilen = DruckZeichenfolge.Substring(0, iCharsPerPage)
        e.Graphics.DrawString(DruckenZeilen, DruckFont, Brushes.Black, rectPrintingArea, sf)

        If iCharsPerPage < DruckZeichenfolge.Length Then
            DruckZeichenfolge = DruckZeichenfolge.Substring(iCharsPerPage)
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            ' After the last page the field is refilled from the RichTextBox, so a later print
            ' starts again from the beginning.
            DruckZeichenfolge = RichTextBox1.Text
        End If
    End Sub

    ' Einstellungen festlegen
    Private Sub btnSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetup.Click
        Try
            PageSetupDialog1.PageSettings = EinstellungDruckseite
            ' The dialog result is ignored because the dialog edits the shared PageSettings object
            ' directly.
            PageSetupDialog1.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Enables the load button.
        Button5.Enabled = True
    End Sub

#End Region
End Class
