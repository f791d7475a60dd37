Namespace Expo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Expo2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Expo2))
        Me.Text1 = New System.Windows.Forms.RichTextBox()
        Me.Text2 = New System.Windows.Forms.RichTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Eintrag3 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag2 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag1 = New System.Windows.Forms.RichTextBox()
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
        Me.Aufgabe1d = New System.Windows.Forms.Label()
        Me.Aufgabe1c = New System.Windows.Forms.Label()
        Me.Aufgabe1b = New System.Windows.Forms.Label()
        Me.Aufgabe1a = New System.Windows.Forms.Label()
        Me.Text1d = New System.Windows.Forms.RichTextBox()
        Me.Text1a = New System.Windows.Forms.RichTextBox()
        Me.Text1b = New System.Windows.Forms.RichTextBox()
        Me.Text1c = New System.Windows.Forms.RichTextBox()
        Me.Loesung1a = New System.Windows.Forms.Button()
        Me.Loesung1b = New System.Windows.Forms.Button()
        Me.Loesung1c = New System.Windows.Forms.Button()
        Me.Loesung1d = New System.Windows.Forms.Button()
        Me.Aufgabe2a = New System.Windows.Forms.Label()
        Me.Aufgabe2b = New System.Windows.Forms.Label()
        Me.Text2a = New System.Windows.Forms.RichTextBox()
        Me.Text2b = New System.Windows.Forms.RichTextBox()
        Me.Loesung2a = New System.Windows.Forms.Button()
        Me.Loesung2b = New System.Windows.Forms.Button()
        Me.Text3a = New System.Windows.Forms.RichTextBox()
        Me.Text3b = New System.Windows.Forms.RichTextBox()
        Me.Aufgabe3a = New System.Windows.Forms.Label()
        Me.Aufgabe3b = New System.Windows.Forms.Label()
        Me.Loesung3a = New System.Windows.Forms.Button()
        Me.Loesung3b = New System.Windows.Forms.Button()
        Me.Aufgabe4a = New System.Windows.Forms.Label()
        Me.Aufgabe4b = New System.Windows.Forms.Label()
        Me.Loesung4a = New System.Windows.Forms.Button()
        Me.Loesung4b = New System.Windows.Forms.Button()
        Me.Text4a = New System.Windows.Forms.RichTextBox()
        Me.Text4b = New System.Windows.Forms.RichTextBox()
        Me.Aufgabe5b = New System.Windows.Forms.Label()
        Me.Aufgabe5a = New System.Windows.Forms.Label()
        Me.Text5b = New System.Windows.Forms.RichTextBox()
        Me.Text5a = New System.Windows.Forms.RichTextBox()
        Me.Loesung5b = New System.Windows.Forms.Button()
        Me.Loesung5a = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(222, 127)
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text1.Size = New System.Drawing.Size(237, 50)
        Me.Text1.TabIndex = 2117
        Me.Text1.Text = "                  8" & Global.Microsoft.VisualBasic.ChrW(10) & "0,3754 * (---)4 = " & Global.Microsoft.VisualBasic.ChrW(10) & "                  3   "
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(222, 394)
        Me.Text2.Name = "Text2"
        Me.Text2.ReadOnly = True
        Me.Text2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text2.Size = New System.Drawing.Size(176, 55)
        Me.Text2.TabIndex = 2116
        Me.Text2.Text = "  1540u7v5w6" & Global.Microsoft.VisualBasic.ChrW(10) & "------------------- = " & Global.Microsoft.VisualBasic.ChrW(10) & "  858u3v8w4 "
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
        Me.Label4.TabIndex = 2113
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
        Me.Label22.TabIndex = 2103
        Me.Label22.Text = "mehr ..."
        '
        'Eintrag3
        '
        Me.Eintrag3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag3.Location = New System.Drawing.Point(349, 253)
        Me.Eintrag3.MaxLength = 7
        Me.Eintrag3.Multiline = False
        Me.Eintrag3.Name = "Eintrag3"
        Me.Eintrag3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag3.Size = New System.Drawing.Size(70, 20)
        Me.Eintrag3.TabIndex = 2100
        Me.Eintrag3.Text = ""
        Me.Eintrag3.Visible = False
        Me.Eintrag3.WordWrap = False
        '
        'Eintrag2
        '
        Me.Eintrag2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag2.Location = New System.Drawing.Point(383, 192)
        Me.Eintrag2.MaxLength = 3
        Me.Eintrag2.Multiline = False
        Me.Eintrag2.Name = "Eintrag2"
        Me.Eintrag2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag2.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag2.TabIndex = 2099
        Me.Eintrag2.Text = ""
        Me.Eintrag2.Visible = False
        Me.Eintrag2.WordWrap = False
        '
        'Eintrag1
        '
        Me.Eintrag1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag1.Location = New System.Drawing.Point(337, 140)
        Me.Eintrag1.MaxLength = 1
        Me.Eintrag1.Multiline = False
        Me.Eintrag1.Name = "Eintrag1"
        Me.Eintrag1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag1.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag1.TabIndex = 2098
        Me.Eintrag1.Text = ""
        Me.Eintrag1.Visible = False
        Me.Eintrag1.WordWrap = False
        '
        'Aufgabe5
        '
        Me.Aufgabe5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5.AutoSize = True
        Me.Aufgabe5.BackColor = System.Drawing.Color.White
        Me.Aufgabe5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5.Location = New System.Drawing.Point(617, 462)
        Me.Aufgabe5.Name = "Aufgabe5"
        Me.Aufgabe5.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe5.TabIndex = 2106
        Me.Aufgabe5.Text = "Aufgabe 37"
        '
        'Loesung5
        '
        Me.Loesung5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5.AutoSize = True
        Me.Loesung5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5.BackColor = System.Drawing.Color.White
        Me.Loesung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5.Location = New System.Drawing.Point(1099, 458)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 2111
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
        Me.Loesung4.Location = New System.Drawing.Point(1099, 267)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4.TabIndex = 2110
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
        Me.Loesung3.Location = New System.Drawing.Point(439, 605)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3.TabIndex = 2109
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
        Me.Aufgabe4.Location = New System.Drawing.Point(617, 270)
        Me.Aufgabe4.Name = "Aufgabe4"
        Me.Aufgabe4.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe4.TabIndex = 2105
        Me.Aufgabe4.Text = "Aufgabe 34"
        '
        'Aufgabe3
        '
        Me.Aufgabe3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3.AutoSize = True
        Me.Aufgabe3.BackColor = System.Drawing.Color.White
        Me.Aufgabe3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3.Location = New System.Drawing.Point(110, 605)
        Me.Aufgabe3.Name = "Aufgabe3"
        Me.Aufgabe3.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe3.TabIndex = 2104
        Me.Aufgabe3.Text = "Aufgabe 31"
        '
        'Loesung2
        '
        Me.Loesung2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2.AutoSize = True
        Me.Loesung2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2.BackColor = System.Drawing.Color.White
        Me.Loesung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2.Location = New System.Drawing.Point(439, 407)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2.TabIndex = 2102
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
        Me.Loesung1.Location = New System.Drawing.Point(439, 137)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 2101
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
        Me.Aufgabe2.Location = New System.Drawing.Point(110, 409)
        Me.Aufgabe2.Name = "Aufgabe2"
        Me.Aufgabe2.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe2.TabIndex = 2097
        Me.Aufgabe2.Text = "Aufgabe 28"
        '
        'Aufgabe1
        '
        Me.Aufgabe1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1.AutoSize = True
        Me.Aufgabe1.BackColor = System.Drawing.Color.White
        Me.Aufgabe1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1.Location = New System.Drawing.Point(110, 142)
        Me.Aufgabe1.Name = "Aufgabe1"
        Me.Aufgabe1.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe1.TabIndex = 2096
        Me.Aufgabe1.Text = "Aufgabe 23"
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(228, 592)
        Me.Text3.Name = "Text3"
        Me.Text3.ReadOnly = True
        Me.Text3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text3.Size = New System.Drawing.Size(193, 55)
        Me.Text3.TabIndex = 2107
        Me.Text3.Text = "        (6abx)3 * (10aby)4" & Global.Microsoft.VisualBasic.ChrW(10) & "-----------------------------------" & Global.Microsoft.VisualBasic.ChrW(10) & "    (4ab)4 * (3ax)3 * (25by)2  " & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(729, 447)
        Me.Text5.Name = "Text5"
        Me.Text5.ReadOnly = True
        Me.Text5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text5.Size = New System.Drawing.Size(197, 55)
        Me.Text5.TabIndex = 2119
        Me.Text5.Text = "   1 - r2       1 + r       2r3   " & Global.Microsoft.VisualBasic.ChrW(10) & "--------- + --------- - -------" & Global.Microsoft.VisualBasic.ChrW(10) & "      r8           r6           r5 "
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(729, 255)
        Me.Text4.Name = "Text4"
        Me.Text4.ReadOnly = True
        Me.Text4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text4.Size = New System.Drawing.Size(240, 55)
        Me.Text4.TabIndex = 2118
        Me.Text4.Text = "    a - x           x2 - y2          x - a " & Global.Microsoft.VisualBasic.ChrW(10) & "(--------)3 * (-----------)2 : (--------)3 = " & Global.Microsoft.VisualBasic.ChrW(10) & "    x - y           b2 - x2          x - b"
        '
        'Aufgabe1d
        '
        Me.Aufgabe1d.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1d.AutoSize = True
        Me.Aufgabe1d.BackColor = System.Drawing.Color.White
        Me.Aufgabe1d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1d.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1d.Location = New System.Drawing.Point(110, 346)
        Me.Aufgabe1d.Name = "Aufgabe1d"
        Me.Aufgabe1d.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe1d.TabIndex = 2120
        Me.Aufgabe1d.Text = "Aufgabe 27"
        '
        'Aufgabe1c
        '
        Me.Aufgabe1c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1c.AutoSize = True
        Me.Aufgabe1c.BackColor = System.Drawing.Color.White
        Me.Aufgabe1c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1c.Location = New System.Drawing.Point(110, 300)
        Me.Aufgabe1c.Name = "Aufgabe1c"
        Me.Aufgabe1c.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe1c.TabIndex = 2121
        Me.Aufgabe1c.Text = "Aufgabe 26"
        '
        'Aufgabe1b
        '
        Me.Aufgabe1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1b.AutoSize = True
        Me.Aufgabe1b.BackColor = System.Drawing.Color.White
        Me.Aufgabe1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1b.Location = New System.Drawing.Point(110, 252)
        Me.Aufgabe1b.Name = "Aufgabe1b"
        Me.Aufgabe1b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe1b.TabIndex = 2122
        Me.Aufgabe1b.Text = "Aufgabe 25"
        '
        'Aufgabe1a
        '
        Me.Aufgabe1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1a.AutoSize = True
        Me.Aufgabe1a.BackColor = System.Drawing.Color.White
        Me.Aufgabe1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1a.Location = New System.Drawing.Point(110, 192)
        Me.Aufgabe1a.Name = "Aufgabe1a"
        Me.Aufgabe1a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe1a.TabIndex = 2123
        Me.Aufgabe1a.Text = "Aufgabe 24"
        '
        'Text1d
        '
        Me.Text1d.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1d.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1d.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1d.Location = New System.Drawing.Point(222, 332)
        Me.Text1d.Name = "Text1d"
        Me.Text1d.ReadOnly = True
        Me.Text1d.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text1d.Size = New System.Drawing.Size(237, 50)
        Me.Text1d.TabIndex = 2124
        Me.Text1d.Text = "   8 a3x2" & Global.Microsoft.VisualBasic.ChrW(10) & "------------- = " & Global.Microsoft.VisualBasic.ChrW(10) & "  18 a2x3   "
        '
        'Text1a
        '
        Me.Text1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1a.Location = New System.Drawing.Point(222, 178)
        Me.Text1a.Name = "Text1a"
        Me.Text1a.ReadOnly = True
        Me.Text1a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text1a.Size = New System.Drawing.Size(237, 50)
        Me.Text1a.TabIndex = 2125
        Me.Text1a.Text = "        1             2   " & Global.Microsoft.VisualBasic.ChrW(10) & "(16 ---)3 * (2 ---)3 : 63 = " & Global.Microsoft.VisualBasic.ChrW(10) & "        5             9 "
        '
        'Text1b
        '
        Me.Text1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1b.Location = New System.Drawing.Point(222, 240)
        Me.Text1b.Name = "Text1b"
        Me.Text1b.ReadOnly = True
        Me.Text1b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text1b.Size = New System.Drawing.Size(237, 50)
        Me.Text1b.TabIndex = 2126
        Me.Text1b.Text = "153 * 283 * 353" & Global.Microsoft.VisualBasic.ChrW(10) & "-------------------- = " & Global.Microsoft.VisualBasic.ChrW(10) & "           1473"
        '
        'Text1c
        '
        Me.Text1c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1c.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1c.Location = New System.Drawing.Point(222, 300)
        Me.Text1c.Name = "Text1c"
        Me.Text1c.ReadOnly = True
        Me.Text1c.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text1c.Size = New System.Drawing.Size(130, 20)
        Me.Text1c.TabIndex = 2127
        Me.Text1c.Text = "(-a)4 * (-a)4 = "
        '
        'Loesung1a
        '
        Me.Loesung1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1a.AutoSize = True
        Me.Loesung1a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1a.BackColor = System.Drawing.Color.White
        Me.Loesung1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1a.Location = New System.Drawing.Point(439, 190)
        Me.Loesung1a.Name = "Loesung1a"
        Me.Loesung1a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1a.TabIndex = 2128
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
        Me.Loesung1b.Location = New System.Drawing.Point(439, 247)
        Me.Loesung1b.Name = "Loesung1b"
        Me.Loesung1b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1b.TabIndex = 2129
        Me.Loesung1b.Text = "Lösung"
        Me.Loesung1b.UseVisualStyleBackColor = False
        Me.Loesung1b.Visible = False
        '
        'Loesung1c
        '
        Me.Loesung1c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1c.AutoSize = True
        Me.Loesung1c.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1c.BackColor = System.Drawing.Color.White
        Me.Loesung1c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1c.Location = New System.Drawing.Point(439, 295)
        Me.Loesung1c.Name = "Loesung1c"
        Me.Loesung1c.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1c.TabIndex = 2130
        Me.Loesung1c.Text = "Lösung"
        Me.Loesung1c.UseVisualStyleBackColor = False
        Me.Loesung1c.Visible = False
        '
        'Loesung1d
        '
        Me.Loesung1d.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1d.AutoSize = True
        Me.Loesung1d.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1d.BackColor = System.Drawing.Color.White
        Me.Loesung1d.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1d.Location = New System.Drawing.Point(439, 343)
        Me.Loesung1d.Name = "Loesung1d"
        Me.Loesung1d.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1d.TabIndex = 2131
        Me.Loesung1d.Text = "Lösung"
        Me.Loesung1d.UseVisualStyleBackColor = False
        Me.Loesung1d.Visible = False
        '
        'Aufgabe2a
        '
        Me.Aufgabe2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2a.AutoSize = True
        Me.Aufgabe2a.BackColor = System.Drawing.Color.White
        Me.Aufgabe2a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2a.Location = New System.Drawing.Point(110, 472)
        Me.Aufgabe2a.Name = "Aufgabe2a"
        Me.Aufgabe2a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe2a.TabIndex = 2132
        Me.Aufgabe2a.Text = "Aufgabe 29"
        '
        'Aufgabe2b
        '
        Me.Aufgabe2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2b.AutoSize = True
        Me.Aufgabe2b.BackColor = System.Drawing.Color.White
        Me.Aufgabe2b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2b.Location = New System.Drawing.Point(110, 538)
        Me.Aufgabe2b.Name = "Aufgabe2b"
        Me.Aufgabe2b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe2b.TabIndex = 2133
        Me.Aufgabe2b.Text = "Aufgabe 30"
        '
        'Text2a
        '
        Me.Text2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text2a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2a.Location = New System.Drawing.Point(222, 458)
        Me.Text2a.Name = "Text2a"
        Me.Text2a.ReadOnly = True
        Me.Text2a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text2a.Size = New System.Drawing.Size(176, 50)
        Me.Text2a.TabIndex = 2134
        Me.Text2a.Text = "   357l3(m2 - n2)n2" & Global.Microsoft.VisualBasic.ChrW(10) & "------------------------- = " & Global.Microsoft.VisualBasic.ChrW(10) & "   273 m2(m + n)l4"
        '
        'Text2b
        '
        Me.Text2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text2b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2b.Location = New System.Drawing.Point(222, 525)
        Me.Text2b.Name = "Text2b"
        Me.Text2b.ReadOnly = True
        Me.Text2b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text2b.Size = New System.Drawing.Size(176, 50)
        Me.Text2b.TabIndex = 2135
        Me.Text2b.Text = "   57(a + b)2(d - c)2    " & Global.Microsoft.VisualBasic.ChrW(10) & "--------------------------- = " & Global.Microsoft.VisualBasic.ChrW(10) & "   119(c - d)3(b + a) "
        '
        'Loesung2a
        '
        Me.Loesung2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2a.AutoSize = True
        Me.Loesung2a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2a.BackColor = System.Drawing.Color.White
        Me.Loesung2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2a.Location = New System.Drawing.Point(439, 470)
        Me.Loesung2a.Name = "Loesung2a"
        Me.Loesung2a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2a.TabIndex = 2136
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
        Me.Loesung2b.Location = New System.Drawing.Point(439, 537)
        Me.Loesung2b.Name = "Loesung2b"
        Me.Loesung2b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2b.TabIndex = 2137
        Me.Loesung2b.Text = "Lösung"
        Me.Loesung2b.UseVisualStyleBackColor = False
        Me.Loesung2b.Visible = False
        '
        'Text3a
        '
        Me.Text3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text3a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3a.Location = New System.Drawing.Point(735, 130)
        Me.Text3a.Name = "Text3a"
        Me.Text3a.ReadOnly = True
        Me.Text3a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text3a.Size = New System.Drawing.Size(191, 55)
        Me.Text3a.TabIndex = 2138
        Me.Text3a.Text = "   (3ab)2 * (4ac)3 * (5bc)4 " & Global.Microsoft.VisualBasic.ChrW(10) & "-----------------------------------" & Global.Microsoft.VisualBasic.ChrW(10) & "       (25abc)2 * (6abc)3 " & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Text3b
        '
        Me.Text3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text3b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3b.Location = New System.Drawing.Point(729, 192)
        Me.Text3b.Name = "Text3b"
        Me.Text3b.ReadOnly = True
        Me.Text3b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text3b.Size = New System.Drawing.Size(298, 55)
        Me.Text3b.TabIndex = 2139
        Me.Text3b.Text = "    u3 * v5            u2 * v3            x4 * y7  " & Global.Microsoft.VisualBasic.ChrW(10) & "(------------)9 * (------------)9 : (--------------)9" & Global.Microsoft.VisualBasic.ChrW(10) & "     x4 * y6            x3 * y5           u6 * y10  " & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Aufgabe3a
        '
        Me.Aufgabe3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3a.AutoSize = True
        Me.Aufgabe3a.BackColor = System.Drawing.Color.White
        Me.Aufgabe3a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3a.Location = New System.Drawing.Point(617, 142)
        Me.Aufgabe3a.Name = "Aufgabe3a"
        Me.Aufgabe3a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe3a.TabIndex = 2140
        Me.Aufgabe3a.Text = "Aufgabe 32"
        '
        'Aufgabe3b
        '
        Me.Aufgabe3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3b.AutoSize = True
        Me.Aufgabe3b.BackColor = System.Drawing.Color.White
        Me.Aufgabe3b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3b.Location = New System.Drawing.Point(617, 210)
        Me.Aufgabe3b.Name = "Aufgabe3b"
        Me.Aufgabe3b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe3b.TabIndex = 2141
        Me.Aufgabe3b.Text = "Aufgabe 33"
        '
        'Loesung3a
        '
        Me.Loesung3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3a.AutoSize = True
        Me.Loesung3a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3a.BackColor = System.Drawing.Color.White
        Me.Loesung3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3a.Location = New System.Drawing.Point(1099, 142)
        Me.Loesung3a.Name = "Loesung3a"
        Me.Loesung3a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3a.TabIndex = 2142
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
        Me.Loesung3b.Location = New System.Drawing.Point(1099, 205)
        Me.Loesung3b.Name = "Loesung3b"
        Me.Loesung3b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3b.TabIndex = 2143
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
        Me.Aufgabe4a.Location = New System.Drawing.Point(617, 332)
        Me.Aufgabe4a.Name = "Aufgabe4a"
        Me.Aufgabe4a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe4a.TabIndex = 2144
        Me.Aufgabe4a.Text = "Aufgabe 35"
        '
        'Aufgabe4b
        '
        Me.Aufgabe4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe4b.AutoSize = True
        Me.Aufgabe4b.BackColor = System.Drawing.Color.White
        Me.Aufgabe4b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe4b.Location = New System.Drawing.Point(617, 394)
        Me.Aufgabe4b.Name = "Aufgabe4b"
        Me.Aufgabe4b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe4b.TabIndex = 2145
        Me.Aufgabe4b.Text = "Aufgabe 36"
        '
        'Loesung4a
        '
        Me.Loesung4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4a.AutoSize = True
        Me.Loesung4a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4a.BackColor = System.Drawing.Color.White
        Me.Loesung4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4a.Location = New System.Drawing.Point(1099, 326)
        Me.Loesung4a.Name = "Loesung4a"
        Me.Loesung4a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4a.TabIndex = 2146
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
        Me.Loesung4b.Location = New System.Drawing.Point(1099, 389)
        Me.Loesung4b.Name = "Loesung4b"
        Me.Loesung4b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4b.TabIndex = 2147
        Me.Loesung4b.Text = "Lösung"
        Me.Loesung4b.UseVisualStyleBackColor = False
        Me.Loesung4b.Visible = False
        '
        'Text4a
        '
        Me.Text4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text4a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4a.Location = New System.Drawing.Point(729, 314)
        Me.Text4a.Name = "Text4a"
        Me.Text4a.ReadOnly = True
        Me.Text4a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text4a.Size = New System.Drawing.Size(387, 55)
        Me.Text4a.TabIndex = 2148
        Me.Text4a.Text = resources.GetString("Text4a.Text")
        '
        'Text4b
        '
        Me.Text4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text4b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4b.Location = New System.Drawing.Point(729, 378)
        Me.Text4b.Name = "Text4b"
        Me.Text4b.ReadOnly = True
        Me.Text4b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text4b.Size = New System.Drawing.Size(277, 55)
        Me.Text4b.TabIndex = 2149
        Me.Text4b.Text = "     3b3y            5x2y2            5b2y6" & Global.Microsoft.VisualBasic.ChrW(10) & "(----------)3 * (------------)3 : (-----------)2 =" & Global.Microsoft.VisualBasic.ChrW(10) & "     2ax2            3a2b2              4a4  "
        '
        'Aufgabe5b
        '
        Me.Aufgabe5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5b.AutoSize = True
        Me.Aufgabe5b.BackColor = System.Drawing.Color.White
        Me.Aufgabe5b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5b.Location = New System.Drawing.Point(617, 589)
        Me.Aufgabe5b.Name = "Aufgabe5b"
        Me.Aufgabe5b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe5b.TabIndex = 2150
        Me.Aufgabe5b.Text = "Aufgabe 39"
        '
        'Aufgabe5a
        '
        Me.Aufgabe5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5a.AutoSize = True
        Me.Aufgabe5a.BackColor = System.Drawing.Color.White
        Me.Aufgabe5a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5a.Location = New System.Drawing.Point(617, 522)
        Me.Aufgabe5a.Name = "Aufgabe5a"
        Me.Aufgabe5a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe5a.TabIndex = 2151
        Me.Aufgabe5a.Text = "Aufgabe 38"
        '
        'Text5b
        '
        Me.Text5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text5b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5b.Location = New System.Drawing.Point(729, 576)
        Me.Text5b.Name = "Text5b"
        Me.Text5b.ReadOnly = True
        Me.Text5b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text5b.Size = New System.Drawing.Size(228, 55)
        Me.Text5b.TabIndex = 2152
        Me.Text5b.Text = "       18              2a                1" & Global.Microsoft.VisualBasic.ChrW(10) & "------------ - ------------- - ------------" & Global.Microsoft.VisualBasic.ChrW(10) & "  (a - 3)9       (a - 3)8       (a - 3)7"
        '
        'Text5a
        '
        Me.Text5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text5a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5a.Location = New System.Drawing.Point(729, 508)
        Me.Text5a.Name = "Text5a"
        Me.Text5a.ReadOnly = True
        Me.Text5a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text5a.Size = New System.Drawing.Size(222, 55)
        Me.Text5a.TabIndex = 2153
        Me.Text5a.Text = "         34 * a7-x * b3n * 245" & Global.Microsoft.VisualBasic.ChrW(10) & "----------------------------------------" & Global.Microsoft.VisualBasic.ChrW(10) & "   53 * a2-3x * 210 * b2n+1 * 65"
        '
        'Loesung5b
        '
        Me.Loesung5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5b.AutoSize = True
        Me.Loesung5b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5b.BackColor = System.Drawing.Color.White
        Me.Loesung5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5b.Location = New System.Drawing.Point(1099, 584)
        Me.Loesung5b.Name = "Loesung5b"
        Me.Loesung5b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5b.TabIndex = 2154
        Me.Loesung5b.Text = "Lösung"
        Me.Loesung5b.UseVisualStyleBackColor = False
        Me.Loesung5b.Visible = False
        '
        'Loesung5a
        '
        Me.Loesung5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5a.AutoSize = True
        Me.Loesung5a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5a.BackColor = System.Drawing.Color.White
        Me.Loesung5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5a.Location = New System.Drawing.Point(1099, 517)
        Me.Loesung5a.Name = "Loesung5a"
        Me.Loesung5a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5a.TabIndex = 2155
        Me.Loesung5a.Text = "Lösung"
        Me.Loesung5a.UseVisualStyleBackColor = False
        Me.Loesung5a.Visible = False
        '
        'Expo2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 774)
        Me.Controls.Add(Me.Loesung5a)
        Me.Controls.Add(Me.Loesung5b)
        Me.Controls.Add(Me.Aufgabe5a)
        Me.Controls.Add(Me.Aufgabe5b)
        Me.Controls.Add(Me.Loesung4b)
        Me.Controls.Add(Me.Loesung4a)
        Me.Controls.Add(Me.Aufgabe4b)
        Me.Controls.Add(Me.Aufgabe4a)
        Me.Controls.Add(Me.Loesung3b)
        Me.Controls.Add(Me.Loesung3a)
        Me.Controls.Add(Me.Aufgabe3b)
        Me.Controls.Add(Me.Aufgabe3a)
        Me.Controls.Add(Me.Text3b)
        Me.Controls.Add(Me.Loesung2b)
        Me.Controls.Add(Me.Loesung2a)
        Me.Controls.Add(Me.Text2b)
        Me.Controls.Add(Me.Text2a)
        Me.Controls.Add(Me.Aufgabe2b)
        Me.Controls.Add(Me.Aufgabe2a)
        Me.Controls.Add(Me.Loesung1d)
        Me.Controls.Add(Me.Loesung1c)
        Me.Controls.Add(Me.Loesung1b)
        Me.Controls.Add(Me.Loesung1a)
        Me.Controls.Add(Me.Text1c)
        Me.Controls.Add(Me.Text1d)
        Me.Controls.Add(Me.Aufgabe1a)
        Me.Controls.Add(Me.Aufgabe1b)
        Me.Controls.Add(Me.Aufgabe1c)
        Me.Controls.Add(Me.Aufgabe1d)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Eintrag3)
        Me.Controls.Add(Me.Eintrag2)
        Me.Controls.Add(Me.Eintrag1)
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
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Text1a)
        Me.Controls.Add(Me.Text1b)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text3a)
        Me.Controls.Add(Me.Text4a)
        Me.Controls.Add(Me.Text4b)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text5a)
        Me.Controls.Add(Me.Text5b)
        Me.Name = "Expo2"
        Me.Text = "Potenzen, Wurzeln, Logarithmen Inhalt Seite 2"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Text1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Eintrag3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag1 As System.Windows.Forms.RichTextBox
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
    Friend WithEvents Aufgabe1d As System.Windows.Forms.Label
    Friend WithEvents Aufgabe1c As System.Windows.Forms.Label
    Friend WithEvents Aufgabe1b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe1a As System.Windows.Forms.Label
    Friend WithEvents Text1d As System.Windows.Forms.RichTextBox
    Friend WithEvents Text1a As System.Windows.Forms.RichTextBox
    Friend WithEvents Text1b As System.Windows.Forms.RichTextBox
    Friend WithEvents Text1c As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung1a As System.Windows.Forms.Button
    Friend WithEvents Loesung1b As System.Windows.Forms.Button
    Friend WithEvents Loesung1c As System.Windows.Forms.Button
    Friend WithEvents Loesung1d As System.Windows.Forms.Button
    Friend WithEvents Aufgabe2a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe2b As System.Windows.Forms.Label
    Friend WithEvents Text2a As System.Windows.Forms.RichTextBox
    Friend WithEvents Text2b As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung2a As System.Windows.Forms.Button
    Friend WithEvents Loesung2b As System.Windows.Forms.Button
    Friend WithEvents Text3a As System.Windows.Forms.RichTextBox
    Friend WithEvents Text3b As System.Windows.Forms.RichTextBox
    Friend WithEvents Aufgabe3a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe3b As System.Windows.Forms.Label
    Friend WithEvents Loesung3a As System.Windows.Forms.Button
    Friend WithEvents Loesung3b As System.Windows.Forms.Button
    Friend WithEvents Aufgabe4a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe4b As System.Windows.Forms.Label
    Friend WithEvents Loesung4a As System.Windows.Forms.Button
    Friend WithEvents Loesung4b As System.Windows.Forms.Button
    Friend WithEvents Text4a As System.Windows.Forms.RichTextBox
    Friend WithEvents Text4b As System.Windows.Forms.RichTextBox
    Friend WithEvents Aufgabe5b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe5a As System.Windows.Forms.Label
    Friend WithEvents Text5b As System.Windows.Forms.RichTextBox
    Friend WithEvents Text5a As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung5b As System.Windows.Forms.Button
    Friend WithEvents Loesung5a As System.Windows.Forms.Button
End Class
End Namespace
