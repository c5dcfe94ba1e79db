<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Proz04
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Proz04))
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Text5 = New System.Windows.Forms.Label()
        Me.Text4 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.Label()
        Me.Text2 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.Label()
        Me.Aufgabe43 = New System.Windows.Forms.Label()
        Me.Aufgabe42 = New System.Windows.Forms.Label()
        Me.Aufgabe41 = New System.Windows.Forms.Label()
        Me.Aufgabe40 = New System.Windows.Forms.Label()
        Me.Aufgabe39 = New System.Windows.Forms.Label()
        Me.Aufgabe38 = New System.Windows.Forms.Label()
        Me.Text6 = New System.Windows.Forms.Label()
        Me.Loesung6 = New System.Windows.Forms.Button()
        Me.Loesung5 = New System.Windows.Forms.Button()
        Me.Loesung4 = New System.Windows.Forms.Button()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.Eintrag10 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag5 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag2 = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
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
        Me.Label4.TabIndex = 1106
        Me.Label4.Text = "zurück"
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.AutoSize = True
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(260, 421)
        Me.Text5.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(565, 96)
        Me.Text5.TabIndex = 1119
        Me.Text5.Text = resources.GetString("Text5.Text")
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.AutoSize = True
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(260, 358)
        Me.Text4.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(676, 48)
        Me.Text4.TabIndex = 1118
        Me.Text4.Text = resources.GetString("Text4.Text")
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.AutoSize = True
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(260, 299)
        Me.Text3.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(515, 48)
        Me.Text3.TabIndex = 1117
        Me.Text3.Text = "Ein Händler gibt 10% Rabatt auf den Listenpreis, ein anderer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7% Rabatt und zu" & _
    "sätzlich 3% Skonto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie viel Prozent muss der Kunde beim günstigeren Händler " & _
    "bezahlen?      "
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.AutoSize = True
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(260, 218)
        Me.Text2.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(658, 64)
        Me.Text2.TabIndex = 1116
        Me.Text2.Text = resources.GetString("Text2.Text")
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.AutoSize = True
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(260, 149)
        Me.Text1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(522, 48)
        Me.Text1.TabIndex = 1115
        Me.Text1.Text = resources.GetString("Text1.Text")
        '
        'Aufgabe43
        '
        Me.Aufgabe43.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe43.AutoSize = True
        Me.Aufgabe43.BackColor = System.Drawing.Color.White
        Me.Aufgabe43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe43.Location = New System.Drawing.Point(143, 527)
        Me.Aufgabe43.Name = "Aufgabe43"
        Me.Aufgabe43.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe43.TabIndex = 1114
        Me.Aufgabe43.Text = "Aufgabe 43"
        '
        'Aufgabe42
        '
        Me.Aufgabe42.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe42.AutoSize = True
        Me.Aufgabe42.BackColor = System.Drawing.Color.White
        Me.Aufgabe42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe42.Location = New System.Drawing.Point(143, 422)
        Me.Aufgabe42.Name = "Aufgabe42"
        Me.Aufgabe42.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe42.TabIndex = 1113
        Me.Aufgabe42.Text = "Aufgabe 42"
        '
        'Aufgabe41
        '
        Me.Aufgabe41.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe41.AutoSize = True
        Me.Aufgabe41.BackColor = System.Drawing.Color.White
        Me.Aufgabe41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe41.Location = New System.Drawing.Point(143, 360)
        Me.Aufgabe41.Name = "Aufgabe41"
        Me.Aufgabe41.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe41.TabIndex = 1112
        Me.Aufgabe41.Text = "Aufgabe 41"
        '
        'Aufgabe40
        '
        Me.Aufgabe40.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe40.AutoSize = True
        Me.Aufgabe40.BackColor = System.Drawing.Color.White
        Me.Aufgabe40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe40.Location = New System.Drawing.Point(143, 301)
        Me.Aufgabe40.Name = "Aufgabe40"
        Me.Aufgabe40.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe40.TabIndex = 1111
        Me.Aufgabe40.Text = "Aufgabe 40"
        '
        'Aufgabe39
        '
        Me.Aufgabe39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe39.AutoSize = True
        Me.Aufgabe39.BackColor = System.Drawing.Color.White
        Me.Aufgabe39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe39.Location = New System.Drawing.Point(143, 214)
        Me.Aufgabe39.Name = "Aufgabe39"
        Me.Aufgabe39.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe39.TabIndex = 1110
        Me.Aufgabe39.Text = "Aufgabe 39"
        '
        'Aufgabe38
        '
        Me.Aufgabe38.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe38.AutoSize = True
        Me.Aufgabe38.BackColor = System.Drawing.Color.White
        Me.Aufgabe38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe38.Location = New System.Drawing.Point(143, 149)
        Me.Aufgabe38.Name = "Aufgabe38"
        Me.Aufgabe38.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe38.TabIndex = 1109
        Me.Aufgabe38.Text = "Aufgabe 38"
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.AutoSize = True
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Location = New System.Drawing.Point(261, 527)
        Me.Text6.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text6.Name = "Text6"
        Me.Text6.Size = New System.Drawing.Size(602, 96)
        Me.Text6.TabIndex = 1120
        Me.Text6.Text = resources.GetString("Text6.Text")
        '
        'Loesung6
        '
        Me.Loesung6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6.AutoSize = True
        Me.Loesung6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6.BackColor = System.Drawing.Color.White
        Me.Loesung6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6.Location = New System.Drawing.Point(1070, 588)
        Me.Loesung6.Name = "Loesung6"
        Me.Loesung6.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6.TabIndex = 1229
        Me.Loesung6.Text = "Lösung"
        Me.Loesung6.UseVisualStyleBackColor = False
        Me.Loesung6.Visible = False
        '
        'Loesung5
        '
        Me.Loesung5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5.AutoSize = True
        Me.Loesung5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5.BackColor = System.Drawing.Color.White
        Me.Loesung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5.Location = New System.Drawing.Point(1070, 499)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 1224
        Me.Loesung5.Text = "Lösung"
        Me.Loesung5.UseVisualStyleBackColor = False
        Me.Loesung5.Visible = False
        '
        'Loesung4
        '
        Me.Loesung4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4.AutoSize = True
        Me.Loesung4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4.BackColor = System.Drawing.Color.White
        Me.Loesung4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4.Location = New System.Drawing.Point(1070, 370)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4.TabIndex = 1223
        Me.Loesung4.Text = "Lösung"
        Me.Loesung4.UseVisualStyleBackColor = False
        Me.Loesung4.Visible = False
        '
        'Loesung3
        '
        Me.Loesung3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3.AutoSize = True
        Me.Loesung3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3.BackColor = System.Drawing.Color.White
        Me.Loesung3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3.Location = New System.Drawing.Point(1070, 328)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3.TabIndex = 1222
        Me.Loesung3.Text = "Lösung"
        Me.Loesung3.UseVisualStyleBackColor = False
        Me.Loesung3.Visible = False
        '
        'Loesung2
        '
        Me.Loesung2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2.AutoSize = True
        Me.Loesung2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2.BackColor = System.Drawing.Color.White
        Me.Loesung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2.Location = New System.Drawing.Point(1070, 245)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2.TabIndex = 1221
        Me.Loesung2.Text = "Lösung"
        Me.Loesung2.UseVisualStyleBackColor = False
        Me.Loesung2.Visible = False
        '
        'Loesung1
        '
        Me.Loesung1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1.AutoSize = True
        Me.Loesung1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1.BackColor = System.Drawing.Color.White
        Me.Loesung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1.Location = New System.Drawing.Point(1070, 178)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 1220
        Me.Loesung1.Text = "Lösung"
        Me.Loesung1.UseVisualStyleBackColor = False
        Me.Loesung1.Visible = False
        '
        'Eintrag10
        '
        Me.Eintrag10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag10.Location = New System.Drawing.Point(927, 589)
        Me.Eintrag10.MaxLength = 6
        Me.Eintrag10.Multiline = False
        Me.Eintrag10.Name = "Eintrag10"
        Me.Eintrag10.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag10.Size = New System.Drawing.Size(54, 20)
        Me.Eintrag10.TabIndex = 1108
        Me.Eintrag10.Text = ""
        Me.Eintrag10.Visible = False
        Me.Eintrag10.WordWrap = False
        '
        'Eintrag5
        '
        Me.Eintrag5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag5.Location = New System.Drawing.Point(880, 372)
        Me.Eintrag5.MaxLength = 5
        Me.Eintrag5.Multiline = False
        Me.Eintrag5.Name = "Eintrag5"
        Me.Eintrag5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag5.Size = New System.Drawing.Size(50, 20)
        Me.Eintrag5.TabIndex = 1095
        Me.Eintrag5.Text = ""
        Me.Eintrag5.Visible = False
        Me.Eintrag5.WordWrap = False
        '
        'Eintrag2
        '
        Me.Eintrag2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag2.Location = New System.Drawing.Point(960, 248)
        Me.Eintrag2.MaxLength = 4
        Me.Eintrag2.Multiline = False
        Me.Eintrag2.Name = "Eintrag2"
        Me.Eintrag2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag2.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag2.TabIndex = 1089
        Me.Eintrag2.Text = ""
        Me.Eintrag2.Visible = False
        Me.Eintrag2.WordWrap = False
        '
        'Proz04
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.Loesung6)
        Me.Controls.Add(Me.Loesung5)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Aufgabe43)
        Me.Controls.Add(Me.Aufgabe42)
        Me.Controls.Add(Me.Aufgabe41)
        Me.Controls.Add(Me.Aufgabe40)
        Me.Controls.Add(Me.Aufgabe39)
        Me.Controls.Add(Me.Aufgabe38)
        Me.Controls.Add(Me.Eintrag10)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Eintrag5)
        Me.Controls.Add(Me.Eintrag2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text6)
        Me.Name = "Proz04"
        Me.Text = "Inhalt Prozentrechnung Seite 5"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Text5 As System.Windows.Forms.Label
    Friend WithEvents Text4 As System.Windows.Forms.Label
    Friend WithEvents Text3 As System.Windows.Forms.Label
    Friend WithEvents Text2 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe43 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe42 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe41 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe40 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe39 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe38 As System.Windows.Forms.Label
    Friend WithEvents Text6 As System.Windows.Forms.Label
    Friend WithEvents Loesung6 As System.Windows.Forms.Button
    Friend WithEvents Loesung5 As System.Windows.Forms.Button
    Friend WithEvents Loesung4 As System.Windows.Forms.Button
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
    Friend WithEvents Eintrag10 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag5 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag2 As System.Windows.Forms.RichTextBox
End Class
