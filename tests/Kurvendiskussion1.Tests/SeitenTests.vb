''' <summary>
''' Tests the two exercise pages, Kurvendiskussion10 and Kurvendiskussion16, by raising click, key
''' and mouse events through the Hilfen helpers and then asserting on the controls. Each Fact builds
''' its own forms with New instead of the default instances, shows them so that visibility checks
''' mean something, and disposes them through Using. The private helpers take the controls as
''' parameters, so one check covers both pages even where the control names differ, such as Eintrag2
''' and Eintrag1.
''' </summary>
Public Class SeitenTests
    ' Die erste Aufgabe schreibt ihren Text, sperrt sich, zeigt "Lösung" und das Hinweisbild.
    Private Sub PruefeErsteAufgabe(aufgabe As Label, text As RichTextBox, loesung As Button, bild As PictureBox, anfang As String)
        ' Clearing first makes StartsWith prove that the click wrote the text, not that it was
        ' already there.
        text.Clear()
        Klick(aufgabe)
        Assert.StartsWith(anfang, text.Text)
        Assert.False(aufgabe.Enabled)
        Assert.True(loesung.Visible)
        Assert.True(bild.Visible)
        Assert.NotNull(bild.Image)
    End Sub

    ' Die zweite Aufgabe zeigt das Antwortfeld; nur Enter prüft: leer fragt nach einer Eingabe,
    ' sonst "Richtig" oder die richtige Lösung wird eingetragen, danach das Hinweisbild.
    Private Sub PruefeAntwort(aufgabe As Label, feld As RichTextBox, loesung As Button, bild As PictureBox, eingabe As String, richtig As String)
        Klick(aufgabe)
        Assert.True(feld.Visible)
        ' An ordinary character must open no message box, and Meldungen then returns an empty
        ' list.
        Assert.Empty(Meldungen(Sub() Taste(feld, "4"c)))
        ' ChrW(13) is the Enter character; with an empty field exactly one prompt appears, the
        ' field stays editable and the image stays hidden.
        Assert.Equal({"Bitte eíne Eingabe machen!"}, Meldungen(Sub() Taste(feld, ChrW(13))))
        Assert.False(feld.ReadOnly)
        Assert.False(bild.Visible)
        feld.Text = eingabe
        ' Example: eingabe "41" against richtig "40" expects the correction message, after which
        ' the field holds "40" and Loesung becomes visible.
        Dim erwartet = If(eingabe = richtig, "Richtig", "Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
        Assert.Equal({erwartet}, Meldungen(Sub() Taste(feld, ChrW(13))))
        Assert.Equal(richtig, feld.Text)
        Assert.True(feld.ReadOnly)
        Assert.Equal(eingabe <> richtig, loesung.Visible)
        Assert.True(bild.Visible)
        Assert.NotNull(bild.Image)
    End Sub

    ' Ein Rechtsklick versteckt das Hinweisbild, ein Linksklick nicht.
    Private Sub PruefeRechtsklick(aufgabe As Label, bild As PictureBox)
        Klick(aufgabe)
        Maus(bild, "OnMouseClick", MouseButtons.Left)
        Assert.True(bild.Visible)
        Maus(bild, "OnMouseClick", MouseButtons.Right)
        Assert.False(bild.Visible)
    End Sub

    ' Mit gedrückter linker Taste folgt das Bild dem Mauszeiger, ohne Taste bleibt es stehen.
    Private Sub PruefeZiehen(aufgabe As Label, bild As PictureBox)
        Klick(aufgabe)
        Dim start = bild.Location
        ' Maus sends coordinates 0,0, so the expected shift of 30,20 can only come from the cursor
        ' moving from 300,300 to 330,320.
        Cursor.Position = New Point(300, 300)
        Maus(bild, "OnMouseDown", MouseButtons.Left)
        Cursor.Position = New Point(330, 320)
        ' A move with no button pressed must leave the image where it was.
        Maus(bild, "OnMouseMove", MouseButtons.None)
        Assert.Equal(start, bild.Location)
        Maus(bild, "OnMouseMove", MouseButtons.Left)
        Assert.Equal(New Point(start.X + 30, start.Y + 20), bild.Location)
    End Sub

    <Fact>
    Sub Seite10_Aufgabe33()
        Using f As New Kurvendiskussion10()
            f.Show()
            PruefeErsteAufgabe(f.Aufgabe1, f.Text1, f.Loesung1, f.Bild1, "Ein Hersteller arbeitet")
        End Using
    End Sub

    <Fact>
    Sub Seite10_Aufgabe34_Antwort()
        ' Two separate forms are needed because the first answer run leaves the field read-only
        ' and filled with the solution.
        Using falsch As New Kurvendiskussion10(), richtig As New Kurvendiskussion10()
            falsch.Show()
            richtig.Show()
            PruefeAntwort(falsch.Aufgabe2, falsch.Eintrag2, falsch.Loesung2, falsch.Bild1, "41", "40")
            PruefeAntwort(richtig.Aufgabe2, richtig.Eintrag2, richtig.Loesung2, richtig.Bild1, "40", "40")
        End Using
    End Sub

    <Fact>
    Sub Seite16_Aufgabe17()
        Using f As New Kurvendiskussion16()
            f.Show()
            PruefeErsteAufgabe(f.Aufgabe1, f.Text1, f.Loesung1, f.Bild1, "                x + 1")
        End Using
    End Sub

    <Fact>
    Sub Seite16_Aufgabe18_Antwort()
        Using falsch As New Kurvendiskussion16(), richtig As New Kurvendiskussion16()
            falsch.Show()
            richtig.Show()
            ' "7.39" with a point counts as wrong; only the comma form "7,39" is accepted, and the
            ' field is then rewritten to it.
            PruefeAntwort(falsch.Aufgabe2, falsch.Eintrag1, falsch.Loesung2, falsch.Bild1, "7.39", "7,39")
            PruefeAntwort(richtig.Aufgabe2, richtig.Eintrag1, richtig.Loesung2, richtig.Bild1, "7,39", "7,39")
        End Using
    End Sub

    <Fact>
    Sub Hinweisbild_RechtsklickVersteckt()
        Using f10 As New Kurvendiskussion10(), f16 As New Kurvendiskussion16()
            f10.Show()
            f16.Show()
            PruefeRechtsklick(f10.Aufgabe1, f10.Bild1)
            PruefeRechtsklick(f16.Aufgabe1, f16.Bild1)
        End Using
    End Sub

    <Fact>
    Sub Hinweisbild_LinksZiehenVerschiebt()
        Using f10 As New Kurvendiskussion10(), f16 As New Kurvendiskussion16()
            f10.Show()
            f16.Show()
            PruefeZiehen(f10.Aufgabe1, f10.Bild1)
            PruefeZiehen(f16.Aufgabe1, f16.Bild1)
        End Using
    End Sub
End Class
