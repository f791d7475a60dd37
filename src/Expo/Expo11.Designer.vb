Namespace Expo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Expo11
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Expo11))
        Me.Eintrag24 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag22 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag20 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag12 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag16 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag8 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag4 = New System.Windows.Forms.RichTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Eintrag2 = New System.Windows.Forms.RichTextBox()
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
        Me.Text2 = New System.Windows.Forms.RichTextBox()
        Me.Text6 = New System.Windows.Forms.RichTextBox()
        Me.Loesung6 = New System.Windows.Forms.Button()
        Me.Aufgabe6 = New System.Windows.Forms.Label()
        Me.Text7 = New System.Windows.Forms.RichTextBox()
        Me.Text8 = New System.Windows.Forms.RichTextBox()
        Me.Aufgabe7 = New System.Windows.Forms.Label()
        Me.Loesung7 = New System.Windows.Forms.Button()
        Me.Aufgabe8 = New System.Windows.Forms.Label()
        Me.Loesung8 = New System.Windows.Forms.Button()
        Me.Aufgabe1a = New System.Windows.Forms.Label()
        Me.Text1a = New System.Windows.Forms.RichTextBox()
        Me.Loesung1a = New System.Windows.Forms.Button()
        Me.Aufgabe2a = New System.Windows.Forms.Label()
        Me.Text2a = New System.Windows.Forms.RichTextBox()
        Me.Loesung2a = New System.Windows.Forms.Button()
        Me.Aufgabe3a = New System.Windows.Forms.Label()
        Me.Text3a = New System.Windows.Forms.RichTextBox()
        Me.Loesung3a = New System.Windows.Forms.Button()
        Me.Aufgabe4a = New System.Windows.Forms.Label()
        Me.Text4a = New System.Windows.Forms.RichTextBox()
        Me.Loesung4a = New System.Windows.Forms.Button()
        Me.Aufgabe5a = New System.Windows.Forms.Label()
        Me.Text5a = New System.Windows.Forms.RichTextBox()
        Me.Loesung5a = New System.Windows.Forms.Button()
        Me.Aufgabe6a = New System.Windows.Forms.Label()
        Me.Text6a = New System.Windows.Forms.RichTextBox()
        Me.Loesung6a = New System.Windows.Forms.Button()
        Me.Aufgabe7a = New System.Windows.Forms.Label()
        Me.Text7a = New System.Windows.Forms.RichTextBox()
        Me.Loesung7a = New System.Windows.Forms.Button()
        Me.Aufgabe8a = New System.Windows.Forms.Label()
        Me.Text8a = New System.Windows.Forms.RichTextBox()
        Me.Loesung8a = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Eintrag24
        '
        Me.Eintrag24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag24.Location = New System.Drawing.Point(1110, 652)
        Me.Eintrag24.MaxLength = 3
        Me.Eintrag24.Multiline = False
        Me.Eintrag24.Name = "Eintrag24"
        Me.Eintrag24.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag24.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag24.TabIndex = 2375
        Me.Eintrag24.Text = ""
        Me.Eintrag24.Visible = False
        Me.Eintrag24.WordWrap = False
        '
        'Eintrag22
        '
        Me.Eintrag22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag22.Location = New System.Drawing.Point(818, 535)
        Me.Eintrag22.MaxLength = 6
        Me.Eintrag22.Multiline = False
        Me.Eintrag22.Name = "Eintrag22"
        Me.Eintrag22.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag22.Size = New System.Drawing.Size(60, 20)
        Me.Eintrag22.TabIndex = 2373
        Me.Eintrag22.Text = ""
        Me.Eintrag22.Visible = False
        Me.Eintrag22.WordWrap = False
        '
        'Eintrag20
        '
        Me.Eintrag20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag20.Location = New System.Drawing.Point(846, 364)
        Me.Eintrag20.MaxLength = 6
        Me.Eintrag20.Multiline = False
        Me.Eintrag20.Name = "Eintrag20"
        Me.Eintrag20.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag20.Size = New System.Drawing.Size(60, 20)
        Me.Eintrag20.TabIndex = 2371
        Me.Eintrag20.Text = ""
        Me.Eintrag20.Visible = False
        Me.Eintrag20.WordWrap = False
        '
        'Eintrag12
        '
        Me.Eintrag12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag12.Location = New System.Drawing.Point(211, 670)
        Me.Eintrag12.MaxLength = 5
        Me.Eintrag12.Multiline = False
        Me.Eintrag12.Name = "Eintrag12"
        Me.Eintrag12.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag12.Size = New System.Drawing.Size(50, 20)
        Me.Eintrag12.TabIndex = 2368
        Me.Eintrag12.Text = ""
        Me.Eintrag12.Visible = False
        Me.Eintrag12.WordWrap = False
        '
        'Eintrag16
        '
        Me.Eintrag16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag16.Location = New System.Drawing.Point(804, 180)
        Me.Eintrag16.MaxLength = 2
        Me.Eintrag16.Multiline = False
        Me.Eintrag16.Name = "Eintrag16"
        Me.Eintrag16.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag16.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag16.TabIndex = 2365
        Me.Eintrag16.Text = ""
        Me.Eintrag16.Visible = False
        Me.Eintrag16.WordWrap = False
        '
        'Eintrag8
        '
        Me.Eintrag8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag8.Location = New System.Drawing.Point(435, 493)
        Me.Eintrag8.MaxLength = 8
        Me.Eintrag8.Multiline = False
        Me.Eintrag8.Name = "Eintrag8"
        Me.Eintrag8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag8.Size = New System.Drawing.Size(70, 20)
        Me.Eintrag8.TabIndex = 2357
        Me.Eintrag8.Text = ""
        Me.Eintrag8.Visible = False
        Me.Eintrag8.WordWrap = False
        '
        'Eintrag4
        '
        Me.Eintrag4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag4.Location = New System.Drawing.Point(271, 331)
        Me.Eintrag4.MaxLength = 4
        Me.Eintrag4.Multiline = False
        Me.Eintrag4.Name = "Eintrag4"
        Me.Eintrag4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag4.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag4.TabIndex = 2353
        Me.Eintrag4.Text = ""
        Me.Eintrag4.Visible = False
        Me.Eintrag4.WordWrap = False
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
        Me.Label4.TabIndex = 2349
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
        Me.Label22.TabIndex = 2341
        Me.Label22.Text = "mehr ..."
        '
        'Eintrag2
        '
        Me.Eintrag2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag2.Location = New System.Drawing.Point(195, 156)
        Me.Eintrag2.MaxLength = 2
        Me.Eintrag2.Multiline = False
        Me.Eintrag2.Name = "Eintrag2"
        Me.Eintrag2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag2.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag2.TabIndex = 2338
        Me.Eintrag2.Text = ""
        Me.Eintrag2.Visible = False
        Me.Eintrag2.WordWrap = False
        '
        'Aufgabe5
        '
        Me.Aufgabe5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5.AutoSize = True
        Me.Aufgabe5.BackColor = System.Drawing.Color.White
        Me.Aufgabe5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5.Location = New System.Drawing.Point(651, 58)
        Me.Aufgabe5.Name = "Aufgabe5"
        Me.Aufgabe5.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe5.TabIndex = 2344
        Me.Aufgabe5.Text = "Aufgabe 210"
        Me.Aufgabe5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung5
        '
        Me.Loesung5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5.AutoSize = True
        Me.Loesung5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5.BackColor = System.Drawing.Color.White
        Me.Loesung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5.Location = New System.Drawing.Point(1183, 105)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 2348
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
        Me.Loesung4.Location = New System.Drawing.Point(563, 612)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4.TabIndex = 2347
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
        Me.Loesung3.Location = New System.Drawing.Point(563, 452)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3.TabIndex = 2346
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
        Me.Aufgabe4.Location = New System.Drawing.Point(26, 552)
        Me.Aufgabe4.Name = "Aufgabe4"
        Me.Aufgabe4.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe4.TabIndex = 2343
        Me.Aufgabe4.Text = "Aufgabe 208"
        Me.Aufgabe4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe3
        '
        Me.Aufgabe3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3.AutoSize = True
        Me.Aufgabe3.BackColor = System.Drawing.Color.White
        Me.Aufgabe3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3.Location = New System.Drawing.Point(26, 382)
        Me.Aufgabe3.Name = "Aufgabe3"
        Me.Aufgabe3.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe3.TabIndex = 2342
        Me.Aufgabe3.Text = "Aufgabe 206"
        Me.Aufgabe3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung2
        '
        Me.Loesung2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2.AutoSize = True
        Me.Loesung2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2.BackColor = System.Drawing.Color.White
        Me.Loesung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2.Location = New System.Drawing.Point(563, 273)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2.TabIndex = 2340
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
        Me.Loesung1.Location = New System.Drawing.Point(563, 92)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 2339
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
        Me.Aufgabe2.Location = New System.Drawing.Point(26, 189)
        Me.Aufgabe2.Name = "Aufgabe2"
        Me.Aufgabe2.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe2.TabIndex = 2336
        Me.Aufgabe2.Text = "Aufgabe 204"
        Me.Aufgabe2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Aufgabe1
        '
        Me.Aufgabe1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1.AutoSize = True
        Me.Aufgabe1.BackColor = System.Drawing.Color.White
        Me.Aufgabe1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1.Location = New System.Drawing.Point(26, 58)
        Me.Aufgabe1.Name = "Aufgabe1"
        Me.Aufgabe1.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe1.TabIndex = 2335
        Me.Aufgabe1.Text = "Aufgabe 202"
        Me.Aufgabe1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(138, 382)
        Me.Text3.Name = "Text3"
        Me.Text3.ReadOnly = True
        Me.Text3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text3.Size = New System.Drawing.Size(490, 85)
        Me.Text3.TabIndex = 2345
        Me.Text3.Text = resources.GetString("Text3.Text")
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(758, 58)
        Me.Text5.Name = "Text5"
        Me.Text5.ReadOnly = True
        Me.Text5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text5.Size = New System.Drawing.Size(490, 65)
        Me.Text5.TabIndex = 2352
        Me.Text5.Text = resources.GetString("Text5.Text")
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(138, 553)
        Me.Text4.Name = "Text4"
        Me.Text4.ReadOnly = True
        Me.Text4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text4.Size = New System.Drawing.Size(500, 85)
        Me.Text4.TabIndex = 2351
        Me.Text4.Text = resources.GetString("Text4.Text")
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(138, 58)
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text1.Size = New System.Drawing.Size(490, 55)
        Me.Text1.TabIndex = 2350
        Me.Text1.Text = "Ein radioaktiver Stoff hat eine Halbwertszeit von 22 Minuten." & Global.Microsoft.VisualBasic.ChrW(10) & "Nach wie viel Minuten hat " & _
            "seine Strahlung auf 10% abgenommen?"
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(138, 189)
        Me.Text2.Name = "Text2"
        Me.Text2.ReadOnly = True
        Me.Text2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text2.Size = New System.Drawing.Size(490, 85)
        Me.Text2.TabIndex = 2370
        Me.Text2.Text = resources.GetString("Text2.Text")
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Location = New System.Drawing.Point(758, 209)
        Me.Text6.Name = "Text6"
        Me.Text6.ReadOnly = True
        Me.Text6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text6.Size = New System.Drawing.Size(490, 100)
        Me.Text6.TabIndex = 2378
        Me.Text6.Text = resources.GetString("Text6.Text")
        '
        'Loesung6
        '
        Me.Loesung6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6.AutoSize = True
        Me.Loesung6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6.BackColor = System.Drawing.Color.White
        Me.Loesung6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6.Location = New System.Drawing.Point(1183, 291)
        Me.Loesung6.Name = "Loesung6"
        Me.Loesung6.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6.TabIndex = 2379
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
        Me.Aufgabe6.Location = New System.Drawing.Point(651, 209)
        Me.Aufgabe6.Name = "Aufgabe6"
        Me.Aufgabe6.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe6.TabIndex = 2380
        Me.Aufgabe6.Text = "Aufgabe 212"
        Me.Aufgabe6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text7
        '
        Me.Text7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.Location = New System.Drawing.Point(757, 393)
        Me.Text7.Name = "Text7"
        Me.Text7.ReadOnly = True
        Me.Text7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text7.Size = New System.Drawing.Size(490, 65)
        Me.Text7.TabIndex = 2381
        Me.Text7.Text = resources.GetString("Text7.Text")
        '
        'Text8
        '
        Me.Text8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.Location = New System.Drawing.Point(757, 565)
        Me.Text8.Name = "Text8"
        Me.Text8.ReadOnly = True
        Me.Text8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text8.Size = New System.Drawing.Size(468, 55)
        Me.Text8.TabIndex = 2382
        Me.Text8.Text = "4 000 € sind nach einem Jahr auf 4 120 €, nach 2 Jahren auf " & Global.Microsoft.VisualBasic.ChrW(10) & "4 243,60 € angewachsen. Wie viel € sind es, " & _
            "bei gleich bleibendem " & Global.Microsoft.VisualBasic.ChrW(10) & "Zuwachs, in 10 Jahren? "
        '
        'Aufgabe7
        '
        Me.Aufgabe7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe7.AutoSize = True
        Me.Aufgabe7.BackColor = System.Drawing.Color.White
        Me.Aufgabe7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe7.Location = New System.Drawing.Point(651, 393)
        Me.Aufgabe7.Name = "Aufgabe7"
        Me.Aufgabe7.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe7.TabIndex = 2383
        Me.Aufgabe7.Text = "Aufgabe 214"
        Me.Aufgabe7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung7
        '
        Me.Loesung7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung7.AutoSize = True
        Me.Loesung7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung7.BackColor = System.Drawing.Color.White
        Me.Loesung7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung7.Location = New System.Drawing.Point(1183, 442)
        Me.Loesung7.Name = "Loesung7"
        Me.Loesung7.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7.TabIndex = 2384
        Me.Loesung7.Text = "Lösung"
        Me.Loesung7.UseVisualStyleBackColor = False
        Me.Loesung7.Visible = False
        '
        'Aufgabe8
        '
        Me.Aufgabe8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe8.AutoSize = True
        Me.Aufgabe8.BackColor = System.Drawing.Color.White
        Me.Aufgabe8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe8.Location = New System.Drawing.Point(651, 564)
        Me.Aufgabe8.Name = "Aufgabe8"
        Me.Aufgabe8.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe8.TabIndex = 2385
        Me.Aufgabe8.Text = "Aufgabe 216"
        Me.Aufgabe8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Loesung8
        '
        Me.Loesung8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung8.AutoSize = True
        Me.Loesung8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung8.BackColor = System.Drawing.Color.White
        Me.Loesung8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung8.Location = New System.Drawing.Point(1183, 594)
        Me.Loesung8.Name = "Loesung8"
        Me.Loesung8.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8.TabIndex = 2386
        Me.Loesung8.Text = "Lösung"
        Me.Loesung8.UseVisualStyleBackColor = False
        Me.Loesung8.Visible = False
        '
        'Aufgabe1a
        '
        Me.Aufgabe1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1a.AutoSize = True
        Me.Aufgabe1a.BackColor = System.Drawing.Color.White
        Me.Aufgabe1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1a.Location = New System.Drawing.Point(26, 126)
        Me.Aufgabe1a.Name = "Aufgabe1a"
        Me.Aufgabe1a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe1a.TabIndex = 2387
        Me.Aufgabe1a.Text = "Aufgabe 203"
        Me.Aufgabe1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text1a
        '
        Me.Text1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1a.Location = New System.Drawing.Point(138, 125)
        Me.Text1a.Name = "Text1a"
        Me.Text1a.ReadOnly = True
        Me.Text1a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text1a.Size = New System.Drawing.Size(490, 55)
        Me.Text1a.TabIndex = 2388
        Me.Text1a.Text = "Die Strahlung eines radioaktiven Stoffes hat sich in 10 Jahren" & Global.Microsoft.VisualBasic.ChrW(10) & "um 8% verringert. Welche Halbwertszeit hat " & _
            "der Stoff? "
        '
        'Loesung1a
        '
        Me.Loesung1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1a.AutoSize = True
        Me.Loesung1a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1a.BackColor = System.Drawing.Color.White
        Me.Loesung1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1a.Location = New System.Drawing.Point(563, 157)
        Me.Loesung1a.Name = "Loesung1a"
        Me.Loesung1a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1a.TabIndex = 2389
        Me.Loesung1a.Text = "Lösung"
        Me.Loesung1a.UseVisualStyleBackColor = False
        Me.Loesung1a.Visible = False
        '
        'Aufgabe2a
        '
        Me.Aufgabe2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2a.AutoSize = True
        Me.Aufgabe2a.BackColor = System.Drawing.Color.White
        Me.Aufgabe2a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2a.Location = New System.Drawing.Point(26, 304)
        Me.Aufgabe2a.Name = "Aufgabe2a"
        Me.Aufgabe2a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe2a.TabIndex = 2390
        Me.Aufgabe2a.Text = "Aufgabe 205"
        Me.Aufgabe2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text2a
        '
        Me.Text2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text2a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2a.Location = New System.Drawing.Point(138, 304)
        Me.Text2a.Name = "Text2a"
        Me.Text2a.ReadOnly = True
        Me.Text2a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text2a.Size = New System.Drawing.Size(490, 65)
        Me.Text2a.TabIndex = 2391
        Me.Text2a.Text = resources.GetString("Text2a.Text")
        '
        'Loesung2a
        '
        Me.Loesung2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2a.AutoSize = True
        Me.Loesung2a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2a.BackColor = System.Drawing.Color.White
        Me.Loesung2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2a.Location = New System.Drawing.Point(563, 350)
        Me.Loesung2a.Name = "Loesung2a"
        Me.Loesung2a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2a.TabIndex = 2392
        Me.Loesung2a.Text = "Lösung"
        Me.Loesung2a.UseVisualStyleBackColor = False
        Me.Loesung2a.Visible = False
        '
        'Aufgabe3a
        '
        Me.Aufgabe3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3a.AutoSize = True
        Me.Aufgabe3a.BackColor = System.Drawing.Color.White
        Me.Aufgabe3a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3a.Location = New System.Drawing.Point(26, 477)
        Me.Aufgabe3a.Name = "Aufgabe3a"
        Me.Aufgabe3a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe3a.TabIndex = 2393
        Me.Aufgabe3a.Text = "Aufgabe 207"
        Me.Aufgabe3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text3a
        '
        Me.Text3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text3a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3a.Location = New System.Drawing.Point(138, 479)
        Me.Text3a.Name = "Text3a"
        Me.Text3a.ReadOnly = True
        Me.Text3a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text3a.Size = New System.Drawing.Size(490, 65)
        Me.Text3a.TabIndex = 2394
        Me.Text3a.Text = "10 000 € sind für 8 Jahre zu einem Zinssatz von 7% fest angelegt." & Global.Microsoft.VisualBasic.ChrW(10) & "Wie viel € sind es nach 8 Jahren ? Auf wie " & _
            "viel € wächst das Kapital " & Global.Microsoft.VisualBasic.ChrW(10) & "nach 8 Jahren bei einfacher Verzinsung, kein Zinseszins? "
        '
        'Loesung3a
        '
        Me.Loesung3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3a.AutoSize = True
        Me.Loesung3a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3a.BackColor = System.Drawing.Color.White
        Me.Loesung3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3a.Location = New System.Drawing.Point(563, 524)
        Me.Loesung3a.Name = "Loesung3a"
        Me.Loesung3a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3a.TabIndex = 2395
        Me.Loesung3a.Text = "Lösung"
        Me.Loesung3a.UseVisualStyleBackColor = False
        Me.Loesung3a.Visible = False
        '
        'Aufgabe4a
        '
        Me.Aufgabe4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe4a.AutoSize = True
        Me.Aufgabe4a.BackColor = System.Drawing.Color.White
        Me.Aufgabe4a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe4a.Location = New System.Drawing.Point(26, 640)
        Me.Aufgabe4a.Name = "Aufgabe4a"
        Me.Aufgabe4a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe4a.TabIndex = 2396
        Me.Aufgabe4a.Text = "Aufgabe 209"
        Me.Aufgabe4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text4a
        '
        Me.Text4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text4a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4a.Location = New System.Drawing.Point(138, 640)
        Me.Text4a.Name = "Text4a"
        Me.Text4a.ReadOnly = True
        Me.Text4a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text4a.Size = New System.Drawing.Size(518, 55)
        Me.Text4a.TabIndex = 2397
        Me.Text4a.Text = "1 l Kuhmilch enthält 2 Stunden nach dem Melken 9 000 Keime, nach" & Global.Microsoft.VisualBasic.ChrW(10) & "3 Stunden sind es 32 000. Wie vie" & _
            "l Keime waren es nach 2,5 Stunden? " & Global.Microsoft.VisualBasic.ChrW(10) & "Wie viele waren es zu Beginn? "
        '
        'Loesung4a
        '
        Me.Loesung4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4a.AutoSize = True
        Me.Loesung4a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4a.BackColor = System.Drawing.Color.White
        Me.Loesung4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4a.Location = New System.Drawing.Point(563, 691)
        Me.Loesung4a.Name = "Loesung4a"
        Me.Loesung4a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4a.TabIndex = 2398
        Me.Loesung4a.Text = "Lösung"
        Me.Loesung4a.UseVisualStyleBackColor = False
        Me.Loesung4a.Visible = False
        '
        'Aufgabe5a
        '
        Me.Aufgabe5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5a.AutoSize = True
        Me.Aufgabe5a.BackColor = System.Drawing.Color.White
        Me.Aufgabe5a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5a.Location = New System.Drawing.Point(651, 134)
        Me.Aufgabe5a.Name = "Aufgabe5a"
        Me.Aufgabe5a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe5a.TabIndex = 2399
        Me.Aufgabe5a.Text = "Aufgabe 211"
        Me.Aufgabe5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text5a
        '
        Me.Text5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text5a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5a.Location = New System.Drawing.Point(758, 134)
        Me.Text5a.Name = "Text5a"
        Me.Text5a.ReadOnly = True
        Me.Text5a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text5a.Size = New System.Drawing.Size(490, 65)
        Me.Text5a.TabIndex = 2400
        Me.Text5a.Text = "Eine Maschine kostet 400 000 €, sie wird jährlich mit 15% " & Global.Microsoft.VisualBasic.ChrW(10) & "abgeschrieben. Welchen Wert hat d" & _
            "ie Maschine nach 10 Jahren?" & Global.Microsoft.VisualBasic.ChrW(10) & "Nach wie viel Jahren ist sie noch 50 000 € wert? "
        '
        'Loesung5a
        '
        Me.Loesung5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5a.AutoSize = True
        Me.Loesung5a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5a.BackColor = System.Drawing.Color.White
        Me.Loesung5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5a.Location = New System.Drawing.Point(1183, 171)
        Me.Loesung5a.Name = "Loesung5a"
        Me.Loesung5a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5a.TabIndex = 2401
        Me.Loesung5a.Text = "Lösung"
        Me.Loesung5a.UseVisualStyleBackColor = False
        Me.Loesung5a.Visible = False
        '
        'Aufgabe6a
        '
        Me.Aufgabe6a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe6a.AutoSize = True
        Me.Aufgabe6a.BackColor = System.Drawing.Color.White
        Me.Aufgabe6a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe6a.Location = New System.Drawing.Point(651, 324)
        Me.Aufgabe6a.Name = "Aufgabe6a"
        Me.Aufgabe6a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe6a.TabIndex = 2402
        Me.Aufgabe6a.Text = "Aufgabe 213"
        Me.Aufgabe6a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text6a
        '
        Me.Text6a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text6a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6a.Location = New System.Drawing.Point(758, 319)
        Me.Text6a.Name = "Text6a"
        Me.Text6a.ReadOnly = True
        Me.Text6a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text6a.Size = New System.Drawing.Size(490, 65)
        Me.Text6a.TabIndex = 2403
        Me.Text6a.Text = resources.GetString("Text6a.Text")
        '
        'Loesung6a
        '
        Me.Loesung6a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6a.AutoSize = True
        Me.Loesung6a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6a.BackColor = System.Drawing.Color.White
        Me.Loesung6a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6a.Location = New System.Drawing.Point(1183, 366)
        Me.Loesung6a.Name = "Loesung6a"
        Me.Loesung6a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6a.TabIndex = 2404
        Me.Loesung6a.Text = "Lösung"
        Me.Loesung6a.UseVisualStyleBackColor = False
        Me.Loesung6a.Visible = False
        '
        'Aufgabe7a
        '
        Me.Aufgabe7a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe7a.AutoSize = True
        Me.Aufgabe7a.BackColor = System.Drawing.Color.White
        Me.Aufgabe7a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe7a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe7a.Location = New System.Drawing.Point(651, 472)
        Me.Aufgabe7a.Name = "Aufgabe7a"
        Me.Aufgabe7a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe7a.TabIndex = 2405
        Me.Aufgabe7a.Text = "Aufgabe 215"
        Me.Aufgabe7a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text7a
        '
        Me.Text7a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text7a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text7a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7a.Location = New System.Drawing.Point(758, 472)
        Me.Text7a.Name = "Text7a"
        Me.Text7a.ReadOnly = True
        Me.Text7a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text7a.Size = New System.Drawing.Size(490, 85)
        Me.Text7a.TabIndex = 2406
        Me.Text7a.Text = resources.GetString("Text7a.Text")
        '
        'Loesung7a
        '
        Me.Loesung7a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung7a.AutoSize = True
        Me.Loesung7a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung7a.BackColor = System.Drawing.Color.White
        Me.Loesung7a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung7a.Location = New System.Drawing.Point(1183, 536)
        Me.Loesung7a.Name = "Loesung7a"
        Me.Loesung7a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7a.TabIndex = 2407
        Me.Loesung7a.Text = "Lösung"
        Me.Loesung7a.UseVisualStyleBackColor = False
        Me.Loesung7a.Visible = False
        '
        'Aufgabe8a
        '
        Me.Aufgabe8a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe8a.AutoSize = True
        Me.Aufgabe8a.BackColor = System.Drawing.Color.White
        Me.Aufgabe8a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe8a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe8a.Location = New System.Drawing.Point(651, 622)
        Me.Aufgabe8a.Name = "Aufgabe8a"
        Me.Aufgabe8a.Size = New System.Drawing.Size(96, 18)
        Me.Aufgabe8a.TabIndex = 2408
        Me.Aufgabe8a.Text = "Aufgabe 217"
        Me.Aufgabe8a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text8a
        '
        Me.Text8a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text8a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text8a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8a.Location = New System.Drawing.Point(758, 622)
        Me.Text8a.Name = "Text8a"
        Me.Text8a.ReadOnly = True
        Me.Text8a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text8a.Size = New System.Drawing.Size(468, 55)
        Me.Text8a.TabIndex = 2409
        Me.Text8a.Text = "Nach einer Feier hat ein Teilnehmer 2,3 Promille im Blut." & Global.Microsoft.VisualBasic.ChrW(10) & "Der Alkohol wird um 0,2 Promille pro Stund" & _
            "e abgebaut. Nach wie " & Global.Microsoft.VisualBasic.ChrW(10) & "viel Stunden hat er noch 0,8 Promille im Blut? "
        '
        'Loesung8a
        '
        Me.Loesung8a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung8a.AutoSize = True
        Me.Loesung8a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung8a.BackColor = System.Drawing.Color.White
        Me.Loesung8a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung8a.Location = New System.Drawing.Point(1183, 673)
        Me.Loesung8a.Name = "Loesung8a"
        Me.Loesung8a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8a.TabIndex = 2410
        Me.Loesung8a.Text = "Lösung"
        Me.Loesung8a.UseVisualStyleBackColor = False
        Me.Loesung8a.Visible = False
        '
        'Expo11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 774)
        Me.Controls.Add(Me.Loesung8a)
        Me.Controls.Add(Me.Aufgabe8a)
        Me.Controls.Add(Me.Loesung7a)
        Me.Controls.Add(Me.Aufgabe7a)
        Me.Controls.Add(Me.Loesung6a)
        Me.Controls.Add(Me.Aufgabe6a)
        Me.Controls.Add(Me.Loesung5a)
        Me.Controls.Add(Me.Aufgabe5a)
        Me.Controls.Add(Me.Loesung4a)
        Me.Controls.Add(Me.Aufgabe4a)
        Me.Controls.Add(Me.Loesung3a)
        Me.Controls.Add(Me.Aufgabe3a)
        Me.Controls.Add(Me.Loesung2a)
        Me.Controls.Add(Me.Aufgabe2a)
        Me.Controls.Add(Me.Loesung1a)
        Me.Controls.Add(Me.Aufgabe1a)
        Me.Controls.Add(Me.Loesung8)
        Me.Controls.Add(Me.Aufgabe8)
        Me.Controls.Add(Me.Loesung7)
        Me.Controls.Add(Me.Aufgabe7)
        Me.Controls.Add(Me.Aufgabe6)
        Me.Controls.Add(Me.Loesung6)
        Me.Controls.Add(Me.Eintrag24)
        Me.Controls.Add(Me.Eintrag22)
        Me.Controls.Add(Me.Eintrag20)
        Me.Controls.Add(Me.Eintrag12)
        Me.Controls.Add(Me.Eintrag16)
        Me.Controls.Add(Me.Eintrag8)
        Me.Controls.Add(Me.Eintrag4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Eintrag2)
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
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Text8)
        Me.Controls.Add(Me.Text1a)
        Me.Controls.Add(Me.Text2a)
        Me.Controls.Add(Me.Text3a)
        Me.Controls.Add(Me.Text4a)
        Me.Controls.Add(Me.Text5a)
        Me.Controls.Add(Me.Text6a)
        Me.Controls.Add(Me.Text7a)
        Me.Controls.Add(Me.Text8a)
        Me.Name = "Expo11"
        Me.Text = "Potenzen, Wurzeln, Logarithmen Inhalt Seite 11"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Eintrag24 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag22 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag20 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag12 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag16 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag8 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag4 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Eintrag2 As System.Windows.Forms.RichTextBox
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
    Friend WithEvents Text3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text5 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text4 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text6 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung6 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe6 As System.Windows.Forms.Label
    Friend WithEvents Text7 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text8 As System.Windows.Forms.RichTextBox
    Friend WithEvents Aufgabe7 As System.Windows.Forms.Label
    Friend WithEvents Loesung7 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe8 As System.Windows.Forms.Label
    Friend WithEvents Loesung8 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe1a As System.Windows.Forms.Label
    Friend WithEvents Text1a As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung1a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe2a As System.Windows.Forms.Label
    Friend WithEvents Text2a As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung2a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe3a As System.Windows.Forms.Label
    Friend WithEvents Text3a As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung3a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe4a As System.Windows.Forms.Label
    Friend WithEvents Text4a As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung4a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe5a As System.Windows.Forms.Label
    Friend WithEvents Text5a As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung5a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe6a As System.Windows.Forms.Label
    Friend WithEvents Text6a As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung6a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe7a As System.Windows.Forms.Label
    Friend WithEvents Text7a As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung7a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe8a As System.Windows.Forms.Label
    Friend WithEvents Text8a As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung8a As System.Windows.Forms.Button
End Class
End Namespace
