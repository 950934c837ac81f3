Imports Sonnensytem

''' <summary>Each page's navigation through its real click handlers; one test a page.</summary>
Public Class NavigationTests

    ''' <summary>Shows seite alone, clicks its control knopf and expects seite closed and only a new ziel open.</summary>
    Private Shared Sub Fuehrt(seite As Form, knopf As String, ziel As Type)
        ' Starting with no forms open lets the final comparison see only what the click itself
        ' opened.
        SchliesseAlle()
        seite.Show()
        Dim c = Feld(Of Control)(seite, knopf)
        ' Targets such as Label2 on daeniken or Label1 on esa are labels, so they take the Klicke
        ' route.
        If TypeOf c Is Button Then DirectCast(c, Button).PerformClick() Else Klicke(c)
        ' Pumping messages lets the Close and the new page's Show take effect before IsDisposed
        ' and OpenForms are checked.
        Application.DoEvents()
        Assert.True(seite.IsDisposed, seite.Name & "." & knopf & " schliesst die Seite nicht")
        Dim offen = Application.OpenForms.Cast(Of Form)().Select(Function(f) f.GetType()).ToArray()
        ' When ziel is Nothing, as for every Button2, the open form types must be an empty array;
        ' otherwise exactly one form of type ziel may remain.
        Assert.Equal(If(ziel Is Nothing, New Type() {}, {ziel}), offen)
        SchliesseAlle()
    End Sub

    <Fact>
    Sub Daeniken()
        Fuehrt(New daeniken, "Label2", GetType(alleine))
        Fuehrt(New daeniken, "Button1", GetType(Form1))
        Fuehrt(New daeniken, "Button2", Nothing)
    End Sub

    <Fact>
    Sub Esa()
        Fuehrt(New esa, "Button18", GetType(Russland))
        Fuehrt(New esa, "Button7", GetType(USA))
        Fuehrt(New esa, "Label1", GetType(alleine))
        Fuehrt(New esa, "Button1", GetType(Form1))
        Fuehrt(New esa, "Button2", Nothing)
    End Sub

    <Fact>
    Sub Sputnik1()
        Fuehrt(New sputnik1, "Button18", GetType(Sputnik))
        Fuehrt(New sputnik1, "Button5", GetType(Russland))
        Fuehrt(New sputnik1, "Button7", GetType(USA))
        Fuehrt(New sputnik1, "Button3", GetType(pioneer))
        Fuehrt(New sputnik1, "Button4", GetType(voyager))
        Fuehrt(New sputnik1, "Button1", GetType(Form1))
        Fuehrt(New sputnik1, "Button2", Nothing)
    End Sub

    <Fact>
    Sub Energie()
        Fuehrt(New energie, "Button5", GetType(erdenjahre))
        Fuehrt(New energie, "Button1", GetType(Form1))
        Fuehrt(New energie, "Button2", Nothing)
    End Sub

    <Fact>
    Sub NeuesBleibtFuerBildansichtOffen()
        Dim seite = Zeige(Of Neues)()
        seite.Button3.PerformClick()
        Assert.False(seite.IsDisposed)
        Assert.True(Offen(Of Bildansicht1)().Single().Visible)
        Fuehrt(New Neues, "Button1", GetType(Form1))
        Fuehrt(New Neues, "Button2", Nothing)
    End Sub

    <Fact>
    Sub TextanzeigeBleibtFuerStartseiteOffen()
        ' Textanzeige.Button1 likewise keeps the page open while a single Form1 appears.
        Dim seite = Zeige(Of Textanzeige)()
        seite.Button1.PerformClick()
        Assert.False(seite.IsDisposed)
        Assert.Single(Offen(Of Form1)())
        Fuehrt(New Textanzeige, "Button2", Nothing)
    End Sub

    <Fact>
    Sub NeueSeitenFuehrenZurStartseite()
        ' These eight pages share the same two-button behaviour, so one loop runs both checks on a
        ' fresh instance of each.
        For Each t In {GetType(alleine), GetType(Russland), GetType(USA), GetType(Sputnik), GetType(pioneer), GetType(voyager), GetType(erdenjahre), GetType(Bildansicht1)}
            Fuehrt(DirectCast(Activator.CreateInstance(t), Form), "Button1", GetType(Form1))
            Fuehrt(DirectCast(Activator.CreateInstance(t), Form), "Button2", Nothing)
        Next
    End Sub
End Class
