<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Kurvendiskussion
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Seite10 = New System.Windows.Forms.Label()
        Me.Seite16 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Seite10
        '
        Me.Seite10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Seite10.AutoSize = True
        Me.Seite10.BackColor = System.Drawing.Color.White
        Me.Seite10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Seite10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seite10.Location = New System.Drawing.Point(560, 340)
        Me.Seite10.Name = "Seite10"
        Me.Seite10.Size = New System.Drawing.Size(66, 18)
        Me.Seite10.TabIndex = 0
        Me.Seite10.Text = "Seite 10"
        Me.Seite10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Seite16
        '
        Me.Seite16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Seite16.AutoSize = True
        Me.Seite16.BackColor = System.Drawing.Color.White
        Me.Seite16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Seite16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seite16.Location = New System.Drawing.Point(650, 340)
        Me.Seite16.Name = "Seite16"
        Me.Seite16.Size = New System.Drawing.Size(66, 18)
        Me.Seite16.TabIndex = 1
        Me.Seite16.Text = "Seite 16"
        Me.Seite16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Kurvendiskussion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.Seite10)
        Me.Controls.Add(Me.Seite16)
        Me.Name = "Kurvendiskussion"
        Me.Text = "Kurvendiskussion Auswahl"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Seite10 As Label
    Friend WithEvents Seite16 As Label
End Class
