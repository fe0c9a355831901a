<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dreisatz0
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
        Me.Label22 = New System.Windows.Forms.Label()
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
        Me.Rechner = New System.Windows.Forms.Button()
        Me.Aufgabe10 = New System.Windows.Forms.Label()
        Me.Aufgabe9 = New System.Windows.Forms.Label()
        Me.Aufgabe8 = New System.Windows.Forms.Label()
        Me.Aufgabe7 = New System.Windows.Forms.Label()
        Me.Aufgabe6 = New System.Windows.Forms.Label()
        Me.Aufgabe5 = New System.Windows.Forms.Label()
        Me.Aufgabe4 = New System.Windows.Forms.Label()
        Me.Aufgabe3 = New System.Windows.Forms.Label()
        Me.Aufgabe2 = New System.Windows.Forms.Label()
        Me.Aufgabe1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AufgabeP1 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Eintrag1 = New System.Windows.Forms.RichTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Eintrag3 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag5 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag7 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag9 = New System.Windows.Forms.RichTextBox()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Loesung4 = New System.Windows.Forms.Button()
        Me.Loesung5 = New System.Windows.Forms.Button()
        Me.Loesung10 = New System.Windows.Forms.Button()
        Me.Loesung9 = New System.Windows.Forms.Button()
        Me.Loesung8 = New System.Windows.Forms.Button()
        Me.Loesung7 = New System.Windows.Forms.Button()
        Me.Loesung6 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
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
        Me.Label22.TabIndex = 249
        Me.Label22.Text = "mehr ..."
        '
        'Text10
        '
        Me.Text10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text10.AutoSize = True
        Me.Text10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text10.Location = New System.Drawing.Point(186, 685)
        Me.Text10.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text10.Name = "Text10"
        Me.Text10.Size = New System.Drawing.Size(513, 32)
        Me.Text10.TabIndex = 241
        Me.Text10.Text = "Für einen Ballen Kleiderstoff von 32,4 m Länge zahlt ein Betrieb 436,80 €.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie viel kostet ein 2,15" & _
    " m langer Stoffballen?  "
        '
        'Text9
        '
        Me.Text9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text9.AutoSize = True
        Me.Text9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9.Location = New System.Drawing.Point(185, 608)
        Me.Text9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text9.Name = "Text9"
        Me.Text9.Size = New System.Drawing.Size(586, 32)
        Me.Text9.TabIndex = 240
        Me.Text9.Text = "Aus 50 kg Rohkaffee erhält man 43,3 kg Röstkaffee.                           " & _
    "                                             " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie hoch ist der Röst" & _
    "verlust bei einer Tagesproduktion von 22 650 kg Röstkaffee?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Text8
        '
        Me.Text8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8.AutoSize = True
        Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.Location = New System.Drawing.Point(186, 559)
        Me.Text8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text8.Name = "Text8"
        Me.Text8.Size = New System.Drawing.Size(698, 32)
        Me.Text8.TabIndex = 239
        Me.Text8.Text = "Einen Auftrag sollen 24 Arbeiter in 9 Arbeitstagen erledigen. Wegen Krankheit fal" & _
    "len 6 Arbeiter aus.   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "In wie viel Tagen ist der Auftrag jetzt e" & _
    "rledigt?"
        '
        'Text7
        '
        Me.Text7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7.AutoSize = True
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.Location = New System.Drawing.Point(186, 513)
        Me.Text7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text7.Name = "Text7"
        Me.Text7.Size = New System.Drawing.Size(590, 32)
        Me.Text7.TabIndex = 238
        Me.Text7.Text = "Für das Eindecken eines Daches von 408 m² braucht ein Dachdecker 10 200 Platten." & _
    " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie viele Platten benötigt er für ein 381 m² großes Dach?"
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.AutoSize = True
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Location = New System.Drawing.Point(186, 455)
        Me.Text6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text6.Name = "Text6"
        Me.Text6.Size = New System.Drawing.Size(565, 32)
        Me.Text6.TabIndex = 237
        Me.Text6.Text = "Ein Vertreter erhält bei einem Umsatz von 109 200 € eine Prämie von 1 146,60 €.  " & _
    " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie hoch ist seine Prämie, wenn er den Umsatz um 8 400 € steigert?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.AutoSize = True
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(186, 415)
        Me.Text5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(626, 16)
        Me.Text5.TabIndex = 236
        Me.Text5.Text = "Ein Großhändler bezieht 805 kg einer Ware für insgesamt 4 830 €. Wie viel kosten " & _
    "245 kg? "
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.AutoSize = True
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(186, 370)
        Me.Text4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(478, 16)
        Me.Text4.TabIndex = 235
        Me.Text4.Text = "28 Ordner kosten 156,80 €. Wie viel kosten 34 Ordner?                         "
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.AutoSize = True
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(186, 324)
        Me.Text3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(592, 32)
        Me.Text3.TabIndex = 234
        Me.Text3.Text = "Ein Fuhrpark besteht aus 13 Fahrzeugen, die monatlich 6 175 l Benzin verbrauchen." & _
    "    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie hoch ist der monatliche Verbrauch in l, wenn 2 Fahrzeuge dazu kommen?"
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.AutoSize = True
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(185, 282)
        Me.Text2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(805, 16)
        Me.Text2.TabIndex = 233
        Me.Text2.Text = "Für Waren im Wert von 16 000 € muss der Empfänger 3 200 € Zoll bezahlen. Wie viel" & _
    " Zoll kosten Waren von 7 000 €? "
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.AutoSize = True
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(186, 241)
        Me.Text1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(628, 16)
        Me.Text1.TabIndex = 232
        Me.Text1.Text = "Für 60 Tage Aushilfsarbeit bekommt ein Schüler 546 €. Wie viel € bekommt er für 7" & _
    "6 Tage?"
        '
        'Rechner
        '
        Me.Rechner.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Rechner.AutoSize = True
        Me.Rechner.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Rechner.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Rechner.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rechner.Location = New System.Drawing.Point(843, 175)
        Me.Rechner.Name = "Rechner"
        Me.Rechner.Size = New System.Drawing.Size(281, 41)
        Me.Rechner.TabIndex = 231
        Me.Rechner.Text = "Brauchen Sie den Windows-Rechner?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bitte klicken."
        Me.Rechner.UseVisualStyleBackColor = False
        '
        'Aufgabe10
        '
        Me.Aufgabe10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe10.AutoSize = True
        Me.Aufgabe10.BackColor = System.Drawing.Color.White
        Me.Aufgabe10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe10.Location = New System.Drawing.Point(82, 685)
        Me.Aufgabe10.Name = "Aufgabe10"
        Me.Aufgabe10.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe10.TabIndex = 223
        Me.Aufgabe10.Text = "Aufgabe 10"
        '
        'Aufgabe9
        '
        Me.Aufgabe9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe9.AutoSize = True
        Me.Aufgabe9.BackColor = System.Drawing.Color.White
        Me.Aufgabe9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe9.Location = New System.Drawing.Point(82, 609)
        Me.Aufgabe9.Name = "Aufgabe9"
        Me.Aufgabe9.Size = New System.Drawing.Size(80, 18)
        Me.Aufgabe9.TabIndex = 222
        Me.Aufgabe9.Text = "Aufgabe 9"
        '
        'Aufgabe8
        '
        Me.Aufgabe8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe8.AutoSize = True
        Me.Aufgabe8.BackColor = System.Drawing.Color.White
        Me.Aufgabe8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe8.Location = New System.Drawing.Point(82, 559)
        Me.Aufgabe8.Name = "Aufgabe8"
        Me.Aufgabe8.Size = New System.Drawing.Size(80, 18)
        Me.Aufgabe8.TabIndex = 221
        Me.Aufgabe8.Text = "Aufgabe 8"
        '
        'Aufgabe7
        '
        Me.Aufgabe7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe7.AutoSize = True
        Me.Aufgabe7.BackColor = System.Drawing.Color.White
        Me.Aufgabe7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe7.Location = New System.Drawing.Point(82, 513)
        Me.Aufgabe7.Name = "Aufgabe7"
        Me.Aufgabe7.Size = New System.Drawing.Size(80, 18)
        Me.Aufgabe7.TabIndex = 220
        Me.Aufgabe7.Text = "Aufgabe 7"
        '
        'Aufgabe6
        '
        Me.Aufgabe6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe6.AutoSize = True
        Me.Aufgabe6.BackColor = System.Drawing.Color.White
        Me.Aufgabe6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe6.Location = New System.Drawing.Point(82, 455)
        Me.Aufgabe6.Name = "Aufgabe6"
        Me.Aufgabe6.Size = New System.Drawing.Size(80, 18)
        Me.Aufgabe6.TabIndex = 219
        Me.Aufgabe6.Text = "Aufgabe 6"
        '
        'Aufgabe5
        '
        Me.Aufgabe5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5.AutoSize = True
        Me.Aufgabe5.BackColor = System.Drawing.Color.White
        Me.Aufgabe5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5.Location = New System.Drawing.Point(83, 415)
        Me.Aufgabe5.Name = "Aufgabe5"
        Me.Aufgabe5.Size = New System.Drawing.Size(80, 18)
        Me.Aufgabe5.TabIndex = 218
        Me.Aufgabe5.Text = "Aufgabe 5"
        '
        'Aufgabe4
        '
        Me.Aufgabe4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe4.AutoSize = True
        Me.Aufgabe4.BackColor = System.Drawing.Color.White
        Me.Aufgabe4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe4.Location = New System.Drawing.Point(82, 369)
        Me.Aufgabe4.Name = "Aufgabe4"
        Me.Aufgabe4.Size = New System.Drawing.Size(80, 18)
        Me.Aufgabe4.TabIndex = 217
        Me.Aufgabe4.Text = "Aufgabe 4"
        '
        'Aufgabe3
        '
        Me.Aufgabe3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3.AutoSize = True
        Me.Aufgabe3.BackColor = System.Drawing.Color.White
        Me.Aufgabe3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3.Location = New System.Drawing.Point(82, 324)
        Me.Aufgabe3.Name = "Aufgabe3"
        Me.Aufgabe3.Size = New System.Drawing.Size(80, 18)
        Me.Aufgabe3.TabIndex = 216
        Me.Aufgabe3.Text = "Aufgabe 3"
        '
        'Aufgabe2
        '
        Me.Aufgabe2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2.AutoSize = True
        Me.Aufgabe2.BackColor = System.Drawing.Color.White
        Me.Aufgabe2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2.Location = New System.Drawing.Point(82, 282)
        Me.Aufgabe2.Name = "Aufgabe2"
        Me.Aufgabe2.Size = New System.Drawing.Size(80, 18)
        Me.Aufgabe2.TabIndex = 215
        Me.Aufgabe2.Text = "Aufgabe 2"
        '
        'Aufgabe1
        '
        Me.Aufgabe1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1.AutoSize = True
        Me.Aufgabe1.BackColor = System.Drawing.Color.White
        Me.Aufgabe1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1.Location = New System.Drawing.Point(82, 241)
        Me.Aufgabe1.Name = "Aufgabe1"
        Me.Aufgabe1.Size = New System.Drawing.Size(80, 18)
        Me.Aufgabe1.TabIndex = 213
        Me.Aufgabe1.Text = "Aufgabe 1"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(179, 76)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(927, 37)
        Me.Label1.TabIndex = 211
        Me.Label1.Text = "Proportionale und antiproportionale Zuordnungen (Dreisatz)"
        '
        'AufgabeP1
        '
        Me.AufgabeP1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AufgabeP1.AutoSize = True
        Me.AufgabeP1.BackColor = System.Drawing.Color.White
        Me.AufgabeP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AufgabeP1.ForeColor = System.Drawing.Color.Black
        Me.AufgabeP1.Location = New System.Drawing.Point(410, 25)
        Me.AufgabeP1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.AufgabeP1.Name = "AufgabeP1"
        Me.AufgabeP1.Size = New System.Drawing.Size(464, 37)
        Me.AufgabeP1.TabIndex = 210
        Me.AufgabeP1.Text = "Wie löse ich Matheaufgaben?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(991, 730)
        Me.Label25.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(101, 16)
        Me.Label25.TabIndex = 356
        Me.Label25.Text = "(c) M. Mustermann"
        '
        'Eintrag1
        '
        Me.Eintrag1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag1.Location = New System.Drawing.Point(896, 240)
        Me.Eintrag1.MaxLength = 6
        Me.Eintrag1.Multiline = False
        Me.Eintrag1.Name = "Eintrag1"
        Me.Eintrag1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag1.Size = New System.Drawing.Size(54, 20)
        Me.Eintrag1.TabIndex = 762
        Me.Eintrag1.Text = ""
        Me.Eintrag1.Visible = False
        Me.Eintrag1.WordWrap = False
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(196, 133)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(293, 20)
        Me.Label3.TabIndex = 764
        Me.Label3.Text = "Klicken Sie auf eine Aufgabe Ihrer Wahl!"
        '
        'Eintrag3
        '
        Me.Eintrag3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag3.Location = New System.Drawing.Point(844, 324)
        Me.Eintrag3.MaxLength = 4
        Me.Eintrag3.Multiline = False
        Me.Eintrag3.Name = "Eintrag3"
        Me.Eintrag3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag3.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag3.TabIndex = 767
        Me.Eintrag3.Text = ""
        Me.Eintrag3.Visible = False
        Me.Eintrag3.WordWrap = False
        '
        'Eintrag5
        '
        Me.Eintrag5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag5.Location = New System.Drawing.Point(888, 413)
        Me.Eintrag5.MaxLength = 4
        Me.Eintrag5.Multiline = False
        Me.Eintrag5.Name = "Eintrag5"
        Me.Eintrag5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag5.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag5.TabIndex = 771
        Me.Eintrag5.Text = ""
        Me.Eintrag5.Visible = False
        Me.Eintrag5.WordWrap = False
        '
        'Eintrag7
        '
        Me.Eintrag7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag7.Location = New System.Drawing.Point(859, 511)
        Me.Eintrag7.MaxLength = 4
        Me.Eintrag7.Multiline = False
        Me.Eintrag7.Name = "Eintrag7"
        Me.Eintrag7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag7.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag7.TabIndex = 775
        Me.Eintrag7.Text = ""
        Me.Eintrag7.Visible = False
        Me.Eintrag7.WordWrap = False
        '
        'Eintrag9
        '
        Me.Eintrag9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag9.Location = New System.Drawing.Point(836, 606)
        Me.Eintrag9.MaxLength = 8
        Me.Eintrag9.Multiline = False
        Me.Eintrag9.Name = "Eintrag9"
        Me.Eintrag9.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag9.Size = New System.Drawing.Size(72, 20)
        Me.Eintrag9.TabIndex = 779
        Me.Eintrag9.Text = ""
        Me.Eintrag9.Visible = False
        Me.Eintrag9.WordWrap = False
        '
        'Loesung1
        '
        Me.Loesung1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1.AutoSize = True
        Me.Loesung1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1.BackColor = System.Drawing.Color.White
        Me.Loesung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1.Location = New System.Drawing.Point(1130, 241)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(72, 26)
        Me.Loesung1.TabIndex = 1189
        Me.Loesung1.Text = "Lösung "
        Me.Loesung1.UseVisualStyleBackColor = False
        Me.Loesung1.Visible = False
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(196, 175)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(352, 40)
        Me.Label2.TabIndex = 1199
        Me.Label2.Text = "Tragen Sie dann Ihr Ergebnis in das Feld ein." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bestätigen Sie Ihre Eingabe mit der Enter-Taste." & _
    ""
        '
        'Loesung2
        '
        Me.Loesung2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2.AutoSize = True
        Me.Loesung2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2.BackColor = System.Drawing.Color.White
        Me.Loesung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2.Location = New System.Drawing.Point(1130, 282)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(72, 26)
        Me.Loesung2.TabIndex = 1200
        Me.Loesung2.Text = "Lösung "
        Me.Loesung2.UseVisualStyleBackColor = False
        Me.Loesung2.Visible = False
        '
        'Loesung3
        '
        Me.Loesung3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3.AutoSize = True
        Me.Loesung3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3.BackColor = System.Drawing.Color.White
        Me.Loesung3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3.Location = New System.Drawing.Point(1130, 325)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(72, 26)
        Me.Loesung3.TabIndex = 1201
        Me.Loesung3.Text = "Lösung "
        Me.Loesung3.UseVisualStyleBackColor = False
        Me.Loesung3.Visible = False
        '
        'Loesung4
        '
        Me.Loesung4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4.AutoSize = True
        Me.Loesung4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4.BackColor = System.Drawing.Color.White
        Me.Loesung4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4.Location = New System.Drawing.Point(1130, 370)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(72, 26)
        Me.Loesung4.TabIndex = 1202
        Me.Loesung4.Text = "Lösung "
        Me.Loesung4.UseVisualStyleBackColor = False
        Me.Loesung4.Visible = False
        '
        'Loesung5
        '
        Me.Loesung5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5.AutoSize = True
        Me.Loesung5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5.BackColor = System.Drawing.Color.White
        Me.Loesung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5.Location = New System.Drawing.Point(1130, 416)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(72, 26)
        Me.Loesung5.TabIndex = 1203
        Me.Loesung5.Text = "Lösung "
        Me.Loesung5.UseVisualStyleBackColor = False
        Me.Loesung5.Visible = False
        '
        'Loesung10
        '
        Me.Loesung10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung10.AutoSize = True
        Me.Loesung10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung10.BackColor = System.Drawing.Color.White
        Me.Loesung10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung10.Location = New System.Drawing.Point(1130, 685)
        Me.Loesung10.Name = "Loesung10"
        Me.Loesung10.Size = New System.Drawing.Size(72, 26)
        Me.Loesung10.TabIndex = 1205
        Me.Loesung10.Text = "Lösung "
        Me.Loesung10.UseVisualStyleBackColor = False
        Me.Loesung10.Visible = False
        '
        'Loesung9
        '
        Me.Loesung9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung9.AutoSize = True
        Me.Loesung9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung9.BackColor = System.Drawing.Color.White
        Me.Loesung9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung9.Location = New System.Drawing.Point(1130, 607)
        Me.Loesung9.Name = "Loesung9"
        Me.Loesung9.Size = New System.Drawing.Size(72, 26)
        Me.Loesung9.TabIndex = 1206
        Me.Loesung9.Text = "Lösung "
        Me.Loesung9.UseVisualStyleBackColor = False
        Me.Loesung9.Visible = False
        '
        'Loesung8
        '
        Me.Loesung8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung8.AutoSize = True
        Me.Loesung8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung8.BackColor = System.Drawing.Color.White
        Me.Loesung8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung8.Location = New System.Drawing.Point(1130, 560)
        Me.Loesung8.Name = "Loesung8"
        Me.Loesung8.Size = New System.Drawing.Size(72, 26)
        Me.Loesung8.TabIndex = 1207
        Me.Loesung8.Text = "Lösung "
        Me.Loesung8.UseVisualStyleBackColor = False
        Me.Loesung8.Visible = False
        '
        'Loesung7
        '
        Me.Loesung7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung7.AutoSize = True
        Me.Loesung7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung7.BackColor = System.Drawing.Color.White
        Me.Loesung7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung7.Location = New System.Drawing.Point(1130, 514)
        Me.Loesung7.Name = "Loesung7"
        Me.Loesung7.Size = New System.Drawing.Size(72, 26)
        Me.Loesung7.TabIndex = 1208
        Me.Loesung7.Text = "Lösung "
        Me.Loesung7.UseVisualStyleBackColor = False
        Me.Loesung7.Visible = False
        '
        'Loesung6
        '
        Me.Loesung6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6.AutoSize = True
        Me.Loesung6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6.BackColor = System.Drawing.Color.White
        Me.Loesung6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6.Location = New System.Drawing.Point(1130, 455)
        Me.Loesung6.Name = "Loesung6"
        Me.Loesung6.Size = New System.Drawing.Size(72, 26)
        Me.Loesung6.TabIndex = 1209
        Me.Loesung6.Text = "Lösung "
        Me.Loesung6.UseVisualStyleBackColor = False
        Me.Loesung6.Visible = False
        '
        'Dreisatz0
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
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Eintrag9)
        Me.Controls.Add(Me.Eintrag7)
        Me.Controls.Add(Me.Eintrag5)
        Me.Controls.Add(Me.Eintrag3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Eintrag1)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Text10)
        Me.Controls.Add(Me.Text9)
        Me.Controls.Add(Me.Text8)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Rechner)
        Me.Controls.Add(Me.Aufgabe10)
        Me.Controls.Add(Me.Aufgabe9)
        Me.Controls.Add(Me.Aufgabe8)
        Me.Controls.Add(Me.Aufgabe7)
        Me.Controls.Add(Me.Aufgabe6)
        Me.Controls.Add(Me.Aufgabe5)
        Me.Controls.Add(Me.Aufgabe4)
        Me.Controls.Add(Me.Aufgabe3)
        Me.Controls.Add(Me.Aufgabe2)
        Me.Controls.Add(Me.Aufgabe1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AufgabeP1)
        Me.Name = "Dreisatz0"
        Me.Text = "Dreisatz Inhalt Seite 1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Friend WithEvents Rechner As System.Windows.Forms.Button
    Friend WithEvents Aufgabe10 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe9 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe8 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe7 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe6 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe5 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe4 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe3 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe2 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AufgabeP1 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Eintrag1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Eintrag3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag5 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag7 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag9 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Loesung4 As System.Windows.Forms.Button
    Friend WithEvents Loesung5 As System.Windows.Forms.Button
    Friend WithEvents Loesung10 As System.Windows.Forms.Button
    Friend WithEvents Loesung9 As System.Windows.Forms.Button
    Friend WithEvents Loesung8 As System.Windows.Forms.Button
    Friend WithEvents Loesung7 As System.Windows.Forms.Button
    Friend WithEvents Loesung6 As System.Windows.Forms.Button
End Class
