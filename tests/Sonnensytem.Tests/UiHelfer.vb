Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a user would: shows pages, clicks, presses keys and answers modal
''' dialogs (file, print, page setup, message box) from a timer that ticks inside the dialog's loop.
''' </summary>
Friend Module UiHelfer

    Function Warte(bedingung As Func(Of Boolean), Optional sekunden As Integer = 30) As Boolean
        Dim ende = DateTime.Now.AddSeconds(sekunden)
        Do Until bedingung()
            If DateTime.Now > ende Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return True
    End Function

    Function Offen(Of T As Form)() As List(Of T)
        Return Application.OpenForms.OfType(Of T)().ToList()
    End Function

    Sub SchliesseAlle()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Application.DoEvents()
    End Sub

    Function Zeige(Of T As {Form, New})() As T
        SchliesseAlle()
        Dim f As New T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Function Feld(Of T As Control)(f As Form, name As String) As T
        Return DirectCast(f.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Clicks a label: Label has no PerformClick, so its Click event is raised.</summary>
    Sub Klicke(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Runs aktion; the modal dialogs that it opens go, in turn, to antworten.</summary>
    Sub MitDialog(aktion As Action, ParamArray antworten() As Action(Of Form))
        Dim beantwortet As New List(Of Form)
        Dim fehler As Exception = Nothing
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               Dim d = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not beantwortet.Contains(f))
                               If d Is Nothing OrElse beantwortet.Count = antworten.Length Then Return
                               beantwortet.Add(d)
                               Try
                                   antworten(beantwortet.Count - 1)(d)
                               Catch ex As Exception
                                   ' An unexpected dialog is closed, so the test fails instead of waiting in it.
                                   If fehler Is Nothing Then fehler = ex
                                   d.Close()
                               End Try
                           End Sub
        t.Start()
        aktion()
        t.Dispose()
        If fehler IsNot Nothing Then Throw New Xunit.Sdk.XunitException("Dialog: " & fehler.Message)
    End Sub

    ''' <summary>Runs a program to its end and returns what it printed.</summary>
    Function Ausgabe(programm As String, argumente As String) As String
        Using p = Process.Start(New ProcessStartInfo(programm, argumente) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim text = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return text
        End Using
    End Function

    Sub Xdotool(args As String)
        Ausgabe("xdotool", args)
    End Sub

    ''' <summary>Types a path into a file dialog and confirms it.</summary>
    Function Datei(pfad As String) As Action(Of Form)
        Return Sub(d)
                   Xdotool("type --delay 20 """ & pfad & """")
                   Xdotool("key Return")
               End Sub
    End Function

    ''' <summary>Confirms a dialog with Return; a message box's text goes to meldung.</summary>
    Function Bestaetige(Optional meldung As List(Of String) = Nothing) As Action(Of Form)
        Return Sub(d)
                   Dim text = d.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                   If meldung IsNot Nothing AndAlso text IsNot Nothing Then meldung.Add(CStr(text.GetValue(d)))
                   Xdotool("key Return")
               End Sub
    End Function

    ''' <summary>Presses Entf in the list, as a user does after selecting rows, and waits until they are gone.</summary>
    Sub DrueckeEntf(liste As ListView)
        liste.FindForm().Activate()
        liste.Focus()
        Application.DoEvents()
        Xdotool("key Delete")
        Warte(Function() liste.SelectedItems.Count = 0, 10)
    End Sub

    ''' <summary>The list's rows, fields joined by "|".</summary>
    Function Zeilen(liste As ListView) As String()
        Return liste.Items.Cast(Of ListViewItem)().Select(Function(z) String.Join("|", z.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))).ToArray()
    End Function

    Function TempDatei(endung As String, Optional inhalt As String = Nothing) As String
        Dim pfad = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & endung)
        If inhalt IsNot Nothing Then IO.File.WriteAllText(pfad, inhalt)
        Return pfad
    End Function
End Module
