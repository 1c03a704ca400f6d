<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Kurvendiskussion10
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Kurvendiskussion10))
        Me.Eintrag2 = New System.Windows.Forms.RichTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.Aufgabe2 = New System.Windows.Forms.Label()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Aufgabe1 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.RichTextBox()
        Me.Text2 = New System.Windows.Forms.RichTextBox()
        Me.Bild1 = New System.Windows.Forms.PictureBox()
        CType(Me.Bild1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Eintrag2
        '
        Me.Eintrag2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag2.Location = New System.Drawing.Point(552, 521)
        Me.Eintrag2.MaxLength = 2
        Me.Eintrag2.Multiline = False
        Me.Eintrag2.Name = "Eintrag2"
        Me.Eintrag2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag2.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag2.TabIndex = 5316
        Me.Eintrag2.Text = ""
        Me.Eintrag2.Visible = False
        Me.Eintrag2.WordWrap = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(1070, 730)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 16)
        Me.Label4.TabIndex = 5305
        Me.Label4.Text = "zurück"
        '
        'Loesung1
        '
        Me.Loesung1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1.AutoSize = True
        Me.Loesung1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1.BackColor = System.Drawing.Color.White
        Me.Loesung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1.Location = New System.Drawing.Point(846, 367)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 5306
        Me.Loesung1.Text = "Lösung"
        Me.Loesung1.UseVisualStyleBackColor = False
        Me.Loesung1.Visible = False
        '
        'Aufgabe2
        '
        Me.Aufgabe2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2.AutoSize = True
        Me.Aufgabe2.BackColor = System.Drawing.Color.White
        Me.Aufgabe2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2.Location = New System.Drawing.Point(362, 411)
        Me.Aufgabe2.Name = "Aufgabe2"
        Me.Aufgabe2.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe2.TabIndex = 5304
        Me.Aufgabe2.Text = "Aufgabe 34"
        Me.Aufgabe2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Loesung2
        '
        Me.Loesung2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2.AutoSize = True
        Me.Loesung2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2.BackColor = System.Drawing.Color.White
        Me.Loesung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2.Location = New System.Drawing.Point(846, 518)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2.TabIndex = 5308
        Me.Loesung2.Text = "Lösung"
        Me.Loesung2.UseVisualStyleBackColor = False
        Me.Loesung2.Visible = False
        '
        'Aufgabe1
        '
        Me.Aufgabe1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1.AutoSize = True
        Me.Aufgabe1.BackColor = System.Drawing.Color.White
        Me.Aufgabe1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1.Location = New System.Drawing.Point(362, 260)
        Me.Aufgabe1.Name = "Aufgabe1"
        Me.Aufgabe1.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe1.TabIndex = 5309
        Me.Aufgabe1.Text = "Aufgabe 33"
        Me.Aufgabe1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(462, 260)
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text1.Size = New System.Drawing.Size(374, 145)
        Me.Text1.TabIndex = 5310
        Me.Text1.Text = resources.GetString("Text1.Text")
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(462, 411)
        Me.Text2.Name = "Text2"
        Me.Text2.ReadOnly = True
        Me.Text2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text2.Size = New System.Drawing.Size(375, 130)
        Me.Text2.TabIndex = 5307
        Me.Text2.Text = resources.GetString("Text2.Text")
        '
        'Bild1
        '
        Me.Bild1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Bild1.Location = New System.Drawing.Point(159, 228)
        Me.Bild1.Name = "Bild1"
        Me.Bild1.Size = New System.Drawing.Size(50, 50)
        Me.Bild1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Bild1.TabIndex = 5315
        Me.Bild1.TabStop = False
        Me.Bild1.Visible = False
        '
        'Kurvendiskussion10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.Eintrag2)
        Me.Controls.Add(Me.Bild1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Aufgabe2)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Aufgabe1)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Text2)
        Me.Name = "Kurvendiskussion10"
        Me.Text = "Kurvendiskussion Inhalt Seite 10"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Bild1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Eintrag2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Bild1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe2 As System.Windows.Forms.Label
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe1 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text2 As System.Windows.Forms.RichTextBox
End Class
