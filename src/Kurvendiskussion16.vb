' A worksheet form for two curve-analysis exercises. Each exercise button prints its function as a
' text fraction and shows a solution or answer control. The answer box checks the value confirmed
' with Enter and fills in the result when it is wrong. A picture box shows the exercise graphic;
' it can be dragged with the left button and hidden with the right, and its drag offset is stored
' on MouseDown for MouseMove to use.
Imports System.Runtime.InteropServices
Imports System.Diagnostics

Public Class Kurvendiskussion16
    Private p As Process
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2

    <DllImport("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)>
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr,
                                         ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer,
                                         ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    End Function


    ''' <summary>
    ''' Reset to 0 by each exercise button and set to 1 only when the wrong-answer branch fills in
    ''' the solution.
    ''' </summary>
    Dim loesungEingetragen As Integer
    Dim x As Integer
    Dim y As Integer
    Dim newpoint As New Point

    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click 'Neue Aufgabe öffnen
        ' Disabling the button means this exercise's text and picture are set up once per form
        ' instance.
        Aufgabe1.Enabled = False
        ' The fraction is drawn with vbLf line breaks and padding spaces, so its alignment depends
        ' on the label's font.
        Text1.Text = "                x + 1" & vbLf &
        "f(x) = ln (--------)" & vbLf &
        "                x - 1"
        Loesung1.Visible = True
        Loesung1.Focus()
        loesungEingetragen = 0
        Bild1.Visible = True
        Bild1.Image = My.Resources.Aufgabe170
        Bild1.BringToFront()

    End Sub
    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click 'Neue Aufgabe öffnen
        Aufgabe2.Enabled = False
        Text2.Text = "          1 - ln x" & vbLf &
        "f(x) = ----------" & vbLf &
        "              x" & vbLf &
        vbLf & "Tiefpunkt (            |-0,14)"

        Eintrag1.Visible = True
        Eintrag1.Focus()
        loesungEingetragen = 0
        Bild1.Visible = False
    End Sub
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click 'zurück zur Aufgabenauswahl
        Kurvendiskussion.Visible = True
        Me.Close()
    End Sub

    Private Sub Rechner_Click(sender As Object, e As EventArgs) 'Rechner aufrufen und im Vordergrund anzeigen
        p = Process.Start("calc.exe")
        p.WaitForInputIdle()

        ' New IntPtr(-1) is HWND_TOPMOST, and with SWP_NOMOVE and SWP_NOSIZE the zero position and
        ' size are ignored, so only the Z-order changes. WaitForInputIdle first gives the process
        ' time to create the main window handle used here.
        SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOMOVE Or SWP_NOSIZE)
    End Sub

    Private Sub Eintrag1_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag1.KeyPress 'Lösung eintragen
        If e.KeyChar = ChrW(13) Then
            ' The comparison is exact text, so "7.39" or " 7,39" counts as wrong and is
            ' overwritten with the solution.
            If Eintrag1.Text = "7,39" Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
            ElseIf Eintrag1.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.") 'Lösung eintragen
                Eintrag1.Text = "7,39"
                Eintrag1.ReadOnly = True
                Loesung2.Visible = True
                Loesung2.Focus()
                loesungEingetragen = 1 'Wert merken
            End If
            ' True after both the correct and the corrected branch, so the second picture appears
            ' whenever an answer was accepted or filled in.
            If Eintrag1.Text <> "" Then
                Bild1.Visible = True
                Bild1.Image = My.Resources.Aufgabe171
                Bild1.BringToFront()
            End If
        End If
    End Sub

    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click 'Lösungen als pdf
        Process.Start("https://www.uebungsportal.example/Kurven/Kurven_Aufgabe169.pdf")
    End Sub
    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click 'Lösungen als pdf
        Process.Start("https://www.uebungsportal.example/Kurven/Kurven_Aufgabe170.pdf")
    End Sub

    Private Sub Bild1_MouseClick(sender As Object, e As MouseEventArgs) Handles Bild1.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Bild1.Visible = False
        End If
    End Sub
    Private Sub Bild1_MouseDown(sender As Object, e As MouseEventArgs) Handles Bild1.MouseDown
        ' Stores the offset between the screen cursor and the box location, e.g. cursor (500,300)
        ' with the box at (120,80) gives x=380, y=220.
        x = MousePosition.X - Bild1.Location.X
        y = MousePosition.Y - Bild1.Location.Y
        Bild1.BringToFront()
    End Sub
    Private Sub Bild1_MouseMove(sender As Object, e As MouseEventArgs) Handles Bild1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Subtracting the stored offset keeps the grab point under the cursor: moving the
            ' cursor to (510,305) places the box at (130,85).
            newpoint = MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Bild1.Location = newpoint
            ' Handles pending paint messages so the box redraws while it is being dragged.
            Application.DoEvents()
        End If
    End Sub
End Class
