Namespace Expo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Expo4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Expo4))
        Me.Eintrag25 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag20 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag12 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag17 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag14 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag3 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag9 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag7 = New System.Windows.Forms.RichTextBox()
        Me.Text2 = New System.Windows.Forms.RichTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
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
        Me.Text1 = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Aufgabe1a = New System.Windows.Forms.Label()
        Me.Aufgabe1b = New System.Windows.Forms.Label()
        Me.Aufgabe1c = New System.Windows.Forms.Label()
        Me.Aufgabe1d = New System.Windows.Forms.Label()
        Me.Aufgabe1e = New System.Windows.Forms.Label()
        Me.Text1a = New System.Windows.Forms.RichTextBox()
        Me.Text1b = New System.Windows.Forms.RichTextBox()
        Me.Text1c = New System.Windows.Forms.RichTextBox()
        Me.Text1d = New System.Windows.Forms.RichTextBox()
        Me.Text1e = New System.Windows.Forms.RichTextBox()
        Me.Loesung1a = New System.Windows.Forms.Button()
        Me.Loesung1b = New System.Windows.Forms.Button()
        Me.Loesung1c = New System.Windows.Forms.Button()
        Me.Loesung1d = New System.Windows.Forms.Button()
        Me.Loesung1e = New System.Windows.Forms.Button()
        Me.Aufgabe2a = New System.Windows.Forms.Label()
        Me.Aufgabe2b = New System.Windows.Forms.Label()
        Me.Aufgabe2c = New System.Windows.Forms.Label()
        Me.Aufgabe2d = New System.Windows.Forms.Label()
        Me.Text2a = New System.Windows.Forms.RichTextBox()
        Me.Text2b = New System.Windows.Forms.RichTextBox()
        Me.Text2c = New System.Windows.Forms.RichTextBox()
        Me.Text2d = New System.Windows.Forms.RichTextBox()
        Me.Loesung2a = New System.Windows.Forms.Button()
        Me.Loesung2b = New System.Windows.Forms.Button()
        Me.Loesung2c = New System.Windows.Forms.Button()
        Me.Loesung2d = New System.Windows.Forms.Button()
        Me.Aufgabe3a = New System.Windows.Forms.Label()
        Me.Aufgabe3b = New System.Windows.Forms.Label()
        Me.Aufgabe3c = New System.Windows.Forms.Label()
        Me.Text3a = New System.Windows.Forms.RichTextBox()
        Me.Text3b = New System.Windows.Forms.RichTextBox()
        Me.Text3c = New System.Windows.Forms.RichTextBox()
        Me.Loesung3a = New System.Windows.Forms.Button()
        Me.Loesung3b = New System.Windows.Forms.Button()
        Me.Loesung3c = New System.Windows.Forms.Button()
        Me.Text4a = New System.Windows.Forms.RichTextBox()
        Me.Text4b = New System.Windows.Forms.RichTextBox()
        Me.Aufgabe4a = New System.Windows.Forms.Label()
        Me.Aufgabe4b = New System.Windows.Forms.Label()
        Me.Loesung4a = New System.Windows.Forms.Button()
        Me.Loesung4b = New System.Windows.Forms.Button()
        Me.Text5a = New System.Windows.Forms.RichTextBox()
        Me.Text5b = New System.Windows.Forms.RichTextBox()
        Me.Text5c = New System.Windows.Forms.RichTextBox()
        Me.Aufgabe5a = New System.Windows.Forms.Label()
        Me.Aufgabe5b = New System.Windows.Forms.Label()
        Me.Aufgabe5c = New System.Windows.Forms.Label()
        Me.Loesung5a = New System.Windows.Forms.Button()
        Me.Loesung5b = New System.Windows.Forms.Button()
        Me.Loesung5c = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Eintrag25
        '
        Me.Eintrag25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag25.Location = New System.Drawing.Point(712, 437)
        Me.Eintrag25.MaxLength = 2
        Me.Eintrag25.Multiline = False
        Me.Eintrag25.Name = "Eintrag25"
        Me.Eintrag25.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag25.Size = New System.Drawing.Size(18, 16)
        Me.Eintrag25.TabIndex = 2258
        Me.Eintrag25.Text = ""
        Me.Eintrag25.Visible = False
        Me.Eintrag25.WordWrap = False
        '
        'Eintrag20
        '
        Me.Eintrag20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag20.Location = New System.Drawing.Point(803, 243)
        Me.Eintrag20.MaxLength = 2
        Me.Eintrag20.Multiline = False
        Me.Eintrag20.Name = "Eintrag20"
        Me.Eintrag20.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag20.Size = New System.Drawing.Size(18, 16)
        Me.Eintrag20.TabIndex = 2254
        Me.Eintrag20.Text = ""
        Me.Eintrag20.Visible = False
        Me.Eintrag20.WordWrap = False
        '
        'Eintrag12
        '
        Me.Eintrag12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag12.Location = New System.Drawing.Point(295, 587)
        Me.Eintrag12.MaxLength = 2
        Me.Eintrag12.Multiline = False
        Me.Eintrag12.Name = "Eintrag12"
        Me.Eintrag12.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag12.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag12.TabIndex = 2252
        Me.Eintrag12.Text = ""
        Me.Eintrag12.Visible = False
        Me.Eintrag12.WordWrap = False
        '
        'Eintrag17
        '
        Me.Eintrag17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag17.Location = New System.Drawing.Point(729, 143)
        Me.Eintrag17.MaxLength = 4
        Me.Eintrag17.Multiline = False
        Me.Eintrag17.Name = "Eintrag17"
        Me.Eintrag17.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag17.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag17.TabIndex = 2250
        Me.Eintrag17.Text = ""
        Me.Eintrag17.Visible = False
        Me.Eintrag17.WordWrap = False
        '
        'Eintrag14
        '
        Me.Eintrag14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag14.Location = New System.Drawing.Point(345, 665)
        Me.Eintrag14.MaxLength = 2
        Me.Eintrag14.Multiline = False
        Me.Eintrag14.Name = "Eintrag14"
        Me.Eintrag14.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag14.Size = New System.Drawing.Size(18, 16)
        Me.Eintrag14.TabIndex = 2247
        Me.Eintrag14.Text = ""
        Me.Eintrag14.Visible = False
        Me.Eintrag14.WordWrap = False
        '
        'Eintrag3
        '
        Me.Eintrag3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag3.Location = New System.Drawing.Point(290, 207)
        Me.Eintrag3.MaxLength = 3
        Me.Eintrag3.Multiline = False
        Me.Eintrag3.Name = "Eintrag3"
        Me.Eintrag3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag3.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag3.TabIndex = 2242
        Me.Eintrag3.Text = ""
        Me.Eintrag3.Visible = False
        Me.Eintrag3.WordWrap = False
        '
        'Eintrag9
        '
        Me.Eintrag9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag9.Location = New System.Drawing.Point(295, 459)
        Me.Eintrag9.MaxLength = 1
        Me.Eintrag9.Multiline = False
        Me.Eintrag9.Name = "Eintrag9"
        Me.Eintrag9.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag9.Size = New System.Drawing.Size(15, 16)
        Me.Eintrag9.TabIndex = 2241
        Me.Eintrag9.Text = ""
        Me.Eintrag9.Visible = False
        Me.Eintrag9.WordWrap = False
        '
        'Eintrag7
        '
        Me.Eintrag7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag7.Location = New System.Drawing.Point(296, 340)
        Me.Eintrag7.MaxLength = 2
        Me.Eintrag7.Multiline = False
        Me.Eintrag7.Name = "Eintrag7"
        Me.Eintrag7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag7.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag7.TabIndex = 2239
        Me.Eintrag7.Text = ""
        Me.Eintrag7.Visible = False
        Me.Eintrag7.WordWrap = False
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(227, 432)
        Me.Text2.Name = "Text2"
        Me.Text2.ReadOnly = True
        Me.Text2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text2.Size = New System.Drawing.Size(176, 55)
        Me.Text2.TabIndex = 2232
        Me.Text2.Text = "                  1   " & Global.Microsoft.VisualBasic.ChrW(10) & "(x-2)3 = ----" & Global.Microsoft.VisualBasic.ChrW(10) & "                  x" & Global.Microsoft.VisualBasic.ChrW(10)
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
        Me.Label4.TabIndex = 2231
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
        Me.Label22.TabIndex = 2223
        Me.Label22.Text = "mehr ..."
        '
        'Eintrag1
        '
        Me.Eintrag1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag1.Location = New System.Drawing.Point(298, 87)
        Me.Eintrag1.MaxLength = 2
        Me.Eintrag1.Multiline = False
        Me.Eintrag1.Name = "Eintrag1"
        Me.Eintrag1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag1.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag1.TabIndex = 2219
        Me.Eintrag1.Text = ""
        Me.Eintrag1.Visible = False
        Me.Eintrag1.WordWrap = False
        '
        'Aufgabe5
        '
        Me.Aufgabe5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5.BackColor = System.Drawing.Color.White
        Me.Aufgabe5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5.Location = New System.Drawing.Point(563, 540)
        Me.Aufgabe5.Name = "Aufgabe5"
        Me.Aufgabe5.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe5.TabIndex = 2226
        Me.Aufgabe5.Text = "Aufgabe 85"
        '
        'Loesung5
        '
        Me.Loesung5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5.AutoSize = True
        Me.Loesung5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5.BackColor = System.Drawing.Color.White
        Me.Loesung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5.Location = New System.Drawing.Point(1085, 536)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 2230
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
        Me.Loesung4.Location = New System.Drawing.Point(1085, 327)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4.TabIndex = 2229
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
        Me.Loesung3.Location = New System.Drawing.Point(1085, 88)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3.TabIndex = 2228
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
        Me.Aufgabe4.Location = New System.Drawing.Point(563, 314)
        Me.Aufgabe4.Name = "Aufgabe4"
        Me.Aufgabe4.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe4.TabIndex = 2225
        Me.Aufgabe4.Text = "Aufgabe 82"
        '
        'Aufgabe3
        '
        Me.Aufgabe3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3.BackColor = System.Drawing.Color.White
        Me.Aufgabe3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3.Location = New System.Drawing.Point(563, 88)
        Me.Aufgabe3.Name = "Aufgabe3"
        Me.Aufgabe3.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe3.TabIndex = 2224
        Me.Aufgabe3.Text = "Aufgabe 78"
        '
        'Loesung2
        '
        Me.Loesung2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2.AutoSize = True
        Me.Loesung2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2.BackColor = System.Drawing.Color.White
        Me.Loesung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2.Location = New System.Drawing.Point(395, 444)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2.TabIndex = 2222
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
        Me.Loesung1.Location = New System.Drawing.Point(395, 84)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 2221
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
        Me.Aufgabe2.Location = New System.Drawing.Point(124, 448)
        Me.Aufgabe2.Name = "Aufgabe2"
        Me.Aufgabe2.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe2.TabIndex = 2218
        Me.Aufgabe2.Text = "Aufgabe73"
        '
        'Aufgabe1
        '
        Me.Aufgabe1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1.BackColor = System.Drawing.Color.White
        Me.Aufgabe1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1.Location = New System.Drawing.Point(124, 88)
        Me.Aufgabe1.Name = "Aufgabe1"
        Me.Aufgabe1.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe1.TabIndex = 2217
        Me.Aufgabe1.Text = "Aufgabe 67"
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(668, 79)
        Me.Text3.Name = "Text3"
        Me.Text3.ReadOnly = True
        Me.Text3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text3.Size = New System.Drawing.Size(200, 35)
        Me.Text3.TabIndex = 2227
        Me.Text3.Text = Global.Microsoft.VisualBasic.ChrW(10) & "(-2-3)4 = ---------"
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(668, 540)
        Me.Text5.Name = "Text5"
        Me.Text5.ReadOnly = True
        Me.Text5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text5.Size = New System.Drawing.Size(75, 20)
        Me.Text5.TabIndex = 2235
        Me.Text5.Text = "(x + y)7 ="
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(668, 314)
        Me.Text4.Name = "Text4"
        Me.Text4.ReadOnly = True
        Me.Text4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text4.Size = New System.Drawing.Size(418, 50)
        Me.Text4.TabIndex = 2234
        Me.Text4.Text = Global.Microsoft.VisualBasic.ChrW(10) & "(6x-5y-2 - 2x-4y-3 + 7x-3y-4) * 5x-1y-3 = ------- - ------- + ------- " & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                     x6y5    x5y6     x4y7 "
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(236, 73)
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text1.Size = New System.Drawing.Size(166, 55)
        Me.Text1.TabIndex = 2233
        Me.Text1.Text = "   1" & Global.Microsoft.VisualBasic.ChrW(10) & "(---)-3 = " & Global.Microsoft.VisualBasic.ChrW(10) & "   4"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Yellow
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(129, 47)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(399, 16)
        Me.Label1.TabIndex = 2262
        Me.Label1.Text = "Ab hier Aufgaben zu Potenzen mit negatuven Exponenten"
        '
        'Aufgabe1a
        '
        Me.Aufgabe1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1a.BackColor = System.Drawing.Color.White
        Me.Aufgabe1a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1a.Location = New System.Drawing.Point(124, 148)
        Me.Aufgabe1a.Name = "Aufgabe1a"
        Me.Aufgabe1a.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe1a.TabIndex = 2263
        Me.Aufgabe1a.Text = "Aufgabe 68"
        '
        'Aufgabe1b
        '
        Me.Aufgabe1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1b.BackColor = System.Drawing.Color.White
        Me.Aufgabe1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1b.Location = New System.Drawing.Point(124, 208)
        Me.Aufgabe1b.Name = "Aufgabe1b"
        Me.Aufgabe1b.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe1b.TabIndex = 2264
        Me.Aufgabe1b.Text = "Aufgabe 69"
        '
        'Aufgabe1c
        '
        Me.Aufgabe1c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1c.BackColor = System.Drawing.Color.White
        Me.Aufgabe1c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1c.Location = New System.Drawing.Point(124, 268)
        Me.Aufgabe1c.Name = "Aufgabe1c"
        Me.Aufgabe1c.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe1c.TabIndex = 2265
        Me.Aufgabe1c.Text = "Aufgabe 70"
        '
        'Aufgabe1d
        '
        Me.Aufgabe1d.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1d.BackColor = System.Drawing.Color.White
        Me.Aufgabe1d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1d.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1d.Location = New System.Drawing.Point(124, 328)
        Me.Aufgabe1d.Name = "Aufgabe1d"
        Me.Aufgabe1d.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe1d.TabIndex = 2266
        Me.Aufgabe1d.Text = "Aufgabe 71"
        '
        'Aufgabe1e
        '
        Me.Aufgabe1e.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe1e.BackColor = System.Drawing.Color.White
        Me.Aufgabe1e.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe1e.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe1e.Location = New System.Drawing.Point(124, 388)
        Me.Aufgabe1e.Name = "Aufgabe1e"
        Me.Aufgabe1e.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe1e.TabIndex = 2267
        Me.Aufgabe1e.Text = "Aufgabe 72"
        '
        'Text1a
        '
        Me.Text1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1a.Location = New System.Drawing.Point(236, 134)
        Me.Text1a.Name = "Text1a"
        Me.Text1a.ReadOnly = True
        Me.Text1a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text1a.Size = New System.Drawing.Size(88, 55)
        Me.Text1a.TabIndex = 2268
        Me.Text1a.Text = "      1 " & Global.Microsoft.VisualBasic.ChrW(10) & "(- ---)-4 =   " & Global.Microsoft.VisualBasic.ChrW(10) & "      3"
        '
        'Text1b
        '
        Me.Text1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1b.Location = New System.Drawing.Point(236, 192)
        Me.Text1b.Name = "Text1b"
        Me.Text1b.ReadOnly = True
        Me.Text1b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text1b.Size = New System.Drawing.Size(77, 55)
        Me.Text1b.TabIndex = 2269
        Me.Text1b.Text = "    5 " & Global.Microsoft.VisualBasic.ChrW(10) & "(---)-1 = " & Global.Microsoft.VisualBasic.ChrW(10) & "    8  "
        '
        'Text1c
        '
        Me.Text1c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1c.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1c.Location = New System.Drawing.Point(236, 253)
        Me.Text1c.Name = "Text1c"
        Me.Text1c.ReadOnly = True
        Me.Text1c.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text1c.Size = New System.Drawing.Size(166, 55)
        Me.Text1c.TabIndex = 2270
        Me.Text1c.Text = "         1" & Global.Microsoft.VisualBasic.ChrW(10) & "(- 2 ---)-3 = - ---------" & Global.Microsoft.VisualBasic.ChrW(10) & "         3"
        '
        'Text1d
        '
        Me.Text1d.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1d.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1d.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1d.Location = New System.Drawing.Point(236, 312)
        Me.Text1d.Name = "Text1d"
        Me.Text1d.ReadOnly = True
        Me.Text1d.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text1d.Size = New System.Drawing.Size(166, 55)
        Me.Text1d.TabIndex = 2271
        Me.Text1d.Text = "    4" & Global.Microsoft.VisualBasic.ChrW(10) & "(---)-3 = ---------" & Global.Microsoft.VisualBasic.ChrW(10) & "    7 "
        '
        'Text1e
        '
        Me.Text1e.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1e.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text1e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1e.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1e.Location = New System.Drawing.Point(236, 372)
        Me.Text1e.Name = "Text1e"
        Me.Text1e.ReadOnly = True
        Me.Text1e.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text1e.Size = New System.Drawing.Size(166, 55)
        Me.Text1e.TabIndex = 2272
        Me.Text1e.Text = "  4-3        1  " & Global.Microsoft.VisualBasic.ChrW(10) & "----- = ---------" & Global.Microsoft.VisualBasic.ChrW(10) & "  7 "
        '
        'Loesung1a
        '
        Me.Loesung1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1a.AutoSize = True
        Me.Loesung1a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1a.BackColor = System.Drawing.Color.White
        Me.Loesung1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1a.Location = New System.Drawing.Point(395, 144)
        Me.Loesung1a.Name = "Loesung1a"
        Me.Loesung1a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1a.TabIndex = 2273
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
        Me.Loesung1b.Location = New System.Drawing.Point(395, 204)
        Me.Loesung1b.Name = "Loesung1b"
        Me.Loesung1b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1b.TabIndex = 2274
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
        Me.Loesung1c.Location = New System.Drawing.Point(395, 268)
        Me.Loesung1c.Name = "Loesung1c"
        Me.Loesung1c.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1c.TabIndex = 2275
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
        Me.Loesung1d.Location = New System.Drawing.Point(395, 322)
        Me.Loesung1d.Name = "Loesung1d"
        Me.Loesung1d.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1d.TabIndex = 2276
        Me.Loesung1d.Text = "Lösung"
        Me.Loesung1d.UseVisualStyleBackColor = False
        Me.Loesung1d.Visible = False
        '
        'Loesung1e
        '
        Me.Loesung1e.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1e.AutoSize = True
        Me.Loesung1e.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1e.BackColor = System.Drawing.Color.White
        Me.Loesung1e.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1e.Location = New System.Drawing.Point(395, 384)
        Me.Loesung1e.Name = "Loesung1e"
        Me.Loesung1e.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1e.TabIndex = 2277
        Me.Loesung1e.Text = "Lösung"
        Me.Loesung1e.UseVisualStyleBackColor = False
        Me.Loesung1e.Visible = False
        '
        'Aufgabe2a
        '
        Me.Aufgabe2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2a.BackColor = System.Drawing.Color.White
        Me.Aufgabe2a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2a.Location = New System.Drawing.Point(124, 508)
        Me.Aufgabe2a.Name = "Aufgabe2a"
        Me.Aufgabe2a.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe2a.TabIndex = 2278
        Me.Aufgabe2a.Text = "Aufgabe 74"
        '
        'Aufgabe2b
        '
        Me.Aufgabe2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2b.BackColor = System.Drawing.Color.White
        Me.Aufgabe2b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2b.Location = New System.Drawing.Point(124, 568)
        Me.Aufgabe2b.Name = "Aufgabe2b"
        Me.Aufgabe2b.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe2b.TabIndex = 2279
        Me.Aufgabe2b.Text = "Aufgabe 75"
        '
        'Aufgabe2c
        '
        Me.Aufgabe2c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2c.BackColor = System.Drawing.Color.White
        Me.Aufgabe2c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2c.Location = New System.Drawing.Point(124, 628)
        Me.Aufgabe2c.Name = "Aufgabe2c"
        Me.Aufgabe2c.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe2c.TabIndex = 2280
        Me.Aufgabe2c.Text = "Aufgabe 76"
        '
        'Aufgabe2d
        '
        Me.Aufgabe2d.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe2d.BackColor = System.Drawing.Color.White
        Me.Aufgabe2d.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe2d.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe2d.Location = New System.Drawing.Point(124, 688)
        Me.Aufgabe2d.Name = "Aufgabe2d"
        Me.Aufgabe2d.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe2d.TabIndex = 2281
        Me.Aufgabe2d.Text = "Aufgabe 77"
        '
        'Text2a
        '
        Me.Text2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text2a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2a.Location = New System.Drawing.Point(227, 494)
        Me.Text2a.Name = "Text2a"
        Me.Text2a.ReadOnly = True
        Me.Text2a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text2a.Size = New System.Drawing.Size(176, 55)
        Me.Text2a.TabIndex = 2282
        Me.Text2a.Text = "                        1" & Global.Microsoft.VisualBasic.ChrW(10) & "(2x2)-3 = --------" & Global.Microsoft.VisualBasic.ChrW(10) & "                        x"
        '
        'Text2b
        '
        Me.Text2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text2b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2b.Location = New System.Drawing.Point(226, 559)
        Me.Text2b.Name = "Text2b"
        Me.Text2b.ReadOnly = True
        Me.Text2b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text2b.Size = New System.Drawing.Size(176, 35)
        Me.Text2b.TabIndex = 2283
        Me.Text2b.Text = "                           x6                          " & Global.Microsoft.VisualBasic.ChrW(10) & "(-5x-3)-3 = " & _
    "---------  "
        '
        'Text2c
        '
        Me.Text2c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2c.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text2c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2c.Location = New System.Drawing.Point(227, 629)
        Me.Text2c.Name = "Text2c"
        Me.Text2c.ReadOnly = True
        Me.Text2c.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text2c.Size = New System.Drawing.Size(104, 20)
        Me.Text2c.TabIndex = 2284
        Me.Text2c.Text = "[(23x-3)8]0 = "
        '
        'Text2d
        '
        Me.Text2d.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2d.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text2d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2d.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2d.Location = New System.Drawing.Point(227, 673)
        Me.Text2d.Name = "Text2d"
        Me.Text2d.ReadOnly = True
        Me.Text2d.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text2d.Size = New System.Drawing.Size(176, 55)
        Me.Text2d.TabIndex = 2285
        Me.Text2d.Text = "                             b " & Global.Microsoft.VisualBasic.ChrW(10) & "[a * (b-2)3]-4 = -------" & Global.Microsoft.VisualBasic.ChrW(10) & "          " & _
    "                   a   " & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Loesung2a
        '
        Me.Loesung2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2a.AutoSize = True
        Me.Loesung2a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2a.BackColor = System.Drawing.Color.White
        Me.Loesung2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2a.Location = New System.Drawing.Point(395, 504)
        Me.Loesung2a.Name = "Loesung2a"
        Me.Loesung2a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2a.TabIndex = 2286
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
        Me.Loesung2b.Location = New System.Drawing.Point(395, 568)
        Me.Loesung2b.Name = "Loesung2b"
        Me.Loesung2b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2b.TabIndex = 2287
        Me.Loesung2b.Text = "Lösung"
        Me.Loesung2b.UseVisualStyleBackColor = False
        Me.Loesung2b.Visible = False
        '
        'Loesung2c
        '
        Me.Loesung2c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2c.AutoSize = True
        Me.Loesung2c.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2c.BackColor = System.Drawing.Color.White
        Me.Loesung2c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2c.Location = New System.Drawing.Point(395, 625)
        Me.Loesung2c.Name = "Loesung2c"
        Me.Loesung2c.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2c.TabIndex = 2288
        Me.Loesung2c.Text = "Lösung"
        Me.Loesung2c.UseVisualStyleBackColor = False
        Me.Loesung2c.Visible = False
        '
        'Loesung2d
        '
        Me.Loesung2d.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2d.AutoSize = True
        Me.Loesung2d.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2d.BackColor = System.Drawing.Color.White
        Me.Loesung2d.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2d.Location = New System.Drawing.Point(395, 684)
        Me.Loesung2d.Name = "Loesung2d"
        Me.Loesung2d.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2d.TabIndex = 2289
        Me.Loesung2d.Text = "Lösung"
        Me.Loesung2d.UseVisualStyleBackColor = False
        Me.Loesung2d.Visible = False
        '
        'Aufgabe3a
        '
        Me.Aufgabe3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3a.BackColor = System.Drawing.Color.White
        Me.Aufgabe3a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3a.Location = New System.Drawing.Point(563, 148)
        Me.Aufgabe3a.Name = "Aufgabe3a"
        Me.Aufgabe3a.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe3a.TabIndex = 2290
        Me.Aufgabe3a.Text = "Aufgabe 79"
        '
        'Aufgabe3b
        '
        Me.Aufgabe3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3b.BackColor = System.Drawing.Color.White
        Me.Aufgabe3b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3b.Location = New System.Drawing.Point(563, 208)
        Me.Aufgabe3b.Name = "Aufgabe3b"
        Me.Aufgabe3b.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe3b.TabIndex = 2291
        Me.Aufgabe3b.Text = "Aufgabe 80"
        '
        'Aufgabe3c
        '
        Me.Aufgabe3c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe3c.BackColor = System.Drawing.Color.White
        Me.Aufgabe3c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe3c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe3c.Location = New System.Drawing.Point(563, 268)
        Me.Aufgabe3c.Name = "Aufgabe3c"
        Me.Aufgabe3c.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe3c.TabIndex = 2292
        Me.Aufgabe3c.Text = "Aufgabe 81"
        '
        'Text3a
        '
        Me.Text3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text3a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3a.Location = New System.Drawing.Point(668, 145)
        Me.Text3a.Name = "Text3a"
        Me.Text3a.ReadOnly = True
        Me.Text3a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text3a.Size = New System.Drawing.Size(200, 20)
        Me.Text3a.TabIndex = 2293
        Me.Text3a.Text = "(-2-3)4 = "
        '
        'Text3b
        '
        Me.Text3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text3b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3b.Location = New System.Drawing.Point(668, 190)
        Me.Text3b.Name = "Text3b"
        Me.Text3b.ReadOnly = True
        Me.Text3b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text3b.Size = New System.Drawing.Size(200, 55)
        Me.Text3b.TabIndex = 2294
        Me.Text3b.Text = "1     1 " & Global.Microsoft.VisualBasic.ChrW(10) & "[( -----)-3]-2 = r" & Global.Microsoft.VisualBasic.ChrW(10) & "      r-2  " & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Text3c
        '
        Me.Text3c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3c.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text3c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3c.Location = New System.Drawing.Point(668, 251)
        Me.Text3c.Name = "Text3c"
        Me.Text3c.ReadOnly = True
        Me.Text3c.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text3c.Size = New System.Drawing.Size(200, 55)
        Me.Text3c.TabIndex = 2295
        Me.Text3c.Text = "      x-3y-2               x      y " & Global.Microsoft.VisualBasic.ChrW(10) & "[( ---------- )5]-3 = ----------" & Global.Microsoft.VisualBasic.ChrW(10) & "         z" & _
    "-4                    z"
        '
        'Loesung3a
        '
        Me.Loesung3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3a.AutoSize = True
        Me.Loesung3a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3a.BackColor = System.Drawing.Color.White
        Me.Loesung3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3a.Location = New System.Drawing.Point(1085, 140)
        Me.Loesung3a.Name = "Loesung3a"
        Me.Loesung3a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3a.TabIndex = 2296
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
        Me.Loesung3b.Location = New System.Drawing.Point(1085, 204)
        Me.Loesung3b.Name = "Loesung3b"
        Me.Loesung3b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3b.TabIndex = 2297
        Me.Loesung3b.Text = "Lösung"
        Me.Loesung3b.UseVisualStyleBackColor = False
        Me.Loesung3b.Visible = False
        '
        'Loesung3c
        '
        Me.Loesung3c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3c.AutoSize = True
        Me.Loesung3c.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3c.BackColor = System.Drawing.Color.White
        Me.Loesung3c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3c.Location = New System.Drawing.Point(1085, 264)
        Me.Loesung3c.Name = "Loesung3c"
        Me.Loesung3c.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3c.TabIndex = 2298
        Me.Loesung3c.Text = "Lösung"
        Me.Loesung3c.UseVisualStyleBackColor = False
        Me.Loesung3c.Visible = False
        '
        'Text4a
        '
        Me.Text4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text4a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4a.Location = New System.Drawing.Point(668, 380)
        Me.Text4a.Name = "Text4a"
        Me.Text4a.ReadOnly = True
        Me.Text4a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text4a.Size = New System.Drawing.Size(386, 90)
        Me.Text4a.TabIndex = 2299
        Me.Text4a.Text = resources.GetString("Text4a.Text")
        '
        'Text4b
        '
        Me.Text4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text4b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4b.Location = New System.Drawing.Point(668, 482)
        Me.Text4b.Name = "Text4b"
        Me.Text4b.ReadOnly = True
        Me.Text4b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text4b.Size = New System.Drawing.Size(300, 20)
        Me.Text4b.TabIndex = 2300
        Me.Text4b.Text = "(3x-3 + 2x-4 - x-5) : x6 =        x3 +        x2 - x"
        '
        'Aufgabe4a
        '
        Me.Aufgabe4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe4a.BackColor = System.Drawing.Color.White
        Me.Aufgabe4a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe4a.Location = New System.Drawing.Point(563, 397)
        Me.Aufgabe4a.Name = "Aufgabe4a"
        Me.Aufgabe4a.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe4a.TabIndex = 2301
        Me.Aufgabe4a.Text = "Aufgabe 83"
        '
        'Aufgabe4b
        '
        Me.Aufgabe4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe4b.BackColor = System.Drawing.Color.White
        Me.Aufgabe4b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe4b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe4b.Location = New System.Drawing.Point(563, 479)
        Me.Aufgabe4b.Name = "Aufgabe4b"
        Me.Aufgabe4b.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe4b.TabIndex = 2302
        Me.Aufgabe4b.Text = "Aufgabe 84"
        '
        'Loesung4a
        '
        Me.Loesung4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4a.AutoSize = True
        Me.Loesung4a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4a.BackColor = System.Drawing.Color.White
        Me.Loesung4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4a.Location = New System.Drawing.Point(1085, 391)
        Me.Loesung4a.Name = "Loesung4a"
        Me.Loesung4a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4a.TabIndex = 2303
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
        Me.Loesung4b.Location = New System.Drawing.Point(1085, 475)
        Me.Loesung4b.Name = "Loesung4b"
        Me.Loesung4b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4b.TabIndex = 2304
        Me.Loesung4b.Text = "Lösung"
        Me.Loesung4b.UseVisualStyleBackColor = False
        Me.Loesung4b.Visible = False
        '
        'Text5a
        '
        Me.Text5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5a.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text5a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5a.Location = New System.Drawing.Point(668, 573)
        Me.Text5a.Name = "Text5a"
        Me.Text5a.ReadOnly = True
        Me.Text5a.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text5a.Size = New System.Drawing.Size(75, 20)
        Me.Text5a.TabIndex = 2305
        Me.Text5a.Text = "(x - 1)8 = "
        '
        'Text5b
        '
        Me.Text5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5b.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text5b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5b.Location = New System.Drawing.Point(668, 603)
        Me.Text5b.Name = "Text5b"
        Me.Text5b.ReadOnly = True
        Me.Text5b.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text5b.Size = New System.Drawing.Size(98, 55)
        Me.Text5b.TabIndex = 2306
        Me.Text5b.Text = "           1 " & Global.Microsoft.VisualBasic.ChrW(10) & "(2a - ---)4 = " & Global.Microsoft.VisualBasic.ChrW(10) & "           2"
        '
        'Text5c
        '
        Me.Text5c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5c.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Text5c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text5c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5c.Location = New System.Drawing.Point(668, 664)
        Me.Text5c.Name = "Text5c"
        Me.Text5c.ReadOnly = True
        Me.Text5c.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Text5c.Size = New System.Drawing.Size(88, 20)
        Me.Text5c.TabIndex = 2307
        Me.Text5c.Text = "(3x - 2y)5 = "
        '
        'Aufgabe5a
        '
        Me.Aufgabe5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5a.BackColor = System.Drawing.Color.White
        Me.Aufgabe5a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5a.Location = New System.Drawing.Point(563, 573)
        Me.Aufgabe5a.Name = "Aufgabe5a"
        Me.Aufgabe5a.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe5a.TabIndex = 2308
        Me.Aufgabe5a.Text = "Aufgabe 86"
        '
        'Aufgabe5b
        '
        Me.Aufgabe5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5b.BackColor = System.Drawing.Color.White
        Me.Aufgabe5b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5b.Location = New System.Drawing.Point(563, 619)
        Me.Aufgabe5b.Name = "Aufgabe5b"
        Me.Aufgabe5b.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe5b.TabIndex = 2309
        Me.Aufgabe5b.Text = "Aufgabe 87"
        '
        'Aufgabe5c
        '
        Me.Aufgabe5c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe5c.BackColor = System.Drawing.Color.White
        Me.Aufgabe5c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe5c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe5c.Location = New System.Drawing.Point(563, 663)
        Me.Aufgabe5c.Name = "Aufgabe5c"
        Me.Aufgabe5c.Size = New System.Drawing.Size(90, 20)
        Me.Aufgabe5c.TabIndex = 2310
        Me.Aufgabe5c.Text = "Aufgabe 88"
        '
        'Loesung5a
        '
        Me.Loesung5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5a.AutoSize = True
        Me.Loesung5a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5a.BackColor = System.Drawing.Color.White
        Me.Loesung5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5a.Location = New System.Drawing.Point(1085, 567)
        Me.Loesung5a.Name = "Loesung5a"
        Me.Loesung5a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5a.TabIndex = 2311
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
        Me.Loesung5b.Location = New System.Drawing.Point(1085, 615)
        Me.Loesung5b.Name = "Loesung5b"
        Me.Loesung5b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5b.TabIndex = 2312
        Me.Loesung5b.Text = "Lösung"
        Me.Loesung5b.UseVisualStyleBackColor = False
        Me.Loesung5b.Visible = False
        '
        'Loesung5c
        '
        Me.Loesung5c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5c.AutoSize = True
        Me.Loesung5c.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5c.BackColor = System.Drawing.Color.White
        Me.Loesung5c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5c.Location = New System.Drawing.Point(1085, 659)
        Me.Loesung5c.Name = "Loesung5c"
        Me.Loesung5c.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5c.TabIndex = 2313
        Me.Loesung5c.Text = "Lösung"
        Me.Loesung5c.UseVisualStyleBackColor = False
        Me.Loesung5c.Visible = False
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Yellow
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(563, 511)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(301, 16)
        Me.Label2.TabIndex = 2314
        Me.Label2.Text = "Ab hier Aufgaben zu Pascal'sches Dreieck"
        '
        'Expo4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 774)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Loesung5c)
        Me.Controls.Add(Me.Loesung5b)
        Me.Controls.Add(Me.Loesung5a)
        Me.Controls.Add(Me.Aufgabe5c)
        Me.Controls.Add(Me.Aufgabe5b)
        Me.Controls.Add(Me.Aufgabe5a)
        Me.Controls.Add(Me.Text5c)
        Me.Controls.Add(Me.Text5b)
        Me.Controls.Add(Me.Text5a)
        Me.Controls.Add(Me.Loesung4b)
        Me.Controls.Add(Me.Loesung4a)
        Me.Controls.Add(Me.Aufgabe4b)
        Me.Controls.Add(Me.Aufgabe4a)
        Me.Controls.Add(Me.Loesung3c)
        Me.Controls.Add(Me.Loesung3b)
        Me.Controls.Add(Me.Loesung3a)
        Me.Controls.Add(Me.Aufgabe3c)
        Me.Controls.Add(Me.Aufgabe3b)
        Me.Controls.Add(Me.Aufgabe3a)
        Me.Controls.Add(Me.Loesung2d)
        Me.Controls.Add(Me.Loesung2c)
        Me.Controls.Add(Me.Loesung2b)
        Me.Controls.Add(Me.Loesung2a)
        Me.Controls.Add(Me.Aufgabe2d)
        Me.Controls.Add(Me.Aufgabe2c)
        Me.Controls.Add(Me.Aufgabe2b)
        Me.Controls.Add(Me.Aufgabe2a)
        Me.Controls.Add(Me.Loesung1e)
        Me.Controls.Add(Me.Loesung1d)
        Me.Controls.Add(Me.Loesung1c)
        Me.Controls.Add(Me.Loesung1b)
        Me.Controls.Add(Me.Loesung1a)
        Me.Controls.Add(Me.Aufgabe1e)
        Me.Controls.Add(Me.Aufgabe1d)
        Me.Controls.Add(Me.Aufgabe1c)
        Me.Controls.Add(Me.Aufgabe1b)
        Me.Controls.Add(Me.Aufgabe1a)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Eintrag25)
        Me.Controls.Add(Me.Eintrag20)
        Me.Controls.Add(Me.Eintrag12)
        Me.Controls.Add(Me.Eintrag17)
        Me.Controls.Add(Me.Eintrag14)
        Me.Controls.Add(Me.Eintrag3)
        Me.Controls.Add(Me.Eintrag9)
        Me.Controls.Add(Me.Eintrag7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label22)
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
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Text1a)
        Me.Controls.Add(Me.Text1b)
        Me.Controls.Add(Me.Text1c)
        Me.Controls.Add(Me.Text1d)
        Me.Controls.Add(Me.Text1e)
        Me.Controls.Add(Me.Text2a)
        Me.Controls.Add(Me.Text2c)
        Me.Controls.Add(Me.Text2d)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text2b)
        Me.Controls.Add(Me.Text3a)
        Me.Controls.Add(Me.Text3b)
        Me.Controls.Add(Me.Text3c)
        Me.Controls.Add(Me.Text4a)
        Me.Controls.Add(Me.Text4b)
        Me.Name = "Expo4"
        Me.Text = "Potenzen, Wurzeln, Logarithmen Inhalt Seite 4"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Eintrag25 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag20 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag12 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag17 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag14 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag9 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag7 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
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
    Friend WithEvents Text1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe1a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe1b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe1c As System.Windows.Forms.Label
    Friend WithEvents Aufgabe1d As System.Windows.Forms.Label
    Friend WithEvents Aufgabe1e As System.Windows.Forms.Label
    Friend WithEvents Text1a As System.Windows.Forms.RichTextBox
    Friend WithEvents Text1b As System.Windows.Forms.RichTextBox
    Friend WithEvents Text1c As System.Windows.Forms.RichTextBox
    Friend WithEvents Text1d As System.Windows.Forms.RichTextBox
    Friend WithEvents Text1e As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung1a As System.Windows.Forms.Button
    Friend WithEvents Loesung1b As System.Windows.Forms.Button
    Friend WithEvents Loesung1c As System.Windows.Forms.Button
    Friend WithEvents Loesung1d As System.Windows.Forms.Button
    Friend WithEvents Loesung1e As System.Windows.Forms.Button
    Friend WithEvents Aufgabe2a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe2b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe2c As System.Windows.Forms.Label
    Friend WithEvents Aufgabe2d As System.Windows.Forms.Label
    Friend WithEvents Text2a As System.Windows.Forms.RichTextBox
    Friend WithEvents Text2b As System.Windows.Forms.RichTextBox
    Friend WithEvents Text2c As System.Windows.Forms.RichTextBox
    Friend WithEvents Text2d As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung2a As System.Windows.Forms.Button
    Friend WithEvents Loesung2b As System.Windows.Forms.Button
    Friend WithEvents Loesung2c As System.Windows.Forms.Button
    Friend WithEvents Loesung2d As System.Windows.Forms.Button
    Friend WithEvents Aufgabe3a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe3b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe3c As System.Windows.Forms.Label
    Friend WithEvents Text3a As System.Windows.Forms.RichTextBox
    Friend WithEvents Text3b As System.Windows.Forms.RichTextBox
    Friend WithEvents Text3c As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung3a As System.Windows.Forms.Button
    Friend WithEvents Loesung3b As System.Windows.Forms.Button
    Friend WithEvents Loesung3c As System.Windows.Forms.Button
    Friend WithEvents Text4a As System.Windows.Forms.RichTextBox
    Friend WithEvents Text4b As System.Windows.Forms.RichTextBox
    Friend WithEvents Aufgabe4a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe4b As System.Windows.Forms.Label
    Friend WithEvents Loesung4a As System.Windows.Forms.Button
    Friend WithEvents Loesung4b As System.Windows.Forms.Button
    Friend WithEvents Text5a As System.Windows.Forms.RichTextBox
    Friend WithEvents Text5b As System.Windows.Forms.RichTextBox
    Friend WithEvents Text5c As System.Windows.Forms.RichTextBox
    Friend WithEvents Aufgabe5a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe5b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe5c As System.Windows.Forms.Label
    Friend WithEvents Loesung5a As System.Windows.Forms.Button
    Friend WithEvents Loesung5b As System.Windows.Forms.Button
    Friend WithEvents Loesung5c As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
End Namespace
