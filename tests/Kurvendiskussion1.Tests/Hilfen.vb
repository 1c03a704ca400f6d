Imports System.Reflection

' Löst die geschützten Ereignisse der Steuerelemente aus, auf die die Handles-Klauseln der Formulare hören.
Friend Module Hilfen
    Sub Ausloesen(ziel As Control, methode As String, e As EventArgs)
        ziel.GetType().GetMethod(methode, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ziel, {e})
    End Sub

    Sub Klick(ziel As Control)
        Ausloesen(ziel, "OnClick", EventArgs.Empty)
    End Sub

    Sub Taste(feld As RichTextBox, zeichen As Char)
        Ausloesen(feld, "OnKeyPress", New KeyPressEventArgs(zeichen))
    End Sub

    Sub Maus(bild As PictureBox, methode As String, knopf As MouseButtons)
        Ausloesen(bild, methode, New MouseEventArgs(knopf, 1, 0, 0, 0))
    End Sub

    ' Führt die Aktion aus und schließt jede MsgBox, die sie öffnet; gibt deren Texte zurück
    ' (msgbox_text ist Monos Feld für den Text der Meldung).
    Function Meldungen(aktion As Action) As List(Of String)
        Dim texte As New List(Of String)
        Using uhr As New Timer With {.Interval = 50}
            AddHandler uhr.Tick, Sub()
                                     For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                         texte.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                                         f.Close()
                                     Next
                                 End Sub
            uhr.Start()
            aktion()
        End Using
        Return texte
    End Function
End Module
