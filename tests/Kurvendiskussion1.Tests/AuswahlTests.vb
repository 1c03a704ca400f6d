Imports Kurvendiskussion1.My.MyProject

Public Class AuswahlTests
    <Fact>
    Sub Start_ZeigtAuswahlAlsHauptformular()
        Dim gezeigt As Boolean
        Using uhr As New Timer With {.Interval = 200}
            AddHandler uhr.Tick, Sub()
                                     uhr.Stop()
                                     gezeigt = Forms.Kurvendiskussion.Visible
                                     For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                         f.Close()
                                     Next
                                 End Sub
            uhr.Start()
            Call New Kurvendiskussion1.My.MyApplication().Run({})
        End Using
        Assert.True(gezeigt)
    End Sub

    <Fact>
    Sub Seiten_OeffnenAusDerAuswahlUndZurueck()
        Dim auswahl = Forms.Kurvendiskussion
        auswahl.Show()
        Klick(auswahl.Seite10)
        Dim seite10 As Form = Forms.Kurvendiskussion10
        Assert.True(seite10.Visible)
        Assert.False(auswahl.Visible)
        Klick(Forms.Kurvendiskussion10.Label4)
        Assert.True(auswahl.Visible)
        Assert.True(seite10.IsDisposed)

        Klick(auswahl.Seite16)
        Dim seite16 As Form = Forms.Kurvendiskussion16
        Assert.True(seite16.Visible)
        Assert.False(auswahl.Visible)
        Klick(Forms.Kurvendiskussion16.Label4)
        Assert.True(auswahl.Visible)
        Assert.True(seite16.IsDisposed)
        auswahl.Close()
    End Sub
End Class
