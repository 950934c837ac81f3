' A Windows Forms window collects rows of seven text values into a seven-column ListView, writes
' them to a text file with one line per row and backslashes between fields, and reads such files
' back into the list. On load, the columns and placeholder input texts are set up. Button6 appends
' a row from TextBox7 and TextBox29 to TextBox34. Button4 saves all rows. Button5 parses each file
' line into seven parts and appends them to the rows already shown. The Delete key removes
' selected rows, and other buttons close the window or open Form1 or Bildansicht1.
Imports System.IO

Public Class Neues


    Private Sub Neues_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        initUI()
    End Sub

    Public Sub initUI()
        Dim ph As Integer
        ' Column widths scale with the font size. For example, 8.25 points rounds to 8, giving
        ' widths of 80 and 160 pixels.
        ph = Convert.ToInt32(ListView1.Font.SizeInPoints)
        ListView1.Columns.Add("Neues", 10 * ph, HorizontalAlignment.Center)
        ListView1.Columns.Add("Eigenschaft", 20 * ph, HorizontalAlignment.Center)
        ListView1.Columns.Add("Wert", 10 * ph, HorizontalAlignment.Center)
        ListView1.Columns.Add("Dimension", 10 * ph, HorizontalAlignment.Center)
        ListView1.Columns.Add("max. Wert", 20 * ph, HorizontalAlignment.Center)
        ListView1.Columns.Add("min. Wert", 10 * ph, HorizontalAlignment.Left)
        ListView1.Columns.Add("Bemerkung", 10 * ph, HorizontalAlignment.Center)

        ' Only the six lower inputs get placeholder texts. TextBox7 starts as designed.
        TextBox29.Text = "Eingabe 1"
        TextBox30.Text = "Eingabe 2"
        TextBox31.Text = "Eingabe 3"
        TextBox32.Text = "Eingabe 4"
        TextBox33.Text = "Eingabe 5"
        TextBox34.Text = "Eingabe 6"
    End Sub



    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        ' The new Form1 is a separate instance, shown without a modal wait.
        Dim Form As New Form1()
        Form.Show()
    End Sub

    Private Sub Sonne_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        
       
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The upper bound 6 gives seven elements, indices 0 to 6, one per column.
        Dim Eingabe(6) As String

        Eingabe(0) = TextBox7.Text
        Eingabe(1) = TextBox29.Text
        Eingabe(2) = TextBox30.Text
        Eingabe(3) = TextBox31.Text
        Eingabe(4) = TextBox32.Text
        Eingabe(5) = TextBox33.Text
        Eingabe(6) = TextBox34.Text


        Dim zzeile As ListViewItem
        zzeile = New ListViewItem(Eingabe)
        ListView1.Items.Add(zzeile)


        ' TextBox7 is not cleared, so its value carries over into the next added row.
        TextBox29.Clear()
        TextBox30.Clear()
        TextBox31.Clear()
        TextBox32.Clear()
        TextBox33.Clear()
        TextBox34.Clear()

    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            With SaveFileDialog1
                .Title = "DateInterval speichern"
                .InitialDirectory = Application.StartupPath
                .FileName = "Neues.dat"
                .Filter = "Dateien (*.dat)|*.dat|Alle Dateien (*.*)|*.*"
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' FileMode.Create truncates an existing file. Disposing the writer at the end
                    ' of the Using block also closes this stream.
                    Dim Stream As New IO.FileStream(.FileName, IO.FileMode.Create, IO.FileAccess.Write)
                    Using Writer As New IO.StreamWriter(Stream)
                        Dim i, j As Integer
                        For i = 0 To ListView1.Items.Count - 1
                            For j = 0 To ListView1.Items.Item(i).SubItems.Count - 1
                                Dim Trennzeichen As String = String.Empty
                                ' A separator goes before every field except the first, so a
                                ' seven-column row gets six backslashes. The loader relies on
                                ' exactly this layout.
                                If j > 0 Then Trennzeichen = "\"
                                Writer.Write(Trennzeichen & ListView1.Items(i).SubItems(j).Text)
                            Next
                            Writer.WriteLine()
                        Next
                        Writer.Flush()
                    End Using
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try

        
        With OpenFileDialog1
                .Title = "Datei öffnen"
                .InitialDirectory = Application.StartupPath
                .FileName = "Neues.dat"
                .Filter = "Dateien (*.dat)|*.dat|Alle Dateien (*.*)|*.*"
                .RestoreDirectory = True
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                ' OpenFileDialog1.FileName is the same property as .FileName inside the With
                ' block.
                Dim Stream As New IO.FileStream(OpenFileDialog1.FileName, IO.FileMode.Open, IO.FileAccess.Read)
                Using Reader As New IO.StreamReader(Stream)
                    ' Begin must be 0 at the start of each line, because the first field's
                    ' Substring length is taken as index alone.
                    Dim Zeile As String = Reader.ReadLine()
                    Dim Begin As Integer = 0
                    ' Comparing a string with Nothing in VB treats Nothing as an empty string. The
                    ' loop therefore stops at end of file, where ReadLine returns Nothing, and
                    ' also at the first empty line.
                    Do Until Zeile = Nothing
                        Dim index As Integer
                        Dim element1 As String
                        Dim element2 As String
                        Dim element3 As String
                        Dim element4 As String
                        Dim element5 As String
                        Dim element6 As String
                        Dim element7 As String


                        ' Trennzeichen suchen (1) 
                        index = Zeile.IndexOf("\", Begin)
                        ' For example, for "a\b\c\d\e\f\g", index is 1 and element1 is "a". Later
                        ' fields use index minus Begin, so with Begin 2 and index 3, element2 is
                        ' "b".
                        element1 = Zeile.Substring(Begin, index)
                        ' Trennzeichen suchen (2) 
                        Begin = index + 1
                        ' If a line has fewer than six backslashes, IndexOf returns -1 and
                        ' Substring throws. The Catch then shows the message, and rows added from
                        ' earlier lines stay in the list.
                        index = Zeile.IndexOf("\", Begin)
                        element2 = Zeile.Substring(Begin, index - Begin)
                        ' Trennzeichen suchen (3) 
                        Begin = index + 1
                        index = Zeile.IndexOf("\", Begin)
                        element3 = Zeile.Substring(Begin, index - Begin)
                        ' Trennzeichen suchen (4) 
                        Begin = index + 1
                        index = Zeile.IndexOf("\", Begin)
                        element4 = Zeile.Substring(Begin, index - Begin)
                        ' Trennzeichen suchen (5) 
                        Begin = index + 1
                        index = Zeile.IndexOf("\", Begin)
                        element5 = Zeile.Substring(Begin, index - Begin)
                        ' Trennzeichen suchen (6) 
                        Begin = index + 1
                        index = Zeile.IndexOf("\", Begin)
                        element6 = Zeile.Substring(Begin, index - Begin)
                        Begin = index + 1
                        ' Everything after the sixth backslash, including any further backslashes,
                        ' ends up in the seventh field.
                        element7 = Zeile.Substring(Begin)

                        ' Werte in Listenzeile einfügen 
                        Dim NewRow As New ListViewItem(New String() {element1, element2, element3, element4, element5, element6, element7})
                        ' The label ends up showing only the most recently parsed line.
                        Label24.Text = element1 + " - " + element2 + " - " + element3 + " - " + element4 + " - " + element5 + " - " + element6 + " _ " + element7
                        ListView1.Items.Add(NewRow)
                        Begin = 0
                        Zeile = Reader.ReadLine()
                    Loop
                End Using
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    Private Sub Neues_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Delete Then
            Dim i As Integer
            Dim item As ListViewItem

            ' Rows are removed from the last selected index down to 0. Each removal shrinks
            ' SelectedItems, so counting down keeps every remaining index valid.
            For i = ListView1.SelectedItems.Count - 1 To 0 Step -1
                item = ListView1.SelectedItems(i)
                ListView1.Items.Remove(item)
            Next
        End If
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Each click opens another non-modal Bildansicht1 window.
        Dim fm As New Bildansicht1
        fm.Show()

    End Sub
End Class
