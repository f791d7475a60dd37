' Builds a Windows Forms exercise sheet on powers: each expression is typed into a rich text box,
' and its exponents are then raised by selecting their characters and giving them a smaller bold
' font with a positive baseline offset. The Load handler lays out every expression first. Each
' exercise button then disables itself, may rewrite its box and redo the raising, and reveals
' either an answer box or a solution button. Pressing Enter in an answer box compares the text
' with one fixed string. Solution buttons open a document in the default handler, and two labels
' switch to other forms.
Namespace Expo
''' <summary>
''' Form class; besides its controls, its only state is the calculator process and the integer a
''' shared by the exercise and answer handlers.
''' </summary>
Public Class Expo4
    ''' <summary>
    ''' Holds the calculator process started by Rechner_Click so that its main window handle can be
    ''' read after start-up.
    ''' </summary>
    Dim p As Process                                                          ' Calculator, Rechnername p
    ''' <summary>
    ''' Win32 SetWindowPos, used here only to change the z-order of the calculator window;
    ''' coordinates and size are passed as 0 and are ignored because of the flags below.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Int32, ByVal Y As Int32, ByVal cx As Int32, ByVal cy As Int32, ByVal uFlags As UInt32) As Boolean
    ''' <summary>
    ''' Flag value that tells SetWindowPos to keep the current size, so cx and cy are ignored.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1
    ''' <summary>
    ''' Flag value that tells SetWindowPos to keep the current position, so X and Y are ignored;
    ''' ORed with SWP_NOSIZE, only the z-order changes.
    ''' </summary>
    Public Const SWP_NOMOVE As Integer = &H2

    ''' <summary>
    ''' Reset to 0 by most exercise buttons (the Aufgabe5 group does not touch it) and set to 1 by
    ''' four answer handlers (Eintrag14, 17, 20 and 25) when they replace a wrong answer.
    ''' </summary>
    Dim a As Integer

    '********** Aufgabe 1 *******************************************************
    Private Sub Aufgabe1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1.Click
        ' Every exercise button follows this pattern: reset a, disable the button so the exercise
        ' starts only once, then show and focus either an answer box or a solution button.
        a = 0                                                                 ' Variable initialisieren
        Aufgabe1.Enabled = False                                              ' Button disable
        Eintrag1.Visible = True                                               ' Eintragfeld visible
        Eintrag1.Focus()                                                      ' Eintragfeld Focus
    End Sub

    ''' <summary>
    ''' Here no answer box exists, so the solution button is revealed at once instead of only after
    ''' a wrong answer.
    ''' </summary>
    Private Sub Aufgabe1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1a.Click
        a = 0
        Aufgabe1a.Enabled = False
        Loesung1a.Visible = True
        Loesung1a.Focus()
    End Sub

    ''' <summary>
    ''' Reveals the answer box checked by Eintrag3_Keypress, whose fixed answer is "1,6" for
    ''' (5/8)^-1 = 8/5.
    ''' </summary>
    Private Sub Aufgabe1b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1b.Click
        a = 0
        Aufgabe1b.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
    End Sub

    Private Sub Aufgabe1c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1c.Click
        a = 0
        ' Setting Text discards all earlier character formatting, so the exponent must be raised
        ' again below. This first line has no trailing space, unlike the Load version, so every
        ' later index is one lower than there.
        Text1c.Text = "       1" & vbLf & "(- 2 ---)-3 = " & vbLf & "       3            "
        ' Worked index: "       1" is 8 characters (0–7) and vbLf is 8, so "(" is 9, ")" is 17 and
        ' "-3" sits at 18–19. In Load the first line has 9 characters, which puts it at 19.
        Text1c.SelectionStart = 18                                            ' '3' hoch...
        Text1c.SelectionLength = 2                                            ' 2 Stellen...
        ' The font and offset apply only to the current selection, so SelectionStart and
        ' SelectionLength must be set before these two assignments.
        Text1c.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        ' SelectionCharOffset is measured in pixels; a positive value raises the selected
        ' characters above the baseline, which makes them look like an exponent.
        Text1c.SelectionCharOffset = 4                                        ' um 4...
        Aufgabe1c.Enabled = False
        Loesung1c.Visible = True
        Loesung1c.Focus()
    End Sub

    Private Sub Aufgabe1d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1d.Click
        a = 0
        ' Rewrites the box with the numerator 343 of the result (4/7)^-3 = 343/64 on the first
        ' line; the denominator 64 is what the user types into Eintrag7.
        Text1d.Text = "  4            343" & vbLf & "(---)-3 = ---------" & vbLf & "  7 "
        ' The first line is 18 characters (0–17) and vbLf is 18, so "(---)" spans 19–23 and "-3"
        ' starts at 24. In Load the first line is only "  4 ", so there it starts at 10.
        Text1d.SelectionStart = 24                                            ' '3' hoch...
        Text1d.SelectionLength = 2                                            ' 2 Stellen...
        Text1d.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text1d.SelectionCharOffset = 4                                        ' um 4...
        Aufgabe1d.Enabled = False
        Eintrag7.Visible = True
        Eintrag7.Focus()
    End Sub

    Private Sub Aufgabe1e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1e.Click
        a = 0
        ' The text is the same as in Load apart from trailing spaces, so "-3" after "  4" stays at
        ' index 3; the formatting is reapplied only because the Text assignment clears it.
        Text1e.Text = "  4-3         " & vbLf & "----- = " & vbLf & "  7 "
        Text1e.SelectionStart = 3                                             ' '3' hoch...
        Text1e.SelectionLength = 2                                            ' 2 Stellen...
        Text1e.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text1e.SelectionCharOffset = 4                                        ' um 4...
        Aufgabe1e.Enabled = False
        Loesung1e.Visible = True
        Loesung1e.Focus()
    End Sub
    '********** Aufgabe 2 *******************************************************
    Private Sub Aufgabe2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2.Click
        ' Shows the result 1/x with an empty exponent slot after x on the third line; the slot's
        ' exponent (6, from (x^-2)^3 = x^-6) is what Eintrag9 expects.
        Text2.Text = "               1    " & vbLf & "(x-2)3 = ------" & vbLf & "               x"
        ' The first line is 20 characters and vbLf is index 20, so "(" is 21, "x" is 22, and "-2"
        ' is at 23–24.
        Text2.SelectionStart = 23
        Text2.SelectionLength = 2                                             ' 2 Stellen...
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text2.SelectionCharOffset = 4                                         ' um 4...
        ' After ")" at 25 the outer exponent "3" is at 26, raised as a single character.
        Text2.SelectionStart = 26
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text2.SelectionCharOffset = 4                                         ' um 4...
        a = 0
        Aufgabe2.Enabled = False
        Eintrag9.Visible = True
        Eintrag9.Focus()
    End Sub

    Private Sub Aufgabe2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2a.Click
        ' The first line has 23 spaces here against 24 in Load, so both exponent positions move
        ' down by one: the inner "2" of 2x2 goes from 28 to 27 and "-3" from 30 to 29.
        Text2a.Text = "                       " & vbLf & "(2x2)-3 = " & vbLf & "                     "
        Text2a.SelectionStart = 27
        Text2a.SelectionLength = 1
        Text2a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text2a.SelectionCharOffset = 4                                        ' um 4...
        Text2a.SelectionStart = 29
        Text2a.SelectionLength = 2                                            ' 2 Stellen...
        Text2a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text2a.SelectionCharOffset = 4                                        ' um 4...
        a = 0
        Aufgabe2a.Enabled = False
        Loesung2a.Visible = True
        Loesung2a.Focus()
    End Sub

    Private Sub Aufgabe2b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2b.Click
        ' The first line puts "x6" above the fraction bar: 18 spaces then "x" at 18, so the "6" at
        ' 19 is raised. The denominator 25 of (-5x^-3)^-2 = x^6/25 is left for Eintrag12.
        Text2b.Text = "                  x6       " & vbLf & "(-5x-3)-2 = -----  "
        Text2b.SelectionStart = 19
        Text2b.SelectionLength = 1
        Text2b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text2b.SelectionCharOffset = 4                                        ' um 4...
        ' The second line starts after vbLf at 27: "(" 28, "-5x" 29–31, "-3" 32–33, ")" 34, "-2"
        ' 35–36, matching the Load offsets because the first line is again 27 characters.
        Text2b.SelectionStart = 32
        Text2b.SelectionLength = 2                                            ' 2 Stellen...
        Text2b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text2b.SelectionCharOffset = 4                                        ' um 4...
        Text2b.SelectionStart = 35
        Text2b.SelectionLength = 2                                            ' 2 Stellen...
        Text2b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text2b.SelectionCharOffset = 4                                        ' um 4...
        a = 0
        Aufgabe2b.Enabled = False
        Eintrag12.Visible = True
        Eintrag12.Focus()
    End Sub

    Private Sub Aufgabe2c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2c.Click
        ' This exercise has no answer box; it only reveals the solution button, and its text keeps
        ' the formatting from Load.
        a = 0
        Aufgabe2c.Enabled = False
        Loesung2c.Visible = True
        Loesung2c.Focus()
    End Sub

    Private Sub Aufgabe2d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2d.Click
        ' Rewrites the box with b over a4 as the result of [a·(b^-2)^3]^-4 = b^24/a^4. The b
        ' exponent is left empty for Eintrag14, which expects "24".
        Text2d.Text = "                           b     " & vbLf & "[a * (b-2)3]-4 = ---------" & vbLf & "                           a4"
        ' The first line is 33 characters and vbLf is 33, so "[" is 34. The offsets 41 ("-2"), 44
        ' ("3") and 46 ("-4") are the same as in Load, whose first line is also 33 characters.
        Text2d.SelectionStart = 41
        Text2d.SelectionLength = 2                                            ' 2 Stellen...
        Text2d.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text2d.SelectionCharOffset = 4                                        ' um 4...
        Text2d.SelectionStart = 44
        Text2d.SelectionLength = 1
        Text2d.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text2d.SelectionCharOffset = 4                                        ' um 4...
        Text2d.SelectionStart = 46
        Text2d.SelectionLength = 2                                            ' 2 Stellen...
        Text2d.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text2d.SelectionCharOffset = 4                                        ' um 4...
        ' Raises the "4" of "a4" on the third line; that line starts after the second vbLf, so its
        ' position depends on the exact lengths of both lines above.
        Text2d.SelectionStart = 89
        Text2d.SelectionLength = 1
        Text2d.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text2d.SelectionCharOffset = 4                                        ' um 4...
        a = 0
        Aufgabe2d.Enabled = False
        Eintrag14.Visible = True
        Eintrag14.Focus()
    End Sub
    '********** Aufgabe 3 *******************************************************
    Private Sub Aufgabe3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3.Click
        ' The first line has 27 spaces here against 28 in Load, so "-3" moves from 32 to 31 and
        ' the outer "4" from 35 to 34.
        Text3.Text = "                           " & vbLf & "(-2-3)4 = "
        Text3.SelectionStart = 31
        Text3.SelectionLength = 2                                             ' 2 Stellen...
        Text3.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text3.SelectionCharOffset = 4                                         ' um 4...
        Text3.SelectionStart = 34
        Text3.SelectionLength = 1
        Text3.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text3.SelectionCharOffset = 4                                         ' um 4...
        a = 0
        Aufgabe3.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()
    End Sub

    Private Sub Aufgabe3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3a.Click
        ' Worked index in "(-2-4)-3 =": "-4" occupies 3–4 and the outer "-3" occupies 6–7. The
        ' same text and offsets are used in Load; they are reapplied because setting Text clears
        ' the formatting.
        Text3a.Text = "(-2-4)-3 ="
        ' The result (-2^-4)^-3 is checked by Eintrag17 against "4096", which is 16^3, since 2^-4
        ' = 1/16.
        Text3a.SelectionStart = 3
        Text3a.SelectionLength = 2                                            ' 2 Stellen...
        Text3a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text3a.SelectionCharOffset = 4                                        ' um 4...
        Text3a.SelectionStart = 6                                             ' '3' hoch...
        Text3a.SelectionLength = 2                                            ' 2 Stellen...
        Text3a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text3a.SelectionCharOffset = 4                                        ' um 4...
        a = 0
        Aufgabe3a.Enabled = False
        Eintrag17.Visible = True
        Eintrag17.Focus()
    End Sub

    Private Sub Aufgabe3b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3b.Click
        ' The first line "     1   " is 9 characters, so the second line starts at 10 with "[("
        ' and "-----" up to ")" at 17; "-3" is then at 18 and "-2" at 21.
        Text3b.Text = "     1   " & vbLf & "[(-----)-3]-2 = " & vbLf & "    r-2"
        Text3b.SelectionStart = 18
        Text3b.SelectionLength = 2                                            ' 2 Stellen...
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text3b.SelectionCharOffset = 4                                        ' um 4...
        Text3b.SelectionStart = 21
        Text3b.SelectionLength = 2                                            ' 2 Stellen...
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text3b.SelectionCharOffset = 4                                        ' um 4...
        ' The second line ends with " = " here against " =  " in Load, which is one character
        ' shorter, so the "-2" after "r" on the third line moves from 33 to 32.
        Text3b.SelectionStart = 32
        Text3b.SelectionLength = 2                                            ' 2 Stellen...
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text3b.SelectionCharOffset = 4                                        ' um 4...
        a = 0
        Aufgabe3b.Enabled = False
        Loesung3b.Visible = True
        Loesung3b.Focus()
    End Sub

    Private Sub Aufgabe3c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3c.Click
        ' Rewrites the box with the partial result x45y over z60; the y exponent (30, from
        ' (-2)·5·(-3)) is left for Eintrag20. Because x45y and z60 change the line contents, only
        ' the offsets for the first line and the start of the second line match Load.
        Text3c.Text = "    x-3y-2              x45y         " & vbLf & "[(----------)5]-3 = ---------- " & vbLf & "        z-4                 z60"
        ' On the first line "x" is at 4, so "-3" is at 5–6 and "y-2" puts "-2" at 8–9; position 25
        ' raises the "45" of the result.
        Text3c.SelectionStart = 5
        Text3c.SelectionLength = 2                                            ' 2 Stellen...
        Text3c.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text3c.SelectionCharOffset = 4                                        ' um 4...
        Text3c.SelectionStart = 8
        Text3c.SelectionLength = 2                                            ' 2 Stellen...
        Text3c.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text3c.SelectionCharOffset = 4                                        ' um 4...
        Text3c.SelectionStart = 25
        Text3c.SelectionLength = 2                                            ' 2 Stellen...
        Text3c.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text3c.SelectionCharOffset = 4                                        ' um 4...

        ' Raises the inner "5" and the outer "-3" on the second line.
        Text3c.SelectionStart = 51
        Text3c.SelectionLength = 1
        Text3c.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text3c.SelectionCharOffset = 4                                        ' um 4...
        Text3c.SelectionStart = 53
        Text3c.SelectionLength = 2                                            ' 2 Stellen...
        Text3c.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text3c.SelectionCharOffset = 4                                        ' um 4...

        ' Raises the "-4" after z on the third line.
        Text3c.SelectionStart = 79
        Text3c.SelectionLength = 2                                            ' 2 Stellen...
        Text3c.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text3c.SelectionCharOffset = 4                                        ' um 4...
        ' Raises the "60" after z in the third-line result, which the Load text does not contain.
        Text3c.SelectionStart = 99
        Text3c.SelectionLength = 2                                            ' 2 Stellen...
        Text3c.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text3c.SelectionCharOffset = 4                                        ' um 4...
        a = 0
        Aufgabe3c.Enabled = False
        Eintrag20.Visible = True
        Eintrag20.Focus()
    End Sub
    '********** Aufgabe 4 *******************************************************
    Private Sub Aufgabe4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe4.Click
        ' The first line has 70 spaces here against 74 in Load, so every exponent index below is 4
        ' lower than in Load (74 against 78, and so on up to 108 against 112).
        Text4.Text = "                                                                      " & vbLf & "(6x-5y-2 - 2x-4y-3 + 7x-3y-4) * 5x-1y-3 = "
        Text4.SelectionStart = 74
        Text4.SelectionLength = 2                                             ' 2 Stellen...
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text4.SelectionCharOffset = 4                                         ' um 4...
        Text4.SelectionStart = 77
        Text4.SelectionLength = 2                                             ' 2 Stellen...
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text4.SelectionCharOffset = 4                                         ' um 4...
        Text4.SelectionStart = 84
        Text4.SelectionLength = 2                                             ' 2 Stellen...
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text4.SelectionCharOffset = 4                                         ' um 4...
        Text4.SelectionStart = 87
        Text4.SelectionLength = 2                                             ' 2 Stellen...
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text4.SelectionCharOffset = 4                                         ' um 4...
        Text4.SelectionStart = 94
        Text4.SelectionLength = 2                                             ' 2 Stellen...
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text4.SelectionCharOffset = 4                                         ' um 4...
        Text4.SelectionStart = 97
        Text4.SelectionLength = 2                                             ' 2 Stellen...
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text4.SelectionCharOffset = 4                                         ' um 4...
        Text4.SelectionStart = 105
        Text4.SelectionLength = 2                                             ' 2 Stellen...
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text4.SelectionCharOffset = 4                                         ' um 4...
        Text4.SelectionStart = 108
        Text4.SelectionLength = 2                                             ' 2 Stellen...
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text4.SelectionCharOffset = 4                                         ' um 4...
        a = 0
        Aufgabe4.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
    End Sub

    Private Sub Aufgabe4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe4a.Click
        ' Shows the full product as a three-line fraction layout plus, after an empty line, a
        ' result line with a gap after "0,3a". The exponent of a that belongs there (-2) is what
        ' Eintrag25 expects.
        Text4a.Text = "  2                   5                  4                     9     " & vbLf & "(--- an-2b3-n - --- a2nb-2n + --- a1-nbn+3) * ---- a-nb2n = " & vbLf & "  3                   6                  9                    20  " & vbLf & vbLf & "= 0,3a       bn+3 - 0,375an + 0,2a1-2nb3n+3 "
        ' The first eight selections raise the exponents on the second line at the same offsets as
        ' in Load, which has an identical first line; lengths 3 and 4 cover exponents such as
        ' "n-2" and "2n".
        Text4a.SelectionStart = 76
        Text4a.SelectionLength = 3
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4a.SelectionCharOffset = 4                                        ' um 4...
        Text4a.SelectionStart = 80
        Text4a.SelectionLength = 3
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4a.SelectionCharOffset = 4                                        ' um 4...
        Text4a.SelectionStart = 91
        Text4a.SelectionLength = 2                                            ' 2 Stellen...
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4a.SelectionCharOffset = 4                                        ' um 4...
        Text4a.SelectionStart = 94
        Text4a.SelectionLength = 3
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4a.SelectionCharOffset = 4                                        ' um 4...
        Text4a.SelectionStart = 105
        Text4a.SelectionLength = 3
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4a.SelectionCharOffset = 4                                        ' um 4...
        Text4a.SelectionStart = 109
        Text4a.SelectionLength = 3
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4a.SelectionCharOffset = 4                                        ' um 4...
        Text4a.SelectionStart = 122
        Text4a.SelectionLength = 2                                            ' 2 Stellen...
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4a.SelectionCharOffset = 4                                        ' um 4...
        Text4a.SelectionStart = 125
        Text4a.SelectionLength = 2                                            ' 2 Stellen...
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4a.SelectionCharOffset = 4                                        ' um 4...
        ' These offsets fall on the result line added after the extra vbLf and raise its
        ' exponents; they depend on the padded lengths of all three lines above.
        Text4a.SelectionStart = 213
        Text4a.SelectionLength = 3
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4a.SelectionCharOffset = 4                                        ' um 4...
        Text4a.SelectionStart = 225
        Text4a.SelectionLength = 1
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4a.SelectionCharOffset = 4                                        ' um 4...
        Text4a.SelectionStart = 233
        Text4a.SelectionLength = 4
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4a.SelectionCharOffset = 4                                        ' um 4...
        Text4a.SelectionStart = 238
        Text4a.SelectionLength = 4
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4a.SelectionCharOffset = 4                                        ' um 4...
        a = 0
        Aufgabe4a.Enabled = False
        Eintrag25.Visible = True
        Eintrag25.Focus()
    End Sub

    Private Sub Aufgabe4b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe4b.Click
        ' Worked index in "(3x-3 + 2x-4 - x-5) : x-6": the exponents "-3", "-4", "-5" and "-6"
        ' begin at 3, 10, 16 and 23. Load uses the same offsets, since only trailing spaces
        ' differ.
        Text4b.Text = "(3x-3 + 2x-4 - x-5) : x-6 = "
        Text4b.SelectionStart = 3                                             ' '3' hoch...
        Text4b.SelectionLength = 2                                            ' 2 Stellen...
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4b.SelectionCharOffset = 4                                        ' um 4...
        Text4b.SelectionStart = 10
        Text4b.SelectionLength = 2                                            ' 2 Stellen...
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4b.SelectionCharOffset = 4                                        ' um 4...
        Text4b.SelectionStart = 16
        Text4b.SelectionLength = 2                                            ' 2 Stellen...
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4b.SelectionCharOffset = 4                                        ' um 4...
        Text4b.SelectionStart = 23
        Text4b.SelectionLength = 2                                            ' 2 Stellen...
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4b.SelectionCharOffset = 4                                        ' um 4...
        a = 0
        Aufgabe4b.Enabled = False
        Loesung4b.Visible = True
        Loesung4b.Focus()
    End Sub
    '********** Aufgabe 5 *******************************************************
    Private Sub Aufgabe5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe5.Click
        ' The exercises of group 5 have no answer box and no text rewrite; they only reveal the
        ' solution button, and unlike the others they leave a unchanged.
        Aufgabe5.Enabled = False
        Loesung5.Visible = True
        Loesung5.Focus()
    End Sub

    Private Sub Aufgabe5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe5a.Click
        Aufgabe5a.Enabled = False
        Loesung5a.Visible = True
        Loesung5a.Focus()
    End Sub

    Private Sub Aufgabe5b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe5b.Click
        Aufgabe5b.Enabled = False
        Loesung5b.Visible = True
        Loesung5b.Focus()
    End Sub

    Private Sub Aufgabe5c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe5c.Click
        Aufgabe5c.Enabled = False
        Loesung5c.Visible = True
        Loesung5c.Focus()
    End Sub

    '************************************************************************
    'Form verlassen......
    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        ' The target form is made visible before this one closes, so a window is still on screen
        ' when Close runs.
        Expo5.Visible = True
        Me.Close()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        ' Same switch as above, but to the form Expo0.
        Expo0.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts the system calculator and tries to keep its window above all others.
    ''' </summary>
    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Process.Start returns a handle to the new process; its main window exists only after the
        ' program has finished starting up.
        p = Process.Start("calc.exe")                                         ' Aufruf des Rechners
        ' If the launched process has already exited, the window is left where it is.
        Try
            ' Blocks until the calculator's message loop is idle, so that MainWindowHandle refers
            ' to a created window. An exited process or one without a graphical interface makes
            ' this throw InvalidOperationException, which is caught below.
            p.WaitForInputIdle()                                              ' warten auf Input
            ' An hWndInsertAfter of -1 is the Win32 topmost marker, so the window stays above
            ' non-topmost windows. NOSIZE and NOMOVE make the zero position and size arguments
            ' irrelevant.
            SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)
        Catch ex As InvalidOperationException
        End Try
    End Sub

    ''' <summary>
    ''' Every answer box follows this pattern. Only Enter triggers a check, and the text must equal
    ''' the fixed answer exactly: spaces or another decimal separator count as wrong. Empty text
    ''' only shows a prompt and leaves the box editable for a retry.
    ''' </summary>
    Private Sub Eintrag1_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Eintrag1.KeyPress
        ' Keys.Return converted with ChrW is the carriage-return character, which KeyPress reports
        ' for the Enter key; other keys type normally.
        If e.KeyChar = ChrW(Keys.Return) Then
            ' Fixed answer for (1/4)^-3 = 4^3 = 64.
            If Eintrag1.Text = "64" Then
                MsgBox("Richtig")                                             ' Rückmeldung Richtig
                ' A correct answer locks the box but does not reveal the solution button; only a
                ' wrong answer does that.
                Eintrag1.ReadOnly = True                                      ' Eintrag verriegeln - read only
            Else
                If Eintrag1.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")                      ' Wenn keine Zahl im Eintrag steht...
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    ' A wrong answer is replaced by the correct one before locking, so the box
                    ' always ends up showing the right value.
                    Eintrag1.Text = "64"                                      ' Eintrag berichtigen
                    Eintrag1.ReadOnly = True                                  ' Eintrag verriegeln - read only
                    Loesung1.Visible = True                                   ' Button Lösung visible
                    Loesung1.Focus()                                          ' Lösung Focus
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same check as Eintrag1; the answer uses a decimal comma, so "1.6" is judged wrong and
    ''' overwritten with "1,6".
    ''' </summary>
    Private Sub Eintrag3_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Eintrag3.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            If Eintrag3.Text = "1,6" Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
            Else
                If Eintrag3.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag3.Text = "1,6"
                    Eintrag3.ReadOnly = True
                    Loesung1b.Visible = True
                    Loesung1b.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks the denominator of (4/7)^-3 = 343/64 against "64"; a wrong entry reveals the solution
    ''' button of exercise 1d.
    ''' </summary>
    Private Sub Eintrag7_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Eintrag7.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            If Eintrag7.Text = "64" Then
                MsgBox("Richtig")
                Eintrag7.ReadOnly = True
            Else
                If Eintrag7.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag7.Text = "64"
                    Eintrag7.ReadOnly = True
                    Loesung1d.Visible = True
                    Loesung1d.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks the exponent of x in 1/x^6 against "6"; a wrong entry reveals the solution button of
    ''' exercise 2.
    ''' </summary>
    Private Sub Eintrag9_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Eintrag9.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            If Eintrag9.Text = "6" Then
                MsgBox("Richtig")
                Eintrag9.ReadOnly = True
            Else
                If Eintrag9.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag9.Text = "6"
                    Eintrag9.ReadOnly = True
                    Loesung2.Visible = True
                    Loesung2.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks the denominator of x^6/25 against "25"; a wrong entry reveals the solution button of
    ''' exercise 2b.
    ''' </summary>
    Private Sub Eintrag12_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Eintrag12.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            If Eintrag12.Text = "25" Then
                MsgBox("Richtig")
                Eintrag12.ReadOnly = True
            Else
                If Eintrag12.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag12.Text = "25"
                    Eintrag12.ReadOnly = True
                    Loesung2b.Visible = True
                    Loesung2b.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks the exponent of b in b^24/a^4 against "24"; a wrong entry reveals the solution button
    ''' of exercise 2d and also sets a.
    ''' </summary>
    Private Sub Eintrag14_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Eintrag14.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            If Eintrag14.Text = "24" Then
                MsgBox("Richtig")
                Eintrag14.ReadOnly = True
            Else
                If Eintrag14.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag14.Text = "24"
                    Eintrag14.ReadOnly = True
                    Loesung2d.Visible = True
                    Loesung2d.Focus()
                    ' One of the four answer handlers that set a to 1; it happens only on the
                    ' wrong-answer path, after the correct value has been filled in.
                    a = 1                                                     ' Variable auf 1 setzen
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks the result of exercise 3a against "4096"; a wrong entry reveals its solution button
    ''' and sets a to 1.
    ''' </summary>
    Private Sub Eintrag17_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Eintrag17.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            If Eintrag17.Text = "4096" Then
                MsgBox("Richtig")
                Eintrag17.ReadOnly = True
            Else
                If Eintrag17.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag17.Text = "4096"
                    Eintrag17.ReadOnly = True
                    Loesung3a.Visible = True
                    Loesung3a.Focus()
                    a = 1                                                     ' Variable auf 1 setzen
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks the exponent of y in x45y/z60 against "30"; a wrong entry reveals the solution button
    ''' of exercise 3c and sets a to 1.
    ''' </summary>
    Private Sub Eintrag20_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Eintrag20.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            If Eintrag20.Text = "30" Then
                MsgBox("Richtig")
                Eintrag20.ReadOnly = True
            Else
                If Eintrag20.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag20.Text = "30"
                    Eintrag20.ReadOnly = True
                    Loesung3c.Visible = True
                    Loesung3c.Focus()
                    a = 1                                                     ' Variable auf 1 setzen
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks the exponent of a in the result line of exercise 4a against "-2", including the minus
    ''' sign; a wrong entry reveals its solution button and sets a to 1.
    ''' </summary>
    Private Sub Eintrag25_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Eintrag25.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            If Eintrag25.Text = "-2" Then
                MsgBox("Richtig")
                Eintrag25.ReadOnly = True
            Else
                If Eintrag25.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag25.Text = "-2"
                    Eintrag25.ReadOnly = True
                    Loesung4a.Visible = True
                    Loesung4a.Focus()
                    a = 1                                                     ' Variable auf 1 setzen
                End If
            End If
        End If
    End Sub

    '********** Loesung **********************************************************
    Private Sub Loesung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        ' Each solution button hands a web address for a PDF document to Process.Start, which
        ' opens it in the system's default handler. The address suffix follows the button name:
        ' exercise 1 maps to 22, 2 to 23, 3 to 24, 4 to 25 and 5 to 26, with the letter appended.
        Process.Start("https://www.uebungsblatt.example/Expo/Expo_Aufgabe22.pdf")
    End Sub

    Private Sub Loesung1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1a.Click
        ' Solution document for exercise 1a; this button is shown directly by Aufgabe1a_Click.
        Process.Start("https://www.uebungsblatt.example/Expo/Expo_Aufgabe22a.pdf")
    End Sub

    Private Sub Loesung1b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1b.Click
        ' Solution document for exercise 1b; this button is shown only after a wrong answer in
        ' Eintrag3.
        Process.Start("https://www.uebungsblatt.example/Expo/Expo_Aufgabe22b.pdf")
    End Sub

    Private Sub Loesung1c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1c.Click
        ' Solution document for exercise 1c; this button is shown directly by Aufgabe1c_Click.
        Process.Start("https://www.uebungsblatt.example/Expo/Expo_Aufgabe22c.pdf")
    End Sub

    Private Sub Loesung1d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1d.Click
        ' Solution document for exercise 1d; this button is shown only after a wrong answer in
        ' Eintrag7.
        Process.Start("https://www.uebungsblatt.example/Expo/Expo_Aufgabe22d.pdf")
    End Sub

    Private Sub Loesung1e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1e.Click
        ' Solution document for exercise 1e; this button is shown directly by Aufgabe1e_Click.
        Process.Start("https://www.uebungsblatt.example/Expo/Expo_Aufgabe22e.pdf")
    End Sub

    Private Sub Loesung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        ' Solution document for exercise 2; this button is shown only after a wrong answer in
        ' Eintrag9.
        Process.Start("https://www.uebungsblatt.example/Expo/Expo_Aufgabe23.pdf")
    End Sub

    Private Sub Loesung2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2a.Click
        ' Solution document for exercise 2a; this button is shown directly by Aufgabe2a_Click.
        Process.Start("https://www.uebungsblatt.example/Expo/Expo_Aufgabe23a.pdf")
    End Sub

    Private Sub Loesung2b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2b.Click
        ' Solution document for exercise 2b; this button is shown only after a wrong answer in
        ' Eintrag12.
        Process.Start("https://www.uebungsblatt.example/Expo/Expo_Aufgabe23b.pdf")
    End Sub

    Private Sub Loesung2c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2c.Click
        ' Solution document for exercise 2c; this button is shown directly by Aufgabe2c_Click.
        Process.Start("https://www.uebungsblatt.example/Expo/Expo_Aufgabe23c.pdf")
    End Sub

    Private Sub Loesung2d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2d.Click
        ' Solution document for exercise 2d; this button is shown only after a wrong answer in
        ' Eintrag14.
        Process.Start("https://www.uebungsblatt.example/Expo/Expo_Aufgabe23d.pdf")
    End Sub

    Private Sub Loesung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        ' Solution document for exercise 3; this button is shown directly by Aufgabe3_Click.
        Process.Start("https://www.uebungsblatt.example/Expo/Expo_Aufgabe24.pdf")
    End Sub

    Private Sub Loesung3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3a.Click
        ' Solution document for exercise 3a; this button is shown only after a wrong answer in
        ' Eintrag17.
        Process.Start("https://www.uebungsblatt.example/Expo/Expo_Aufgabe24a.pdf")
    End Sub

    Private Sub Loesung3b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3b.Click
        ' Solution document for exercise 3b; this button is shown directly by Aufgabe3b_Click.
        Process.Start("https://www.uebungsblatt.example/Expo/Expo_Aufgabe24b.pdf")
    End Sub

    Private Sub Loesung3c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3c.Click
        ' Solution document for exercise 3c; this button is shown only after a wrong answer in
        ' Eintrag20.
        Process.Start("https://www.uebungsblatt.example/Expo/Expo_Aufgabe24c.pdf")
    End Sub

    Private Sub Loesung4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        ' Solution document for exercise 4; this button is shown directly by Aufgabe4_Click.
        Process.Start("https://www.uebungsblatt.example/Expo/Expo_Aufgabe25.pdf")
    End Sub

    Private Sub Loesung4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4a.Click
        ' Solution document for exercise 4a; this button is shown only after a wrong answer in
        ' Eintrag25.
        Process.Start("https://www.uebungsblatt.example/Expo/Expo_Aufgabe25a.pdf")
    End Sub

    Private Sub Loesung4b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4b.Click
        ' Solution document for exercise 4b; this button is shown directly by Aufgabe4b_Click.
        Process.Start("https://www.uebungsblatt.example/Expo/Expo_Aufgabe25b.pdf")
    End Sub

    Private Sub Loesung5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        ' Solution documents for group 5; each is shown directly by its exercise button, since
        ' this group has no answer boxes.
        Process.Start("https://www.uebungsblatt.example/Expo/Expo_Aufgabe26.pdf")
    End Sub

    Private Sub Loesung5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5a.Click
        Process.Start("https://www.uebungsblatt.example/Expo/Expo_Aufgabe26a.pdf")
    End Sub

    Private Sub Loesung5b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5b.Click
        Process.Start("https://www.uebungsblatt.example/Expo/Expo_Aufgabe26b.pdf")
    End Sub

    Private Sub Loesung5c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5c.Click
        Process.Start("https://www.uebungsblatt.example/Expo/Expo_Aufgabe26c.pdf")
    End Sub

    '**********************************************************************************
    'Zahlen und Schrift
    Private Sub Expo4_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        '********** Aufgabe 1 *******************************************************

        Text1.Text = "  1  " & vbLf & "(---)-3 = " & vbLf & "  4"
        ' Worked index: "  1  " is 5 characters (0–4) and vbLf is 5, so "(---)" spans 6–10 and
        ' "-3" is at 11–12. Any change to the padding of an earlier line shifts every offset after
        ' it.
        Text1.SelectionStart = 11                                             ' '3' hoch...
        Text1.SelectionLength = 2                                             ' 2 Stellen...
        Text1.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text1.SelectionCharOffset = 4                                         ' um 4...

        Text1a.Text = "    1 " & vbLf & "(- ---)-4 =   " & vbLf & "    3"
        ' The first line "    1 " is 6 characters, so "(" is at 7, "- ---" fills 8–12, ")" is 13
        ' and "-4" starts at 14.
        Text1a.SelectionStart = 14
        Text1a.SelectionLength = 2                                            ' 2 Stellen...
        Text1a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text1a.SelectionCharOffset = 4                                        ' um 4...

        Text1b.Text = "  5   " & vbLf & "(---)-1 = " & vbLf & "  8  "
        ' The first line "  5   " is 6 characters, so "(---)" spans 7–11 and "-1" starts at 12.
        Text1b.SelectionStart = 12
        Text1b.SelectionLength = 2                                            ' 2 Stellen...
        Text1b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text1b.SelectionCharOffset = 4                                        ' um 4...

        Text1c.Text = "       1 " & vbLf & "(- 2 ---)-3 =            " & vbLf & "       3"
        ' The first line here has a trailing space and is 9 characters, one more than in
        ' Aufgabe1c_Click, so "-3" is at 19 instead of 18.
        Text1c.SelectionStart = 19                                            ' '3' hoch...
        Text1c.SelectionLength = 2                                            ' 2 Stellen...
        Text1c.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text1c.SelectionCharOffset = 4                                        ' um 4...

        Text1d.Text = "  4 " & vbLf & "(---)-3 =          " & vbLf & "  7 "
        ' The first line "  4 " is 4 characters, so "(---)" spans 5–9 and "-3" starts at 10;
        ' Aufgabe1d_Click widens that line to 18 characters and moves it to 24.
        Text1d.SelectionStart = 10                                            ' '3' hoch...
        Text1d.SelectionLength = 2                                            ' 2 Stellen...
        Text1d.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text1d.SelectionCharOffset = 4                                        ' um 4...

        Text1e.Text = "  4-3          " & vbLf & "----- = " & vbLf & "  7 "
        ' In "  4-3" the exponent "-3" follows the 4 at index 3, so it is raised on the numerator
        ' line.
        Text1e.SelectionStart = 3                                             ' '3' hoch...
        Text1e.SelectionLength = 2                                            ' 2 Stellen...
        Text1e.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text1e.SelectionCharOffset = 4                                        ' um 4...
        '********** Aufgabe 2 *******************************************************
        Text2.Text = "                    " & vbLf & "(x-2)3 =       " & vbLf & "                    "
        ' The first line is 20 spaces, so "(" lands at 21 and "-2" at 23–24; the single "3" at 26
        ' is raised on its own.
        Text2.SelectionStart = 23
        Text2.SelectionLength = 2                                             ' 2 Stellen...
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text2.SelectionCharOffset = 4                                         ' um 4...
        Text2.SelectionStart = 26
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text2.SelectionCharOffset = 4                                         ' um 4...

        Text2a.Text = "                        " & vbLf & "(2x2)-3 =       " & vbLf & "                       "
        ' The first line has 24 spaces, so "(" is 25, "2x" is 26–27, the inner exponent "2" is 28
        ' and "-3" starts at 30.
        Text2a.SelectionStart = 28
        Text2a.SelectionLength = 1
        Text2a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text2a.SelectionCharOffset = 4                                        ' um 4...
        Text2a.SelectionStart = 30
        Text2a.SelectionLength = 2                                            ' 2 Stellen...
        Text2a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text2a.SelectionCharOffset = 4                                        ' um 4...

        Text2b.Text = "                           " & vbLf & "(-5x-3)-2 =          "
        ' The first line has 27 spaces, so "(-5x" spans 28–31, "-3" is 32–33 and the outer "-2" is
        ' 35–36.
        Text2b.SelectionStart = 32
        Text2b.SelectionLength = 2                                            ' 2 Stellen...
        Text2b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text2b.SelectionCharOffset = 4                                        ' um 4...
        Text2b.SelectionStart = 35
        Text2b.SelectionLength = 2                                            ' 2 Stellen...
        Text2b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text2b.SelectionCharOffset = 4                                        ' um 4...

        Text2c.Text = "[(23x-3)8]0 = "
        ' Worked index in "[(23x-3)8]0": "-3" is at 5–6, the "8" at 8 and the "0" at 10; the "23"
        ' stays on the baseline.
        Text2c.SelectionStart = 5                                             ' '3' hoch...
        Text2c.SelectionLength = 2                                            ' 2 Stellen...
        Text2c.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text2c.SelectionCharOffset = 4                                        ' um 4...
        Text2c.SelectionStart = 8
        Text2c.SelectionLength = 1
        Text2c.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text2c.SelectionCharOffset = 4                                        ' um 4...
        Text2c.SelectionStart = 10
        Text2c.SelectionLength = 1
        Text2c.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text2c.SelectionCharOffset = 4                                        ' um 4...

        Text2d.Text = "                                 " & vbLf & "[a * (b-2)3]-4 =        " & vbLf & "                                "
        ' With a 33-character first line, "[a * (b" ends at 40, so "-2" is 41–42, "3" is 44 and
        ' the outer "-4" is 46–47.
        Text2d.SelectionStart = 41
        Text2d.SelectionLength = 2                                            ' 2 Stellen...
        Text2d.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text2d.SelectionCharOffset = 4                                        ' um 4...
        Text2d.SelectionStart = 44
        Text2d.SelectionLength = 1
        Text2d.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text2d.SelectionCharOffset = 4                                        ' um 4...
        Text2d.SelectionStart = 46
        Text2d.SelectionLength = 2                                            ' 2 Stellen...
        Text2d.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text2d.SelectionCharOffset = 4                                        ' um 4...
        '********** Aufgabe 3 *******************************************************
        Text3.Text = "                            " & vbLf & "(-2-3)4 =          "
        ' The first line has 28 spaces, so "(" is 29, "-2" is 30–31, the exponent "-3" is 32–33
        ' and the outer "4" is 35.
        Text3.SelectionStart = 32
        Text3.SelectionLength = 2                                             ' 2 Stellen...
        Text3.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text3.SelectionCharOffset = 4                                         ' um 4...
        Text3.SelectionStart = 35
        Text3.SelectionLength = 1
        Text3.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text3.SelectionCharOffset = 4                                         ' um 4...

        Text3a.Text = "(-2-4)-3 ="
        ' Same text and offsets as in Aufgabe3a_Click: "-4" at 3–4 and "-3" at 6–7.
        Text3a.SelectionStart = 3
        Text3a.SelectionLength = 2                                            ' 2 Stellen...
        Text3a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3a.SelectionCharOffset = 4                                        ' um 4...
        Text3a.SelectionStart = 6                                             ' '3' hoch...
        Text3a.SelectionLength = 2                                            ' 2 Stellen...
        Text3a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text3a.SelectionCharOffset = 4                                        ' um 4...

        Text3b.Text = "     1   " & vbLf & "[(-----)-3]-2 =  " & vbLf & "    r-2"
        ' "-3" at 18 and "-2" at 21 follow from the 9-character first line; the "-2" after "r" at
        ' 33 also depends on the second line's two trailing spaces.
        Text3b.SelectionStart = 18
        Text3b.SelectionLength = 2                                            ' 2 Stellen...
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text3b.SelectionCharOffset = 4                                        ' um 4...
        Text3b.SelectionStart = 21
        Text3b.SelectionLength = 2                                            ' 2 Stellen...
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text3b.SelectionCharOffset = 4                                        ' um 4...
        Text3b.SelectionStart = 33
        Text3b.SelectionLength = 2                                            ' 2 Stellen...
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text3b.SelectionCharOffset = 4                                        ' um 4...

        Text3c.Text = "    x-3y-2                           " & vbLf & "[(----------)5]-3 =            " & vbLf & "        z-4                    "
        ' The first line has x at 4, so "-3" is 5–6 and "-2" after y is 8–9.
        Text3c.SelectionStart = 5
        Text3c.SelectionLength = 2                                            ' 2 Stellen...
        Text3c.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text3c.SelectionCharOffset = 4                                        ' um 4...
        Text3c.SelectionStart = 8
        Text3c.SelectionLength = 2                                            ' 2 Stellen...
        Text3c.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text3c.SelectionCharOffset = 4                                        ' um 4...

        ' Raises the inner "5" and the outer "-3" on the second line.
        Text3c.SelectionStart = 51
        Text3c.SelectionLength = 1
        Text3c.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text3c.SelectionCharOffset = 4                                        ' um 4...
        Text3c.SelectionStart = 53
        Text3c.SelectionLength = 2                                            ' 2 Stellen...
        Text3c.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text3c.SelectionCharOffset = 4                                        ' um 4...

        ' Raises the "-4" after z on the third line.
        Text3c.SelectionStart = 79
        Text3c.SelectionLength = 2                                            ' 2 Stellen...
        Text3c.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text3c.SelectionCharOffset = 4                                        ' um 4...
        '********** Aufgabe 4 *******************************************************
        Text4.Text = "                                                                          " & vbLf & "(6x-5y-2 - 2x-4y-3 + 7x-3y-4) * 5x-1y-3 =                             "
        ' The first line has 74 spaces and vbLf is 74, so the second line starts at 75. "(6x" ends
        ' at 77, giving "-5" at 78, and each later term adds its own width, up to "-3" after the
        ' last y at 112.
        Text4.SelectionStart = 78
        Text4.SelectionLength = 2                                             ' 2 Stellen...
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text4.SelectionCharOffset = 4                                         ' um 4...
        Text4.SelectionStart = 81
        Text4.SelectionLength = 2                                             ' 2 Stellen...
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text4.SelectionCharOffset = 4                                         ' um 4...
        Text4.SelectionStart = 88
        Text4.SelectionLength = 2                                             ' 2 Stellen...
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text4.SelectionCharOffset = 4                                         ' um 4...
        Text4.SelectionStart = 91
        Text4.SelectionLength = 2                                             ' 2 Stellen...
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text4.SelectionCharOffset = 4                                         ' um 4...
        Text4.SelectionStart = 98
        Text4.SelectionLength = 2                                             ' 2 Stellen...
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text4.SelectionCharOffset = 4                                         ' um 4...
        Text4.SelectionStart = 101
        Text4.SelectionLength = 2                                             ' 2 Stellen...
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text4.SelectionCharOffset = 4                                         ' um 4...
        Text4.SelectionStart = 109
        Text4.SelectionLength = 2                                             ' 2 Stellen...
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text4.SelectionCharOffset = 4                                         ' um 4...
        Text4.SelectionStart = 112
        Text4.SelectionLength = 2                                             ' 2 Stellen...
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text4.SelectionCharOffset = 4                                         ' um 4...

        Text4a.Text = "  2                   5                  4                     9     " & vbLf & "(--- an-2b3-n - --- a2nb-2n + --- a1-nbn+3) * ---- a-nb2n =                                            " & vbLf & "  3                   6                  9                    20                                                   "
        ' Raises the exponents on the second line. Lengths of 3 cover "n-2", "3-n", "1-n" and
        ' "n+3", and lengths of 2 cover "2n" and "-n"; the fixed-width first line puts the second
        ' line at a known start.
        Text4a.SelectionStart = 76
        Text4a.SelectionLength = 3
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4a.SelectionCharOffset = 4                                        ' um 4...
        Text4a.SelectionStart = 80
        Text4a.SelectionLength = 3
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4a.SelectionCharOffset = 4                                        ' um 4...
        Text4a.SelectionStart = 91
        Text4a.SelectionLength = 2                                            ' 2 Stellen...
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4a.SelectionCharOffset = 4                                        ' um 4...
        Text4a.SelectionStart = 94
        Text4a.SelectionLength = 3
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4a.SelectionCharOffset = 4                                        ' um 4...
        Text4a.SelectionStart = 105
        Text4a.SelectionLength = 3
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4a.SelectionCharOffset = 4                                        ' um 4...
        Text4a.SelectionStart = 109
        Text4a.SelectionLength = 3
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4a.SelectionCharOffset = 4                                        ' um 4...
        Text4a.SelectionStart = 122
        Text4a.SelectionLength = 2                                            ' 2 Stellen...
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4a.SelectionCharOffset = 4                                        ' um 4...
        Text4a.SelectionStart = 125
        Text4a.SelectionLength = 2                                            ' 2 Stellen...
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4a.SelectionCharOffset = 4                                        ' um 4...

        ' Same text and offsets as in Aufgabe4b_Click apart from trailing padding, which lies
        ' after every raised exponent and so does not move them.
        Text4b.Text = "(3x-3 + 2x-4 - x-5) : x-6                            "
        Text4b.SelectionStart = 3                                             ' '3' hoch...
        Text4b.SelectionLength = 2                                            ' 2 Stellen...
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4b.SelectionCharOffset = 4                                        ' um 4...
        Text4b.SelectionStart = 10
        Text4b.SelectionLength = 2                                            ' 2 Stellen...
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4b.SelectionCharOffset = 4                                        ' um 4...
        Text4b.SelectionStart = 16
        Text4b.SelectionLength = 2                                            ' 2 Stellen...
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4b.SelectionCharOffset = 4                                        ' um 4...
        Text4b.SelectionStart = 23
        Text4b.SelectionLength = 2                                            ' 2 Stellen...
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text4b.SelectionCharOffset = 4                                        ' um 4...
        '********** Aufgabe 5 *******************************************************
        Text5.Text = "(x + y)7 ="
        ' In "(x + y)7" the closing parenthesis is at 6, so the single exponent "7" is at 7; the
        ' same applies to "(x - 1)8" below.
        Text5.SelectionStart = 7
        Text5.SelectionLength = 1
        Text5.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)    ' Schriftart...
        Text5.SelectionCharOffset = 4                                         ' um 4...
        Text5a.Text = "(x - 1)8 = "
        Text5a.SelectionStart = 7
        Text5a.SelectionLength = 1
        Text5a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text5a.SelectionCharOffset = 4                                        ' um 4...
        Text5b.Text = "          1 " & vbLf & "(2a - ---)4 = " & vbLf & "          2"
        ' The first line "          1 " is 12 characters, so "(" is 13 and ")" is 22 after "2a -
        ' ---", which puts the exponent "4" at 23.
        Text5b.SelectionStart = 23
        Text5b.SelectionLength = 1
        Text5b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text5b.SelectionCharOffset = 4                                        ' um 4...

        Text5c.Text = "(3x - 2y)5 = "
        ' In "(3x - 2y)5" the closing parenthesis is at 8, so the exponent "5" is at 9.
        Text5c.SelectionStart = 9
        Text5c.SelectionLength = 1
        Text5c.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)   ' Schriftart...
        Text5c.SelectionCharOffset = 4                                        ' um 4...

    End Sub
End Class
End Namespace
