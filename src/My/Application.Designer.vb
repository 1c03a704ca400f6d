Namespace My

    'Die Startklasse: öffnet die Auswahl als Hauptformular und beendet das Programm, wenn es geschlossen wird.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Kurvendiskussion1.Kurvendiskussion
        End Sub

        'Unter Mono zeichnen Labels mit BorderStyle.FixedSingle ihren Text nur mit der kompatiblen Textdarstellung.
        Protected Shared Shadows ReadOnly Property UseCompatibleTextRendering() As Boolean
            Get
                Return True
            End Get
        End Property
    End Class
End Namespace
