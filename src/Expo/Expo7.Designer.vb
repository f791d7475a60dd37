Namespace Expo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Expo7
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
        Me.Eintrag9 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag3 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag1 = New System.Windows.Forms.RichTextBox()
        Me.Loesung6 = New System.Windows.Forms.Button()
        Me.Aufgabe6 = New System.Windows.Forms.Label()
        Me.Eintrag15 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag13 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag11 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag7 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag5 = New System.Windows.Forms.RichTextBox()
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
        Me.Text3 = New System.Windows.Forms.RichTextBox()
        Me.Text3b = New System.Windows.Forms.RichTextBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Log2a = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Text4a = New System.Windows.Forms.RichTextBox()
        Me.Text5 = New System.Windows.Forms.RichTextBox()
        Me.Text6 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag17 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag21 = New System.Windows.Forms.RichTextBox()
        Me.Loesung7 = New System.Windows.Forms.Button()
        Me.Aufgabe7 = New System.Windows.Forms.Label()
        Me.Eintrag19 = New System.Windows.Forms.RichTextBox()
        Me.Text7 = New System.Windows.Forms.RichTextBox()
        Me.Aufgabe1a = New System.Windows.Forms.Label()
        Me.Aufgabe1b = New System.Windows.Forms.Label()
        Me.loesung1a = New System.Windows.Forms.Button()
        Me.Loesung1b = New System.Windows.Forms.Button()
        Me.Aufgabe2a = New System.Windows.Forms.Label()
        Me.Aufgabe2b = New System.Windows.Forms.Label()
        Me.loesung2a = New System.Windows.Forms.Button()
        Me.Loesung2b = New System.Windows.Forms.Button()
        Me.Aufgabe3a = New System.Windows.Forms.Label()
        Me.Aufgabe3b = New System.Windows.Forms.Label()
        Me.Loesung3a = New System.Windows.Forms.Button()
        Me.Loesung3b = New System.Windows.Forms.Button()
        Me.Aufgabe4a = New System.Windows.Forms.Label()
        Me.Aufgabe4b = New System.Windows.Forms.Label()
        Me.Loesung4a = New System.Windows.Forms.Button()
        Me.Loesung4b = New System.Windows.Forms.Button()
        Me.Aufgabe5a = New System.Windows.Forms.Label()
        Me.Aufgabe5b = New System.Windows.Forms.Label()
        Me.Loesung5a = New System.Windows.Forms.Button()
        Me.Loesung5b = New System.Windows.Forms.Button()
        Me.Text5a = New System.Windows.Forms.RichTextBox()
        Me.Log5 = New System.Windows.Forms.RichTextBox()
        Me.Text5b = New System.Windows.Forms.RichTextBox()
        Me.Log5a = New System.Windows.Forms.RichTextBox()
        Me.Log5b = New System.Windows.Forms.RichTextBox()
        Me.Aufgabe6a = New System.Windows.Forms.Label()
        Me.Aufgabe6b = New System.Windows.Forms.Label()
        Me.Text6a = New System.Windows.Forms.RichTextBox()
        Me.Text6b = New System.Windows.Forms.RichTextBox()
        Me.Log6 = New System.Windows.Forms.RichTextBox()
        Me.Log6a = New System.Windows.Forms.RichTextBox()
        Me.Log6b = New System.Windows.Forms.RichTextBox()
        Me.Loesung6a = New System.Windows.Forms.Button()
        Me.Loesung6b = New System.Windows.Forms.Button()
        Me.Aufgabe7a = New System.Windows.Forms.Label()
        Me.Aufgabe7b = New System.Windows.Forms.Label()
        Me.Text7a = New System.Windows.Forms.RichTextBox()
        Me.Text7b = New System.Windows.Forms.RichTextBox()
        Me.Log7 = New System.Windows.Forms.RichTextBox()
        Me.Log7a = New System.Windows.Forms.RichTextBox()
        Me.Log7b = New System.Windows.Forms.RichTextBox()
        Me.Loesung7a = New System.Windows.Forms.Button()
        Me.Loesung7b = New System.Windows.Forms.Button()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Log2a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Eintrag9
        '
        Me.Eintrag9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag9.Location = New System.Drawing.Point(448, 558)
        Me.Eintrag9.MaxLength = 1
        Me.Eintrag9.Multiline = False
        Me.Eintrag9.Name = "Eintrag9"
        Me.Eintrag9.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag9.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag9.TabIndex = 2440
        Me.Eintrag9.Text = ""
        Me.Eintrag9.Visible = False
        Me.Eintrag9.WordWrap = False
        '
        'Eintrag3
        '
        Me.Eintrag3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag3.Location = New System.Drawing.Point(395, 246)
        Me.Eintrag3.MaxLength = 2
        Me.Eintrag3.Multiline = False
        Me.Eintrag3.Name = "Eintrag3"
        Me.Eintrag3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag3.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag3.TabIndex = 2441
        Me.Eintrag3.Text = ""
        Me.Eintrag3.Visible = False
        Me.Eintrag3.WordWrap = False
        '
        'Eintrag1
        '
        Me.Eintrag1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag1.Location = New System.Drawing.Point(432, 137)
        Me.Eintrag1.MaxLength = 2
        Me.Eintrag1.Multiline = False
        Me.Eintrag1.Name = "Eintrag1"
        Me.Eintrag1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag1.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag1.TabIndex = 2422
        Me.Eintrag1.Text = ""
        Me.Eintrag1.Visible = False
        Me.Eintrag1.WordWrap = False
        '
        'Loesung6
        '
        Me.Loesung6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6.AutoSize = True
        Me.Loesung6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6.BackColor = System.Drawing.Color.White
        Me.Loesung6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6.Location = New System.Drawing.Point(1008, 373)
        Me.Loesung6.Name = "Loesung6"
        Me.Loesung6.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6.TabIndex = 2469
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
        Me.Aufgabe6.Location = New System.Drawing.Point(634, 378)
        Me.Aufgabe6.Name = "Aufgabe6"
        Me.Aufgabe6.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe6.TabIndex = 2465
        Me.Aufgabe6.Text = "Aufgabe 143"
        '
        'Eintrag15
        '
        Me.Eintrag15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag15.Location = New System.Drawing.Point(883, 335)
        Me.Eintrag15.MaxLength = 4
        Me.Eintrag15.Multiline = False
        Me.Eintrag15.Name = "Eintrag15"
        Me.Eintrag15.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag15.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag15.TabIndex = 2446
        Me.Eintrag15.Text = ""
        Me.Eintrag15.Visible = False
        Me.Eintrag15.WordWrap = False
        '
        'Eintrag13
        '
        Me.Eintrag13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag13.Location = New System.Drawing.Point(834, 254)
        Me.Eintrag13.MaxLength = 4
        Me.Eintrag13.Multiline = False
        Me.Eintrag13.Name = "Eintrag13"
        Me.Eintrag13.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag13.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag13.TabIndex = 2444
        Me.Eintrag13.Text = ""
        Me.Eintrag13.Visible = False
        Me.Eintrag13.WordWrap = False
        '
        'Eintrag11
        '
        Me.Eintrag11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag11.Location = New System.Drawing.Point(878, 140)
        Me.Eintrag11.MaxLength = 1
        Me.Eintrag11.Multiline = False
        Me.Eintrag11.Name = "Eintrag11"
        Me.Eintrag11.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag11.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag11.TabIndex = 2443
        Me.Eintrag11.Text = ""
        Me.Eintrag11.Visible = False
        Me.Eintrag11.WordWrap = False
        '
        'Eintrag7
        '
        Me.Eintrag7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag7.Location = New System.Drawing.Point(422, 447)
        Me.Eintrag7.MaxLength = 2
        Me.Eintrag7.Multiline = False
        Me.Eintrag7.Name = "Eintrag7"
        Me.Eintrag7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag7.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag7.TabIndex = 2438
        Me.Eintrag7.Text = ""
        Me.Eintrag7.Visible = False
        Me.Eintrag7.WordWrap = False
        '
        'Eintrag5
        '
        Me.Eintrag5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag5.Location = New System.Drawing.Point(415, 365)
        Me.Eintrag5.MaxLength = 1
        Me.Eintrag5.Multiline = False
        Me.Eintrag5.Name = "Eintrag5"
        Me.Eintrag5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag5.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag5.TabIndex = 2436
        Me.Eintrag5.Text = ""
        Me.Eintrag5.Visible = False
        Me.Eintrag5.WordWrap = False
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
        Me.Label4.TabIndex = 2433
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
        Me.Label22.TabIndex = 2426
        Me.Label22.Text = "mehr ..."
        '
        'Aufgabe5
        '
        Me.Aufgabe5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5.AutoSize = True
        Me.Aufgabe5.BackColor = System.Drawing.Color.White
        Me.Aufgabe5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5.Location = New System.Drawing.Point(634, 258)
        Me.Aufgabe5.Name = "Aufgabe5"
        Me.Aufgabe5.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe5.TabIndex = 2429
        Me.Aufgabe5.Text = "Aufgabe 140"
        '
        'Loesung5
        '
        Me.Loesung5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5.AutoSize = True
        Me.Loesung5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5.BackColor = System.Drawing.Color.White
        Me.Loesung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5.Location = New System.Drawing.Point(1008, 253)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 2432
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
        Me.Loesung4.Location = New System.Drawing.Point(493, 598)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4.TabIndex = 2431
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
        Me.Loesung3.Location = New System.Drawing.Point(493, 444)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3.TabIndex = 2430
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
        Me.Aufgabe4.Location = New System.Drawing.Point(200, 606)
        Me.Aufgabe4.Name = "Aufgabe4"
        Me.Aufgabe4.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe4.TabIndex = 2428
        Me.Aufgabe4.Text = "Aufgabe 137"
        '
        'Aufgabe3
        '
        Me.Aufgabe3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3.AutoSize = True
        Me.Aufgabe3.BackColor = System.Drawing.Color.White
        Me.Aufgabe3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3.Location = New System.Drawing.Point(200, 450)
        Me.Aufgabe3.Name = "Aufgabe3"
        Me.Aufgabe3.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe3.TabIndex = 2427
        Me.Aufgabe3.Text = "Aufgabe 134"
        '
        'Loesung2
        '
        Me.Loesung2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2.AutoSize = True
        Me.Loesung2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2.BackColor = System.Drawing.Color.White
        Me.Loesung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2.Location = New System.Drawing.Point(493, 298)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2.TabIndex = 2425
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
        Me.Loesung1.Location = New System.Drawing.Point(493, 134)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 2424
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
        Me.Aufgabe2.Location = New System.Drawing.Point(200, 301)
        Me.Aufgabe2.Name = "Aufgabe2"
        Me.Aufgabe2.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe2.TabIndex = 2421
        Me.Aufgabe2.Text = "Aufgabe 131"
        '
        'Aufgabe1
        '
        Me.Aufgabe1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1.AutoSize = True
        Me.Aufgabe1.BackColor = System.Drawing.Color.White
        Me.Aufgabe1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1.Location = New System.Drawing.Point(200, 138)
        Me.Aufgabe1.Name = "Aufgabe1"
        Me.Aufgabe1.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe1.TabIndex = 2420
        Me.Aufgabe1.Text = "Aufgabe 128"
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.BackColor = System.Drawing.Color.Yellow
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(634, 227)
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text1.Size = New System.Drawing.Size(440, 16)
        Me.Text1.TabIndex = 2434
        Me.Text1.Text = "Ab hier Aufgaben zu Exponential- und Logarithmusgleichungen"
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(397, 449)
        Me.Text3.Name = "Text3"
        Me.Text3.ReadOnly = True
        Me.Text3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text3.Size = New System.Drawing.Size(33, 22)
        Me.Text3.TabIndex = 2483
        Me.Text3.Text = "x = "
        Me.Text3.Visible = False
        '
        'Text3b
        '
        Me.Text3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text3b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3b.Location = New System.Drawing.Point(418, 533)
        Me.Text3b.Name = "Text3b"
        Me.Text3b.ReadOnly = True
        Me.Text3b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text3b.Size = New System.Drawing.Size(70, 50)
        Me.Text3b.TabIndex = 2484
        Me.Text3b.Text = "         1 " & Global.Microsoft.VisualBasic.ChrW(10) & "x = -------" & Global.Microsoft.VisualBasic.ChrW(10) & "      " & _
            "        "
        Me.Text3b.Visible = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox12.BackgroundImage = My.Resources.Resources.W43c
        Me.PictureBox12.InitialImage = My.Resources.Resources.W28a
        Me.PictureBox12.Location = New System.Drawing.Point(743, 185)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(102, 28)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 2464
        Me.PictureBox12.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox10.BackgroundImage = My.Resources.Resources.W43a
        Me.PictureBox10.InitialImage = My.Resources.Resources.W28a
        Me.PictureBox10.Location = New System.Drawing.Point(309, 590)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(93, 50)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 2462
        Me.PictureBox10.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.W40b
        Me.PictureBox2.InitialImage = My.Resources.Resources.W28a
        Me.PictureBox2.Location = New System.Drawing.Point(312, 173)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(73, 50)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 2450
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.W40a
        Me.PictureBox1.InitialImage = My.Resources.Resources.W28a
        Me.PictureBox1.Location = New System.Drawing.Point(312, 135)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(115, 28)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2449
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.W40c
        Me.PictureBox3.InitialImage = My.Resources.Resources.W28a
        Me.PictureBox3.Location = New System.Drawing.Point(312, 234)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(79, 50)
        Me.PictureBox3.TabIndex = 2451
        Me.PictureBox3.TabStop = False
        '
        'Log2a
        '
        Me.Log2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Log2a.BackgroundImage = My.Resources.Resources.W41bL
        Me.Log2a.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Log2a.InitialImage = My.Resources.Resources.W28a
        Me.Log2a.Location = New System.Drawing.Point(312, 338)
        Me.Log2a.Name = "Log2a"
        Me.Log2a.Size = New System.Drawing.Size(135, 50)
        Me.Log2a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Log2a.TabIndex = 2452
        Me.Log2a.TabStop = False
        Me.Log2a.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.W41a
        Me.PictureBox4.InitialImage = My.Resources.Resources.W28a
        Me.PictureBox4.Location = New System.Drawing.Point(312, 297)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(73, 28)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 2453
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.W41c
        Me.PictureBox5.InitialImage = My.Resources.Resources.W28a
        Me.PictureBox5.Location = New System.Drawing.Point(312, 403)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(105, 28)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 2456
        Me.PictureBox5.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox7.BackgroundImage = My.Resources.Resources.W42b
        Me.PictureBox7.InitialImage = My.Resources.Resources.W28a
        Me.PictureBox7.Location = New System.Drawing.Point(312, 489)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(107, 35)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 2459
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.W42a
        Me.PictureBox8.InitialImage = My.Resources.Resources.W28a
        Me.PictureBox8.Location = New System.Drawing.Point(312, 446)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(79, 28)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 2458
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox9.BackgroundImage = My.Resources.Resources.W42c
        Me.PictureBox9.InitialImage = My.Resources.Resources.W28a
        Me.PictureBox9.Location = New System.Drawing.Point(312, 544)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(90, 28)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 2460
        Me.PictureBox9.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox11.BackgroundImage = My.Resources.Resources.W43b
        Me.PictureBox11.InitialImage = My.Resources.Resources.W28a
        Me.PictureBox11.Location = New System.Drawing.Point(743, 139)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(102, 28)
        Me.PictureBox11.TabIndex = 2463
        Me.PictureBox11.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.W41b
        Me.PictureBox6.InitialImage = My.Resources.Resources.W28a
        Me.PictureBox6.Location = New System.Drawing.Point(312, 338)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(90, 28)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 2455
        Me.PictureBox6.TabStop = False
        '
        'Text4a
        '
        Me.Text4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text4a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4a.Location = New System.Drawing.Point(851, 142)
        Me.Text4a.Name = "Text4a"
        Me.Text4a.ReadOnly = True
        Me.Text4a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text4a.Size = New System.Drawing.Size(33, 22)
        Me.Text4a.TabIndex = 2487
        Me.Text4a.Text = "x = "
        Me.Text4a.Visible = False
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(743, 258)
        Me.Text5.Name = "Text5"
        Me.Text5.ReadOnly = True
        Me.Text5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text5.Size = New System.Drawing.Size(55, 20)
        Me.Text5.TabIndex = 2489
        Me.Text5.Text = "5x = 7    "
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Location = New System.Drawing.Point(743, 378)
        Me.Text6.Name = "Text6"
        Me.Text6.ReadOnly = True
        Me.Text6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text6.Size = New System.Drawing.Size(155, 20)
        Me.Text6.TabIndex = 2490
        Me.Text6.Text = "18 * 27x-1 = 2 * 52x+1  "
        '
        'Eintrag17
        '
        Me.Eintrag17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag17.Location = New System.Drawing.Point(855, 416)
        Me.Eintrag17.MaxLength = 4
        Me.Eintrag17.Multiline = False
        Me.Eintrag17.Name = "Eintrag17"
        Me.Eintrag17.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag17.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag17.TabIndex = 2492
        Me.Eintrag17.Text = ""
        Me.Eintrag17.Visible = False
        Me.Eintrag17.WordWrap = False
        '
        'Eintrag21
        '
        Me.Eintrag21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag21.Location = New System.Drawing.Point(896, 573)
        Me.Eintrag21.MaxLength = 3
        Me.Eintrag21.Multiline = False
        Me.Eintrag21.Name = "Eintrag21"
        Me.Eintrag21.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag21.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag21.TabIndex = 2497
        Me.Eintrag21.Text = ""
        Me.Eintrag21.Visible = False
        Me.Eintrag21.WordWrap = False
        '
        'Loesung7
        '
        Me.Loesung7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung7.AutoSize = True
        Me.Loesung7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung7.BackColor = System.Drawing.Color.White
        Me.Loesung7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung7.Location = New System.Drawing.Point(1008, 491)
        Me.Loesung7.Name = "Loesung7"
        Me.Loesung7.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7.TabIndex = 2495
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
        Me.Aufgabe7.Location = New System.Drawing.Point(634, 498)
        Me.Aufgabe7.Name = "Aufgabe7"
        Me.Aufgabe7.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe7.TabIndex = 2494
        Me.Aufgabe7.Text = "Aufgabe 146"
        '
        'Eintrag19
        '
        Me.Eintrag19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag19.Location = New System.Drawing.Point(896, 493)
        Me.Eintrag19.MaxLength = 5
        Me.Eintrag19.Multiline = False
        Me.Eintrag19.Name = "Eintrag19"
        Me.Eintrag19.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag19.Size = New System.Drawing.Size(50, 20)
        Me.Eintrag19.TabIndex = 2493
        Me.Eintrag19.Text = ""
        Me.Eintrag19.Visible = False
        Me.Eintrag19.WordWrap = False
        '
        'Text7
        '
        Me.Text7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.Location = New System.Drawing.Point(743, 498)
        Me.Text7.Name = "Text7"
        Me.Text7.ReadOnly = True
        Me.Text7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text7.Size = New System.Drawing.Size(113, 20)
        Me.Text7.TabIndex = 2496
        Me.Text7.Text = "3 * 4x+1 = 2x-1     "
        '
        'Aufgabe1a
        '
        Me.Aufgabe1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1a.AutoSize = True
        Me.Aufgabe1a.BackColor = System.Drawing.Color.White
        Me.Aufgabe1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1a.Location = New System.Drawing.Point(200, 190)
        Me.Aufgabe1a.Name = "Aufgabe1a"
        Me.Aufgabe1a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe1a.TabIndex = 2499
        Me.Aufgabe1a.Text = "Aufgabe 129"
        '
        'Aufgabe1b
        '
        Me.Aufgabe1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1b.AutoSize = True
        Me.Aufgabe1b.BackColor = System.Drawing.Color.White
        Me.Aufgabe1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1b.Location = New System.Drawing.Point(200, 248)
        Me.Aufgabe1b.Name = "Aufgabe1b"
        Me.Aufgabe1b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe1b.TabIndex = 2500
        Me.Aufgabe1b.Text = "Aufgabe 130"
        '
        'loesung1a
        '
        Me.loesung1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.loesung1a.AutoSize = True
        Me.loesung1a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.loesung1a.BackColor = System.Drawing.Color.White
        Me.loesung1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loesung1a.Location = New System.Drawing.Point(493, 185)
        Me.loesung1a.Name = "loesung1a"
        Me.loesung1a.Size = New System.Drawing.Size(68, 26)
        Me.loesung1a.TabIndex = 2501
        Me.loesung1a.Text = "Lösung"
        Me.loesung1a.UseVisualStyleBackColor = False
        Me.loesung1a.Visible = False
        '
        'Loesung1b
        '
        Me.Loesung1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1b.AutoSize = True
        Me.Loesung1b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1b.BackColor = System.Drawing.Color.White
        Me.Loesung1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1b.Location = New System.Drawing.Point(493, 243)
        Me.Loesung1b.Name = "Loesung1b"
        Me.Loesung1b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1b.TabIndex = 2502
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
        Me.Aufgabe2a.Location = New System.Drawing.Point(200, 348)
        Me.Aufgabe2a.Name = "Aufgabe2a"
        Me.Aufgabe2a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe2a.TabIndex = 2503
        Me.Aufgabe2a.Text = "Aufgabe 132"
        '
        'Aufgabe2b
        '
        Me.Aufgabe2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2b.AutoSize = True
        Me.Aufgabe2b.BackColor = System.Drawing.Color.White
        Me.Aufgabe2b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2b.Location = New System.Drawing.Point(200, 407)
        Me.Aufgabe2b.Name = "Aufgabe2b"
        Me.Aufgabe2b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe2b.TabIndex = 2504
        Me.Aufgabe2b.Text = "Aufgabe 133"
        '
        'loesung2a
        '
        Me.loesung2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.loesung2a.AutoSize = True
        Me.loesung2a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.loesung2a.BackColor = System.Drawing.Color.White
        Me.loesung2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loesung2a.Location = New System.Drawing.Point(493, 352)
        Me.loesung2a.Name = "loesung2a"
        Me.loesung2a.Size = New System.Drawing.Size(68, 26)
        Me.loesung2a.TabIndex = 2505
        Me.loesung2a.Text = "Lösung"
        Me.loesung2a.UseVisualStyleBackColor = False
        Me.loesung2a.Visible = False
        '
        'Loesung2b
        '
        Me.Loesung2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2b.AutoSize = True
        Me.Loesung2b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2b.BackColor = System.Drawing.Color.White
        Me.Loesung2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2b.Location = New System.Drawing.Point(493, 403)
        Me.Loesung2b.Name = "Loesung2b"
        Me.Loesung2b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2b.TabIndex = 2506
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
        Me.Aufgabe3a.Location = New System.Drawing.Point(200, 497)
        Me.Aufgabe3a.Name = "Aufgabe3a"
        Me.Aufgabe3a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe3a.TabIndex = 2507
        Me.Aufgabe3a.Text = "Aufgabe 135"
        '
        'Aufgabe3b
        '
        Me.Aufgabe3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3b.AutoSize = True
        Me.Aufgabe3b.BackColor = System.Drawing.Color.White
        Me.Aufgabe3b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3b.Location = New System.Drawing.Point(200, 549)
        Me.Aufgabe3b.Name = "Aufgabe3b"
        Me.Aufgabe3b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe3b.TabIndex = 2508
        Me.Aufgabe3b.Text = "Aufgabe 136"
        '
        'Loesung3a
        '
        Me.Loesung3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3a.AutoSize = True
        Me.Loesung3a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3a.BackColor = System.Drawing.Color.White
        Me.Loesung3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3a.Location = New System.Drawing.Point(493, 493)
        Me.Loesung3a.Name = "Loesung3a"
        Me.Loesung3a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3a.TabIndex = 2509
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
        Me.Loesung3b.Location = New System.Drawing.Point(493, 543)
        Me.Loesung3b.Name = "Loesung3b"
        Me.Loesung3b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3b.TabIndex = 2510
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
        Me.Aufgabe4a.Location = New System.Drawing.Point(634, 147)
        Me.Aufgabe4a.Name = "Aufgabe4a"
        Me.Aufgabe4a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe4a.TabIndex = 2511
        Me.Aufgabe4a.Text = "Aufgabe 138"
        '
        'Aufgabe4b
        '
        Me.Aufgabe4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe4b.AutoSize = True
        Me.Aufgabe4b.BackColor = System.Drawing.Color.White
        Me.Aufgabe4b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe4b.Location = New System.Drawing.Point(634, 192)
        Me.Aufgabe4b.Name = "Aufgabe4b"
        Me.Aufgabe4b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe4b.TabIndex = 2512
        Me.Aufgabe4b.Text = "Aufgabe 139"
        '
        'Loesung4a
        '
        Me.Loesung4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4a.AutoSize = True
        Me.Loesung4a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4a.BackColor = System.Drawing.Color.White
        Me.Loesung4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4a.Location = New System.Drawing.Point(1008, 137)
        Me.Loesung4a.Name = "Loesung4a"
        Me.Loesung4a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4a.TabIndex = 2513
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
        Me.Loesung4b.Location = New System.Drawing.Point(1008, 185)
        Me.Loesung4b.Name = "Loesung4b"
        Me.Loesung4b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4b.TabIndex = 2514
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
        Me.Aufgabe5a.Location = New System.Drawing.Point(634, 298)
        Me.Aufgabe5a.Name = "Aufgabe5a"
        Me.Aufgabe5a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe5a.TabIndex = 2515
        Me.Aufgabe5a.Text = "Aufgabe 141"
        '
        'Aufgabe5b
        '
        Me.Aufgabe5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5b.AutoSize = True
        Me.Aufgabe5b.BackColor = System.Drawing.Color.White
        Me.Aufgabe5b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5b.Location = New System.Drawing.Point(634, 338)
        Me.Aufgabe5b.Name = "Aufgabe5b"
        Me.Aufgabe5b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe5b.TabIndex = 2516
        Me.Aufgabe5b.Text = "Aufgabe 142"
        '
        'Loesung5a
        '
        Me.Loesung5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5a.AutoSize = True
        Me.Loesung5a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5a.BackColor = System.Drawing.Color.White
        Me.Loesung5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5a.Location = New System.Drawing.Point(1008, 293)
        Me.Loesung5a.Name = "Loesung5a"
        Me.Loesung5a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5a.TabIndex = 2517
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
        Me.Loesung5b.Location = New System.Drawing.Point(1008, 334)
        Me.Loesung5b.Name = "Loesung5b"
        Me.Loesung5b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5b.TabIndex = 2518
        Me.Loesung5b.Text = "Lösung"
        Me.Loesung5b.UseVisualStyleBackColor = False
        Me.Loesung5b.Visible = False
        '
        'Text5a
        '
        Me.Text5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text5a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5a.Location = New System.Drawing.Point(743, 298)
        Me.Text5a.Name = "Text5a"
        Me.Text5a.ReadOnly = True
        Me.Text5a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text5a.Size = New System.Drawing.Size(102, 20)
        Me.Text5a.TabIndex = 2519
        Me.Text5a.Text = "3x+1 = 2 * 32x     " & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Log5
        '
        Me.Log5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Log5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Log5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Log5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log5.Location = New System.Drawing.Point(805, 256)
        Me.Log5.Name = "Log5"
        Me.Log5.ReadOnly = True
        Me.Log5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Log5.Size = New System.Drawing.Size(33, 20)
        Me.Log5.TabIndex = 2520
        Me.Log5.Text = "x = "
        Me.Log5.Visible = False
        '
        'Text5b
        '
        Me.Text5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text5b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5b.Location = New System.Drawing.Point(743, 338)
        Me.Text5b.Name = "Text5b"
        Me.Text5b.ReadOnly = True
        Me.Text5b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text5b.Size = New System.Drawing.Size(113, 20)
        Me.Text5b.TabIndex = 2521
        Me.Text5b.Text = "32x = 4 * 5x+3     "
        '
        'Log5a
        '
        Me.Log5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Log5a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Log5a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Log5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log5a.Location = New System.Drawing.Point(855, 296)
        Me.Log5a.Name = "Log5a"
        Me.Log5a.ReadOnly = True
        Me.Log5a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Log5a.Size = New System.Drawing.Size(33, 20)
        Me.Log5a.TabIndex = 2522
        Me.Log5a.Text = "x = "
        Me.Log5a.Visible = False
        '
        'Log5b
        '
        Me.Log5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Log5b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Log5b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Log5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log5b.Location = New System.Drawing.Point(855, 338)
        Me.Log5b.Name = "Log5b"
        Me.Log5b.ReadOnly = True
        Me.Log5b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Log5b.Size = New System.Drawing.Size(33, 20)
        Me.Log5b.TabIndex = 2523
        Me.Log5b.Text = "x = "
        Me.Log5b.Visible = False
        '
        'Aufgabe6a
        '
        Me.Aufgabe6a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe6a.AutoSize = True
        Me.Aufgabe6a.BackColor = System.Drawing.Color.White
        Me.Aufgabe6a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe6a.Location = New System.Drawing.Point(634, 418)
        Me.Aufgabe6a.Name = "Aufgabe6a"
        Me.Aufgabe6a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe6a.TabIndex = 2524
        Me.Aufgabe6a.Text = "Aufgabe 144"
        '
        'Aufgabe6b
        '
        Me.Aufgabe6b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe6b.AutoSize = True
        Me.Aufgabe6b.BackColor = System.Drawing.Color.White
        Me.Aufgabe6b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe6b.Location = New System.Drawing.Point(634, 458)
        Me.Aufgabe6b.Name = "Aufgabe6b"
        Me.Aufgabe6b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe6b.TabIndex = 2525
        Me.Aufgabe6b.Text = "Aufgabe 145"
        '
        'Text6a
        '
        Me.Text6a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text6a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6a.Location = New System.Drawing.Point(743, 418)
        Me.Text6a.Name = "Text6a"
        Me.Text6a.ReadOnly = True
        Me.Text6a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text6a.Size = New System.Drawing.Size(98, 20)
        Me.Text6a.TabIndex = 2526
        Me.Text6a.Text = "3x-1 = 120  "
        '
        'Text6b
        '
        Me.Text6b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text6b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6b.Location = New System.Drawing.Point(743, 458)
        Me.Text6b.Name = "Text6b"
        Me.Text6b.ReadOnly = True
        Me.Text6b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text6b.Size = New System.Drawing.Size(114, 20)
        Me.Text6b.TabIndex = 2527
        Me.Text6b.Text = "5 * 42x + 1 = 26    "
        '
        'Log6
        '
        Me.Log6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Log6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Log6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Log6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log6.Location = New System.Drawing.Point(898, 378)
        Me.Log6.Name = "Log6"
        Me.Log6.ReadOnly = True
        Me.Log6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Log6.Size = New System.Drawing.Size(33, 20)
        Me.Log6.TabIndex = 2528
        Me.Log6.Text = "x = "
        Me.Log6.Visible = False
        '
        'Log6a
        '
        Me.Log6a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Log6a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Log6a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Log6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log6a.Location = New System.Drawing.Point(828, 418)
        Me.Log6a.Name = "Log6a"
        Me.Log6a.ReadOnly = True
        Me.Log6a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Log6a.Size = New System.Drawing.Size(33, 20)
        Me.Log6a.TabIndex = 2529
        Me.Log6a.Text = "x = "
        Me.Log6a.Visible = False
        '
        'Log6b
        '
        Me.Log6b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Log6b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Log6b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Log6b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log6b.Location = New System.Drawing.Point(855, 456)
        Me.Log6b.Name = "Log6b"
        Me.Log6b.ReadOnly = True
        Me.Log6b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Log6b.Size = New System.Drawing.Size(33, 20)
        Me.Log6b.TabIndex = 2530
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
        Me.Loesung6a.Location = New System.Drawing.Point(1008, 413)
        Me.Loesung6a.Name = "Loesung6a"
        Me.Loesung6a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6a.TabIndex = 2531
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
        Me.Loesung6b.Location = New System.Drawing.Point(1008, 451)
        Me.Loesung6b.Name = "Loesung6b"
        Me.Loesung6b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6b.TabIndex = 2532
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
        Me.Aufgabe7a.Location = New System.Drawing.Point(634, 538)
        Me.Aufgabe7a.Name = "Aufgabe7a"
        Me.Aufgabe7a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe7a.TabIndex = 2533
        Me.Aufgabe7a.Text = "Aufgabe 147"
        '
        'Aufgabe7b
        '
        Me.Aufgabe7b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe7b.AutoSize = True
        Me.Aufgabe7b.BackColor = System.Drawing.Color.White
        Me.Aufgabe7b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe7b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe7b.Location = New System.Drawing.Point(634, 578)
        Me.Aufgabe7b.Name = "Aufgabe7b"
        Me.Aufgabe7b.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe7b.TabIndex = 2534
        Me.Aufgabe7b.Text = "Aufgabe 148"
        '
        'Text7a
        '
        Me.Text7a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text7a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text7a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7a.Location = New System.Drawing.Point(743, 538)
        Me.Text7a.Name = "Text7a"
        Me.Text7a.ReadOnly = True
        Me.Text7a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text7a.Size = New System.Drawing.Size(104, 20)
        Me.Text7a.TabIndex = 2535
        Me.Text7a.Text = "5x = 2 * 7x+1    "
        '
        'Text7b
        '
        Me.Text7b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text7b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text7b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7b.Location = New System.Drawing.Point(743, 578)
        Me.Text7b.Name = "Text7b"
        Me.Text7b.ReadOnly = True
        Me.Text7b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text7b.Size = New System.Drawing.Size(119, 20)
        Me.Text7b.TabIndex = 2536
        Me.Text7b.Text = "5 * 62x = 6 * 52x    "
        '
        'Log7
        '
        Me.Log7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Log7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Log7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Log7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log7.Location = New System.Drawing.Point(865, 496)
        Me.Log7.Name = "Log7"
        Me.Log7.ReadOnly = True
        Me.Log7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Log7.Size = New System.Drawing.Size(33, 20)
        Me.Log7.TabIndex = 2537
        Me.Log7.Text = "x = "
        Me.Log7.Visible = False
        '
        'Log7a
        '
        Me.Log7a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Log7a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Log7a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Log7a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log7a.Location = New System.Drawing.Point(850, 538)
        Me.Log7a.Name = "Log7a"
        Me.Log7a.ReadOnly = True
        Me.Log7a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Log7a.Size = New System.Drawing.Size(33, 20)
        Me.Log7a.TabIndex = 2538
        Me.Log7a.Text = "x = "
        Me.Log7a.Visible = False
        '
        'Log7b
        '
        Me.Log7b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Log7b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Log7b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Log7b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log7b.Location = New System.Drawing.Point(868, 575)
        Me.Log7b.Name = "Log7b"
        Me.Log7b.ReadOnly = True
        Me.Log7b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Log7b.Size = New System.Drawing.Size(33, 20)
        Me.Log7b.TabIndex = 2539
        Me.Log7b.Text = "x = "
        Me.Log7b.Visible = False
        '
        'Loesung7a
        '
        Me.Loesung7a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung7a.AutoSize = True
        Me.Loesung7a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung7a.BackColor = System.Drawing.Color.White
        Me.Loesung7a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung7a.Location = New System.Drawing.Point(1008, 534)
        Me.Loesung7a.Name = "Loesung7a"
        Me.Loesung7a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7a.TabIndex = 2540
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
        Me.Loesung7b.Location = New System.Drawing.Point(1008, 570)
        Me.Loesung7b.Name = "Loesung7b"
        Me.Loesung7b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7b.TabIndex = 2541
        Me.Loesung7b.Text = "Lösung"
        Me.Loesung7b.UseVisualStyleBackColor = False
        Me.Loesung7b.Visible = False
        '
        'Expo7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 774)
        Me.Controls.Add(Me.Loesung7b)
        Me.Controls.Add(Me.Loesung7a)
        Me.Controls.Add(Me.Text7a)
        Me.Controls.Add(Me.Aufgabe7b)
        Me.Controls.Add(Me.Aufgabe7a)
        Me.Controls.Add(Me.Loesung6b)
        Me.Controls.Add(Me.Loesung6a)
        Me.Controls.Add(Me.Text6b)
        Me.Controls.Add(Me.Aufgabe6b)
        Me.Controls.Add(Me.Aufgabe6a)
        Me.Controls.Add(Me.Log5)
        Me.Controls.Add(Me.Loesung5b)
        Me.Controls.Add(Me.Loesung5a)
        Me.Controls.Add(Me.Aufgabe5b)
        Me.Controls.Add(Me.Aufgabe5a)
        Me.Controls.Add(Me.Loesung4b)
        Me.Controls.Add(Me.Loesung4a)
        Me.Controls.Add(Me.Aufgabe4b)
        Me.Controls.Add(Me.Aufgabe4a)
        Me.Controls.Add(Me.Loesung3b)
        Me.Controls.Add(Me.Loesung3a)
        Me.Controls.Add(Me.Aufgabe3b)
        Me.Controls.Add(Me.Aufgabe3a)
        Me.Controls.Add(Me.Loesung2b)
        Me.Controls.Add(Me.loesung2a)
        Me.Controls.Add(Me.Aufgabe2b)
        Me.Controls.Add(Me.Aufgabe2a)
        Me.Controls.Add(Me.Loesung1b)
        Me.Controls.Add(Me.loesung1a)
        Me.Controls.Add(Me.Aufgabe1b)
        Me.Controls.Add(Me.Aufgabe1a)
        Me.Controls.Add(Me.Eintrag21)
        Me.Controls.Add(Me.Loesung7)
        Me.Controls.Add(Me.Aufgabe7)
        Me.Controls.Add(Me.Eintrag19)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Eintrag17)
        Me.Controls.Add(Me.Eintrag9)
        Me.Controls.Add(Me.Eintrag3)
        Me.Controls.Add(Me.Eintrag1)
        Me.Controls.Add(Me.Loesung6)
        Me.Controls.Add(Me.Aufgabe6)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Eintrag15)
        Me.Controls.Add(Me.Eintrag13)
        Me.Controls.Add(Me.Eintrag11)
        Me.Controls.Add(Me.Eintrag7)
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
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Log2a)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text3b)
        Me.Controls.Add(Me.Text4a)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text5b)
        Me.Controls.Add(Me.Text5a)
        Me.Controls.Add(Me.Text7b)
        Me.Controls.Add(Me.Log5a)
        Me.Controls.Add(Me.Log5b)
        Me.Controls.Add(Me.Log6)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Log6a)
        Me.Controls.Add(Me.Log6b)
        Me.Controls.Add(Me.Log7)
        Me.Controls.Add(Me.Log7a)
        Me.Controls.Add(Me.Log7b)
        Me.Controls.Add(Me.Text6a)
        Me.Name = "Expo7"
        Me.Text = "Potenzen, Wurzeln, Logarithmen Inhalt Seite 7"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Log2a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Eintrag9 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung6 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Eintrag15 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag13 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag11 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag7 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag5 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe5 As System.Windows.Forms.Label
    Friend WithEvents Loesung5 As System.Windows.Forms.Button
    Friend WithEvents Loesung4 As System.Windows.Forms.Button
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe4 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe3 As System.Windows.Forms.Label
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe2 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe1 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.RichTextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Log2a As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Text3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text3b As System.Windows.Forms.RichTextBox
    Friend WithEvents Text4a As System.Windows.Forms.RichTextBox
    Friend WithEvents Text5 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text6 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag17 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag21 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung7 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe7 As System.Windows.Forms.Label
    Friend WithEvents Eintrag19 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text7 As System.Windows.Forms.RichTextBox
    Friend WithEvents Aufgabe1a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe1b As System.Windows.Forms.Label
    Friend WithEvents loesung1a As System.Windows.Forms.Button
    Friend WithEvents Loesung1b As System.Windows.Forms.Button
    Friend WithEvents Aufgabe2a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe2b As System.Windows.Forms.Label
    Friend WithEvents loesung2a As System.Windows.Forms.Button
    Friend WithEvents Loesung2b As System.Windows.Forms.Button
    Friend WithEvents Aufgabe3a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe3b As System.Windows.Forms.Label
    Friend WithEvents Loesung3a As System.Windows.Forms.Button
    Friend WithEvents Loesung3b As System.Windows.Forms.Button
    Friend WithEvents Aufgabe4a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe4b As System.Windows.Forms.Label
    Friend WithEvents Loesung4a As System.Windows.Forms.Button
    Friend WithEvents Loesung4b As System.Windows.Forms.Button
    Friend WithEvents Aufgabe5a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe5b As System.Windows.Forms.Label
    Friend WithEvents Loesung5a As System.Windows.Forms.Button
    Friend WithEvents Loesung5b As System.Windows.Forms.Button
    Friend WithEvents Text5a As System.Windows.Forms.RichTextBox
    Friend WithEvents Log5 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text5b As System.Windows.Forms.RichTextBox
    Friend WithEvents Log5a As System.Windows.Forms.RichTextBox
    Friend WithEvents Log5b As System.Windows.Forms.RichTextBox
    Friend WithEvents Aufgabe6a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe6b As System.Windows.Forms.Label
    Friend WithEvents Text6a As System.Windows.Forms.RichTextBox
    Friend WithEvents Text6b As System.Windows.Forms.RichTextBox
    Friend WithEvents Log6 As System.Windows.Forms.RichTextBox
    Friend WithEvents Log6a As System.Windows.Forms.RichTextBox
    Friend WithEvents Log6b As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung6a As System.Windows.Forms.Button
    Friend WithEvents Loesung6b As System.Windows.Forms.Button
    Friend WithEvents Aufgabe7a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe7b As System.Windows.Forms.Label
    Friend WithEvents Text7a As System.Windows.Forms.RichTextBox
    Friend WithEvents Text7b As System.Windows.Forms.RichTextBox
    Friend WithEvents Log7 As System.Windows.Forms.RichTextBox
    Friend WithEvents Log7a As System.Windows.Forms.RichTextBox
    Friend WithEvents Log7b As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung7a As System.Windows.Forms.Button
    Friend WithEvents Loesung7b As System.Windows.Forms.Button
End Class
End Namespace
