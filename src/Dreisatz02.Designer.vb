<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dreisatz02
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dreisatz02))
		Me.Eintrag9 = New System.Windows.Forms.RichTextBox
		Me.Eintrag7 = New System.Windows.Forms.RichTextBox
		Me.Eintrag5 = New System.Windows.Forms.RichTextBox
		Me.Eintrag3 = New System.Windows.Forms.RichTextBox
		Me.Eintrag1 = New System.Windows.Forms.RichTextBox
		Me.Label25 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.Text10 = New System.Windows.Forms.Label
		Me.Text9 = New System.Windows.Forms.Label
		Me.Text8 = New System.Windows.Forms.Label
		Me.Text7 = New System.Windows.Forms.Label
		Me.Text6 = New System.Windows.Forms.Label
		Me.Text5 = New System.Windows.Forms.Label
		Me.Text4 = New System.Windows.Forms.Label
		Me.Text3 = New System.Windows.Forms.Label
		Me.Text2 = New System.Windows.Forms.Label
		Me.Text1 = New System.Windows.Forms.Label
		Me.Aufgabe30 = New System.Windows.Forms.Label
		Me.Aufgabe29 = New System.Windows.Forms.Label
		Me.Aufgabe28 = New System.Windows.Forms.Label
		Me.Aufgabe27 = New System.Windows.Forms.Label
		Me.Aufgabe26 = New System.Windows.Forms.Label
		Me.Aufgabe25 = New System.Windows.Forms.Label
		Me.Aufgabe24 = New System.Windows.Forms.Label
		Me.Aufgabe23 = New System.Windows.Forms.Label
		Me.Aufgabe22 = New System.Windows.Forms.Label
		Me.Aufgabe21 = New System.Windows.Forms.Label
		Me.Loesung6 = New System.Windows.Forms.Button
		Me.Loesung7 = New System.Windows.Forms.Button
		Me.Loesung8 = New System.Windows.Forms.Button
		Me.Loesung9 = New System.Windows.Forms.Button
		Me.Loesung10 = New System.Windows.Forms.Button
		Me.Loesung5 = New System.Windows.Forms.Button
		Me.Loesung4 = New System.Windows.Forms.Button
		Me.Loesung3 = New System.Windows.Forms.Button
		Me.Loesung2 = New System.Windows.Forms.Button
		Me.Loesung1 = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'Eintrag9
		'
		Me.Eintrag9.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Eintrag9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Eintrag9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Eintrag9.Location = New System.Drawing.Point(973, 556)
		Me.Eintrag9.MaxLength = 3
		Me.Eintrag9.Multiline = False
		Me.Eintrag9.Name = "Eintrag9"
		Me.Eintrag9.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
		Me.Eintrag9.Size = New System.Drawing.Size(30, 20)
		Me.Eintrag9.TabIndex = 906
		Me.Eintrag9.Text = ""
		Me.Eintrag9.Visible = False
		Me.Eintrag9.WordWrap = False
		'
		'Eintrag7
		'
		Me.Eintrag7.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Eintrag7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Eintrag7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Eintrag7.Location = New System.Drawing.Point(884, 429)
		Me.Eintrag7.MaxLength = 5
		Me.Eintrag7.Multiline = False
		Me.Eintrag7.Name = "Eintrag7"
		Me.Eintrag7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
		Me.Eintrag7.Size = New System.Drawing.Size(50, 20)
		Me.Eintrag7.TabIndex = 902
		Me.Eintrag7.Text = ""
		Me.Eintrag7.Visible = False
		Me.Eintrag7.WordWrap = False
		'
		'Eintrag5
		'
		Me.Eintrag5.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Eintrag5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Eintrag5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Eintrag5.Location = New System.Drawing.Point(897, 323)
		Me.Eintrag5.MaxLength = 6
		Me.Eintrag5.Multiline = False
		Me.Eintrag5.Name = "Eintrag5"
		Me.Eintrag5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
		Me.Eintrag5.Size = New System.Drawing.Size(54, 20)
		Me.Eintrag5.TabIndex = 898
		Me.Eintrag5.Text = ""
		Me.Eintrag5.Visible = False
		Me.Eintrag5.WordWrap = False
		'
		'Eintrag3
		'
		Me.Eintrag3.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Eintrag3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Eintrag3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Eintrag3.Location = New System.Drawing.Point(941, 239)
		Me.Eintrag3.MaxLength = 4
		Me.Eintrag3.Multiline = False
		Me.Eintrag3.Name = "Eintrag3"
		Me.Eintrag3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
		Me.Eintrag3.Size = New System.Drawing.Size(40, 20)
		Me.Eintrag3.TabIndex = 894
		Me.Eintrag3.Text = ""
		Me.Eintrag3.Visible = False
		Me.Eintrag3.WordWrap = False
		'
		'Eintrag1
		'
		Me.Eintrag1.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Eintrag1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Eintrag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Eintrag1.Location = New System.Drawing.Point(776, 156)
		Me.Eintrag1.MaxLength = 4
		Me.Eintrag1.Multiline = False
		Me.Eintrag1.Name = "Eintrag1"
		Me.Eintrag1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
		Me.Eintrag1.Size = New System.Drawing.Size(40, 20)
		Me.Eintrag1.TabIndex = 890
		Me.Eintrag1.Text = ""
		Me.Eintrag1.Visible = False
		Me.Eintrag1.WordWrap = False
		'
		'Label25
		'
		Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Label25.AutoSize = True
		Me.Label25.BackColor = System.Drawing.Color.White
		Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label25.Location = New System.Drawing.Point(1070, 730)
		Me.Label25.Name = "Label25"
		Me.Label25.Size = New System.Drawing.Size(52, 16)
		Me.Label25.TabIndex = 868
		Me.Label25.Text = "zurück"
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
		Me.Label22.TabIndex = 867
		Me.Label22.Text = "mehr ..."
		'
		'Text10
		'
		Me.Text10.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Text10.AutoSize = True
		Me.Text10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text10.Location = New System.Drawing.Point(264, 606)
		Me.Text10.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
		Me.Text10.Name = "Text10"
		Me.Text10.Size = New System.Drawing.Size(633, 16)
		Me.Text10.TabIndex = 929
		Me.Text10.Text = "3 Arbeiter entladen in 5 Stunden 15 t Zement. In wie viel Stunden  entladen 7 Ar" & _
			"beiter 21 t?   "
		'
		'Text9
		'
		Me.Text9.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Text9.AutoSize = True
		Me.Text9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text9.Location = New System.Drawing.Point(264, 556)
		Me.Text9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
		Me.Text9.Name = "Text9"
		Me.Text9.Size = New System.Drawing.Size(640, 32)
		Me.Text9.TabIndex = 928
		Me.Text9.Text = "Ein 168-m³-Tank wird durch zwei Zuleitungen gefüllt, die 180 und 240 Liter je Min" & _
			"ute liefern.    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie lange dauert das Füllen, wenn beide Leitungen in Betrieb sind?"
		'
		'Text8
		'
		Me.Text8.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Text8.AutoSize = True
		Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text8.Location = New System.Drawing.Point(264, 486)
		Me.Text8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
		Me.Text8.Name = "Text8"
		Me.Text8.Size = New System.Drawing.Size(705, 48)
		Me.Text8.TabIndex = 927
		Me.Text8.Text = resources.GetString("Text8.Text")
		'
		'Text7
		'
		Me.Text7.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Text7.AutoSize = True
		Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text7.Location = New System.Drawing.Point(264, 429)
		Me.Text7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
		Me.Text7.Name = "Text7"
		Me.Text7.Size = New System.Drawing.Size(554, 32)
		Me.Text7.TabIndex = 926
		Me.Text7.Text = "Die Bahnfracht für eine Sendung im Gesamtgewicht von 2 630 kg kostet 360 €.    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie hoch sind die Kosten für 452 kg?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		'
		'Text6
		'
		Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Text6.AutoSize = True
		Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text6.Location = New System.Drawing.Point(264, 379)
		Me.Text6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
		Me.Text6.Name = "Text6"
		Me.Text6.Size = New System.Drawing.Size(548, 32)
		Me.Text6.TabIndex = 925
		Me.Text6.Text = "Eine Baumaßnahme dauert 4 Tage, wenn 6 Arbeiter täglich 8 Stunden arbeiten." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie lange brauchen 8 Arbeiter bei 9 st" & _
			"ündiger Arbeitszeit für diese Arbeit?"
		'
		'Text5
		'
		Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Text5.AutoSize = True
		Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text5.Location = New System.Drawing.Point(264, 324)
		Me.Text5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
		Me.Text5.Name = "Text5"
		Me.Text5.Size = New System.Drawing.Size(565, 32)
		Me.Text5.TabIndex = 924
		Me.Text5.Text = "Ein Computer 'korrigiert' 26 Prüfungsarbeiten mit je 15 Aufgaben in 22½ Minuten. " & _
			"  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie lange benötigt er für 120 Arbeiten mit je 24 Fragen?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
		'
		'Text4
		'
		Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Text4.AutoSize = True
		Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text4.Location = New System.Drawing.Point(264, 286)
		Me.Text4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
		Me.Text4.Name = "Text4"
		Me.Text4.Size = New System.Drawing.Size(531, 16)
		Me.Text4.TabIndex = 923
		Me.Text4.Text = "Ein Geschäft verkauft in 30 Tagen 690 kg Ware. Wie lange reichen 207 kg?   "
		'
		'Text3
		'
		Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Text3.AutoSize = True
		Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text3.Location = New System.Drawing.Point(264, 240)
		Me.Text3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
		Me.Text3.Name = "Text3"
		Me.Text3.Size = New System.Drawing.Size(595, 32)
		Me.Text3.TabIndex = 922
		Me.Text3.Text = "25 Arbeiter stellen in 32 Tagen bei täglich 7 Stunden ein Sportfeld von 8 000 m² " & _
			"fertig. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "In wie vielen Tagen zu 8 Stunden schaffen 20 Arbeiter ein 12 000 m² Feld?"
		'
		'Text2
		'
		Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Text2.AutoSize = True
		Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text2.Location = New System.Drawing.Point(264, 196)
		Me.Text2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
		Me.Text2.Name = "Text2"
		Me.Text2.Size = New System.Drawing.Size(550, 32)
		Me.Text2.TabIndex = 921
		Me.Text2.Text = "300 l Öl reichen für 20 Lampen, die an 25 Tagen jeweils 6 Stunden brennen.      " & _
			" " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie viel Öl benötigen 18 Lampen, die an 30 Tagen jeweils 5 Stunden brennen?"
		'
		'Text1
		'
		Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Text1.AutoSize = True
		Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text1.Location = New System.Drawing.Point(264, 156)
		Me.Text1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
		Me.Text1.Name = "Text1"
		Me.Text1.Size = New System.Drawing.Size(432, 32)
		Me.Text1.TabIndex = 920
		Me.Text1.Text = "Für einen Pudding für 4 Personen braucht man 0,5 l Milch.        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie viel Liter braucht man für einen Pudding für" & _
			" 10 Personen?"
		'
		'Aufgabe30
		'
		Me.Aufgabe30.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Aufgabe30.AutoSize = True
		Me.Aufgabe30.BackColor = System.Drawing.Color.White
		Me.Aufgabe30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Aufgabe30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Aufgabe30.Location = New System.Drawing.Point(148, 605)
		Me.Aufgabe30.Name = "Aufgabe30"
		Me.Aufgabe30.Size = New System.Drawing.Size(88, 18)
		Me.Aufgabe30.TabIndex = 919
		Me.Aufgabe30.Text = "Aufgabe 30"
		'
		'Aufgabe29
		'
		Me.Aufgabe29.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Aufgabe29.AutoSize = True
		Me.Aufgabe29.BackColor = System.Drawing.Color.White
		Me.Aufgabe29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Aufgabe29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Aufgabe29.Location = New System.Drawing.Point(146, 555)
		Me.Aufgabe29.Name = "Aufgabe29"
		Me.Aufgabe29.Size = New System.Drawing.Size(88, 18)
		Me.Aufgabe29.TabIndex = 918
		Me.Aufgabe29.Text = "Aufgabe 29"
		'
		'Aufgabe28
		'
		Me.Aufgabe28.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Aufgabe28.AutoSize = True
		Me.Aufgabe28.BackColor = System.Drawing.Color.White
		Me.Aufgabe28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Aufgabe28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Aufgabe28.Location = New System.Drawing.Point(147, 485)
		Me.Aufgabe28.Name = "Aufgabe28"
		Me.Aufgabe28.Size = New System.Drawing.Size(88, 18)
		Me.Aufgabe28.TabIndex = 917
		Me.Aufgabe28.Text = "Aufgabe 28"
		'
		'Aufgabe27
		'
		Me.Aufgabe27.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Aufgabe27.AutoSize = True
		Me.Aufgabe27.BackColor = System.Drawing.Color.White
		Me.Aufgabe27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Aufgabe27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Aufgabe27.Location = New System.Drawing.Point(144, 429)
		Me.Aufgabe27.Name = "Aufgabe27"
		Me.Aufgabe27.Size = New System.Drawing.Size(88, 18)
		Me.Aufgabe27.TabIndex = 916
		Me.Aufgabe27.Text = "Aufgabe 27"
		'
		'Aufgabe26
		'
		Me.Aufgabe26.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Aufgabe26.AutoSize = True
		Me.Aufgabe26.BackColor = System.Drawing.Color.White
		Me.Aufgabe26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Aufgabe26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Aufgabe26.Location = New System.Drawing.Point(144, 378)
		Me.Aufgabe26.Name = "Aufgabe26"
		Me.Aufgabe26.Size = New System.Drawing.Size(88, 18)
		Me.Aufgabe26.TabIndex = 915
		Me.Aufgabe26.Text = "Aufgabe 26"
		'
		'Aufgabe25
		'
		Me.Aufgabe25.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Aufgabe25.AutoSize = True
		Me.Aufgabe25.BackColor = System.Drawing.Color.White
		Me.Aufgabe25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Aufgabe25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Aufgabe25.Location = New System.Drawing.Point(144, 324)
		Me.Aufgabe25.Name = "Aufgabe25"
		Me.Aufgabe25.Size = New System.Drawing.Size(88, 18)
		Me.Aufgabe25.TabIndex = 914
		Me.Aufgabe25.Text = "Aufgabe 25"
		'
		'Aufgabe24
		'
		Me.Aufgabe24.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Aufgabe24.AutoSize = True
		Me.Aufgabe24.BackColor = System.Drawing.Color.White
		Me.Aufgabe24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Aufgabe24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Aufgabe24.Location = New System.Drawing.Point(143, 286)
		Me.Aufgabe24.Name = "Aufgabe24"
		Me.Aufgabe24.Size = New System.Drawing.Size(88, 18)
		Me.Aufgabe24.TabIndex = 913
		Me.Aufgabe24.Text = "Aufgabe 24"
		'
		'Aufgabe23
		'
		Me.Aufgabe23.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Aufgabe23.AutoSize = True
		Me.Aufgabe23.BackColor = System.Drawing.Color.White
		Me.Aufgabe23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Aufgabe23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Aufgabe23.Location = New System.Drawing.Point(143, 240)
		Me.Aufgabe23.Name = "Aufgabe23"
		Me.Aufgabe23.Size = New System.Drawing.Size(88, 18)
		Me.Aufgabe23.TabIndex = 912
		Me.Aufgabe23.Text = "Aufgabe 23"
		'
		'Aufgabe22
		'
		Me.Aufgabe22.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Aufgabe22.AutoSize = True
		Me.Aufgabe22.BackColor = System.Drawing.Color.White
		Me.Aufgabe22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Aufgabe22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Aufgabe22.Location = New System.Drawing.Point(143, 196)
		Me.Aufgabe22.Name = "Aufgabe22"
		Me.Aufgabe22.Size = New System.Drawing.Size(88, 18)
		Me.Aufgabe22.TabIndex = 911
		Me.Aufgabe22.Text = "Aufgabe 22"
		'
		'Aufgabe21
		'
		Me.Aufgabe21.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Aufgabe21.AutoSize = True
		Me.Aufgabe21.BackColor = System.Drawing.Color.White
		Me.Aufgabe21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Aufgabe21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Aufgabe21.Location = New System.Drawing.Point(143, 156)
		Me.Aufgabe21.Name = "Aufgabe21"
		Me.Aufgabe21.Size = New System.Drawing.Size(88, 18)
		Me.Aufgabe21.TabIndex = 910
		Me.Aufgabe21.Text = "Aufgabe 21"
		'
		'Loesung6
		'
		Me.Loesung6.Anchor = System.Windows.Forms.AnchorStyles.None
		Me.Loesung6.AutoSize = True
		Me.Loesung6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.Loesung6.BackColor = System.Drawing.Color.White
		Me.Loesung6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Loesung6.Location = New System.Drawing.Point(1070, 378)
		Me.Loesung6.Name = "Loesung6"
		Me.Loesung6.Size = New System.Drawing.Size(72, 26)
		Me.Loesung6.TabIndex = 1219
		Me.Loesung6.Text = "Lösung "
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
		Me.Loesung7.Location = New System.Drawing.Point(1070, 426)
		Me.Loesung7.Name = "Loesung7"
		Me.Loesung7.Size = New System.Drawing.Size(72, 26)
		Me.Loesung7.TabIndex = 1218
		Me.Loesung7.Text = "Lösung "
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
		Me.Loesung8.Location = New System.Drawing.Point(1070, 516)
		Me.Loesung8.Name = "Loesung8"
		Me.Loesung8.Size = New System.Drawing.Size(72, 26)
		Me.Loesung8.TabIndex = 1217
		Me.Loesung8.Text = "Lösung "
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
		Me.Loesung9.Location = New System.Drawing.Point(1070, 555)
		Me.Loesung9.Name = "Loesung9"
		Me.Loesung9.Size = New System.Drawing.Size(72, 26)
		Me.Loesung9.TabIndex = 1216
		Me.Loesung9.Text = "Lösung "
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
		Me.Loesung10.Location = New System.Drawing.Point(1070, 603)
		Me.Loesung10.Name = "Loesung10"
		Me.Loesung10.Size = New System.Drawing.Size(72, 26)
		Me.Loesung10.TabIndex = 1215
		Me.Loesung10.Text = "Lösung "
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
		Me.Loesung5.Location = New System.Drawing.Point(1070, 322)
		Me.Loesung5.Name = "Loesung5"
		Me.Loesung5.Size = New System.Drawing.Size(72, 26)
		Me.Loesung5.TabIndex = 1214
		Me.Loesung5.Text = "Lösung "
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
		Me.Loesung4.Location = New System.Drawing.Point(1070, 283)
		Me.Loesung4.Name = "Loesung4"
		Me.Loesung4.Size = New System.Drawing.Size(72, 26)
		Me.Loesung4.TabIndex = 1213
		Me.Loesung4.Text = "Lösung "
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
		Me.Loesung3.Location = New System.Drawing.Point(1070, 238)
		Me.Loesung3.Name = "Loesung3"
		Me.Loesung3.Size = New System.Drawing.Size(72, 26)
		Me.Loesung3.TabIndex = 1212
		Me.Loesung3.Text = "Lösung "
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
		Me.Loesung2.Location = New System.Drawing.Point(1070, 194)
		Me.Loesung2.Name = "Loesung2"
		Me.Loesung2.Size = New System.Drawing.Size(72, 26)
		Me.Loesung2.TabIndex = 1211
		Me.Loesung2.Text = "Lösung "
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
		Me.Loesung1.Location = New System.Drawing.Point(1070, 155)
		Me.Loesung1.Name = "Loesung1"
		Me.Loesung1.Size = New System.Drawing.Size(72, 26)
		Me.Loesung1.TabIndex = 1210
		Me.Loesung1.Text = "Lösung "
		Me.Loesung1.UseVisualStyleBackColor = False
		Me.Loesung1.Visible = False
		'
		'Dreisatz02
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
		Me.ClientSize = New System.Drawing.Size(1284, 784)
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
		Me.Controls.Add(Me.Text6)
		Me.Controls.Add(Me.Aufgabe30)
		Me.Controls.Add(Me.Aufgabe29)
		Me.Controls.Add(Me.Aufgabe28)
		Me.Controls.Add(Me.Aufgabe27)
		Me.Controls.Add(Me.Aufgabe26)
		Me.Controls.Add(Me.Aufgabe25)
		Me.Controls.Add(Me.Aufgabe24)
		Me.Controls.Add(Me.Aufgabe23)
		Me.Controls.Add(Me.Aufgabe22)
		Me.Controls.Add(Me.Aufgabe21)
		Me.Controls.Add(Me.Eintrag9)
		Me.Controls.Add(Me.Eintrag7)
		Me.Controls.Add(Me.Eintrag5)
		Me.Controls.Add(Me.Eintrag3)
		Me.Controls.Add(Me.Eintrag1)
		Me.Controls.Add(Me.Label25)
		Me.Controls.Add(Me.Label22)
		Me.Controls.Add(Me.Text1)
		Me.Controls.Add(Me.Text2)
		Me.Controls.Add(Me.Text3)
		Me.Controls.Add(Me.Text4)
		Me.Controls.Add(Me.Text5)
		Me.Controls.Add(Me.Text8)
		Me.Controls.Add(Me.Text7)
		Me.Controls.Add(Me.Text9)
		Me.Controls.Add(Me.Text10)
		Me.Name = "Dreisatz02"
		Me.Text = "Dreisatz Inhalt Seite 3"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		Me.ResumeLayout(False)
		Me.PerformLayout

End Sub
	Friend WithEvents Eintrag9 As System.Windows.Forms.RichTextBox
	Friend WithEvents Eintrag7 As System.Windows.Forms.RichTextBox
	Friend WithEvents Eintrag5 As System.Windows.Forms.RichTextBox
	Friend WithEvents Eintrag3 As System.Windows.Forms.RichTextBox
	Friend WithEvents Eintrag1 As System.Windows.Forms.RichTextBox
	Friend WithEvents Label25 As System.Windows.Forms.Label
	Friend WithEvents Label22 As System.Windows.Forms.Label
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
	Friend WithEvents Aufgabe30 As System.Windows.Forms.Label
	Friend WithEvents Aufgabe29 As System.Windows.Forms.Label
	Friend WithEvents Aufgabe28 As System.Windows.Forms.Label
	Friend WithEvents Aufgabe27 As System.Windows.Forms.Label
	Friend WithEvents Aufgabe26 As System.Windows.Forms.Label
	Friend WithEvents Aufgabe25 As System.Windows.Forms.Label
	Friend WithEvents Aufgabe24 As System.Windows.Forms.Label
	Friend WithEvents Aufgabe23 As System.Windows.Forms.Label
	Friend WithEvents Aufgabe22 As System.Windows.Forms.Label
	Friend WithEvents Aufgabe21 As System.Windows.Forms.Label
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
