<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Proz01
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Proz01))
        Me.Eintrag8 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag6 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag3 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag1 = New System.Windows.Forms.RichTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Text7 = New System.Windows.Forms.Label()
        Me.Text6 = New System.Windows.Forms.Label()
        Me.Text5 = New System.Windows.Forms.Label()
        Me.Text4 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.Label()
        Me.Text2 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.Label()
        Me.Aufgabe18 = New System.Windows.Forms.Label()
        Me.Aufgabe17 = New System.Windows.Forms.Label()
        Me.Aufgabe16 = New System.Windows.Forms.Label()
        Me.Aufgabe15 = New System.Windows.Forms.Label()
        Me.Aufgabe14 = New System.Windows.Forms.Label()
        Me.Aufgabe13 = New System.Windows.Forms.Label()
        Me.Aufgabe12 = New System.Windows.Forms.Label()
        Me.Aufgabe11 = New System.Windows.Forms.Label()
        Me.Text8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Loesung6 = New System.Windows.Forms.Button()
        Me.Loesung7 = New System.Windows.Forms.Button()
        Me.Loesung8 = New System.Windows.Forms.Button()
        Me.Loesung5 = New System.Windows.Forms.Button()
        Me.Loesung4 = New System.Windows.Forms.Button()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Eintrag8
        '
        Me.Eintrag8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag8.Location = New System.Drawing.Point(916, 456)
        Me.Eintrag8.MaxLength = 4
        Me.Eintrag8.Multiline = False
        Me.Eintrag8.Name = "Eintrag8"
        Me.Eintrag8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag8.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag8.TabIndex = 924
        Me.Eintrag8.Text = ""
        Me.Eintrag8.Visible = False
        Me.Eintrag8.WordWrap = False
        '
        'Eintrag6
        '
        Me.Eintrag6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag6.Location = New System.Drawing.Point(961, 365)
        Me.Eintrag6.MaxLength = 2
        Me.Eintrag6.Multiline = False
        Me.Eintrag6.Name = "Eintrag6"
        Me.Eintrag6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag6.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag6.TabIndex = 920
        Me.Eintrag6.Text = ""
        Me.Eintrag6.Visible = False
        Me.Eintrag6.WordWrap = False
        '
        'Eintrag3
        '
        Me.Eintrag3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag3.Location = New System.Drawing.Point(848, 247)
        Me.Eintrag3.MaxLength = 4
        Me.Eintrag3.Multiline = False
        Me.Eintrag3.Name = "Eintrag3"
        Me.Eintrag3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag3.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag3.TabIndex = 914
        Me.Eintrag3.Text = ""
        Me.Eintrag3.Visible = False
        Me.Eintrag3.WordWrap = False
        '
        'Eintrag1
        '
        Me.Eintrag1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag1.Location = New System.Drawing.Point(908, 162)
        Me.Eintrag1.MaxLength = 4
        Me.Eintrag1.Multiline = False
        Me.Eintrag1.Name = "Eintrag1"
        Me.Eintrag1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag1.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag1.TabIndex = 910
        Me.Eintrag1.Text = ""
        Me.Eintrag1.Visible = False
        Me.Eintrag1.WordWrap = False
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(1140, 730)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(58, 16)
        Me.Label22.TabIndex = 907
        Me.Label22.Text = "mehr ..."
        '
        'Text7
        '
        Me.Text7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7.AutoSize = True
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.Location = New System.Drawing.Point(228, 442)
        Me.Text7.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text7.Name = "Text7"
        Me.Text7.Size = New System.Drawing.Size(611, 32)
        Me.Text7.TabIndex = 946
        Me.Text7.Text = "Luft besteht zu 21 % aus Sauerstoff. Wie viel m³ Sauerstoff befinden sich in eine" & _
            "m Raum " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mit einer Länge von 15 m, einer Breite von 10 m und einer Höhe von 3 m?     " & _
            "                     "
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.AutoSize = True
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Location = New System.Drawing.Point(228, 410)
        Me.Text6.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text6.Name = "Text6"
        Me.Text6.Size = New System.Drawing.Size(739, 16)
        Me.Text6.TabIndex = 945
        Me.Text6.Text = "Nach einer Mieterhöhung von 7,5 % muss der Mieter 71,25 € mehr bezahlen. Wie hoch" & _
            " war die alte Miete?   "
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.AutoSize = True
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(228, 367)
        Me.Text5.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(663, 32)
        Me.Text5.TabIndex = 944
        Me.Text5.Text = "Die Miete für ein Zimmer wird von 156 € auf 195 € erhöht. Wie hoch ist die Erhöhu" & _
            "ng in Prozent?  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tragen Sie das Ergebnis als gerundete ganze Zahl ein."
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.AutoSize = True
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(228, 306)
        Me.Text4.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(509, 48)
        Me.Text4.TabIndex = 943
        Me.Text4.Text = resources.GetString("Text4.Text")
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.AutoSize = True
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(228, 233)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(562, 64)
        Me.Text3.TabIndex = 942
        Me.Text3.Text = resources.GetString("Text3.Text")
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.AutoSize = True
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(228, 193)
        Me.Text2.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(686, 32)
        Me.Text2.TabIndex = 941
        Me.Text2.Text = "Für einen Kühlschrank zahlt der Käufer eine Anzahlung von 315 €. Das sind 35 % de" & _
            "s Kaufpreises.   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie teuer ist der Kühlschrank?"
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.AutoSize = True
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(228, 148)
        Me.Text1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(609, 32)
        Me.Text1.TabIndex = 940
        Me.Text1.Text = "In einem Wald stehen 3500 m³ Holz. Jährlich kommen 2,5 % dazu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie viel m³ Holz können geschlagen werden" & _
            ", wenn der Bestand erhalten bleiben soll?   "
        '
        'Aufgabe18
        '
        Me.Aufgabe18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe18.AutoSize = True
        Me.Aufgabe18.BackColor = System.Drawing.Color.White
        Me.Aufgabe18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe18.Location = New System.Drawing.Point(114, 482)
        Me.Aufgabe18.Name = "Aufgabe18"
        Me.Aufgabe18.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe18.TabIndex = 939
        Me.Aufgabe18.Text = "Aufgabe 18"
        '
        'Aufgabe17
        '
        Me.Aufgabe17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe17.AutoSize = True
        Me.Aufgabe17.BackColor = System.Drawing.Color.White
        Me.Aufgabe17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe17.Location = New System.Drawing.Point(114, 441)
        Me.Aufgabe17.Name = "Aufgabe17"
        Me.Aufgabe17.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe17.TabIndex = 938
        Me.Aufgabe17.Text = "Aufgabe 17"
        '
        'Aufgabe16
        '
        Me.Aufgabe16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe16.AutoSize = True
        Me.Aufgabe16.BackColor = System.Drawing.Color.White
        Me.Aufgabe16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe16.Location = New System.Drawing.Point(114, 409)
        Me.Aufgabe16.Name = "Aufgabe16"
        Me.Aufgabe16.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe16.TabIndex = 937
        Me.Aufgabe16.Text = "Aufgabe 16"
        '
        'Aufgabe15
        '
        Me.Aufgabe15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe15.AutoSize = True
        Me.Aufgabe15.BackColor = System.Drawing.Color.White
        Me.Aufgabe15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe15.Location = New System.Drawing.Point(114, 366)
        Me.Aufgabe15.Name = "Aufgabe15"
        Me.Aufgabe15.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe15.TabIndex = 936
        Me.Aufgabe15.Text = "Aufgabe 15"
        '
        'Aufgabe14
        '
        Me.Aufgabe14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe14.AutoSize = True
        Me.Aufgabe14.BackColor = System.Drawing.Color.White
        Me.Aufgabe14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe14.Location = New System.Drawing.Point(114, 306)
        Me.Aufgabe14.Name = "Aufgabe14"
        Me.Aufgabe14.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe14.TabIndex = 935
        Me.Aufgabe14.Text = "Aufgabe 14"
        '
        'Aufgabe13
        '
        Me.Aufgabe13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe13.AutoSize = True
        Me.Aufgabe13.BackColor = System.Drawing.Color.White
        Me.Aufgabe13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe13.Location = New System.Drawing.Point(114, 237)
        Me.Aufgabe13.Name = "Aufgabe13"
        Me.Aufgabe13.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe13.TabIndex = 934
        Me.Aufgabe13.Text = "Aufgabe 13"
        '
        'Aufgabe12
        '
        Me.Aufgabe12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe12.AutoSize = True
        Me.Aufgabe12.BackColor = System.Drawing.Color.White
        Me.Aufgabe12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe12.Location = New System.Drawing.Point(114, 193)
        Me.Aufgabe12.Name = "Aufgabe12"
        Me.Aufgabe12.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe12.TabIndex = 933
        Me.Aufgabe12.Text = "Aufgabe 12"
        '
        'Aufgabe11
        '
        Me.Aufgabe11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe11.AutoSize = True
        Me.Aufgabe11.BackColor = System.Drawing.Color.White
        Me.Aufgabe11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe11.Location = New System.Drawing.Point(114, 148)
        Me.Aufgabe11.Name = "Aufgabe11"
        Me.Aufgabe11.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe11.TabIndex = 932
        Me.Aufgabe11.Text = "Aufgabe 11"
        '
        'Text8
        '
        Me.Text8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8.AutoSize = True
        Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.Location = New System.Drawing.Point(228, 490)
        Me.Text8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text8.Name = "Text8"
        Me.Text8.Size = New System.Drawing.Size(712, 128)
        Me.Text8.TabIndex = 948
        Me.Text8.Text = resources.GetString("Text8.Text")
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
        Me.Label4.TabIndex = 990
        Me.Label4.Text = "zurück"
        '
        'Loesung6
        '
        Me.Loesung6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6.AutoSize = True
        Me.Loesung6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6.BackColor = System.Drawing.Color.White
        Me.Loesung6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6.Location = New System.Drawing.Point(1100, 407)
        Me.Loesung6.Name = "Loesung6"
        Me.Loesung6.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6.TabIndex = 1229
        Me.Loesung6.Text = "Lösung"
        Me.Loesung6.UseVisualStyleBackColor = False
        Me.Loesung6.Visible = False
        '
        'Loesung7
        '
        Me.Loesung7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung7.AutoSize = True
        Me.Loesung7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung7.BackColor = System.Drawing.Color.White
        Me.Loesung7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung7.Location = New System.Drawing.Point(1100, 455)
        Me.Loesung7.Name = "Loesung7"
        Me.Loesung7.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7.TabIndex = 1228
        Me.Loesung7.Text = "Lösung"
        Me.Loesung7.UseVisualStyleBackColor = False
        Me.Loesung7.Visible = False
        '
        'Loesung8
        '
        Me.Loesung8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung8.AutoSize = True
        Me.Loesung8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung8.BackColor = System.Drawing.Color.White
        Me.Loesung8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung8.Location = New System.Drawing.Point(1100, 599)
        Me.Loesung8.Name = "Loesung8"
        Me.Loesung8.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8.TabIndex = 1227
        Me.Loesung8.Text = "Lösung"
        Me.Loesung8.UseVisualStyleBackColor = False
        Me.Loesung8.Visible = False
        '
        'Loesung5
        '
        Me.Loesung5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5.AutoSize = True
        Me.Loesung5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5.BackColor = System.Drawing.Color.White
        Me.Loesung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5.Location = New System.Drawing.Point(1100, 364)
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
        Me.Loesung4.Location = New System.Drawing.Point(1100, 335)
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
        Me.Loesung3.Location = New System.Drawing.Point(1100, 280)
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
        Me.Loesung2.Location = New System.Drawing.Point(1100, 190)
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
        Me.Loesung1.Location = New System.Drawing.Point(1100, 161)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 1220
        Me.Loesung1.Text = "Lösung"
        Me.Loesung1.UseVisualStyleBackColor = False
        Me.Loesung1.Visible = False
        '
        'Proz01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.Loesung6)
        Me.Controls.Add(Me.Loesung7)
        Me.Controls.Add(Me.Loesung8)
        Me.Controls.Add(Me.Loesung5)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Aufgabe18)
        Me.Controls.Add(Me.Aufgabe17)
        Me.Controls.Add(Me.Aufgabe16)
        Me.Controls.Add(Me.Aufgabe15)
        Me.Controls.Add(Me.Aufgabe14)
        Me.Controls.Add(Me.Aufgabe13)
        Me.Controls.Add(Me.Aufgabe12)
        Me.Controls.Add(Me.Aufgabe11)
        Me.Controls.Add(Me.Eintrag8)
        Me.Controls.Add(Me.Eintrag6)
        Me.Controls.Add(Me.Eintrag3)
        Me.Controls.Add(Me.Eintrag1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Text8)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Proz01"
        Me.Text = "Inhalt Prozentrechnung Seite 2"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Eintrag8 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag6 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Text7 As System.Windows.Forms.Label
    Friend WithEvents Text6 As System.Windows.Forms.Label
    Friend WithEvents Text5 As System.Windows.Forms.Label
    Friend WithEvents Text4 As System.Windows.Forms.Label
    Friend WithEvents Text3 As System.Windows.Forms.Label
    Friend WithEvents Text2 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe18 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe17 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe16 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe15 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe14 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe13 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe12 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe11 As System.Windows.Forms.Label
    Friend WithEvents Text8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Loesung6 As System.Windows.Forms.Button
    Friend WithEvents Loesung7 As System.Windows.Forms.Button
    Friend WithEvents Loesung8 As System.Windows.Forms.Button
    Friend WithEvents Loesung5 As System.Windows.Forms.Button
    Friend WithEvents Loesung4 As System.Windows.Forms.Button
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
End Class
