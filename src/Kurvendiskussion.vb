Public Class Kurvendiskussion
    Private Sub Seite10_Click(sender As Object, e As EventArgs) Handles Seite10.Click 'Seite öffnen, zurück zeigt die Auswahl wieder
        Kurvendiskussion10.Show()
        Me.Hide()
    End Sub
    Private Sub Seite16_Click(sender As Object, e As EventArgs) Handles Seite16.Click
        Kurvendiskussion16.Show()
        Me.Hide()
    End Sub
End Class
