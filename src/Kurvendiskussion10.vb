' Shows two cost-function exercises on one form and checks the answer to the second. Each task
' button writes its task text, clears loesungEingetragen and shows its input or solution control.
' Task 1 shows its picture at once. Task 2 shows its picture only after Enter is pressed with a
' non-empty answer. Both tasks share Bild1, which can be dragged with the left mouse button and
' hidden with a right click. The x and y offsets are set on mouse-down and read on mouse-move.
Imports System.Drawing
Public Class Kurvendiskussion10
    Private p As Process
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr,
        ByVal hWndInsertAfter As IntPtr, ByVal X As Int32, ByVal Y As Int32,
        ByVal cx As Int32, ByVal cy As Int32, ByVal uFlags As UInteger) As Boolean
    ''' <summary>
    ''' loesungEingetragen becomes 1 only when a wrong answer to task 2 is replaced by the correct
    ''' one, and either task start resets it to 0.
    ''' </summary>
    Dim loesungEingetragen, x, y As Integer
    Private newpoint As New Point

    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
        ' Disabling the button means each task can be started only once per form instance.
        Aufgabe1.Enabled = False
        Text1.Text = "Ein Hersteller arbeitet mit einer Kostenfunktion " & vbLf &
            "3. Grades. Er hat Fixkosten von 720 €, durchschnitt-" & vbLf &
            "liche variable Kosten von 50 € bei einer produzierten " & vbLf &
            "Menge von 100 Stück, Grenzkosten von 48,03 € bei " & vbLf &
            "einem Stück und Durchschnittskosten für 20 Stück " & vbLf &
            "von 70 €. Sein Erlös beträgt 53 €/Stück." & vbLf &
            "a) Bei welcher Menge liegt sein Betriebsminimum?" & vbLf &
            "Bei          ME." & vbLf &
            "b) Wie hoch ist sein maximaler Gewinn?"
        loesungEingetragen = 0
        Loesung1.Visible = True
        Loesung1.Focus()
        Bild1.Visible = True
        ' Bild1 is shared by both tasks, so this replaces any image that task 2 put there.
        Bild1.Image = My.Resources.Aufgabe103
        Bild1.BringToFront()
    End Sub

    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
        Aufgabe2.Enabled = False
        Text2.Text = "Ein Monopolist produziert 20 Stück eines Bauteils zu " & vbLf &
            "Gesamtkosten von 6 000 €. 60 Stück zu 18 000 €. Bei" & vbLf &
            "diesen Mengen arbeitet er kostenneutral. Als Kosten-" & vbLf &
            "funktion benutzt er eine quadratische Funktion mit " & vbLf &
            "Fixkosten von 5 400 €. als Erlösfunktion eine " & vbLf &
            "lineare Funktion." & vbLf &
            "Bei welcher verkauften Menge erzielt er maximalen " & vbLf &
            "Gewinn? Bei        ME."
        Eintrag2.Visible = True
        Eintrag2.Focus()
        loesungEingetragen = 0
        ' Hides task 1's picture until an answer to task 2 has been entered.
        Bild1.Visible = False
    End Sub
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' Shows the Kurvendiskussion form before closing this one, so the user returns there.
        Kurvendiskussion.Visible = True
        Me.Close()
    End Sub
    Private Sub Rechner_Click(sender As Object, e As EventArgs)
        p = Process.Start("calc.exe")
        p.WaitForInputIdle()
        ' HWND_TOPMOST (-1) keeps the calculator above this form; SWP_NOMOVE and SWP_NOSIZE make
        ' the zero position and size be ignored.
        SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOMOVE Or SWP_NOSIZE)
    End Sub
    Private Sub Eintrag2_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag2.KeyPress
        ' Only Enter (character code 13) starts the check, and other keys edit the text normally.
        If Asc(e.KeyChar) = 13 Then
            ' The check compares exact text, so inputs like " 40" or "40,0" count as wrong and are
            ' overwritten.
            If Eintrag2.Text = "40" Then
                MsgBox("Richtig")
                Eintrag2.ReadOnly = True
            ElseIf Eintrag2.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag2.Text = "40"
                Eintrag2.ReadOnly = True
                Loesung2.Visible = True
                Loesung2.Focus()
                loesungEingetragen = 1
            End If
            ' After both non-empty branches the text is "40", so the picture appears for right and
            ' wrong answers alike.
            If Not Eintrag2.Text = "" Then
                Bild1.Visible = True
                Bild1.Image = My.Resources.Aufgabe104
                Bild1.BringToFront()
            End If
        End If
    End Sub
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        Process.Start("https://www.uebungsserver.example/Kurven/Kurven_Aufgabe103.pdf")
    End Sub
    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        Process.Start("https://www.uebungsserver.example/Kurven/Kurven_Aufgabe104.pdf")
    End Sub
    Private Sub Bild1_MouseClick(sender As Object, e As MouseEventArgs) Handles Bild1.MouseClick
        ' A right click hides the picture, and the next task click can show it again.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Bild1.Visible = False
        End If
    End Sub
    Private Sub Bild1_MouseDown(sender As Object, e As MouseEventArgs) Handles Bild1.MouseDown
        ' Stores the cursor's offset from the picture's corner. For example, with the cursor at
        ' 500 and the picture at 100, x is 400. Moving the cursor to 520 then puts the picture at
        ' 120.
        x = MousePosition.X - Bild1.Location.X
        y = MousePosition.Y - Bild1.Location.Y
        Bild1.BringToFront()
    End Sub
    Private Sub Bild1_MouseMove(sender As Object, e As MouseEventArgs) Handles Bild1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            newpoint = MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Bild1.Location = newpoint
            ' DoEvents processes pending messages so the form repaints while the picture is
            ' dragged.
            Application.DoEvents()
        End If
    End Sub
End Class
