<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Proz02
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Proz02))
        Me.Eintrag9 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag7 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag5 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag3 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag1 = New System.Windows.Forms.RichTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Text10 = New System.Windows.Forms.Label()
        Me.Text9 = New System.Windows.Forms.Label()
        Me.Text8 = New System.Windows.Forms.Label()
        Me.Text7 = New System.Windows.Forms.Label()
        Me.Text6 = New System.Windows.Forms.Label()
        Me.Text5 = New System.Windows.Forms.Label()
        Me.Text4 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.Label()
        Me.Text2 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.Label()
        Me.Aufgabe28 = New System.Windows.Forms.Label()
        Me.Aufgabe27 = New System.Windows.Forms.Label()
        Me.Aufgabe26 = New System.Windows.Forms.Label()
        Me.Aufgabe25 = New System.Windows.Forms.Label()
        Me.Aufgabe24 = New System.Windows.Forms.Label()
        Me.Aufgabe23 = New System.Windows.Forms.Label()
        Me.Aufgabe22 = New System.Windows.Forms.Label()
        Me.Aufgabe21 = New System.Windows.Forms.Label()
        Me.Aufgabe20 = New System.Windows.Forms.Label()
        Me.Aufgabe19 = New System.Windows.Forms.Label()
        Me.Loesung6 = New System.Windows.Forms.Button()
        Me.Loesung7 = New System.Windows.Forms.Button()
        Me.Loesung8 = New System.Windows.Forms.Button()
        Me.Loesung9 = New System.Windows.Forms.Button()
        Me.Loesung10 = New System.Windows.Forms.Button()
        Me.Loesung5 = New System.Windows.Forms.Button()
        Me.Loesung4 = New System.Windows.Forms.Button()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Eintrag9
        '
        Me.Eintrag9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag9.Location = New System.Drawing.Point(754, 557)
        Me.Eintrag9.MaxLength = 6
        Me.Eintrag9.Multiline = False
        Me.Eintrag9.Name = "Eintrag9"
        Me.Eintrag9.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag9.Size = New System.Drawing.Size(54, 20)
        Me.Eintrag9.TabIndex = 970
        Me.Eintrag9.Text = ""
        Me.Eintrag9.Visible = False
        Me.Eintrag9.WordWrap = False
        '
        'Eintrag7
        '
        Me.Eintrag7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag7.Location = New System.Drawing.Point(950, 467)
        Me.Eintrag7.MaxLength = 6
        Me.Eintrag7.Multiline = False
        Me.Eintrag7.Name = "Eintrag7"
        Me.Eintrag7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag7.Size = New System.Drawing.Size(54, 20)
        Me.Eintrag7.TabIndex = 966
        Me.Eintrag7.Text = ""
        Me.Eintrag7.Visible = False
        Me.Eintrag7.WordWrap = False
        '
        'Eintrag5
        '
        Me.Eintrag5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag5.Location = New System.Drawing.Point(778, 374)
        Me.Eintrag5.MaxLength = 6
        Me.Eintrag5.Multiline = False
        Me.Eintrag5.Name = "Eintrag5"
        Me.Eintrag5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag5.Size = New System.Drawing.Size(54, 20)
        Me.Eintrag5.TabIndex = 962
        Me.Eintrag5.Text = ""
        Me.Eintrag5.Visible = False
        Me.Eintrag5.WordWrap = False
        '
        'Eintrag3
        '
        Me.Eintrag3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag3.Location = New System.Drawing.Point(1011, 256)
        Me.Eintrag3.MaxLength = 6
        Me.Eintrag3.Multiline = False
        Me.Eintrag3.Name = "Eintrag3"
        Me.Eintrag3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag3.Size = New System.Drawing.Size(54, 20)
        Me.Eintrag3.TabIndex = 958
        Me.Eintrag3.Text = ""
        Me.Eintrag3.Visible = False
        Me.Eintrag3.WordWrap = False
        '
        'Eintrag1
        '
        Me.Eintrag1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag1.Location = New System.Drawing.Point(738, 172)
        Me.Eintrag1.MaxLength = 2
        Me.Eintrag1.Multiline = False
        Me.Eintrag1.Name = "Eintrag1"
        Me.Eintrag1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag1.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag1.TabIndex = 954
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
        Me.Label22.TabIndex = 951
        Me.Label22.Text = "mehr ..."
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
        Me.Label4.TabIndex = 989
        Me.Label4.Text = "zurück"
        '
        'Text10
        '
        Me.Text10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text10.AutoSize = True
        Me.Text10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text10.Location = New System.Drawing.Point(208, 592)
        Me.Text10.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text10.Name = "Text10"
        Me.Text10.Size = New System.Drawing.Size(757, 32)
        Me.Text10.TabIndex = 1010
        Me.Text10.Text = resources.GetString("Text10.Text")
        '
        'Text9
        '
        Me.Text9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text9.AutoSize = True
        Me.Text9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9.Location = New System.Drawing.Point(212, 543)
        Me.Text9.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text9.Name = "Text9"
        Me.Text9.Size = New System.Drawing.Size(477, 32)
        Me.Text9.TabIndex = 1009
        Me.Text9.Text = "Der Bau eines Hauses hat sich um 3,5 %, das sind 6300 €, verteuert. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie viel sollte das Ha" & _
    "us ursprünglich kosten?                                      "
        '
        'Text8
        '
        Me.Text8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8.AutoSize = True
        Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.Location = New System.Drawing.Point(208, 503)
        Me.Text8.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text8.Name = "Text8"
        Me.Text8.Size = New System.Drawing.Size(732, 16)
        Me.Text8.TabIndex = 1008
        Me.Text8.Text = "Der Preis für einen Liter Milch ist von 0,88 € auf 1 € erhöht worden. Wie hoch is" & _
    "t die Erhöhung in Prozent?   "
        '
        'Text7
        '
        Me.Text7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7.AutoSize = True
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.Location = New System.Drawing.Point(208, 452)
        Me.Text7.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text7.Name = "Text7"
        Me.Text7.Size = New System.Drawing.Size(690, 32)
        Me.Text7.TabIndex = 1007
        Me.Text7.Text = resources.GetString("Text7.Text")
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.AutoSize = True
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Location = New System.Drawing.Point(208, 408)
        Me.Text6.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text6.Name = "Text6"
        Me.Text6.Size = New System.Drawing.Size(591, 32)
        Me.Text6.TabIndex = 1006
        Me.Text6.Text = resources.GetString("Text6.Text")
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.AutoSize = True
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(209, 359)
        Me.Text5.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(503, 32)
        Me.Text5.TabIndex = 1005
        Me.Text5.Text = "Eine Milchsorte enthält 4,2 % Fett." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie viel g Fett sind in 35 l Milch enthalten, wenn " & _
    "1 l Milch 1030 g wiegt?   "
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.AutoSize = True
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(212, 299)
        Me.Text4.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(566, 48)
        Me.Text4.TabIndex = 1004
        Me.Text4.Text = resources.GetString("Text4.Text")
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.AutoSize = True
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(212, 241)
        Me.Text3.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(731, 32)
        Me.Text3.TabIndex = 1003
        Me.Text3.Text = "Die Reparatur eines Autos kostet ohne 19 % Mehrwertsteuer 455 €." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie viel muss der Kund" & _
    "e bezahlen, wenn ihm die Werkstatt ein Skonto von 2 % bei Barzahlung gewährt?   "
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.AutoSize = True
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(212, 213)
        Me.Text2.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(698, 16)
        Me.Text2.TabIndex = 1002
        Me.Text2.Text = "In einer Klasse sind 16 Mädchen. Der Rest, 60%, sind Jungen.  Wie viel Schüler sind " & _
    "in der Klasse?   "
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.AutoSize = True
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(212, 142)
        Me.Text1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(456, 48)
        Me.Text1.TabIndex = 1001
        Me.Text1.Text = resources.GetString("Text1.Text")
        '
        'Aufgabe28
        '
        Me.Aufgabe28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe28.AutoSize = True
        Me.Aufgabe28.BackColor = System.Drawing.Color.White
        Me.Aufgabe28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe28.Location = New System.Drawing.Point(93, 592)
        Me.Aufgabe28.Name = "Aufgabe28"
        Me.Aufgabe28.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe28.TabIndex = 999
        Me.Aufgabe28.Text = "Aufgabe 28"
        '
        'Aufgabe27
        '
        Me.Aufgabe27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe27.AutoSize = True
        Me.Aufgabe27.BackColor = System.Drawing.Color.White
        Me.Aufgabe27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe27.Location = New System.Drawing.Point(93, 543)
        Me.Aufgabe27.Name = "Aufgabe27"
        Me.Aufgabe27.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe27.TabIndex = 998
        Me.Aufgabe27.Text = "Aufgabe 27"
        '
        'Aufgabe26
        '
        Me.Aufgabe26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe26.AutoSize = True
        Me.Aufgabe26.BackColor = System.Drawing.Color.White
        Me.Aufgabe26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe26.Location = New System.Drawing.Point(93, 503)
        Me.Aufgabe26.Name = "Aufgabe26"
        Me.Aufgabe26.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe26.TabIndex = 997
        Me.Aufgabe26.Text = "Aufgabe 26"
        '
        'Aufgabe25
        '
        Me.Aufgabe25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe25.AutoSize = True
        Me.Aufgabe25.BackColor = System.Drawing.Color.White
        Me.Aufgabe25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe25.Location = New System.Drawing.Point(93, 452)
        Me.Aufgabe25.Name = "Aufgabe25"
        Me.Aufgabe25.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe25.TabIndex = 996
        Me.Aufgabe25.Text = "Aufgabe 25"
        '
        'Aufgabe24
        '
        Me.Aufgabe24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe24.AutoSize = True
        Me.Aufgabe24.BackColor = System.Drawing.Color.White
        Me.Aufgabe24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe24.Location = New System.Drawing.Point(93, 408)
        Me.Aufgabe24.Name = "Aufgabe24"
        Me.Aufgabe24.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe24.TabIndex = 995
        Me.Aufgabe24.Text = "Aufgabe 24"
        '
        'Aufgabe23
        '
        Me.Aufgabe23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe23.AutoSize = True
        Me.Aufgabe23.BackColor = System.Drawing.Color.White
        Me.Aufgabe23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe23.Location = New System.Drawing.Point(94, 359)
        Me.Aufgabe23.Name = "Aufgabe23"
        Me.Aufgabe23.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe23.TabIndex = 994
        Me.Aufgabe23.Text = "Aufgabe 23"
        '
        'Aufgabe22
        '
        Me.Aufgabe22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe22.AutoSize = True
        Me.Aufgabe22.BackColor = System.Drawing.Color.White
        Me.Aufgabe22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe22.Location = New System.Drawing.Point(93, 299)
        Me.Aufgabe22.Name = "Aufgabe22"
        Me.Aufgabe22.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe22.TabIndex = 993
        Me.Aufgabe22.Text = "Aufgabe 22"
        '
        'Aufgabe21
        '
        Me.Aufgabe21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe21.AutoSize = True
        Me.Aufgabe21.BackColor = System.Drawing.Color.White
        Me.Aufgabe21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe21.Location = New System.Drawing.Point(93, 241)
        Me.Aufgabe21.Name = "Aufgabe21"
        Me.Aufgabe21.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe21.TabIndex = 992
        Me.Aufgabe21.Text = "Aufgabe 21"
        '
        'Aufgabe20
        '
        Me.Aufgabe20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe20.AutoSize = True
        Me.Aufgabe20.BackColor = System.Drawing.Color.White
        Me.Aufgabe20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe20.Location = New System.Drawing.Point(93, 212)
        Me.Aufgabe20.Name = "Aufgabe20"
        Me.Aufgabe20.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe20.TabIndex = 991
        Me.Aufgabe20.Text = "Aufgabe 20"
        '
        'Aufgabe19
        '
        Me.Aufgabe19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe19.AutoSize = True
        Me.Aufgabe19.BackColor = System.Drawing.Color.White
        Me.Aufgabe19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe19.Location = New System.Drawing.Point(93, 142)
        Me.Aufgabe19.Name = "Aufgabe19"
        Me.Aufgabe19.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe19.TabIndex = 990
        Me.Aufgabe19.Text = "Aufgabe 19"
        '
        'Loesung6
        '
        Me.Loesung6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6.AutoSize = True
        Me.Loesung6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6.BackColor = System.Drawing.Color.White
        Me.Loesung6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6.Location = New System.Drawing.Point(1115, 422)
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
        Me.Loesung7.Location = New System.Drawing.Point(1115, 466)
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
        Me.Loesung8.Location = New System.Drawing.Point(1115, 501)
        Me.Loesung8.Name = "Loesung8"
        Me.Loesung8.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8.TabIndex = 1227
        Me.Loesung8.Text = "Lösung"
        Me.Loesung8.UseVisualStyleBackColor = False
        Me.Loesung8.Visible = False
        '
        'Loesung9
        '
        Me.Loesung9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung9.AutoSize = True
        Me.Loesung9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung9.BackColor = System.Drawing.Color.White
        Me.Loesung9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung9.Location = New System.Drawing.Point(1115, 556)
        Me.Loesung9.Name = "Loesung9"
        Me.Loesung9.Size = New System.Drawing.Size(68, 26)
        Me.Loesung9.TabIndex = 1226
        Me.Loesung9.Text = "Lösung"
        Me.Loesung9.UseVisualStyleBackColor = False
        Me.Loesung9.Visible = False
        '
        'Loesung10
        '
        Me.Loesung10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung10.AutoSize = True
        Me.Loesung10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung10.BackColor = System.Drawing.Color.White
        Me.Loesung10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung10.Location = New System.Drawing.Point(1115, 605)
        Me.Loesung10.Name = "Loesung10"
        Me.Loesung10.Size = New System.Drawing.Size(68, 26)
        Me.Loesung10.TabIndex = 1225
        Me.Loesung10.Text = "Lösung"
        Me.Loesung10.UseVisualStyleBackColor = False
        Me.Loesung10.Visible = False
        '
        'Loesung5
        '
        Me.Loesung5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5.AutoSize = True
        Me.Loesung5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5.BackColor = System.Drawing.Color.White
        Me.Loesung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5.Location = New System.Drawing.Point(1115, 373)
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
        Me.Loesung4.Location = New System.Drawing.Point(1115, 328)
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
        Me.Loesung3.Location = New System.Drawing.Point(1115, 255)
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
        Me.Loesung2.Location = New System.Drawing.Point(1115, 210)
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
        Me.Loesung1.Location = New System.Drawing.Point(1115, 171)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 1220
        Me.Loesung1.Text = "Lösung"
        Me.Loesung1.UseVisualStyleBackColor = False
        Me.Loesung1.Visible = False
        '
        'Proz02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.Loesung6)
        Me.Controls.Add(Me.Loesung7)
        Me.Controls.Add(Me.Loesung8)
        Me.Controls.Add(Me.Loesung9)
        Me.Controls.Add(Me.Loesung10)
        Me.Controls.Add(Me.Loesung5)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Aufgabe28)
        Me.Controls.Add(Me.Aufgabe27)
        Me.Controls.Add(Me.Aufgabe26)
        Me.Controls.Add(Me.Aufgabe25)
        Me.Controls.Add(Me.Aufgabe24)
        Me.Controls.Add(Me.Aufgabe23)
        Me.Controls.Add(Me.Aufgabe22)
        Me.Controls.Add(Me.Aufgabe21)
        Me.Controls.Add(Me.Aufgabe20)
        Me.Controls.Add(Me.Aufgabe19)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Eintrag9)
        Me.Controls.Add(Me.Eintrag7)
        Me.Controls.Add(Me.Eintrag5)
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
        Me.Controls.Add(Me.Text9)
        Me.Controls.Add(Me.Text10)
        Me.Name = "Proz02"
        Me.Text = "Inhalt Prozentrechnung Seite 3"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Eintrag9 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag7 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag5 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Text10 As System.Windows.Forms.Label
    Friend WithEvents Text9 As System.Windows.Forms.Label
    Friend WithEvents Text8 As System.Windows.Forms.Label
    Friend WithEvents Text7 As System.Windows.Forms.Label
    Friend WithEvents Text6 As System.Windows.Forms.Label
    Friend WithEvents Text5 As System.Windows.Forms.Label
    Friend WithEvents Text4 As System.Windows.Forms.Label
    Friend WithEvents Text3 As System.Windows.Forms.Label
    Friend WithEvents Text2 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe28 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe27 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe26 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe25 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe24 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe23 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe22 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe21 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe20 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe19 As System.Windows.Forms.Label
    Friend WithEvents Loesung6 As System.Windows.Forms.Button
    Friend WithEvents Loesung7 As System.Windows.Forms.Button
    Friend WithEvents Loesung8 As System.Windows.Forms.Button
    Friend WithEvents Loesung9 As System.Windows.Forms.Button
    Friend WithEvents Loesung10 As System.Windows.Forms.Button
    Friend WithEvents Loesung5 As System.Windows.Forms.Button
    Friend WithEvents Loesung4 As System.Windows.Forms.Button
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
End Class
