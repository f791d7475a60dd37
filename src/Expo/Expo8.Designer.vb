Namespace Expo
Partial Class Expo8
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Eintrag20 = New System.Windows.Forms.RichTextBox()
        Me.Loesung7 = New System.Windows.Forms.Button()
        Me.Aufgabe7 = New System.Windows.Forms.Label()
        Me.Text7 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag18 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag8 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag4 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag2 = New System.Windows.Forms.RichTextBox()
        Me.Loesung6 = New System.Windows.Forms.Button()
        Me.Aufgabe6 = New System.Windows.Forms.Label()
        Me.Eintrag12 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag16 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag14 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag10 = New System.Windows.Forms.RichTextBox()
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
        Me.Text1 = New System.Windows.Forms.RichTextBox()
        Me.Text5 = New System.Windows.Forms.RichTextBox()
        Me.Text6 = New System.Windows.Forms.RichTextBox()
        Me.Text2 = New System.Windows.Forms.RichTextBox()
        Me.Text3 = New System.Windows.Forms.RichTextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Eintrag22 = New System.Windows.Forms.RichTextBox()
        Me.Loesung8 = New System.Windows.Forms.Button()
        Me.Aufgabe8 = New System.Windows.Forms.Label()
        Me.Text8 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag26 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag24 = New System.Windows.Forms.RichTextBox()
        Me.Loesung9 = New System.Windows.Forms.Button()
        Me.Aufgabe9 = New System.Windows.Forms.Label()
        Me.Text9 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag29 = New System.Windows.Forms.RichTextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Aufgabe1a = New System.Windows.Forms.Label()
        Me.Aufgabe1b = New System.Windows.Forms.Label()
        Me.Text1a = New System.Windows.Forms.RichTextBox()
        Me.Text1b = New System.Windows.Forms.RichTextBox()
        Me.Log1a = New System.Windows.Forms.RichTextBox()
        Me.Loesung1a = New System.Windows.Forms.Button()
        Me.Loesung1b = New System.Windows.Forms.Button()
        Me.Aufgabe2a = New System.Windows.Forms.Label()
        Me.Aufgabe2b = New System.Windows.Forms.Label()
        Me.Text2a = New System.Windows.Forms.RichTextBox()
        Me.Text2b = New System.Windows.Forms.RichTextBox()
        Me.Loesung2a = New System.Windows.Forms.Button()
        Me.Loesung2b = New System.Windows.Forms.Button()
        Me.Aufgabe3a = New System.Windows.Forms.Label()
        Me.Aufgabe3b = New System.Windows.Forms.Label()
        Me.Text3a = New System.Windows.Forms.RichTextBox()
        Me.Text3b = New System.Windows.Forms.RichTextBox()
        Me.Log3a = New System.Windows.Forms.RichTextBox()
        Me.Loesung3a = New System.Windows.Forms.Button()
        Me.Loesung3b = New System.Windows.Forms.Button()
        Me.Aufgabe4a = New System.Windows.Forms.Label()
        Me.Aufgabe4b = New System.Windows.Forms.Label()
        Me.Text4a = New System.Windows.Forms.RichTextBox()
        Me.Log4 = New System.Windows.Forms.RichTextBox()
        Me.Log4b = New System.Windows.Forms.RichTextBox()
        Me.Loesung4a = New System.Windows.Forms.Button()
        Me.Loesung4b = New System.Windows.Forms.Button()
        Me.Aufgabe5a = New System.Windows.Forms.Label()
        Me.Aufgabe5b = New System.Windows.Forms.Label()
        Me.Text5a = New System.Windows.Forms.RichTextBox()
        Me.Text5b = New System.Windows.Forms.RichTextBox()
        Me.Log5a = New System.Windows.Forms.RichTextBox()
        Me.Loesung5a = New System.Windows.Forms.Button()
        Me.Loesung5b = New System.Windows.Forms.Button()
        Me.Aufgabe6a = New System.Windows.Forms.Label()
        Me.Aufgabe6b = New System.Windows.Forms.Label()
        Me.Text6a = New System.Windows.Forms.RichTextBox()
        Me.Text6b = New System.Windows.Forms.RichTextBox()
        Me.Log6 = New System.Windows.Forms.RichTextBox()
        Me.Log6b = New System.Windows.Forms.RichTextBox()
        Me.Loesung6a = New System.Windows.Forms.Button()
        Me.Loesung6b = New System.Windows.Forms.Button()
        Me.Aufgabe7a = New System.Windows.Forms.Label()
        Me.Aufgabe7b = New System.Windows.Forms.Label()
        Me.Text7b = New System.Windows.Forms.RichTextBox()
        Me.Log7a = New System.Windows.Forms.RichTextBox()
        Me.Loesung7a = New System.Windows.Forms.Button()
        Me.Loesung7b = New System.Windows.Forms.Button()
        Me.Aufgabe8a = New System.Windows.Forms.Label()
        Me.Aufgabe8b = New System.Windows.Forms.Label()
        Me.Text8b = New System.Windows.Forms.RichTextBox()
        Me.Text8a = New System.Windows.Forms.RichTextBox()
        Me.Log8 = New System.Windows.Forms.RichTextBox()
        Me.Loesung8a = New System.Windows.Forms.Button()
        Me.Loesung8b = New System.Windows.Forms.Button()
        Me.Aufgabe9a = New System.Windows.Forms.Label()
        Me.Aufgabe9b = New System.Windows.Forms.Label()
        Me.Text9b = New System.Windows.Forms.RichTextBox()
        Me.Text9a = New System.Windows.Forms.RichTextBox()
        Me.Log9a = New System.Windows.Forms.RichTextBox()
        Me.Loesung9a = New System.Windows.Forms.Button()
        Me.Loesung9b = New System.Windows.Forms.Button()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Eintrag20
        '
        Me.Eintrag20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag20.Location = New System.Drawing.Point(909, 234)
        Me.Eintrag20.MaxLength = 8
        Me.Eintrag20.Multiline = False
        Me.Eintrag20.Name = "Eintrag20"
        Me.Eintrag20.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag20.Size = New System.Drawing.Size(70, 20)
        Me.Eintrag20.TabIndex = 2561
        Me.Eintrag20.Text = ""
        Me.Eintrag20.Visible = False
        Me.Eintrag20.WordWrap = False
        '
        'Loesung7
        '
        Me.Loesung7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung7.AutoSize = True
        Me.Loesung7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung7.BackColor = System.Drawing.Color.White
        Me.Loesung7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung7.Location = New System.Drawing.Point(1105, 273)
        Me.Loesung7.Name = "Loesung7"
        Me.Loesung7.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7.TabIndex = 2558
        Me.Loesung7.Text = "Lösung"
        Me.Loesung7.UseVisualStyleBackColor = False
        Me.Loesung7.Visible = False
        '
        'Aufgabe7
        '
        Me.Aufgabe7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe7.AutoSize = True
        Me.Aufgabe7.BackColor = System.Drawing.Color.White
        Me.Aufgabe7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe7.Location = New System.Drawing.Point(622, 279)
        Me.Aufgabe7.Name = "Aufgabe7"
        Me.Aufgabe7.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe7.TabIndex = 2557
        Me.Aufgabe7.Text = "Aufgabe 167"
        Me.Aufgabe7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text7
        '
        Me.Text7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.Location = New System.Drawing.Point(731, 279)
        Me.Text7.Name = "Text7"
        Me.Text7.ReadOnly = True
        Me.Text7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text7.Size = New System.Drawing.Size(152, 20)
        Me.Text7.TabIndex = 2559
        Me.Text7.Text = "lg x³ + 2 * lg x² = 20,4       "
        '
        'Eintrag18
        '
        Me.Eintrag18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag18.Location = New System.Drawing.Point(848, 157)
        Me.Eintrag18.MaxLength = 4
        Me.Eintrag18.Multiline = False
        Me.Eintrag18.Name = "Eintrag18"
        Me.Eintrag18.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag18.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag18.TabIndex = 2554
        Me.Eintrag18.Text = ""
        Me.Eintrag18.Visible = False
        Me.Eintrag18.WordWrap = False
        '
        'Eintrag8
        '
        Me.Eintrag8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag8.Location = New System.Drawing.Point(434, 317)
        Me.Eintrag8.MaxLength = 1
        Me.Eintrag8.Multiline = False
        Me.Eintrag8.Name = "Eintrag8"
        Me.Eintrag8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag8.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag8.TabIndex = 2521
        Me.Eintrag8.Text = ""
        Me.Eintrag8.Visible = False
        Me.Eintrag8.WordWrap = False
        '
        'Eintrag4
        '
        Me.Eintrag4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag4.Location = New System.Drawing.Point(390, 239)
        Me.Eintrag4.MaxLength = 1
        Me.Eintrag4.Multiline = False
        Me.Eintrag4.Name = "Eintrag4"
        Me.Eintrag4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag4.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag4.TabIndex = 2517
        Me.Eintrag4.Text = ""
        Me.Eintrag4.Visible = False
        Me.Eintrag4.WordWrap = False
        '
        'Eintrag2
        '
        Me.Eintrag2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag2.Location = New System.Drawing.Point(384, 158)
        Me.Eintrag2.MaxLength = 3
        Me.Eintrag2.Multiline = False
        Me.Eintrag2.Name = "Eintrag2"
        Me.Eintrag2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag2.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag2.TabIndex = 2505
        Me.Eintrag2.Text = ""
        Me.Eintrag2.Visible = False
        Me.Eintrag2.WordWrap = False
        '
        'Loesung6
        '
        Me.Loesung6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6.AutoSize = True
        Me.Loesung6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6.BackColor = System.Drawing.Color.White
        Me.Loesung6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6.Location = New System.Drawing.Point(1105, 160)
        Me.Loesung6.Name = "Loesung6"
        Me.Loesung6.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6.TabIndex = 2545
        Me.Loesung6.Text = "Lösung"
        Me.Loesung6.UseVisualStyleBackColor = False
        Me.Loesung6.Visible = False
        '
        'Aufgabe6
        '
        Me.Aufgabe6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe6.AutoSize = True
        Me.Aufgabe6.BackColor = System.Drawing.Color.White
        Me.Aufgabe6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe6.Location = New System.Drawing.Point(622, 159)
        Me.Aufgabe6.Name = "Aufgabe6"
        Me.Aufgabe6.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe6.TabIndex = 2544
        Me.Aufgabe6.Text = "Aufgabe 164"
        Me.Aufgabe6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Eintrag12
        '
        Me.Eintrag12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag12.Location = New System.Drawing.Point(403, 479)
        Me.Eintrag12.MaxLength = 5
        Me.Eintrag12.Multiline = False
        Me.Eintrag12.Name = "Eintrag12"
        Me.Eintrag12.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag12.Size = New System.Drawing.Size(50, 20)
        Me.Eintrag12.TabIndex = 2530
        Me.Eintrag12.Text = ""
        Me.Eintrag12.Visible = False
        Me.Eintrag12.WordWrap = False
        '
        'Eintrag16
        '
        Me.Eintrag16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag16.Location = New System.Drawing.Point(361, 638)
        Me.Eintrag16.MaxLength = 1
        Me.Eintrag16.Multiline = False
        Me.Eintrag16.Name = "Eintrag16"
        Me.Eintrag16.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag16.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag16.TabIndex = 2529
        Me.Eintrag16.Text = ""
        Me.Eintrag16.Visible = False
        Me.Eintrag16.WordWrap = False
        '
        'Eintrag14
        '
        Me.Eintrag14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag14.Location = New System.Drawing.Point(347, 557)
        Me.Eintrag14.MaxLength = 5
        Me.Eintrag14.Multiline = False
        Me.Eintrag14.Name = "Eintrag14"
        Me.Eintrag14.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag14.Size = New System.Drawing.Size(50, 20)
        Me.Eintrag14.TabIndex = 2527
        Me.Eintrag14.Text = ""
        Me.Eintrag14.Visible = False
        Me.Eintrag14.WordWrap = False
        '
        'Eintrag10
        '
        Me.Eintrag10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag10.Location = New System.Drawing.Point(360, 397)
        Me.Eintrag10.MaxLength = 1
        Me.Eintrag10.Multiline = False
        Me.Eintrag10.Name = "Eintrag10"
        Me.Eintrag10.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag10.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag10.TabIndex = 2524
        Me.Eintrag10.Text = ""
        Me.Eintrag10.Visible = False
        Me.Eintrag10.WordWrap = False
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
        Me.Label4.TabIndex = 2515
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
        Me.Label22.TabIndex = 2508
        Me.Label22.Text = "mehr ..."
        '
        'Aufgabe5
        '
        Me.Aufgabe5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5.AutoSize = True
        Me.Aufgabe5.BackColor = System.Drawing.Color.White
        Me.Aufgabe5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5.Location = New System.Drawing.Point(103, 599)
        Me.Aufgabe5.Name = "Aufgabe5"
        Me.Aufgabe5.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe5.TabIndex = 2511
        Me.Aufgabe5.Text = "Aufgabe 161"
        Me.Aufgabe5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung5
        '
        Me.Loesung5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5.AutoSize = True
        Me.Loesung5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5.BackColor = System.Drawing.Color.White
        Me.Loesung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5.Location = New System.Drawing.Point(495, 599)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 2514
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
        Me.Loesung4.Location = New System.Drawing.Point(495, 478)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4.TabIndex = 2513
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
        Me.Loesung3.Location = New System.Drawing.Point(495, 356)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3.TabIndex = 2512
        Me.Loesung3.Text = "Lösung"
        Me.Loesung3.UseVisualStyleBackColor = False
        Me.Loesung3.Visible = False
        '
        'Aufgabe4
        '
        Me.Aufgabe4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe4.AutoSize = True
        Me.Aufgabe4.BackColor = System.Drawing.Color.White
        Me.Aufgabe4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe4.Location = New System.Drawing.Point(103, 479)
        Me.Aufgabe4.Name = "Aufgabe4"
        Me.Aufgabe4.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe4.TabIndex = 2510
        Me.Aufgabe4.Text = "Aufgabe 158"
        Me.Aufgabe4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe3
        '
        Me.Aufgabe3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3.AutoSize = True
        Me.Aufgabe3.BackColor = System.Drawing.Color.White
        Me.Aufgabe3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3.Location = New System.Drawing.Point(103, 359)
        Me.Aufgabe3.Name = "Aufgabe3"
        Me.Aufgabe3.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe3.TabIndex = 2509
        Me.Aufgabe3.Text = "Aufgabe 155"
        Me.Aufgabe3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung2
        '
        Me.Loesung2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2.AutoSize = True
        Me.Loesung2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2.BackColor = System.Drawing.Color.White
        Me.Loesung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2.Location = New System.Drawing.Point(495, 239)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2.TabIndex = 2507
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
        Me.Loesung1.Location = New System.Drawing.Point(495, 118)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 2506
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
        Me.Aufgabe2.Location = New System.Drawing.Point(103, 239)
        Me.Aufgabe2.Name = "Aufgabe2"
        Me.Aufgabe2.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe2.TabIndex = 2503
        Me.Aufgabe2.Text = "Aufgabe 152"
        Me.Aufgabe2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe1
        '
        Me.Aufgabe1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1.AutoSize = True
        Me.Aufgabe1.BackColor = System.Drawing.Color.White
        Me.Aufgabe1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1.Location = New System.Drawing.Point(103, 119)
        Me.Aufgabe1.Name = "Aufgabe1"
        Me.Aufgabe1.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe1.TabIndex = 2502
        Me.Aufgabe1.Text = "Aufgabe 149"
        Me.Aufgabe1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(215, 119)
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text1.Size = New System.Drawing.Size(141, 20)
        Me.Text1.TabIndex = 2516
        Me.Text1.Text = "22 * 3x-3 = 9 * 53+x    "
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(215, 599)
        Me.Text5.Name = "Text5"
        Me.Text5.ReadOnly = True
        Me.Text5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text5.Size = New System.Drawing.Size(118, 20)
        Me.Text5.TabIndex = 2552
        Me.Text5.Text = "2 * e2x-3 = e-x     "
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Location = New System.Drawing.Point(731, 159)
        Me.Text6.Name = "Text6"
        Me.Text6.ReadOnly = True
        Me.Text6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text6.Size = New System.Drawing.Size(78, 20)
        Me.Text6.TabIndex = 2553
        Me.Text6.Text = "log₂ 5 = x      "
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(215, 240)
        Me.Text2.Name = "Text2"
        Me.Text2.ReadOnly = True
        Me.Text2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text2.Size = New System.Drawing.Size(267, 20)
        Me.Text2.TabIndex = 2562
        Me.Text2.Text = "32x - 4 * 3x + 3  = 0      x₁ =       ; x₂ =  "
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(215, 359)
        Me.Text3.Name = "Text3"
        Me.Text3.ReadOnly = True
        Me.Text3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text3.Size = New System.Drawing.Size(128, 20)
        Me.Text3.TabIndex = 2563
        Me.Text3.Text = "7x + 4 = 21 * 7-x   "
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.W50c
        Me.PictureBox2.InitialImage = My.Resources.Resources.W28a
        Me.PictureBox2.Location = New System.Drawing.Point(220, 554)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(88, 28)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 2532
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.W53b
        Me.PictureBox1.InitialImage = My.Resources.Resources.W28a
        Me.PictureBox1.Location = New System.Drawing.Point(734, 314)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(118, 25)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2531
        Me.PictureBox1.TabStop = False
        '
        'Eintrag22
        '
        Me.Eintrag22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag22.Location = New System.Drawing.Point(895, 314)
        Me.Eintrag22.MaxLength = 5
        Me.Eintrag22.Multiline = False
        Me.Eintrag22.Name = "Eintrag22"
        Me.Eintrag22.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag22.Size = New System.Drawing.Size(50, 20)
        Me.Eintrag22.TabIndex = 2566
        Me.Eintrag22.Text = ""
        Me.Eintrag22.Visible = False
        Me.Eintrag22.WordWrap = False
        '
        'Loesung8
        '
        Me.Loesung8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung8.AutoSize = True
        Me.Loesung8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung8.BackColor = System.Drawing.Color.White
        Me.Loesung8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung8.Location = New System.Drawing.Point(1105, 404)
        Me.Loesung8.Name = "Loesung8"
        Me.Loesung8.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8.TabIndex = 2568
        Me.Loesung8.Text = "Lösung"
        Me.Loesung8.UseVisualStyleBackColor = False
        Me.Loesung8.Visible = False
        '
        'Aufgabe8
        '
        Me.Aufgabe8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe8.AutoSize = True
        Me.Aufgabe8.BackColor = System.Drawing.Color.White
        Me.Aufgabe8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe8.Location = New System.Drawing.Point(622, 409)
        Me.Aufgabe8.Name = "Aufgabe8"
        Me.Aufgabe8.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe8.TabIndex = 2567
        Me.Aufgabe8.Text = "Aufgabe 170"
        Me.Aufgabe8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text8
        '
        Me.Text8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.Location = New System.Drawing.Point(734, 409)
        Me.Text8.Name = "Text8"
        Me.Text8.ReadOnly = True
        Me.Text8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text8.Size = New System.Drawing.Size(181, 20)
        Me.Text8.TabIndex = 2569
        Me.Text8.Text = "lg (2x + 3) - lg (3x - 2) = 2      "
        '
        'Eintrag26
        '
        Me.Eintrag26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag26.Location = New System.Drawing.Point(961, 485)
        Me.Eintrag26.MaxLength = 4
        Me.Eintrag26.Multiline = False
        Me.Eintrag26.Name = "Eintrag26"
        Me.Eintrag26.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag26.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag26.TabIndex = 2571
        Me.Eintrag26.Text = ""
        Me.Eintrag26.Visible = False
        Me.Eintrag26.WordWrap = False
        '
        'Eintrag24
        '
        Me.Eintrag24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag24.Location = New System.Drawing.Point(953, 404)
        Me.Eintrag24.MaxLength = 4
        Me.Eintrag24.Multiline = False
        Me.Eintrag24.Name = "Eintrag24"
        Me.Eintrag24.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag24.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag24.TabIndex = 2570
        Me.Eintrag24.Text = ""
        Me.Eintrag24.Visible = False
        Me.Eintrag24.WordWrap = False
        '
        'Loesung9
        '
        Me.Loesung9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung9.AutoSize = True
        Me.Loesung9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung9.BackColor = System.Drawing.Color.White
        Me.Loesung9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung9.Location = New System.Drawing.Point(1105, 524)
        Me.Loesung9.Name = "Loesung9"
        Me.Loesung9.Size = New System.Drawing.Size(68, 26)
        Me.Loesung9.TabIndex = 2575
        Me.Loesung9.Text = "Lösung"
        Me.Loesung9.UseVisualStyleBackColor = False
        Me.Loesung9.Visible = False
        '
        'Aufgabe9
        '
        Me.Aufgabe9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe9.AutoSize = True
        Me.Aufgabe9.BackColor = System.Drawing.Color.White
        Me.Aufgabe9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe9.Location = New System.Drawing.Point(622, 529)
        Me.Aufgabe9.Name = "Aufgabe9"
        Me.Aufgabe9.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe9.TabIndex = 2574
        Me.Aufgabe9.Text = "Aufgabe 173"
        Me.Aufgabe9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text9
        '
        Me.Text9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text9.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9.Location = New System.Drawing.Point(731, 529)
        Me.Text9.Name = "Text9"
        Me.Text9.ReadOnly = True
        Me.Text9.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text9.Size = New System.Drawing.Size(121, 20)
        Me.Text9.TabIndex = 2576
        Me.Text9.Text = "lg 5x = lg 2x + 2     "
        '
        'Eintrag29
        '
        Me.Eintrag29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag29.Location = New System.Drawing.Point(877, 565)
        Me.Eintrag29.MaxLength = 4
        Me.Eintrag29.Multiline = False
        Me.Eintrag29.Name = "Eintrag29"
        Me.Eintrag29.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag29.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag29.TabIndex = 2578
        Me.Eintrag29.Text = ""
        Me.Eintrag29.Visible = False
        Me.Eintrag29.WordWrap = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.W50a
        Me.PictureBox3.InitialImage = My.Resources.Resources.W28a
        Me.PictureBox3.Location = New System.Drawing.Point(215, 475)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(149, 28)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 2580
        Me.PictureBox3.TabStop = False
        '
        'Aufgabe1a
        '
        Me.Aufgabe1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1a.AutoSize = True
        Me.Aufgabe1a.BackColor = System.Drawing.Color.White
        Me.Aufgabe1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1a.Location = New System.Drawing.Point(103, 159)
        Me.Aufgabe1a.Name = "Aufgabe1a"
        Me.Aufgabe1a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe1a.TabIndex = 2581
        Me.Aufgabe1a.Text = "Aufgabe 150"
        Me.Aufgabe1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe1b
        '
        Me.Aufgabe1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1b.AutoSize = True
        Me.Aufgabe1b.BackColor = System.Drawing.Color.White
        Me.Aufgabe1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1b.Location = New System.Drawing.Point(103, 199)
        Me.Aufgabe1b.Name = "Aufgabe1b"
        Me.Aufgabe1b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe1b.TabIndex = 2582
        Me.Aufgabe1b.Text = "Aufgabe 151"
        Me.Aufgabe1b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text1a
        '
        Me.Text1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1a.Location = New System.Drawing.Point(215, 159)
        Me.Text1a.Name = "Text1a"
        Me.Text1a.ReadOnly = True
        Me.Text1a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text1a.Size = New System.Drawing.Size(140, 20)
        Me.Text1a.TabIndex = 2583
        Me.Text1a.Text = "24x-3 * 42x+1 = 8x   "
        '
        'Text1b
        '
        Me.Text1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1b.Location = New System.Drawing.Point(215, 199)
        Me.Text1b.Name = "Text1b"
        Me.Text1b.ReadOnly = True
        Me.Text1b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text1b.Size = New System.Drawing.Size(147, 20)
        Me.Text1b.TabIndex = 2584
        Me.Text1b.Text = "33x+1 * 91-2x = 27x    "
        '
        'Log1a
        '
        Me.Log1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Log1a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Log1a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Log1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log1a.Location = New System.Drawing.Point(354, 159)
        Me.Log1a.Name = "Log1a"
        Me.Log1a.ReadOnly = True
        Me.Log1a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Log1a.Size = New System.Drawing.Size(33, 20)
        Me.Log1a.TabIndex = 2586
        Me.Log1a.Text = "x = "
        Me.Log1a.Visible = False
        '
        'Loesung1a
        '
        Me.Loesung1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1a.AutoSize = True
        Me.Loesung1a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1a.BackColor = System.Drawing.Color.White
        Me.Loesung1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1a.Location = New System.Drawing.Point(495, 158)
        Me.Loesung1a.Name = "Loesung1a"
        Me.Loesung1a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1a.TabIndex = 2588
        Me.Loesung1a.Text = "Lösung"
        Me.Loesung1a.UseVisualStyleBackColor = False
        Me.Loesung1a.Visible = False
        '
        'Loesung1b
        '
        Me.Loesung1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1b.AutoSize = True
        Me.Loesung1b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1b.BackColor = System.Drawing.Color.White
        Me.Loesung1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1b.Location = New System.Drawing.Point(495, 197)
        Me.Loesung1b.Name = "Loesung1b"
        Me.Loesung1b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1b.TabIndex = 2589
        Me.Loesung1b.Text = "Lösung"
        Me.Loesung1b.UseVisualStyleBackColor = False
        Me.Loesung1b.Visible = False
        '
        'Aufgabe2a
        '
        Me.Aufgabe2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2a.AutoSize = True
        Me.Aufgabe2a.BackColor = System.Drawing.Color.White
        Me.Aufgabe2a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2a.Location = New System.Drawing.Point(103, 279)
        Me.Aufgabe2a.Name = "Aufgabe2a"
        Me.Aufgabe2a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe2a.TabIndex = 2590
        Me.Aufgabe2a.Text = "Aufgabe 153"
        Me.Aufgabe2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe2b
        '
        Me.Aufgabe2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2b.AutoSize = True
        Me.Aufgabe2b.BackColor = System.Drawing.Color.White
        Me.Aufgabe2b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2b.Location = New System.Drawing.Point(103, 319)
        Me.Aufgabe2b.Name = "Aufgabe2b"
        Me.Aufgabe2b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe2b.TabIndex = 2591
        Me.Aufgabe2b.Text = "Aufgabe 154"
        Me.Aufgabe2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text2a
        '
        Me.Text2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text2a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2a.Location = New System.Drawing.Point(215, 279)
        Me.Text2a.Name = "Text2a"
        Me.Text2a.ReadOnly = True
        Me.Text2a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text2a.Size = New System.Drawing.Size(94, 20)
        Me.Text2a.TabIndex = 2592
        Me.Text2a.Text = "9x + 3x = 6    "
        '
        'Text2b
        '
        Me.Text2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text2b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2b.Location = New System.Drawing.Point(215, 319)
        Me.Text2b.Name = "Text2b"
        Me.Text2b.ReadOnly = True
        Me.Text2b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text2b.Size = New System.Drawing.Size(267, 20)
        Me.Text2b.TabIndex = 2593
        Me.Text2b.Text = "4x - 12 * 2x + 32 = 0     x₁ =       ; x₂ = "
        '
        'Loesung2a
        '
        Me.Loesung2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2a.AutoSize = True
        Me.Loesung2a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2a.BackColor = System.Drawing.Color.White
        Me.Loesung2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2a.Location = New System.Drawing.Point(495, 275)
        Me.Loesung2a.Name = "Loesung2a"
        Me.Loesung2a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2a.TabIndex = 2595
        Me.Loesung2a.Text = "Lösung"
        Me.Loesung2a.UseVisualStyleBackColor = False
        Me.Loesung2a.Visible = False
        '
        'Loesung2b
        '
        Me.Loesung2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2b.AutoSize = True
        Me.Loesung2b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2b.BackColor = System.Drawing.Color.White
        Me.Loesung2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2b.Location = New System.Drawing.Point(495, 314)
        Me.Loesung2b.Name = "Loesung2b"
        Me.Loesung2b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2b.TabIndex = 2596
        Me.Loesung2b.Text = "Lösung"
        Me.Loesung2b.UseVisualStyleBackColor = False
        Me.Loesung2b.Visible = False
        '
        'Aufgabe3a
        '
        Me.Aufgabe3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3a.AutoSize = True
        Me.Aufgabe3a.BackColor = System.Drawing.Color.White
        Me.Aufgabe3a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3a.Location = New System.Drawing.Point(103, 399)
        Me.Aufgabe3a.Name = "Aufgabe3a"
        Me.Aufgabe3a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe3a.TabIndex = 2597
        Me.Aufgabe3a.Text = "Aufgabe 156"
        Me.Aufgabe3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe3b
        '
        Me.Aufgabe3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3b.AutoSize = True
        Me.Aufgabe3b.BackColor = System.Drawing.Color.White
        Me.Aufgabe3b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3b.Location = New System.Drawing.Point(103, 439)
        Me.Aufgabe3b.Name = "Aufgabe3b"
        Me.Aufgabe3b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe3b.TabIndex = 2598
        Me.Aufgabe3b.Text = "Aufgabe 157"
        Me.Aufgabe3b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text3a
        '
        Me.Text3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text3a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3a.Location = New System.Drawing.Point(215, 399)
        Me.Text3a.Name = "Text3a"
        Me.Text3a.ReadOnly = True
        Me.Text3a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text3a.Size = New System.Drawing.Size(118, 20)
        Me.Text3a.TabIndex = 2599
        Me.Text3a.Text = "lg (3x + 1) = 1    "
        '
        'Text3b
        '
        Me.Text3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text3b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3b.Location = New System.Drawing.Point(215, 439)
        Me.Text3b.Name = "Text3b"
        Me.Text3b.ReadOnly = True
        Me.Text3b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text3b.Size = New System.Drawing.Size(134, 20)
        Me.Text3b.TabIndex = 2600
        Me.Text3b.Text = "2 * lg x = lg (x + 6)   "
        '
        'Log3a
        '
        Me.Log3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Log3a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Log3a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Log3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log3a.Location = New System.Drawing.Point(328, 399)
        Me.Log3a.Name = "Log3a"
        Me.Log3a.ReadOnly = True
        Me.Log3a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Log3a.Size = New System.Drawing.Size(33, 20)
        Me.Log3a.TabIndex = 2602
        Me.Log3a.Text = "x = "
        Me.Log3a.Visible = False
        '
        'Loesung3a
        '
        Me.Loesung3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3a.AutoSize = True
        Me.Loesung3a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3a.BackColor = System.Drawing.Color.White
        Me.Loesung3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3a.Location = New System.Drawing.Point(495, 393)
        Me.Loesung3a.Name = "Loesung3a"
        Me.Loesung3a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3a.TabIndex = 2604
        Me.Loesung3a.Text = "Lösung"
        Me.Loesung3a.UseVisualStyleBackColor = False
        Me.Loesung3a.Visible = False
        '
        'Loesung3b
        '
        Me.Loesung3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3b.AutoSize = True
        Me.Loesung3b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3b.BackColor = System.Drawing.Color.White
        Me.Loesung3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3b.Location = New System.Drawing.Point(495, 433)
        Me.Loesung3b.Name = "Loesung3b"
        Me.Loesung3b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3b.TabIndex = 2605
        Me.Loesung3b.Text = "Lösung"
        Me.Loesung3b.UseVisualStyleBackColor = False
        Me.Loesung3b.Visible = False
        '
        'Aufgabe4a
        '
        Me.Aufgabe4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe4a.AutoSize = True
        Me.Aufgabe4a.BackColor = System.Drawing.Color.White
        Me.Aufgabe4a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe4a.Location = New System.Drawing.Point(103, 519)
        Me.Aufgabe4a.Name = "Aufgabe4a"
        Me.Aufgabe4a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe4a.TabIndex = 2606
        Me.Aufgabe4a.Text = "Aufgabe 159"
        Me.Aufgabe4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe4b
        '
        Me.Aufgabe4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe4b.AutoSize = True
        Me.Aufgabe4b.BackColor = System.Drawing.Color.White
        Me.Aufgabe4b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe4b.Location = New System.Drawing.Point(103, 559)
        Me.Aufgabe4b.Name = "Aufgabe4b"
        Me.Aufgabe4b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe4b.TabIndex = 2607
        Me.Aufgabe4b.Text = "Aufgabe 160"
        Me.Aufgabe4b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text4a
        '
        Me.Text4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text4a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4a.Location = New System.Drawing.Point(215, 520)
        Me.Text4a.Name = "Text4a"
        Me.Text4a.ReadOnly = True
        Me.Text4a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text4a.Size = New System.Drawing.Size(163, 20)
        Me.Text4a.TabIndex = 2608
        Me.Text4a.Text = "2x - 3x+1 = 2x+2 - 3x+3    "
        '
        'Log4
        '
        Me.Log4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Log4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Log4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Log4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log4.Location = New System.Drawing.Point(375, 481)
        Me.Log4.Name = "Log4"
        Me.Log4.ReadOnly = True
        Me.Log4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Log4.Size = New System.Drawing.Size(33, 20)
        Me.Log4.TabIndex = 2609
        Me.Log4.Text = "x = "
        Me.Log4.Visible = False
        '
        'Log4b
        '
        Me.Log4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Log4b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Log4b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Log4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log4b.Location = New System.Drawing.Point(316, 559)
        Me.Log4b.Name = "Log4b"
        Me.Log4b.ReadOnly = True
        Me.Log4b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Log4b.Size = New System.Drawing.Size(33, 20)
        Me.Log4b.TabIndex = 2611
        Me.Log4b.Text = "x = "
        Me.Log4b.Visible = False
        '
        'Loesung4a
        '
        Me.Loesung4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4a.AutoSize = True
        Me.Loesung4a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4a.BackColor = System.Drawing.Color.White
        Me.Loesung4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4a.Location = New System.Drawing.Point(495, 516)
        Me.Loesung4a.Name = "Loesung4a"
        Me.Loesung4a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4a.TabIndex = 2612
        Me.Loesung4a.Text = "Lösung"
        Me.Loesung4a.UseVisualStyleBackColor = False
        Me.Loesung4a.Visible = False
        '
        'Loesung4b
        '
        Me.Loesung4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4b.AutoSize = True
        Me.Loesung4b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4b.BackColor = System.Drawing.Color.White
        Me.Loesung4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4b.Location = New System.Drawing.Point(495, 554)
        Me.Loesung4b.Name = "Loesung4b"
        Me.Loesung4b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4b.TabIndex = 2613
        Me.Loesung4b.Text = "Lösung"
        Me.Loesung4b.UseVisualStyleBackColor = False
        Me.Loesung4b.Visible = False
        '
        'Aufgabe5a
        '
        Me.Aufgabe5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5a.AutoSize = True
        Me.Aufgabe5a.BackColor = System.Drawing.Color.White
        Me.Aufgabe5a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5a.Location = New System.Drawing.Point(103, 639)
        Me.Aufgabe5a.Name = "Aufgabe5a"
        Me.Aufgabe5a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe5a.TabIndex = 2614
        Me.Aufgabe5a.Text = "Aufgabe 162"
        Me.Aufgabe5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe5b
        '
        Me.Aufgabe5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5b.AutoSize = True
        Me.Aufgabe5b.BackColor = System.Drawing.Color.White
        Me.Aufgabe5b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5b.Location = New System.Drawing.Point(622, 119)
        Me.Aufgabe5b.Name = "Aufgabe5b"
        Me.Aufgabe5b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe5b.TabIndex = 2615
        Me.Aufgabe5b.Text = "Aufgabe 163"
        Me.Aufgabe5b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text5a
        '
        Me.Text5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text5a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5a.Location = New System.Drawing.Point(215, 639)
        Me.Text5a.Name = "Text5a"
        Me.Text5a.ReadOnly = True
        Me.Text5a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text5a.Size = New System.Drawing.Size(118, 20)
        Me.Text5a.TabIndex = 2616
        Me.Text5a.Text = "ex * (ex - 1) = 0     "
        '
        'Text5b
        '
        Me.Text5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text5b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5b.Location = New System.Drawing.Point(733, 119)
        Me.Text5b.Name = "Text5b"
        Me.Text5b.ReadOnly = True
        Me.Text5b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text5b.Size = New System.Drawing.Size(119, 20)
        Me.Text5b.TabIndex = 2617
        Me.Text5b.Text = "200 * ex = 2000   "
        '
        'Log5a
        '
        Me.Log5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Log5a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Log5a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Log5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log5a.Location = New System.Drawing.Point(332, 638)
        Me.Log5a.Name = "Log5a"
        Me.Log5a.ReadOnly = True
        Me.Log5a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Log5a.Size = New System.Drawing.Size(33, 20)
        Me.Log5a.TabIndex = 2619
        Me.Log5a.Text = "x = "
        Me.Log5a.Visible = False
        '
        'Loesung5a
        '
        Me.Loesung5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5a.AutoSize = True
        Me.Loesung5a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5a.BackColor = System.Drawing.Color.White
        Me.Loesung5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5a.Location = New System.Drawing.Point(495, 635)
        Me.Loesung5a.Name = "Loesung5a"
        Me.Loesung5a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5a.TabIndex = 2621
        Me.Loesung5a.Text = "Lösung"
        Me.Loesung5a.UseVisualStyleBackColor = False
        Me.Loesung5a.Visible = False
        '
        'Loesung5b
        '
        Me.Loesung5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5b.AutoSize = True
        Me.Loesung5b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5b.BackColor = System.Drawing.Color.White
        Me.Loesung5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5b.Location = New System.Drawing.Point(1105, 114)
        Me.Loesung5b.Name = "Loesung5b"
        Me.Loesung5b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5b.TabIndex = 2622
        Me.Loesung5b.Text = "Lösung"
        Me.Loesung5b.UseVisualStyleBackColor = False
        Me.Loesung5b.Visible = False
        '
        'Aufgabe6a
        '
        Me.Aufgabe6a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe6a.AutoSize = True
        Me.Aufgabe6a.BackColor = System.Drawing.Color.White
        Me.Aufgabe6a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe6a.Location = New System.Drawing.Point(622, 199)
        Me.Aufgabe6a.Name = "Aufgabe6a"
        Me.Aufgabe6a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe6a.TabIndex = 2623
        Me.Aufgabe6a.Text = "Aufgabe 165"
        Me.Aufgabe6a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe6b
        '
        Me.Aufgabe6b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe6b.AutoSize = True
        Me.Aufgabe6b.BackColor = System.Drawing.Color.White
        Me.Aufgabe6b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe6b.Location = New System.Drawing.Point(622, 239)
        Me.Aufgabe6b.Name = "Aufgabe6b"
        Me.Aufgabe6b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe6b.TabIndex = 2624
        Me.Aufgabe6b.Text = "Aufgabe 166"
        Me.Aufgabe6b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text6a
        '
        Me.Text6a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text6a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6a.Location = New System.Drawing.Point(731, 199)
        Me.Text6a.Name = "Text6a"
        Me.Text6a.ReadOnly = True
        Me.Text6a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text6a.Size = New System.Drawing.Size(126, 20)
        Me.Text6a.TabIndex = 2625
        Me.Text6a.Text = "4 + 3 * lg x = 5,2      "
        '
        'Text6b
        '
        Me.Text6b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text6b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6b.Location = New System.Drawing.Point(731, 239)
        Me.Text6b.Name = "Text6b"
        Me.Text6b.ReadOnly = True
        Me.Text6b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text6b.Size = New System.Drawing.Size(152, 20)
        Me.Text6b.TabIndex = 2626
        Me.Text6b.Text = "5 - 2 * lg (3x) = 12,4     "
        '
        'Log6
        '
        Me.Log6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Log6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Log6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Log6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log6.Location = New System.Drawing.Point(815, 158)
        Me.Log6.Name = "Log6"
        Me.Log6.ReadOnly = True
        Me.Log6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Log6.Size = New System.Drawing.Size(33, 20)
        Me.Log6.TabIndex = 2627
        Me.Log6.Text = "x = "
        Me.Log6.Visible = False
        '
        'Log6b
        '
        Me.Log6b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Log6b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Log6b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Log6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log6b.Location = New System.Drawing.Point(882, 237)
        Me.Log6b.Name = "Log6b"
        Me.Log6b.ReadOnly = True
        Me.Log6b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Log6b.Size = New System.Drawing.Size(33, 20)
        Me.Log6b.TabIndex = 2629
        Me.Log6b.Text = "x = "
        Me.Log6b.Visible = False
        '
        'Loesung6a
        '
        Me.Loesung6a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6a.AutoSize = True
        Me.Loesung6a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6a.BackColor = System.Drawing.Color.White
        Me.Loesung6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6a.Location = New System.Drawing.Point(1105, 198)
        Me.Loesung6a.Name = "Loesung6a"
        Me.Loesung6a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6a.TabIndex = 2630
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
        Me.Loesung6b.Location = New System.Drawing.Point(1105, 234)
        Me.Loesung6b.Name = "Loesung6b"
        Me.Loesung6b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6b.TabIndex = 2631
        Me.Loesung6b.Text = "Lösung"
        Me.Loesung6b.UseVisualStyleBackColor = False
        Me.Loesung6b.Visible = False
        '
        'Aufgabe7a
        '
        Me.Aufgabe7a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe7a.AutoSize = True
        Me.Aufgabe7a.BackColor = System.Drawing.Color.White
        Me.Aufgabe7a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe7a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe7a.Location = New System.Drawing.Point(622, 319)
        Me.Aufgabe7a.Name = "Aufgabe7a"
        Me.Aufgabe7a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe7a.TabIndex = 2632
        Me.Aufgabe7a.Text = "Aufgabe 168"
        Me.Aufgabe7a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe7b
        '
        Me.Aufgabe7b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe7b.AutoSize = True
        Me.Aufgabe7b.BackColor = System.Drawing.Color.White
        Me.Aufgabe7b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe7b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe7b.Location = New System.Drawing.Point(622, 369)
        Me.Aufgabe7b.Name = "Aufgabe7b"
        Me.Aufgabe7b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe7b.TabIndex = 2633
        Me.Aufgabe7b.Text = "Aufgabe 169"
        Me.Aufgabe7b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text7b
        '
        Me.Text7b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text7b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text7b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7b.Location = New System.Drawing.Point(731, 352)
        Me.Text7b.Name = "Text7b"
        Me.Text7b.ReadOnly = True
        Me.Text7b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text7b.Size = New System.Drawing.Size(207, 55)
        Me.Text7b.TabIndex = 2635
        Me.Text7b.Text = "  1                3" & Global.Microsoft.VisualBasic.ChrW(10) & "--- * lg x² + --- * lg x = 0,0234      " & Global.Microsoft.VisualBasic.ChrW(10) & "  3                2 "
        '
        'Log7a
        '
        Me.Log7a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Log7a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Log7a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Log7a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log7a.Location = New System.Drawing.Point(867, 317)
        Me.Log7a.Name = "Log7a"
        Me.Log7a.ReadOnly = True
        Me.Log7a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Log7a.Size = New System.Drawing.Size(33, 20)
        Me.Log7a.TabIndex = 2637
        Me.Log7a.Text = "x = "
        Me.Log7a.Visible = False
        '
        'Loesung7a
        '
        Me.Loesung7a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung7a.AutoSize = True
        Me.Loesung7a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung7a.BackColor = System.Drawing.Color.White
        Me.Loesung7a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung7a.Location = New System.Drawing.Point(1105, 313)
        Me.Loesung7a.Name = "Loesung7a"
        Me.Loesung7a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7a.TabIndex = 2639
        Me.Loesung7a.Text = "Lösung"
        Me.Loesung7a.UseVisualStyleBackColor = False
        Me.Loesung7a.Visible = False
        '
        'Loesung7b
        '
        Me.Loesung7b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung7b.AutoSize = True
        Me.Loesung7b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung7b.BackColor = System.Drawing.Color.White
        Me.Loesung7b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung7b.Location = New System.Drawing.Point(1105, 363)
        Me.Loesung7b.Name = "Loesung7b"
        Me.Loesung7b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7b.TabIndex = 2640
        Me.Loesung7b.Text = "Lösung"
        Me.Loesung7b.UseVisualStyleBackColor = False
        Me.Loesung7b.Visible = False
        '
        'Aufgabe8a
        '
        Me.Aufgabe8a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe8a.AutoSize = True
        Me.Aufgabe8a.BackColor = System.Drawing.Color.White
        Me.Aufgabe8a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe8a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe8a.Location = New System.Drawing.Point(622, 449)
        Me.Aufgabe8a.Name = "Aufgabe8a"
        Me.Aufgabe8a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe8a.TabIndex = 2641
        Me.Aufgabe8a.Text = "Aufgabe 171"
        Me.Aufgabe8a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe8b
        '
        Me.Aufgabe8b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe8b.AutoSize = True
        Me.Aufgabe8b.BackColor = System.Drawing.Color.White
        Me.Aufgabe8b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe8b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe8b.Location = New System.Drawing.Point(622, 489)
        Me.Aufgabe8b.Name = "Aufgabe8b"
        Me.Aufgabe8b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe8b.TabIndex = 2642
        Me.Aufgabe8b.Text = "Aufgabe 172"
        Me.Aufgabe8b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text8b
        '
        Me.Text8b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text8b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text8b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8b.Location = New System.Drawing.Point(734, 489)
        Me.Text8b.Name = "Text8b"
        Me.Text8b.ReadOnly = True
        Me.Text8b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text8b.Size = New System.Drawing.Size(383, 20)
        Me.Text8b.TabIndex = 2643
        Me.Text8b.Text = "2 * lg (x + 1) = lg (x - 1) + 1                     "
        '
        'Text8a
        '
        Me.Text8a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text8a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text8a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8a.Location = New System.Drawing.Point(734, 449)
        Me.Text8a.Name = "Text8a"
        Me.Text8a.ReadOnly = True
        Me.Text8a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text8a.Size = New System.Drawing.Size(200, 20)
        Me.Text8a.TabIndex = 2644
        Me.Text8a.Text = "lg (3x) + lg (4x) = 5 - lg (2x)      "
        '
        'Log8
        '
        Me.Log8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Log8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Log8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Log8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log8.Location = New System.Drawing.Point(921, 407)
        Me.Log8.Name = "Log8"
        Me.Log8.ReadOnly = True
        Me.Log8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Log8.Size = New System.Drawing.Size(33, 20)
        Me.Log8.TabIndex = 2645
        Me.Log8.Text = "x = "
        Me.Log8.Visible = False
        '
        'Loesung8a
        '
        Me.Loesung8a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung8a.AutoSize = True
        Me.Loesung8a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung8a.BackColor = System.Drawing.Color.White
        Me.Loesung8a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung8a.Location = New System.Drawing.Point(1105, 442)
        Me.Loesung8a.Name = "Loesung8a"
        Me.Loesung8a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8a.TabIndex = 2648
        Me.Loesung8a.Text = "Lösung"
        Me.Loesung8a.UseVisualStyleBackColor = False
        Me.Loesung8a.Visible = False
        '
        'Loesung8b
        '
        Me.Loesung8b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung8b.AutoSize = True
        Me.Loesung8b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung8b.BackColor = System.Drawing.Color.White
        Me.Loesung8b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung8b.Location = New System.Drawing.Point(1105, 482)
        Me.Loesung8b.Name = "Loesung8b"
        Me.Loesung8b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8b.TabIndex = 2649
        Me.Loesung8b.Text = "Lösung"
        Me.Loesung8b.UseVisualStyleBackColor = False
        Me.Loesung8b.Visible = False
        '
        'Aufgabe9a
        '
        Me.Aufgabe9a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe9a.AutoSize = True
        Me.Aufgabe9a.BackColor = System.Drawing.Color.White
        Me.Aufgabe9a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe9a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe9a.Location = New System.Drawing.Point(622, 569)
        Me.Aufgabe9a.Name = "Aufgabe9a"
        Me.Aufgabe9a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe9a.TabIndex = 2650
        Me.Aufgabe9a.Text = "Aufgabe 174"
        Me.Aufgabe9a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe9b
        '
        Me.Aufgabe9b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe9b.AutoSize = True
        Me.Aufgabe9b.BackColor = System.Drawing.Color.White
        Me.Aufgabe9b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe9b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe9b.Location = New System.Drawing.Point(622, 609)
        Me.Aufgabe9b.Name = "Aufgabe9b"
        Me.Aufgabe9b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe9b.TabIndex = 2651
        Me.Aufgabe9b.Text = "Aufgabe 175"
        Me.Aufgabe9b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text9b
        '
        Me.Text9b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text9b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text9b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text9b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9b.Location = New System.Drawing.Point(731, 609)
        Me.Text9b.Name = "Text9b"
        Me.Text9b.ReadOnly = True
        Me.Text9b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text9b.Size = New System.Drawing.Size(87, 20)
        Me.Text9b.TabIndex = 2652
        Me.Text9b.Text = "32*lg x = 12      "
        '
        'Text9a
        '
        Me.Text9a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text9a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text9a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text9a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9a.Location = New System.Drawing.Point(731, 569)
        Me.Text9a.Name = "Text9a"
        Me.Text9a.ReadOnly = True
        Me.Text9a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text9a.Size = New System.Drawing.Size(107, 20)
        Me.Text9a.TabIndex = 2653
        Me.Text9a.Text = "5lgx = 2 * 3lgx    "
        '
        'Log9a
        '
        Me.Log9a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Log9a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Log9a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Log9a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log9a.Location = New System.Drawing.Point(844, 567)
        Me.Log9a.Name = "Log9a"
        Me.Log9a.ReadOnly = True
        Me.Log9a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Log9a.Size = New System.Drawing.Size(33, 20)
        Me.Log9a.TabIndex = 2655
        Me.Log9a.Text = "x = "
        Me.Log9a.Visible = False
        '
        'Loesung9a
        '
        Me.Loesung9a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung9a.AutoSize = True
        Me.Loesung9a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung9a.BackColor = System.Drawing.Color.White
        Me.Loesung9a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung9a.Location = New System.Drawing.Point(1105, 562)
        Me.Loesung9a.Name = "Loesung9a"
        Me.Loesung9a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung9a.TabIndex = 2657
        Me.Loesung9a.Text = "Lösung"
        Me.Loesung9a.UseVisualStyleBackColor = False
        Me.Loesung9a.Visible = False
        '
        'Loesung9b
        '
        Me.Loesung9b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung9b.AutoSize = True
        Me.Loesung9b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung9b.BackColor = System.Drawing.Color.White
        Me.Loesung9b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung9b.Location = New System.Drawing.Point(1105, 603)
        Me.Loesung9b.Name = "Loesung9b"
        Me.Loesung9b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung9b.TabIndex = 2658
        Me.Loesung9b.Text = "Lösung"
        Me.Loesung9b.UseVisualStyleBackColor = False
        Me.Loesung9b.Visible = False
        '
        'Expo8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 774)
        Me.Controls.Add(Me.Eintrag16)
        Me.Controls.Add(Me.Eintrag18)
        Me.Controls.Add(Me.Eintrag20)
        Me.Controls.Add(Me.Eintrag29)
        Me.Controls.Add(Me.Eintrag26)
        Me.Controls.Add(Me.Eintrag24)
        Me.Controls.Add(Me.Eintrag22)
        Me.Controls.Add(Me.Eintrag14)
        Me.Controls.Add(Me.Eintrag12)
        Me.Controls.Add(Me.Eintrag10)
        Me.Controls.Add(Me.Eintrag8)
        Me.Controls.Add(Me.Eintrag4)
        Me.Controls.Add(Me.Eintrag2)
        Me.Controls.Add(Me.Loesung9b)
        Me.Controls.Add(Me.Loesung9a)
        Me.Controls.Add(Me.Log9a)
        Me.Controls.Add(Me.Text9a)
        Me.Controls.Add(Me.Text9b)
        Me.Controls.Add(Me.Aufgabe9b)
        Me.Controls.Add(Me.Aufgabe9a)
        Me.Controls.Add(Me.Loesung8b)
        Me.Controls.Add(Me.Loesung8a)
        Me.Controls.Add(Me.Log8)
        Me.Controls.Add(Me.Text8a)
        Me.Controls.Add(Me.Aufgabe8b)
        Me.Controls.Add(Me.Aufgabe8a)
        Me.Controls.Add(Me.Loesung7b)
        Me.Controls.Add(Me.Loesung7a)
        Me.Controls.Add(Me.Log7a)
        Me.Controls.Add(Me.Aufgabe7b)
        Me.Controls.Add(Me.Aufgabe7a)
        Me.Controls.Add(Me.Loesung6b)
        Me.Controls.Add(Me.Loesung6a)
        Me.Controls.Add(Me.Log6b)
        Me.Controls.Add(Me.Log6)
        Me.Controls.Add(Me.Text6b)
        Me.Controls.Add(Me.Text6a)
        Me.Controls.Add(Me.Aufgabe6b)
        Me.Controls.Add(Me.Aufgabe6a)
        Me.Controls.Add(Me.Loesung5b)
        Me.Controls.Add(Me.Loesung5a)
        Me.Controls.Add(Me.Text5b)
        Me.Controls.Add(Me.Text5a)
        Me.Controls.Add(Me.Aufgabe5b)
        Me.Controls.Add(Me.Aufgabe5a)
        Me.Controls.Add(Me.Loesung4b)
        Me.Controls.Add(Me.Loesung4a)
        Me.Controls.Add(Me.Log4b)
        Me.Controls.Add(Me.Log4)
        Me.Controls.Add(Me.Text4a)
        Me.Controls.Add(Me.Aufgabe4b)
        Me.Controls.Add(Me.Aufgabe4a)
        Me.Controls.Add(Me.Loesung3b)
        Me.Controls.Add(Me.Loesung3a)
        Me.Controls.Add(Me.Log3a)
        Me.Controls.Add(Me.Aufgabe3b)
        Me.Controls.Add(Me.Aufgabe3a)
        Me.Controls.Add(Me.Loesung2b)
        Me.Controls.Add(Me.Loesung2a)
        Me.Controls.Add(Me.Aufgabe2b)
        Me.Controls.Add(Me.Aufgabe2a)
        Me.Controls.Add(Me.Loesung1b)
        Me.Controls.Add(Me.Loesung1a)
        Me.Controls.Add(Me.Log1a)
        Me.Controls.Add(Me.Aufgabe1b)
        Me.Controls.Add(Me.Aufgabe1a)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Loesung9)
        Me.Controls.Add(Me.Aufgabe9)
        Me.Controls.Add(Me.Text9)
        Me.Controls.Add(Me.Loesung8)
        Me.Controls.Add(Me.Aufgabe8)
        Me.Controls.Add(Me.Text8)
        Me.Controls.Add(Me.Loesung7)
        Me.Controls.Add(Me.Aufgabe7)
        Me.Controls.Add(Me.Loesung6)
        Me.Controls.Add(Me.Aufgabe6)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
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
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Text1b)
        Me.Controls.Add(Me.Text1a)
        Me.Controls.Add(Me.Text2a)
        Me.Controls.Add(Me.Text2b)
        Me.Controls.Add(Me.Text3a)
        Me.Controls.Add(Me.Text3b)
        Me.Controls.Add(Me.Text7b)
        Me.Controls.Add(Me.Text8b)
        Me.Controls.Add(Me.Log5a)
        Me.Name = "Expo8"
        Me.Text = "Potenzen, Wurzeln, Logarithmen Inhalt Seite 8"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
