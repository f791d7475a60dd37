Namespace Expo
Partial Class Expo3
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Text2 = New System.Windows.Forms.RichTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Aufgabe5 = New System.Windows.Forms.Label()
        Me.Loesung5 = New System.Windows.Forms.Button()
        Me.Loesung4 = New System.Windows.Forms.Button()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Aufgabe4 = New System.Windows.Forms.Label()
        Me.Aufgabe3 = New System.Windows.Forms.Label()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.Aufgabe2 = New System.Windows.Forms.Label()
        Me.Aufgabe1 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.RichTextBox()
        Me.Text5 = New System.Windows.Forms.RichTextBox()
        Me.Text4 = New System.Windows.Forms.RichTextBox()
        Me.Text1 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag5 = New System.Windows.Forms.RichTextBox()
        Me.Loesung6 = New System.Windows.Forms.Button()
        Me.Eintrag17 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag10 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag21 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag26 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag31 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag34 = New System.Windows.Forms.RichTextBox()
        Me.Aufgabe6 = New System.Windows.Forms.Label()
        Me.Text6 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag37 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag42 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag47 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag45 = New System.Windows.Forms.RichTextBox()
        Me.Aufgabe7 = New System.Windows.Forms.Label()
        Me.Text7 = New System.Windows.Forms.RichTextBox()
        Me.Loesung7 = New System.Windows.Forms.Button()
        Me.Eintrag51 = New System.Windows.Forms.RichTextBox()
        Me.Aufgabe8 = New System.Windows.Forms.Label()
        Me.Text8 = New System.Windows.Forms.RichTextBox()
        Me.Loesung8 = New System.Windows.Forms.Button()
        Me.Eintrag59 = New System.Windows.Forms.RichTextBox()
        Me.Aufgabe9 = New System.Windows.Forms.Label()
        Me.Loesung9 = New System.Windows.Forms.Button()
        Me.Text9 = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Aufgabe1b = New System.Windows.Forms.Label()
        Me.Aufgabe1a = New System.Windows.Forms.Label()
        Me.Loesung1b = New System.Windows.Forms.Button()
        Me.Loesung1a = New System.Windows.Forms.Button()
        Me.Text1b = New System.Windows.Forms.RichTextBox()
        Me.Text1a = New System.Windows.Forms.RichTextBox()
        Me.Aufgabe2b = New System.Windows.Forms.Label()
        Me.Aufgabe2a = New System.Windows.Forms.Label()
        Me.Text2b = New System.Windows.Forms.RichTextBox()
        Me.Text2a = New System.Windows.Forms.RichTextBox()
        Me.Loesung2b = New System.Windows.Forms.Button()
        Me.Loesung2a = New System.Windows.Forms.Button()
        Me.Aufgabe3b = New System.Windows.Forms.Label()
        Me.Aufgabe3a = New System.Windows.Forms.Label()
        Me.Text3b = New System.Windows.Forms.RichTextBox()
        Me.Text3a = New System.Windows.Forms.RichTextBox()
        Me.Loesung3b = New System.Windows.Forms.Button()
        Me.Loesung3a = New System.Windows.Forms.Button()
        Me.Aufgabe4b = New System.Windows.Forms.Label()
        Me.Aufgabe4a = New System.Windows.Forms.Label()
        Me.Loesung4b = New System.Windows.Forms.Button()
        Me.Loesung4a = New System.Windows.Forms.Button()
        Me.Text4b = New System.Windows.Forms.RichTextBox()
        Me.Aufgabe5a = New System.Windows.Forms.Label()
        Me.Loesung5a = New System.Windows.Forms.Button()
        Me.Text5a = New System.Windows.Forms.RichTextBox()
        Me.Text6a = New System.Windows.Forms.RichTextBox()
        Me.Text6b = New System.Windows.Forms.RichTextBox()
        Me.Aufgabe6a = New System.Windows.Forms.Label()
        Me.Aufgabe6b = New System.Windows.Forms.Label()
        Me.Loesung6a = New System.Windows.Forms.Button()
        Me.Loesung6b = New System.Windows.Forms.Button()
        Me.Aufgabe7b = New System.Windows.Forms.Label()
        Me.Aufgabe7a = New System.Windows.Forms.Label()
        Me.Text7b = New System.Windows.Forms.RichTextBox()
        Me.Text7a = New System.Windows.Forms.RichTextBox()
        Me.Loesung7b = New System.Windows.Forms.Button()
        Me.Loesung7a = New System.Windows.Forms.Button()
        Me.Aufgabe8b = New System.Windows.Forms.Label()
        Me.Aufgabe8a = New System.Windows.Forms.Label()
        Me.Text8b = New System.Windows.Forms.RichTextBox()
        Me.Text8a = New System.Windows.Forms.RichTextBox()
        Me.Loesung8b = New System.Windows.Forms.Button()
        Me.Loesung8a = New System.Windows.Forms.Button()
        Me.Aufgabe9b = New System.Windows.Forms.Label()
        Me.Aufgabe9a = New System.Windows.Forms.Label()
        Me.Text9a = New System.Windows.Forms.RichTextBox()
        Me.Text9b = New System.Windows.Forms.RichTextBox()
        Me.Loesung9b = New System.Windows.Forms.Button()
        Me.Loesung9a = New System.Windows.Forms.Button()
        Me.Loesung5b = New System.Windows.Forms.Button()
        Me.Aufgabe5b = New System.Windows.Forms.Label()
        Me.Text5b = New System.Windows.Forms.RichTextBox()
        Me.Text4a = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(170, 272)
        Me.Text2.Name = "Text2"
        Me.Text2.ReadOnly = True
        Me.Text2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text2.Size = New System.Drawing.Size(317, 20)
        Me.Text2.TabIndex = 2139
        Me.Text2.Text = "3x3 + x2 - 9x + 2 : x + 2 =       "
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
        Me.Label4.TabIndex = 2138
        Me.Label4.Text = "zurück"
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
        Me.Label22.TabIndex = 2130
        Me.Label22.Text = "mehr ..."
        '
        'Aufgabe5
        '
        Me.Aufgabe5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5.BackColor = System.Drawing.Color.White
        Me.Aufgabe5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5.Location = New System.Drawing.Point(61, 581)
        Me.Aufgabe5.Name = "Aufgabe5"
        Me.Aufgabe5.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe5.TabIndex = 2133
        Me.Aufgabe5.Text = "Aufgabe 52"
        '
        'Loesung5
        '
        Me.Loesung5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5.AutoSize = True
        Me.Loesung5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5.BackColor = System.Drawing.Color.White
        Me.Loesung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5.Location = New System.Drawing.Point(516, 577)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(72, 26)
        Me.Loesung5.TabIndex = 2137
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
        Me.Loesung4.Location = New System.Drawing.Point(516, 477)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4.TabIndex = 2136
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
        Me.Loesung3.Location = New System.Drawing.Point(516, 362)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3.TabIndex = 2135
        Me.Loesung3.Text = "Lösung"
        Me.Loesung3.UseVisualStyleBackColor = False
        Me.Loesung3.Visible = False
        '
        'Aufgabe4
        '
        Me.Aufgabe4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe4.BackColor = System.Drawing.Color.White
        Me.Aufgabe4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe4.Location = New System.Drawing.Point(61, 481)
        Me.Aufgabe4.Name = "Aufgabe4"
        Me.Aufgabe4.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe4.TabIndex = 2132
        Me.Aufgabe4.Text = "Aufgabe 49"
        '
        'Aufgabe3
        '
        Me.Aufgabe3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3.BackColor = System.Drawing.Color.White
        Me.Aufgabe3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3.Location = New System.Drawing.Point(58, 366)
        Me.Aufgabe3.Name = "Aufgabe3"
        Me.Aufgabe3.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe3.TabIndex = 2131
        Me.Aufgabe3.Text = "Aufgabe 46"
        '
        'Loesung2
        '
        Me.Loesung2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2.AutoSize = True
        Me.Loesung2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2.BackColor = System.Drawing.Color.White
        Me.Loesung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2.Location = New System.Drawing.Point(516, 268)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2.TabIndex = 2129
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
        Me.Loesung1.Location = New System.Drawing.Point(516, 167)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 2128
        Me.Loesung1.Text = "Lösung"
        Me.Loesung1.UseVisualStyleBackColor = False
        Me.Loesung1.Visible = False
        '
        'Aufgabe2
        '
        Me.Aufgabe2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2.BackColor = System.Drawing.Color.White
        Me.Aufgabe2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2.Location = New System.Drawing.Point(58, 272)
        Me.Aufgabe2.Name = "Aufgabe2"
        Me.Aufgabe2.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe2.TabIndex = 2124
        Me.Aufgabe2.Text = "Aufgabe 43"
        '
        'Aufgabe1
        '
        Me.Aufgabe1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1.BackColor = System.Drawing.Color.White
        Me.Aufgabe1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1.Location = New System.Drawing.Point(58, 172)
        Me.Aufgabe1.Name = "Aufgabe1"
        Me.Aufgabe1.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe1.TabIndex = 2123
        Me.Aufgabe1.Text = "Aufgabe 40"
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(170, 366)
        Me.Text3.Name = "Text3"
        Me.Text3.ReadOnly = True
        Me.Text3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text3.Size = New System.Drawing.Size(328, 20)
        Me.Text3.TabIndex = 2134
        Me.Text3.Text = "16x3 - 8x2 - 15x + 9 : 4x - 3 =    "
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(173, 581)
        Me.Text5.Name = "Text5"
        Me.Text5.ReadOnly = True
        Me.Text5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text5.Size = New System.Drawing.Size(328, 20)
        Me.Text5.TabIndex = 2142
        Me.Text5.Text = "20x3 - 90x2 + 90x + 20 : 2x2 - 5x - 1 =     "
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(173, 481)
        Me.Text4.Name = "Text4"
        Me.Text4.ReadOnly = True
        Me.Text4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text4.Size = New System.Drawing.Size(343, 20)
        Me.Text4.TabIndex = 2141
        Me.Text4.Text = "-4x3 + 16x2 - 29x + 21 : 2x - 3 = -   "
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(170, 172)
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text1.Size = New System.Drawing.Size(283, 20)
        Me.Text1.TabIndex = 2140
        Me.Text1.Text = "3x3 + 5x2 - 6x - 2 : x - 1 =       "
        '
        'Eintrag5
        '
        Me.Eintrag5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag5.Location = New System.Drawing.Point(380, 203)
        Me.Eintrag5.MaxLength = 1
        Me.Eintrag5.Multiline = False
        Me.Eintrag5.Name = "Eintrag5"
        Me.Eintrag5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag5.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag5.TabIndex = 2149
        Me.Eintrag5.Text = ""
        Me.Eintrag5.Visible = False
        Me.Eintrag5.WordWrap = False
        '
        'Loesung6
        '
        Me.Loesung6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6.AutoSize = True
        Me.Loesung6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6.BackColor = System.Drawing.Color.White
        Me.Loesung6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6.Location = New System.Drawing.Point(1146, 201)
        Me.Loesung6.Name = "Loesung6"
        Me.Loesung6.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6.TabIndex = 2150
        Me.Loesung6.Text = "Lösung"
        Me.Loesung6.UseVisualStyleBackColor = False
        Me.Loesung6.Visible = False
        '
        'Eintrag17
        '
        Me.Eintrag17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag17.Location = New System.Drawing.Point(434, 336)
        Me.Eintrag17.MaxLength = 1
        Me.Eintrag17.Multiline = False
        Me.Eintrag17.Name = "Eintrag17"
        Me.Eintrag17.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag17.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag17.TabIndex = 2157
        Me.Eintrag17.Text = ""
        Me.Eintrag17.Visible = False
        Me.Eintrag17.WordWrap = False
        '
        'Eintrag10
        '
        Me.Eintrag10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag10.Location = New System.Drawing.Point(330, 270)
        Me.Eintrag10.MaxLength = 1
        Me.Eintrag10.Multiline = False
        Me.Eintrag10.Name = "Eintrag10"
        Me.Eintrag10.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag10.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag10.TabIndex = 2151
        Me.Eintrag10.Text = ""
        Me.Eintrag10.Visible = False
        Me.Eintrag10.WordWrap = False
        '
        'Eintrag21
        '
        Me.Eintrag21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag21.Location = New System.Drawing.Point(413, 409)
        Me.Eintrag21.MaxLength = 1
        Me.Eintrag21.Multiline = False
        Me.Eintrag21.Name = "Eintrag21"
        Me.Eintrag21.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag21.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag21.TabIndex = 2167
        Me.Eintrag21.Text = ""
        Me.Eintrag21.Visible = False
        Me.Eintrag21.WordWrap = False
        '
        'Eintrag26
        '
        Me.Eintrag26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag26.Location = New System.Drawing.Point(388, 479)
        Me.Eintrag26.MaxLength = 1
        Me.Eintrag26.Multiline = False
        Me.Eintrag26.Name = "Eintrag26"
        Me.Eintrag26.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag26.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag26.TabIndex = 2166
        Me.Eintrag26.Text = ""
        Me.Eintrag26.Visible = False
        Me.Eintrag26.WordWrap = False
        '
        'Eintrag31
        '
        Me.Eintrag31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag31.Location = New System.Drawing.Point(412, 545)
        Me.Eintrag31.MaxLength = 1
        Me.Eintrag31.Multiline = False
        Me.Eintrag31.Name = "Eintrag31"
        Me.Eintrag31.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag31.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag31.TabIndex = 2172
        Me.Eintrag31.Text = ""
        Me.Eintrag31.Visible = False
        Me.Eintrag31.WordWrap = False
        '
        'Eintrag34
        '
        Me.Eintrag34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag34.Location = New System.Drawing.Point(407, 613)
        Me.Eintrag34.MaxLength = 1
        Me.Eintrag34.Multiline = False
        Me.Eintrag34.Name = "Eintrag34"
        Me.Eintrag34.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag34.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag34.TabIndex = 2175
        Me.Eintrag34.Text = ""
        Me.Eintrag34.Visible = False
        Me.Eintrag34.WordWrap = False
        '
        'Aufgabe6
        '
        Me.Aufgabe6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe6.BackColor = System.Drawing.Color.White
        Me.Aufgabe6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe6.Location = New System.Drawing.Point(614, 203)
        Me.Aufgabe6.Name = "Aufgabe6"
        Me.Aufgabe6.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe6.TabIndex = 2178
        Me.Aufgabe6.Text = "Aufgabe 55"
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Location = New System.Drawing.Point(718, 204)
        Me.Text6.Name = "Text6"
        Me.Text6.ReadOnly = True
        Me.Text6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text6.Size = New System.Drawing.Size(344, 20)
        Me.Text6.TabIndex = 2179
        Me.Text6.Text = "8z3 - 28z2 - 12z + 2 : 4z + 2 =       "
        '
        'Eintrag37
        '
        Me.Eintrag37.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag37.Location = New System.Drawing.Point(911, 203)
        Me.Eintrag37.MaxLength = 1
        Me.Eintrag37.Multiline = False
        Me.Eintrag37.Name = "Eintrag37"
        Me.Eintrag37.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag37.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag37.TabIndex = 2180
        Me.Eintrag37.Text = ""
        Me.Eintrag37.Visible = False
        Me.Eintrag37.WordWrap = False
        '
        'Eintrag42
        '
        Me.Eintrag42.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag42.Location = New System.Drawing.Point(983, 269)
        Me.Eintrag42.MaxLength = 1
        Me.Eintrag42.Multiline = False
        Me.Eintrag42.Name = "Eintrag42"
        Me.Eintrag42.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag42.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag42.TabIndex = 2185
        Me.Eintrag42.Text = ""
        Me.Eintrag42.Visible = False
        Me.Eintrag42.WordWrap = False
        '
        'Eintrag47
        '
        Me.Eintrag47.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag47.Location = New System.Drawing.Point(952, 399)
        Me.Eintrag47.MaxLength = 1
        Me.Eintrag47.Multiline = False
        Me.Eintrag47.Name = "Eintrag47"
        Me.Eintrag47.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag47.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag47.TabIndex = 2193
        Me.Eintrag47.Text = ""
        Me.Eintrag47.Visible = False
        Me.Eintrag47.WordWrap = False
        '
        'Eintrag45
        '
        Me.Eintrag45.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag45.Location = New System.Drawing.Point(964, 333)
        Me.Eintrag45.MaxLength = 1
        Me.Eintrag45.Multiline = False
        Me.Eintrag45.Name = "Eintrag45"
        Me.Eintrag45.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag45.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag45.TabIndex = 2191
        Me.Eintrag45.Text = ""
        Me.Eintrag45.Visible = False
        Me.Eintrag45.WordWrap = False
        '
        'Aufgabe7
        '
        Me.Aufgabe7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe7.BackColor = System.Drawing.Color.White
        Me.Aufgabe7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe7.Location = New System.Drawing.Point(614, 301)
        Me.Aufgabe7.Name = "Aufgabe7"
        Me.Aufgabe7.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe7.TabIndex = 2187
        Me.Aufgabe7.Text = "Aufgabe 58"
        '
        'Text7
        '
        Me.Text7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.Location = New System.Drawing.Point(718, 302)
        Me.Text7.Name = "Text7"
        Me.Text7.ReadOnly = True
        Me.Text7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text7.Size = New System.Drawing.Size(356, 20)
        Me.Text7.TabIndex = 2188
        Me.Text7.Text = "2x2 - 4x3 + x4 - 7x - 4 : 2x + x3 + 1 = x -"
        '
        'Loesung7
        '
        Me.Loesung7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung7.AutoSize = True
        Me.Loesung7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung7.BackColor = System.Drawing.Color.White
        Me.Loesung7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung7.Location = New System.Drawing.Point(1146, 299)
        Me.Loesung7.Name = "Loesung7"
        Me.Loesung7.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7.TabIndex = 2186
        Me.Loesung7.Text = "Lösung"
        Me.Loesung7.UseVisualStyleBackColor = False
        Me.Loesung7.Visible = False
        '
        'Eintrag51
        '
        Me.Eintrag51.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag51.Location = New System.Drawing.Point(847, 465)
        Me.Eintrag51.MaxLength = 1
        Me.Eintrag51.Multiline = False
        Me.Eintrag51.Name = "Eintrag51"
        Me.Eintrag51.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag51.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag51.TabIndex = 2200
        Me.Eintrag51.Text = ""
        Me.Eintrag51.Visible = False
        Me.Eintrag51.WordWrap = False
        '
        'Aufgabe8
        '
        Me.Aufgabe8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe8.BackColor = System.Drawing.Color.White
        Me.Aufgabe8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe8.Location = New System.Drawing.Point(614, 399)
        Me.Aufgabe8.Name = "Aufgabe8"
        Me.Aufgabe8.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe8.TabIndex = 2196
        Me.Aufgabe8.Text = "Aufgabe 61"
        '
        'Text8
        '
        Me.Text8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.Location = New System.Drawing.Point(718, 400)
        Me.Text8.Name = "Text8"
        Me.Text8.ReadOnly = True
        Me.Text8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text8.Size = New System.Drawing.Size(458, 20)
        Me.Text8.TabIndex = 2197
        Me.Text8.Text = "z - 2z3 + 5z4 - z2 : 1 - z - 2z2 + 5z3 = "
        '
        'Loesung8
        '
        Me.Loesung8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung8.AutoSize = True
        Me.Loesung8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung8.BackColor = System.Drawing.Color.White
        Me.Loesung8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung8.Location = New System.Drawing.Point(1146, 395)
        Me.Loesung8.Name = "Loesung8"
        Me.Loesung8.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8.TabIndex = 2195
        Me.Loesung8.Text = "Lösung"
        Me.Loesung8.UseVisualStyleBackColor = False
        Me.Loesung8.Visible = False
        '
        'Eintrag59
        '
        Me.Eintrag59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag59.Location = New System.Drawing.Point(959, 562)
        Me.Eintrag59.MaxLength = 1
        Me.Eintrag59.Multiline = False
        Me.Eintrag59.Name = "Eintrag59"
        Me.Eintrag59.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag59.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag59.TabIndex = 2211
        Me.Eintrag59.Text = ""
        Me.Eintrag59.Visible = False
        Me.Eintrag59.WordWrap = False
        '
        'Aufgabe9
        '
        Me.Aufgabe9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe9.BackColor = System.Drawing.Color.White
        Me.Aufgabe9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe9.Location = New System.Drawing.Point(614, 499)
        Me.Aufgabe9.Name = "Aufgabe9"
        Me.Aufgabe9.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe9.TabIndex = 2207
        Me.Aufgabe9.Text = "Aufgabe 64"
        '
        'Loesung9
        '
        Me.Loesung9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung9.AutoSize = True
        Me.Loesung9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung9.BackColor = System.Drawing.Color.White
        Me.Loesung9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung9.Location = New System.Drawing.Point(1146, 494)
        Me.Loesung9.Name = "Loesung9"
        Me.Loesung9.Size = New System.Drawing.Size(68, 26)
        Me.Loesung9.TabIndex = 2206
        Me.Loesung9.Text = "Lösung"
        Me.Loesung9.UseVisualStyleBackColor = False
        Me.Loesung9.Visible = False
        '
        'Text9
        '
        Me.Text9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text9.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9.Location = New System.Drawing.Point(717, 499)
        Me.Text9.Name = "Text9"
        Me.Text9.ReadOnly = True
        Me.Text9.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text9.Size = New System.Drawing.Size(261, 20)
        Me.Text9.TabIndex = 2208
        Me.Text9.Text = "an+4 - an : a3 + a =    "
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Yellow
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(58, 128)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(264, 16)
        Me.Label1.TabIndex = 2214
        Me.Label1.Text = "Ab hier Aufgaben zu Polynomdivision"
        '
        'Aufgabe1b
        '
        Me.Aufgabe1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1b.BackColor = System.Drawing.Color.White
        Me.Aufgabe1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1b.Location = New System.Drawing.Point(58, 239)
        Me.Aufgabe1b.Name = "Aufgabe1b"
        Me.Aufgabe1b.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe1b.TabIndex = 2215
        Me.Aufgabe1b.Text = "Aufgabe 42"
        '
        'Aufgabe1a
        '
        Me.Aufgabe1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1a.BackColor = System.Drawing.Color.White
        Me.Aufgabe1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1a.Location = New System.Drawing.Point(58, 204)
        Me.Aufgabe1a.Name = "Aufgabe1a"
        Me.Aufgabe1a.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe1a.TabIndex = 2216
        Me.Aufgabe1a.Text = "Aufgabe 41"
        '
        'Loesung1b
        '
        Me.Loesung1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1b.AutoSize = True
        Me.Loesung1b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1b.BackColor = System.Drawing.Color.White
        Me.Loesung1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1b.Location = New System.Drawing.Point(516, 235)
        Me.Loesung1b.Name = "Loesung1b"
        Me.Loesung1b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1b.TabIndex = 2217
        Me.Loesung1b.Text = "Lösung"
        Me.Loesung1b.UseVisualStyleBackColor = False
        Me.Loesung1b.Visible = False
        '
        'Loesung1a
        '
        Me.Loesung1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1a.AutoSize = True
        Me.Loesung1a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1a.BackColor = System.Drawing.Color.White
        Me.Loesung1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1a.Location = New System.Drawing.Point(516, 200)
        Me.Loesung1a.Name = "Loesung1a"
        Me.Loesung1a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1a.TabIndex = 2218
        Me.Loesung1a.Text = "Lösung"
        Me.Loesung1a.UseVisualStyleBackColor = False
        Me.Loesung1a.Visible = False
        '
        'Text1b
        '
        Me.Text1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1b.Location = New System.Drawing.Point(170, 239)
        Me.Text1b.Name = "Text1b"
        Me.Text1b.ReadOnly = True
        Me.Text1b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text1b.Size = New System.Drawing.Size(262, 20)
        Me.Text1b.TabIndex = 2219
        Me.Text1b.Text = "2x3 + 2 : x + 1 =      "
        '
        'Text1a
        '
        Me.Text1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1a.Location = New System.Drawing.Point(170, 205)
        Me.Text1a.Name = "Text1a"
        Me.Text1a.ReadOnly = True
        Me.Text1a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text1a.Size = New System.Drawing.Size(328, 20)
        Me.Text1a.TabIndex = 2220
        Me.Text1a.Text = "2x3 + 4x2 + 4x + 2 : x + 1 =    "
        '
        'Aufgabe2b
        '
        Me.Aufgabe2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2b.BackColor = System.Drawing.Color.White
        Me.Aufgabe2b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2b.Location = New System.Drawing.Point(58, 336)
        Me.Aufgabe2b.Name = "Aufgabe2b"
        Me.Aufgabe2b.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe2b.TabIndex = 2223
        Me.Aufgabe2b.Text = "Aufgabe 45"
        '
        'Aufgabe2a
        '
        Me.Aufgabe2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2a.BackColor = System.Drawing.Color.White
        Me.Aufgabe2a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2a.Location = New System.Drawing.Point(58, 305)
        Me.Aufgabe2a.Name = "Aufgabe2a"
        Me.Aufgabe2a.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe2a.TabIndex = 2224
        Me.Aufgabe2a.Text = "Aufgabe 44"
        '
        'Text2b
        '
        Me.Text2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text2b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2b.Location = New System.Drawing.Point(170, 337)
        Me.Text2b.Name = "Text2b"
        Me.Text2b.ReadOnly = True
        Me.Text2b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text2b.Size = New System.Drawing.Size(350, 20)
        Me.Text2b.TabIndex = 2225
        Me.Text2b.Text = "6x3 + 16x2 - 13x - 14 : 3x + 2 =     "
        '
        'Text2a
        '
        Me.Text2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text2a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2a.Location = New System.Drawing.Point(170, 306)
        Me.Text2a.Name = "Text2a"
        Me.Text2a.ReadOnly = True
        Me.Text2a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text2a.Size = New System.Drawing.Size(305, 20)
        Me.Text2a.TabIndex = 2226
        Me.Text2a.Text = "4x3 + 40x2 - 5x - 50 : x + 10 =  "
        '
        'Loesung2b
        '
        Me.Loesung2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2b.AutoSize = True
        Me.Loesung2b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2b.BackColor = System.Drawing.Color.White
        Me.Loesung2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2b.Location = New System.Drawing.Point(516, 332)
        Me.Loesung2b.Name = "Loesung2b"
        Me.Loesung2b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2b.TabIndex = 2227
        Me.Loesung2b.Text = "Lösung"
        Me.Loesung2b.UseVisualStyleBackColor = False
        Me.Loesung2b.Visible = False
        '
        'Loesung2a
        '
        Me.Loesung2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2a.AutoSize = True
        Me.Loesung2a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2a.BackColor = System.Drawing.Color.White
        Me.Loesung2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2a.Location = New System.Drawing.Point(516, 301)
        Me.Loesung2a.Name = "Loesung2a"
        Me.Loesung2a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2a.TabIndex = 2228
        Me.Loesung2a.Text = "Lösung"
        Me.Loesung2a.UseVisualStyleBackColor = False
        Me.Loesung2a.Visible = False
        '
        'Aufgabe3b
        '
        Me.Aufgabe3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3b.BackColor = System.Drawing.Color.White
        Me.Aufgabe3b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3b.Location = New System.Drawing.Point(61, 449)
        Me.Aufgabe3b.Name = "Aufgabe3b"
        Me.Aufgabe3b.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe3b.TabIndex = 2229
        Me.Aufgabe3b.Text = "Aufgabe 48"
        '
        'Aufgabe3a
        '
        Me.Aufgabe3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3a.BackColor = System.Drawing.Color.White
        Me.Aufgabe3a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3a.Location = New System.Drawing.Point(58, 407)
        Me.Aufgabe3a.Name = "Aufgabe3a"
        Me.Aufgabe3a.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe3a.TabIndex = 2230
        Me.Aufgabe3a.Text = "Aufgabe 47"
        '
        'Text3b
        '
        Me.Text3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text3b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3b.Location = New System.Drawing.Point(170, 450)
        Me.Text3b.Name = "Text3b"
        Me.Text3b.ReadOnly = True
        Me.Text3b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text3b.Size = New System.Drawing.Size(350, 20)
        Me.Text3b.TabIndex = 2231
        Me.Text3b.Text = "40x3 - 21x2 - 12,5x - 1 : 5x + 0,5 =      "
        '
        'Text3a
        '
        Me.Text3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text3a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3a.Location = New System.Drawing.Point(170, 395)
        Me.Text3a.Name = "Text3a"
        Me.Text3a.ReadOnly = True
        Me.Text3a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text3a.Size = New System.Drawing.Size(350, 50)
        Me.Text3a.TabIndex = 2232
        Me.Text3a.Text = "                                     1  " & Global.Microsoft.VisualBasic.ChrW(10) & "3x3 + 10x2 - 4x + 16 : --- x + 2 =      " & Global.Microsoft.VisualBasic.ChrW(10) & "                                      2  "
        '
        'Loesung3b
        '
        Me.Loesung3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3b.AutoSize = True
        Me.Loesung3b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3b.BackColor = System.Drawing.Color.White
        Me.Loesung3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3b.Location = New System.Drawing.Point(516, 445)
        Me.Loesung3b.Name = "Loesung3b"
        Me.Loesung3b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3b.TabIndex = 2233
        Me.Loesung3b.Text = "Lösung"
        Me.Loesung3b.UseVisualStyleBackColor = False
        Me.Loesung3b.Visible = False
        '
        'Loesung3a
        '
        Me.Loesung3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3a.AutoSize = True
        Me.Loesung3a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3a.BackColor = System.Drawing.Color.White
        Me.Loesung3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3a.Location = New System.Drawing.Point(516, 408)
        Me.Loesung3a.Name = "Loesung3a"
        Me.Loesung3a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3a.TabIndex = 2234
        Me.Loesung3a.Text = "Lösung"
        Me.Loesung3a.UseVisualStyleBackColor = False
        Me.Loesung3a.Visible = False
        '
        'Aufgabe4b
        '
        Me.Aufgabe4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe4b.BackColor = System.Drawing.Color.White
        Me.Aufgabe4b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe4b.Location = New System.Drawing.Point(61, 546)
        Me.Aufgabe4b.Name = "Aufgabe4b"
        Me.Aufgabe4b.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe4b.TabIndex = 2235
        Me.Aufgabe4b.Text = "Aufgabe 51"
        '
        'Aufgabe4a
        '
        Me.Aufgabe4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe4a.BackColor = System.Drawing.Color.White
        Me.Aufgabe4a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe4a.Location = New System.Drawing.Point(61, 514)
        Me.Aufgabe4a.Name = "Aufgabe4a"
        Me.Aufgabe4a.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe4a.TabIndex = 2236
        Me.Aufgabe4a.Text = "Aufgabe 50"
        '
        'Loesung4b
        '
        Me.Loesung4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4b.AutoSize = True
        Me.Loesung4b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4b.BackColor = System.Drawing.Color.White
        Me.Loesung4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4b.Location = New System.Drawing.Point(516, 543)
        Me.Loesung4b.Name = "Loesung4b"
        Me.Loesung4b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4b.TabIndex = 2237
        Me.Loesung4b.Text = "Lösung"
        Me.Loesung4b.UseVisualStyleBackColor = False
        Me.Loesung4b.Visible = False
        '
        'Loesung4a
        '
        Me.Loesung4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4a.AutoSize = True
        Me.Loesung4a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4a.BackColor = System.Drawing.Color.White
        Me.Loesung4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4a.Location = New System.Drawing.Point(516, 512)
        Me.Loesung4a.Name = "Loesung4a"
        Me.Loesung4a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4a.TabIndex = 2238
        Me.Loesung4a.Text = "Lösung"
        Me.Loesung4a.UseVisualStyleBackColor = False
        Me.Loesung4a.Visible = False
        '
        'Text4b
        '
        Me.Text4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text4b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4b.Location = New System.Drawing.Point(171, 547)
        Me.Text4b.Name = "Text4b"
        Me.Text4b.ReadOnly = True
        Me.Text4b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text4b.Size = New System.Drawing.Size(350, 20)
        Me.Text4b.TabIndex = 2239
        Me.Text4b.Text = "2x3 - 9x2 + 17x - 35 : x2 - x + 5 =    "
        '
        'Aufgabe5a
        '
        Me.Aufgabe5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5a.BackColor = System.Drawing.Color.White
        Me.Aufgabe5a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5a.Location = New System.Drawing.Point(61, 615)
        Me.Aufgabe5a.Name = "Aufgabe5a"
        Me.Aufgabe5a.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe5a.TabIndex = 2242
        Me.Aufgabe5a.Text = "Aufgabe 53"
        '
        'Loesung5a
        '
        Me.Loesung5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5a.AutoSize = True
        Me.Loesung5a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5a.BackColor = System.Drawing.Color.White
        Me.Loesung5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5a.Location = New System.Drawing.Point(516, 611)
        Me.Loesung5a.Name = "Loesung5a"
        Me.Loesung5a.Size = New System.Drawing.Size(72, 26)
        Me.Loesung5a.TabIndex = 2244
        Me.Loesung5a.Text = "Lösung "
        Me.Loesung5a.UseVisualStyleBackColor = False
        Me.Loesung5a.Visible = False
        '
        'Text5a
        '
        Me.Text5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text5a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5a.Location = New System.Drawing.Point(173, 615)
        Me.Text5a.Name = "Text5a"
        Me.Text5a.ReadOnly = True
        Me.Text5a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text5a.Size = New System.Drawing.Size(328, 20)
        Me.Text5a.TabIndex = 2246
        Me.Text5a.Text = "4x4 + 8x3 - 11x2 - 7x : 2x2 + 3x - 7 =     "
        '
        'Text6a
        '
        Me.Text6a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text6a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6a.Location = New System.Drawing.Point(718, 237)
        Me.Text6a.Name = "Text6a"
        Me.Text6a.ReadOnly = True
        Me.Text6a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text6a.Size = New System.Drawing.Size(277, 20)
        Me.Text6a.TabIndex = 2247
        Me.Text6a.Text = "2b4 + 2b3 - b2 + 1 : 2b3 - b + 1 = "
        '
        'Text6b
        '
        Me.Text6b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text6b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6b.Location = New System.Drawing.Point(718, 271)
        Me.Text6b.Name = "Text6b"
        Me.Text6b.ReadOnly = True
        Me.Text6b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text6b.Size = New System.Drawing.Size(392, 20)
        Me.Text6b.TabIndex = 2248
        Me.Text6b.Text = "6h6 - 18h5 - h4 + 9h3 - h2 : 2h2 - 1 =      "
        '
        'Aufgabe6a
        '
        Me.Aufgabe6a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe6a.BackColor = System.Drawing.Color.White
        Me.Aufgabe6a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe6a.Location = New System.Drawing.Point(614, 237)
        Me.Aufgabe6a.Name = "Aufgabe6a"
        Me.Aufgabe6a.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe6a.TabIndex = 2249
        Me.Aufgabe6a.Text = "Aufgabe 56"
        '
        'Aufgabe6b
        '
        Me.Aufgabe6b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe6b.BackColor = System.Drawing.Color.White
        Me.Aufgabe6b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe6b.Location = New System.Drawing.Point(614, 268)
        Me.Aufgabe6b.Name = "Aufgabe6b"
        Me.Aufgabe6b.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe6b.TabIndex = 2250
        Me.Aufgabe6b.Text = "Aufgabe 57"
        '
        'Loesung6a
        '
        Me.Loesung6a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6a.AutoSize = True
        Me.Loesung6a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6a.BackColor = System.Drawing.Color.White
        Me.Loesung6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6a.Location = New System.Drawing.Point(1146, 231)
        Me.Loesung6a.Name = "Loesung6a"
        Me.Loesung6a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6a.TabIndex = 2251
        Me.Loesung6a.Text = "Lösung"
        Me.Loesung6a.UseVisualStyleBackColor = False
        Me.Loesung6a.Visible = False
        '
        'Loesung6b
        '
        Me.Loesung6b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6b.AutoSize = True
        Me.Loesung6b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6b.BackColor = System.Drawing.Color.White
        Me.Loesung6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6b.Location = New System.Drawing.Point(1146, 265)
        Me.Loesung6b.Name = "Loesung6b"
        Me.Loesung6b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6b.TabIndex = 2252
        Me.Loesung6b.Text = "Lösung"
        Me.Loesung6b.UseVisualStyleBackColor = False
        Me.Loesung6b.Visible = False
        '
        'Aufgabe7b
        '
        Me.Aufgabe7b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe7b.BackColor = System.Drawing.Color.White
        Me.Aufgabe7b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe7b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe7b.Location = New System.Drawing.Point(614, 366)
        Me.Aufgabe7b.Name = "Aufgabe7b"
        Me.Aufgabe7b.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe7b.TabIndex = 2253
        Me.Aufgabe7b.Text = "Aufgabe 60"
        '
        'Aufgabe7a
        '
        Me.Aufgabe7a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe7a.BackColor = System.Drawing.Color.White
        Me.Aufgabe7a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe7a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe7a.Location = New System.Drawing.Point(614, 334)
        Me.Aufgabe7a.Name = "Aufgabe7a"
        Me.Aufgabe7a.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe7a.TabIndex = 2254
        Me.Aufgabe7a.Text = "Aufgabe 59"
        '
        'Text7b
        '
        Me.Text7b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text7b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text7b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7b.Location = New System.Drawing.Point(718, 366)
        Me.Text7b.Name = "Text7b"
        Me.Text7b.ReadOnly = True
        Me.Text7b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text7b.Size = New System.Drawing.Size(356, 20)
        Me.Text7b.TabIndex = 2255
        Me.Text7b.Text = "a3 + a4 - 2a : 2a + 2 + a2 = a2 - "
        '
        'Text7a
        '
        Me.Text7a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text7a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text7a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7a.Location = New System.Drawing.Point(718, 334)
        Me.Text7a.Name = "Text7a"
        Me.Text7a.ReadOnly = True
        Me.Text7a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text7a.Size = New System.Drawing.Size(356, 20)
        Me.Text7a.TabIndex = 2256
        Me.Text7a.Text = "2x6 + 2x4 + 5x3 + 5x5 : 5x + 2x2 =   "
        '
        'Loesung7b
        '
        Me.Loesung7b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung7b.AutoSize = True
        Me.Loesung7b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung7b.BackColor = System.Drawing.Color.White
        Me.Loesung7b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung7b.Location = New System.Drawing.Point(1146, 361)
        Me.Loesung7b.Name = "Loesung7b"
        Me.Loesung7b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7b.TabIndex = 2257
        Me.Loesung7b.Text = "Lösung"
        Me.Loesung7b.UseVisualStyleBackColor = False
        Me.Loesung7b.Visible = False
        '
        'Loesung7a
        '
        Me.Loesung7a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung7a.AutoSize = True
        Me.Loesung7a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung7a.BackColor = System.Drawing.Color.White
        Me.Loesung7a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung7a.Location = New System.Drawing.Point(1146, 329)
        Me.Loesung7a.Name = "Loesung7a"
        Me.Loesung7a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7a.TabIndex = 2258
        Me.Loesung7a.Text = "Lösung"
        Me.Loesung7a.UseVisualStyleBackColor = False
        Me.Loesung7a.Visible = False
        '
        'Aufgabe8b
        '
        Me.Aufgabe8b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe8b.BackColor = System.Drawing.Color.White
        Me.Aufgabe8b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe8b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe8b.Location = New System.Drawing.Point(614, 466)
        Me.Aufgabe8b.Name = "Aufgabe8b"
        Me.Aufgabe8b.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe8b.TabIndex = 2259
        Me.Aufgabe8b.Text = "Aufgabe 63"
        '
        'Aufgabe8a
        '
        Me.Aufgabe8a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe8a.BackColor = System.Drawing.Color.White
        Me.Aufgabe8a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe8a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe8a.Location = New System.Drawing.Point(614, 433)
        Me.Aufgabe8a.Name = "Aufgabe8a"
        Me.Aufgabe8a.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe8a.TabIndex = 2260
        Me.Aufgabe8a.Text = "Aufgabe 62"
        '
        'Text8b
        '
        Me.Text8b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text8b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text8b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8b.Location = New System.Drawing.Point(718, 467)
        Me.Text8b.Name = "Text8b"
        Me.Text8b.ReadOnly = True
        Me.Text8b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text8b.Size = New System.Drawing.Size(356, 20)
        Me.Text8b.TabIndex = 2261
        Me.Text8b.Text = "y3n + z3n : yn + zn =  "
        '
        'Text8a
        '
        Me.Text8a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text8a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text8a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8a.Location = New System.Drawing.Point(718, 434)
        Me.Text8a.Name = "Text8a"
        Me.Text8a.ReadOnly = True
        Me.Text8a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text8a.Size = New System.Drawing.Size(458, 20)
        Me.Text8a.TabIndex = 2262
        Me.Text8a.Text = "9a4 - 58a2b2 + 49b4 : 3a2 - 4ab - 7b2 =    "
        '
        'Loesung8b
        '
        Me.Loesung8b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung8b.AutoSize = True
        Me.Loesung8b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung8b.BackColor = System.Drawing.Color.White
        Me.Loesung8b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung8b.Location = New System.Drawing.Point(1146, 462)
        Me.Loesung8b.Name = "Loesung8b"
        Me.Loesung8b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8b.TabIndex = 2263
        Me.Loesung8b.Text = "Lösung"
        Me.Loesung8b.UseVisualStyleBackColor = False
        Me.Loesung8b.Visible = False
        '
        'Loesung8a
        '
        Me.Loesung8a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung8a.AutoSize = True
        Me.Loesung8a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung8a.BackColor = System.Drawing.Color.White
        Me.Loesung8a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung8a.Location = New System.Drawing.Point(1146, 429)
        Me.Loesung8a.Name = "Loesung8a"
        Me.Loesung8a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8a.TabIndex = 2264
        Me.Loesung8a.Text = "Lösung"
        Me.Loesung8a.UseVisualStyleBackColor = False
        Me.Loesung8a.Visible = False
        '
        'Aufgabe9b
        '
        Me.Aufgabe9b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe9b.BackColor = System.Drawing.Color.White
        Me.Aufgabe9b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe9b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe9b.Location = New System.Drawing.Point(614, 606)
        Me.Aufgabe9b.Name = "Aufgabe9b"
        Me.Aufgabe9b.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe9b.TabIndex = 2265
        Me.Aufgabe9b.Text = "Aufgabe 66"
        '
        'Aufgabe9a
        '
        Me.Aufgabe9a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe9a.BackColor = System.Drawing.Color.White
        Me.Aufgabe9a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe9a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe9a.Location = New System.Drawing.Point(614, 531)
        Me.Aufgabe9a.Name = "Aufgabe9a"
        Me.Aufgabe9a.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe9a.TabIndex = 2266
        Me.Aufgabe9a.Text = "Aufgabe 65"
        '
        'Text9a
        '
        Me.Text9a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text9a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text9a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text9a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9a.Location = New System.Drawing.Point(718, 531)
        Me.Text9a.Name = "Text9a"
        Me.Text9a.ReadOnly = True
        Me.Text9a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text9a.Size = New System.Drawing.Size(362, 55)
        Me.Text9a.TabIndex = 2267
        Me.Text9a.Text = "x9 - 3x6x3 + 3x3y6 - y9 : x4 - x3y - xy3 + y4 =" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "= "
        '
        'Text9b
        '
        Me.Text9b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text9b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text9b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text9b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9b.Location = New System.Drawing.Point(718, 592)
        Me.Text9b.Name = "Text9b"
        Me.Text9b.ReadOnly = True
        Me.Text9b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text9b.Size = New System.Drawing.Size(346, 55)
        Me.Text9b.TabIndex = 2268
        Me.Text9b.Text = "          1          1                  1                       " & Global.Microsoft.VisualBasic.ChrW(10) & "a2 - --- ab - --- b2 : 2a + --- b =         " & Global.Microsoft.VisualBasic.ChrW(10) & "          2          9                  3                            "
        '
        'Loesung9b
        '
        Me.Loesung9b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung9b.AutoSize = True
        Me.Loesung9b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung9b.BackColor = System.Drawing.Color.White
        Me.Loesung9b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung9b.Location = New System.Drawing.Point(1146, 604)
        Me.Loesung9b.Name = "Loesung9b"
        Me.Loesung9b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung9b.TabIndex = 2269
        Me.Loesung9b.Text = "Lösung"
        Me.Loesung9b.UseVisualStyleBackColor = False
        Me.Loesung9b.Visible = False
        '
        'Loesung9a
        '
        Me.Loesung9a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung9a.AutoSize = True
        Me.Loesung9a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung9a.BackColor = System.Drawing.Color.White
        Me.Loesung9a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung9a.Location = New System.Drawing.Point(1146, 559)
        Me.Loesung9a.Name = "Loesung9a"
        Me.Loesung9a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung9a.TabIndex = 2270
        Me.Loesung9a.Text = "Lösung"
        Me.Loesung9a.UseVisualStyleBackColor = False
        Me.Loesung9a.Visible = False
        '
        'Loesung5b
        '
        Me.Loesung5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5b.AutoSize = True
        Me.Loesung5b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5b.BackColor = System.Drawing.Color.White
        Me.Loesung5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5b.Location = New System.Drawing.Point(1146, 168)
        Me.Loesung5b.Name = "Loesung5b"
        Me.Loesung5b.Size = New System.Drawing.Size(72, 26)
        Me.Loesung5b.TabIndex = 2274
        Me.Loesung5b.Text = "Lösung "
        Me.Loesung5b.UseVisualStyleBackColor = False
        Me.Loesung5b.Visible = False
        '
        'Aufgabe5b
        '
        Me.Aufgabe5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5b.BackColor = System.Drawing.Color.White
        Me.Aufgabe5b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5b.Location = New System.Drawing.Point(614, 172)
        Me.Aufgabe5b.Name = "Aufgabe5b"
        Me.Aufgabe5b.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe5b.TabIndex = 2273
        Me.Aufgabe5b.Text = "Aufgabe 54"
        '
        'Text5b
        '
        Me.Text5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text5b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5b.Location = New System.Drawing.Point(718, 172)
        Me.Text5b.Name = "Text5b"
        Me.Text5b.ReadOnly = True
        Me.Text5b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text5b.Size = New System.Drawing.Size(328, 20)
        Me.Text5b.TabIndex = 2275
        Me.Text5b.Text = "2a3 + 3a2 - 4a + 35 : 2a + 7 = "
        '
        'Text4a
        '
        Me.Text4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text4a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4a.Location = New System.Drawing.Point(170, 517)
        Me.Text4a.Name = "Text4a"
        Me.Text4a.ReadOnly = True
        Me.Text4a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text4a.Size = New System.Drawing.Size(350, 20)
        Me.Text4a.TabIndex = 2240
        Me.Text4a.Text = "3x3 + 5x2 + 3x + 1 : 3x2 + 2x + 1 = "
        '
        'Expo3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 774)
        Me.Controls.Add(Me.Loesung5b)
        Me.Controls.Add(Me.Aufgabe5b)
        Me.Controls.Add(Me.Text5b)
        Me.Controls.Add(Me.Loesung9a)
        Me.Controls.Add(Me.Loesung9b)
        Me.Controls.Add(Me.Aufgabe9a)
        Me.Controls.Add(Me.Aufgabe9b)
        Me.Controls.Add(Me.Loesung8a)
        Me.Controls.Add(Me.Loesung8b)
        Me.Controls.Add(Me.Aufgabe8a)
        Me.Controls.Add(Me.Aufgabe8b)
        Me.Controls.Add(Me.Loesung7a)
        Me.Controls.Add(Me.Loesung7b)
        Me.Controls.Add(Me.Aufgabe7a)
        Me.Controls.Add(Me.Aufgabe7b)
        Me.Controls.Add(Me.Loesung6b)
        Me.Controls.Add(Me.Loesung6a)
        Me.Controls.Add(Me.Aufgabe6b)
        Me.Controls.Add(Me.Aufgabe6a)
        Me.Controls.Add(Me.Loesung5a)
        Me.Controls.Add(Me.Aufgabe5a)
        Me.Controls.Add(Me.Loesung4a)
        Me.Controls.Add(Me.Loesung4b)
        Me.Controls.Add(Me.Aufgabe4a)
        Me.Controls.Add(Me.Aufgabe4b)
        Me.Controls.Add(Me.Loesung3a)
        Me.Controls.Add(Me.Loesung3b)
        Me.Controls.Add(Me.Aufgabe3a)
        Me.Controls.Add(Me.Aufgabe3b)
        Me.Controls.Add(Me.Loesung2a)
        Me.Controls.Add(Me.Loesung2b)
        Me.Controls.Add(Me.Aufgabe2a)
        Me.Controls.Add(Me.Aufgabe2b)
        Me.Controls.Add(Me.Loesung1a)
        Me.Controls.Add(Me.Loesung1b)
        Me.Controls.Add(Me.Aufgabe1a)
        Me.Controls.Add(Me.Aufgabe1b)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Eintrag59)
        Me.Controls.Add(Me.Aufgabe9)
        Me.Controls.Add(Me.Loesung9)
        Me.Controls.Add(Me.Eintrag51)
        Me.Controls.Add(Me.Aufgabe8)
        Me.Controls.Add(Me.Loesung8)
        Me.Controls.Add(Me.Eintrag47)
        Me.Controls.Add(Me.Eintrag45)
        Me.Controls.Add(Me.Aufgabe7)
        Me.Controls.Add(Me.Loesung7)
        Me.Controls.Add(Me.Eintrag42)
        Me.Controls.Add(Me.Eintrag37)
        Me.Controls.Add(Me.Aufgabe6)
        Me.Controls.Add(Me.Eintrag34)
        Me.Controls.Add(Me.Eintrag31)
        Me.Controls.Add(Me.Eintrag21)
        Me.Controls.Add(Me.Eintrag26)
        Me.Controls.Add(Me.Eintrag17)
        Me.Controls.Add(Me.Eintrag10)
        Me.Controls.Add(Me.Loesung6)
        Me.Controls.Add(Me.Eintrag5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Aufgabe5)
        Me.Controls.Add(Me.Loesung5)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Aufgabe4)
        Me.Controls.Add(Me.Aufgabe3)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Aufgabe2)
        Me.Controls.Add(Me.Aufgabe1)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text8)
        Me.Controls.Add(Me.Text1a)
        Me.Controls.Add(Me.Text1b)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text2a)
        Me.Controls.Add(Me.Text2b)
        Me.Controls.Add(Me.Text3a)
        Me.Controls.Add(Me.Text3b)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text4a)
        Me.Controls.Add(Me.Text4b)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text5a)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text6a)
        Me.Controls.Add(Me.Text6b)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Text7a)
        Me.Controls.Add(Me.Text7b)
        Me.Controls.Add(Me.Text8a)
        Me.Controls.Add(Me.Text8b)
        Me.Controls.Add(Me.Text9)
        Me.Controls.Add(Me.Text9a)
        Me.Controls.Add(Me.Text9b)
        Me.Name = "Expo3"
        Me.Text = "Potenzen, Wurzeln, Logarithmen Inhalt Seite 3"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
