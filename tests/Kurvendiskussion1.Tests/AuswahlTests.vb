Imports Kurvendiskussion1.My.MyProject

Public Class AuswahlTests
    <Fact>
    Sub Start_ZeigtAuswahlAlsHauptformular()
        Dim gezeigt As Boolean
        ' After 200 ms inside the message loop that Run starts, the timer records whether the
        ' selection form is visible and then closes every open form.
        Using uhr As New Timer With {.Interval = 200}
            AddHandler uhr.Tick, Sub()
                                     uhr.Stop()
                                     gezeigt = Forms.Kurvendiskussion.Visible
                                     For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                         f.Close()
                                     Next
                                 End Sub
            uhr.Start()
            ' Run blocks until the application's forms are closed, so the timer's close loop is
            ' what lets the test reach its assertion.
            Call New Kurvendiskussion1.My.MyApplication().Run({})
        End Using
        Assert.True(gezeigt)
    End Sub

    ' Ein Klick zeigt die Seite und versteckt die Auswahl; "zurück" zeigt die Auswahl wieder und schließt die Seite.
    Private Sub PruefeSeite(auswahl As Form, eintrag As Label, seite As Func(Of Form), zurueck As Func(Of Label))
        Klick(eintrag)
        ' seite() is called only after the click, so it reads the page instance that the click
        ' showed.
        Dim offen = seite()
        Assert.True(offen.Visible)
        Assert.False(auswahl.Visible)
        Klick(zurueck())
        Assert.True(auswahl.Visible)
        Assert.True(offen.IsDisposed)
    End Sub

    <Fact>
    Sub Seiten_OeffnenAusDerAuswahlUndZurueck()
        Dim auswahl = Forms.Kurvendiskussion
        auswahl.Show()
        ' The lambdas defer reading the default page instances until PruefeSeite needs them,
        ' instead of creating them before the click.
        PruefeSeite(auswahl, auswahl.Seite10, Function() Forms.Kurvendiskussion10, Function() Forms.Kurvendiskussion10.Label4)
        PruefeSeite(auswahl, auswahl.Seite16, Function() Forms.Kurvendiskussion16, Function() Forms.Kurvendiskussion16.Label4)
        auswahl.Close()
    End Sub
End Class
