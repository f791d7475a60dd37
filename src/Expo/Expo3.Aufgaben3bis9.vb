' Sets up the division exercises Aufgabe3 through Aufgabe9 on the Expo3 form. Each click handler
' except the one for Aufgabe8 writes a polynomial division as plain text into its rich text box.
' It then fakes exponents by selecting single characters, or short runs such as "3n" and "n+4",
' and giving them a 7-point bold MS Sans Serif font raised with SelectionCharOffset. Every handler
' then resets the shared field a to 0, disables its own button, and shows and focuses the next
' input control. Texts that stop right after "=" lead to a Loesung control; texts that already
' show part of the quotient, and Aufgabe8, lead to an Eintrag control.
Namespace Expo
Partial Public Class Expo3
    Inherits System.Windows.Forms.Form

#Region "Aufgaben"

#Region "Aufgabe3"

    ''' <summary>
    ''' Exponent positions are hard-coded character indices counted from the start of the string.
    ''' Any edit to a task text means recounting every index after the edit.
    ''' </summary>
    Private Sub Aufgabe3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3.Click
        ' Text must be assigned first. Assigning Text to a rich text box replaces its content
        ' together with any formatting, so the exponent styling has to be applied after it.
        Text3.Text = "16x3 - 8x2 - 15x + 9 : 4x - 3 =        "

        ' SelectionStart and SelectionLength must be set before SelectionFont and
        ' SelectionCharOffset, because those two apply only to the current selection. Index 3 is
        ' the "3" of "16x3" (the 1 is at 0, the 6 at 1 and the x at 2).
        Text3.SelectionStart = 3
        Text3.SelectionLength = 1
        ' 7.0! is a Single literal, the type the Font constructor takes for the size. The offset
        ' of 4 lifts the character 4 pixels above the baseline. Every raise creates its own Font
        ' object with identical settings.
        Text3.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text3.SelectionCharOffset = 4

        'x
        Text3.SelectionStart = 9
        Text3.SelectionLength = 1
        Text3.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text3.SelectionCharOffset = 4

        Text3.SelectionStart = 40
        Text3.SelectionLength = 1
        Text3.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text3.SelectionCharOffset = 4

        ' These closing steps come after all formatting. Disabling Aufgabe3 means a later click
        ' cannot rewrite the text, and focus moves straight to Loesung3.
        a = 0
        Aufgabe3.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()
    End Sub
#End Region

#Region "Aufgabe3a"

    Private Sub Aufgabe3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3a.Click
        ' The task spans three lines joined by vbLf. The numerator 1 and the denominator 2 sit on
        ' their own padded lines around the middle line, which holds the "---" fraction bar.
        Text3a.Text = "                                   1   " & vbLf & "3x3 + 10x2 - 4x + 16 : --- x + 2 = 6x2 -        x + 8 " & vbLf & "                                   2"

        ' The line feed counts as one character. The first line has 39 characters and the vbLf is
        ' at 39, so the middle line starts at 40 and 42 is the "3" of "3x3".
        Text3a.SelectionStart = 42
        Text3a.SelectionLength = 1
        Text3a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text3a.SelectionCharOffset = 4

        'x
        Text3a.SelectionStart = 49
        Text3a.SelectionLength = 1
        Text3a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text3a.SelectionCharOffset = 4

        'x
        Text3a.SelectionStart = 77
        Text3a.SelectionLength = 1
        Text3a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text3a.SelectionCharOffset = 4

        a = 0
        Aufgabe3a.Enabled = False
        Eintrag21.Visible = True
        Eintrag21.Focus()
    End Sub

#End Region

#Region "Aufgabe3b"

    Private Sub Aufgabe3b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3b.Click
        ' Decimals are written with a comma, as in 12,5 and 0,5. The string is only displayed, so
        ' no culture-dependent number parsing is involved.
        Text3b.Text = "40x3 - 21x2 - 12,5x - 1 : 5x + 0,5 = "

        Text3b.SelectionStart = 3
        Text3b.SelectionLength = 1
        Text3b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text3b.SelectionCharOffset = 4

        'x
        Text3b.SelectionStart = 10
        Text3b.SelectionLength = 1
        Text3b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text3b.SelectionCharOffset = 4

        Text3b.SelectionStart = 39
        Text3b.SelectionLength = 1
        Text3b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text3b.SelectionCharOffset = 4

        a = 0
        Aufgabe3b.Enabled = False
        Loesung3b.Visible = True
        Loesung3b.Focus()
    End Sub

#End Region

#Region "Aufgabe4"

    Private Sub Aufgabe4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe4.Click
        ' The leading minus at index 0 shifts every position by one compared with an unsigned
        ' start. The "3" of "-4x3" is therefore at 3, not 2.
        Text4.Text = "-4x3 + 16x2 - 29x + 21 : 2x - 3 = -       x2 + 5x - 7"

        Text4.SelectionStart = 3
        Text4.SelectionLength = 1
        Text4.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text4.SelectionCharOffset = 4

        'x
        Text4.SelectionStart = 10
        Text4.SelectionLength = 1
        Text4.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text4.SelectionCharOffset = 4

        'x2
        Text4.SelectionStart = 43
        Text4.SelectionLength = 1
        Text4.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text4.SelectionCharOffset = 4

        a = 0
        ' Eintrag26 receives focus here because the text already carries the start of the
        ' quotient, "-".
        Aufgabe4.Enabled = False
        Eintrag26.Visible = True
        Eintrag26.Focus()
    End Sub

#End Region


#Region "Aufgabe4a"
    Private Sub Aufgabe4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe4a.Click
        Text4a.Text = "3x3 + 5x2 + 3x + 1 : 3x2 + 2x + 1 = "

        ' Starting at 2 raises the "3" of "3x3". Then 8 is the "2" of "5x2" and 23 the "2" of the
        ' divisor's "3x2", so both dividend and divisor show their squares.
        Text4a.SelectionStart = 2
        Text4a.SelectionLength = 1
        Text4a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text4a.SelectionCharOffset = 4

        'x
        Text4a.SelectionStart = 8
        Text4a.SelectionLength = 1
        Text4a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text4a.SelectionCharOffset = 4

        'x2
        Text4a.SelectionStart = 23
        Text4a.SelectionLength = 1
        Text4a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text4a.SelectionCharOffset = 4

        a = 0
        ' Once Aufgabe4a is disabled, this handler cannot run a second time, so the text and its
        ' formatting are applied once.
        Aufgabe4a.Enabled = False
        Loesung4a.Visible = True
        Loesung4a.Focus()
    End Sub
#End Region

#Region "Aufgabe4b"
    Private Sub Aufgabe4b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe4b.Click
        ' The text ends with the partial quotient "2x - ". Only three characters are raised, all
        ' before the "=".
        Text4b.Text = "2x3 - 9x2 + 17x - 35 : x2 - x + 5 = 2x - "

        Text4b.SelectionStart = 2
        Text4b.SelectionLength = 1
        Text4b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text4b.SelectionCharOffset = 4

        'x
        Text4b.SelectionStart = 8
        Text4b.SelectionLength = 1
        Text4b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text4b.SelectionCharOffset = 4

        'x2
        Text4b.SelectionStart = 24
        Text4b.SelectionLength = 1
        Text4b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text4b.SelectionCharOffset = 4

        a = 0
        Aufgabe4b.Enabled = False
        Eintrag31.Visible = True
        Eintrag31.Focus()
    End Sub
#End Region

#Region "Aufgabe5"
    Private Sub Aufgabe5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe5.Click
        Text5.Text = "20x3 - 90x2 + 90x + 20 : 2x2 - 5x - 1 = "


        ' 3, 10 and 27 are the exponents of 20x3, 90x2 and the divisor's 2x2. Two-digit
        ' coefficients push each one place further right than the single-digit terms of Aufgabe4a.
        Text5.SelectionStart = 3
        Text5.SelectionLength = 1
        Text5.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text5.SelectionCharOffset = 4

            'x
        Text5.SelectionStart = 10
        Text5.SelectionLength = 1
        Text5.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text5.SelectionCharOffset = 4

        'x2
        Text5.SelectionStart = 27
        Text5.SelectionLength = 1
        Text5.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text5.SelectionCharOffset = 4

        ' a is set back to 0 on every task start, whatever task ran before.
        a = 0
        Aufgabe5.Enabled = False
        Loesung5.Visible = True
        Loesung5.Focus()
    End Sub
#End Region

#Region "Aufgabe5a"
    Private Sub Aufgabe5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe5a.Click
        ' Five characters are raised: 2, 8 and 15 in the dividend ("4x4", "8x3", "11x2"), 26 in
        ' the divisor ("2x2") and 47 in the quotient.
        Text5a.Text = "4x4 + 8x3 - 11x2 - 7x : 2x2 + 3x - 7 =        x2 + x"

        Text5a.SelectionStart = 2
        Text5a.SelectionLength = 1
        Text5a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text5a.SelectionCharOffset = 4

        Text5a.SelectionStart = 8
        Text5a.SelectionLength = 1
        Text5a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text5a.SelectionCharOffset = 4

        Text5a.SelectionStart = 15
        Text5a.SelectionLength = 1
        Text5a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text5a.SelectionCharOffset = 4

        Text5a.SelectionStart = 26
        Text5a.SelectionLength = 1
        Text5a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text5a.SelectionCharOffset = 4

        ' "=" is at 37, eight spaces fill 38–45 and the x is at 46. So the "2" of the "x2" after
        ' the gap is at 47.
        Text5a.SelectionStart = 47
        Text5a.SelectionLength = 1
        Text5a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text5a.SelectionCharOffset = 4

        a = 0
        Aufgabe5a.Enabled = False
        Eintrag34.Visible = True
        Eintrag34.Focus()
    End Sub
#End Region

#Region "Aufgabe5b"
    Private Sub Aufgabe5b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe5b.Click
        ' The variable here is the letter a inside the displayed string. It has no link to the
        ' field a that is reset below.
        Text5b.Text = "2a3 + 3a2 - 4a + 35 : 2a + 7 = "

        ' 2 and 8 are the "3" of "2a3" and the "2" of "3a2". The divisor "2a + 7" is linear, so
        ' nothing in it is raised.
        Text5b.SelectionStart = 2
        Text5b.SelectionLength = 1
        Text5b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text5b.SelectionCharOffset = 4

            'a
        Text5b.SelectionStart = 8
        Text5b.SelectionLength = 1
        Text5b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text5b.SelectionCharOffset = 4

        Text5b.SelectionStart = 32
        Text5b.SelectionLength = 1
        Text5b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text5b.SelectionCharOffset = 4

        a = 0
        Aufgabe5b.Enabled = False
        Loesung5b.Visible = True
        Loesung5b.Focus()
    End Sub
#End Region

#Region "Aufgabe6"
    Private Sub Aufgabe6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe6.Click
        ' 2 and 9 raise the exponents of "8z3" and "28z2". 40 is the "2" of "z2" after the
        ' eight-space gap that follows the "=" at 30.
        Text6.Text = "8z3 - 28z2 - 12z + 2 : 4z + 2 =        z2 - 8z + 1  "

        Text6.SelectionStart = 2
        Text6.SelectionLength = 1
        Text6.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text6.SelectionCharOffset = 4

        'z
        Text6.SelectionStart = 9
        Text6.SelectionLength = 1
        Text6.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text6.SelectionCharOffset = 4

        'z2
        Text6.SelectionStart = 40
        Text6.SelectionLength = 1
        Text6.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text6.SelectionCharOffset = 4

        a = 0
        Aufgabe6.Enabled = False
        Eintrag37.Visible = True
        Eintrag37.Focus()
    End Sub
#End Region

#Region "Aufgabe6a"
    Private Sub Aufgabe6a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe6a.Click
        ' The raises at 2, 8 and 13 cover "2b4", "2b3" and "b2" in the dividend, and 23 covers the
        ' divisor's "2b3". The divisor's "- b" has no exponent and stays on the baseline.
        Text6a.Text = "2b4 + 2b3 - b2 + 1 : 2b3 - b + 1 = "


        'b4
        Text6a.SelectionStart = 2
        Text6a.SelectionLength = 1
        Text6a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text6a.SelectionCharOffset = 4

            'b
        Text6a.SelectionStart = 8
        Text6a.SelectionLength = 1
        Text6a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text6a.SelectionCharOffset = 4

            'b
        Text6a.SelectionStart = 13
        Text6a.SelectionLength = 1
        Text6a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text6a.SelectionCharOffset = 4

            'b
        Text6a.SelectionStart = 23
        Text6a.SelectionLength = 1
        Text6a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text6a.SelectionCharOffset = 4

        a = 0
        Aufgabe6a.Enabled = False
        Loesung6a.Visible = True
        Loesung6a.Focus()
    End Sub
#End Region

#Region "Aufgabe6b"
    Private Sub Aufgabe6b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe6b.Click
        ' This task has the most raised characters, nine in all. Every h term except the divisor's
        ' constant and the gap needs its exponent lifted.
        Text6b.Text = "6h6 - 18h5 - h4 + 9h3 - h2 : 2h2 - 1 = 3h4 -        h3 + h2"

        ' 2, 9, 14, 20 and 25 are the exponents of the five dividend terms 6h6, 18h5, h4, 9h3 and
        ' h2. 31 is the divisor's h2, and 41, 53 and 58 belong to the quotient.
        Text6b.SelectionStart = 2
        Text6b.SelectionLength = 1
        Text6b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text6b.SelectionCharOffset = 4

        Text6b.SelectionStart = 9
        Text6b.SelectionLength = 1
        Text6b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text6b.SelectionCharOffset = 4

        Text6b.SelectionStart = 14
        Text6b.SelectionLength = 1
        Text6b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text6b.SelectionCharOffset = 4

        Text6b.SelectionStart = 20
        Text6b.SelectionLength = 1
        Text6b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text6b.SelectionCharOffset = 4

        'h2
        Text6b.SelectionStart = 25
        Text6b.SelectionLength = 1
        Text6b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text6b.SelectionCharOffset = 4

        'h2
        Text6b.SelectionStart = 31
        Text6b.SelectionLength = 1
        Text6b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text6b.SelectionCharOffset = 4

        ' "=" is at 37 and the "3" at 39, so "3h4" puts its exponent at 41. The "-" at 43 is
        ' followed by eight spaces (44–51), which puts the h at 52 and its exponent at 53.
        Text6b.SelectionStart = 41
        Text6b.SelectionLength = 1
        Text6b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text6b.SelectionCharOffset = 4

        Text6b.SelectionStart = 53
        Text6b.SelectionLength = 1
        Text6b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text6b.SelectionCharOffset = 4

        ' 58 is the "2" of the closing "h2", after " + " at 54–56 and the h at 57.
        Text6b.SelectionStart = 58
        Text6b.SelectionLength = 1
        Text6b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text6b.SelectionCharOffset = 4

        a = 0
        Aufgabe6b.Enabled = False
        Eintrag42.Visible = True
        Eintrag42.Focus()
    End Sub
#End Region

#Region "Aufgabe7"
    Private Sub Aufgabe7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe7.Click
        ' Both dividend and divisor are written out of degree order (2x2 before 4x3 and x4; 2x +
        ' x3 + 1). The code holds no polynomial values, so the order affects only what is shown.
        Text7.Text = "2x2 - 4x3 + x4 - 7x - 4 : 2x + x3 + 1 = "

        'x2
        Text7.SelectionStart = 2
        Text7.SelectionLength = 1
        Text7.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text7.SelectionCharOffset = 4

        ' 8 and 13 are the "3" of "4x3" and the "4" of "x4". 32 is the "3" of the divisor's "x3".
        Text7.SelectionStart = 8
        Text7.SelectionLength = 1
        Text7.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text7.SelectionCharOffset = 4

        Text7.SelectionStart = 13
        Text7.SelectionLength = 1
        Text7.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text7.SelectionCharOffset = 4

        Text7.SelectionStart = 32
        Text7.SelectionLength = 1
        Text7.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text7.SelectionCharOffset = 4

        a = 0
        Aufgabe7.Enabled = False
        Loesung7.Visible = True
        Loesung7.Focus()
    End Sub
#End Region


#Region "Aufgabe7a"
    Private Sub Aufgabe7a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe7a.Click
        ' The quotient shows "x4 +", then a blank gap, then a lone "2".
        Text7a.Text = "2x6 + 2x4 + 5x3 + 5x5 : 5x + 2x2 = x4 +        2"

        ' The four dividend exponents sit six characters apart, at 2, 8, 14 and 20, because every
        ' term has the shape "Nx?" followed by " + ". 31 is the divisor's "2x2" and 36 the "4" of
        ' the quotient's "x4".
        Text7a.SelectionStart = 2
        Text7a.SelectionLength = 1
        Text7a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text7a.SelectionCharOffset = 4

            'x
        Text7a.SelectionStart = 8
        Text7a.SelectionLength = 1
        Text7a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text7a.SelectionCharOffset = 4

            'x
        Text7a.SelectionStart = 14
        Text7a.SelectionLength = 1
        Text7a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text7a.SelectionCharOffset = 4

            'x
        Text7a.SelectionStart = 20
        Text7a.SelectionLength = 1
        Text7a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text7a.SelectionCharOffset = 4

            'x
        Text7a.SelectionStart = 31
        Text7a.SelectionLength = 1
        Text7a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text7a.SelectionCharOffset = 4

            'x
        Text7a.SelectionStart = 36
        Text7a.SelectionLength = 1
        Text7a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text7a.SelectionCharOffset = 4


            'x
        Text7a.SelectionStart = 47
        Text7a.SelectionLength = 1
        Text7a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text7a.SelectionCharOffset = 4

        a = 0
        Aufgabe7a.Enabled = False
        Eintrag45.Visible = True
        Eintrag45.Focus()
    End Sub
#End Region

#Region "Aufgabe7b"
    Private Sub Aufgabe7b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe7b.Click
        ' With a one-letter base and no coefficient, the first exponent is at 1 (the a at 0, the
        ' "3" at 1).
        Text7b.Text = "a3 + a4 - 2a : 2a + 2 + a2 = "


        Text7b.SelectionStart = 1
        Text7b.SelectionLength = 1
        Text7b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text7b.SelectionCharOffset = 4

            'a
        Text7b.SelectionStart = 6
        Text7b.SelectionLength = 1
        Text7b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text7b.SelectionCharOffset = 4

            'a
        Text7b.SelectionStart = 25
        Text7b.SelectionLength = 1
        Text7b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text7b.SelectionCharOffset = 4

        Text7b.SelectionStart = 30
        Text7b.SelectionLength = 1
        Text7b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text7b.SelectionCharOffset = 4


        a = 0
        Aufgabe7b.Enabled = False
        Loesung7b.Visible = True
        Loesung7b.Focus()
    End Sub
#End Region

#Region "Aufgabe8"

    ''' <summary>
    ''' Unlike the other handlers, this one writes no task text and formats nothing. It only
    ''' performs the common closing steps and hands focus to Eintrag47.
    ''' </summary>
    Private Sub Aufgabe8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe8.Click

        a = 0
        Aufgabe8.Enabled = False
        Eintrag47.Visible = True
        Eintrag47.Focus()
    End Sub
#End Region

#Region "Aufgabe8a"
    Private Sub Aufgabe8a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe8a.Click
        ' Terms with two variables need one raise per letter. "58a2b2" gets its "2" at 9 after the
        ' a and again at 11 after the b.
        Text8a.Text = "9a4 - 58a2b2 + 49b4 : 3a2 - 4ab - 7b2 = "

        'a4
        Text8a.SelectionStart = 2
        Text8a.SelectionLength = 1
        Text8a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text8a.SelectionCharOffset = 4

            'a
        Text8a.SelectionStart = 9
        Text8a.SelectionLength = 1
        Text8a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text8a.SelectionCharOffset = 4

        Text8a.SelectionStart = 11
        Text8a.SelectionLength = 1
        Text8a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text8a.SelectionCharOffset = 4

        ' 18 is the "4" of "49b4", 24 the "2" of the divisor's "3a2", and 36 the "2" of its "7b2".
        Text8a.SelectionStart = 18
        Text8a.SelectionLength = 1
        Text8a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text8a.SelectionCharOffset = 4

            'a2
        Text8a.SelectionStart = 24
        Text8a.SelectionLength = 1
        Text8a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text8a.SelectionCharOffset = 4

        Text8a.SelectionStart = 36
        Text8a.SelectionLength = 1
        Text8a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text8a.SelectionCharOffset = 4

        Text8a.SelectionStart = 42
        Text8a.SelectionLength = 1
        Text8a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text8a.SelectionCharOffset = 4

        Text8a.SelectionStart = 60
        Text8a.SelectionLength = 1
        Text8a.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text8a.SelectionCharOffset = 4

        a = 0
        Aufgabe8a.Enabled = False

        ' Loesung8a gets focus because the text stops at "= " with no part of the quotient shown.
        Loesung8a.Visible = True
        Loesung8a.Focus()
    End Sub
#End Region

#Region "Aufgabe8b"
    Private Sub Aufgabe8b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe8b.Click
        ' The exponents here are symbolic, so some selections span two characters. The text places
        ' a seven-space gap before the first quotient term "2n".
        Text8b.Text = "y3n + z3n : yn + zn =       2n - ynzn + z2n"

        'y3n
        Text8b.SelectionStart = 1
        ' SelectionLength 2 raises both characters as one unit. At index 1 that is "3n" of "y3n",
        ' and at 7 below it is "3n" of "z3n".
        Text8b.SelectionLength = 2
        Text8b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text8b.SelectionCharOffset = 4

            'z3n
        Text8b.SelectionStart = 7
        Text8b.SelectionLength = 2
        Text8b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text8b.SelectionCharOffset = 4

            'n
        Text8b.SelectionStart = 13
        ' 13 and 18 raise the n of "yn" and "zn" in the divisor. Later, 34 and 36 raise each n of
        ' "ynzn" on its own, since the y at 33 and the z at 35 stay on the baseline.
        Text8b.SelectionLength = 1
        Text8b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text8b.SelectionCharOffset = 4

             'n
        Text8b.SelectionStart = 18
        Text8b.SelectionLength = 1
        Text8b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text8b.SelectionCharOffset = 4


            'n2
        Text8b.SelectionStart = 28
        ' At 28 the two characters "2n" after the gap (spaces at 21–27) are raised together, as is
        ' the "2n" of "z2n" at 41.
        Text8b.SelectionLength = 2
        Text8b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text8b.SelectionCharOffset = 4

            'n
        Text8b.SelectionStart = 34
        Text8b.SelectionLength = 1
        Text8b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text8b.SelectionCharOffset = 4


         'n
        Text8b.SelectionStart = 36
        Text8b.SelectionLength = 1
        Text8b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text8b.SelectionCharOffset = 4


            'n2
        Text8b.SelectionStart = 41
        Text8b.SelectionLength = 2
        Text8b.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text8b.SelectionCharOffset = 4

        ' Here the button is disabled before a is reset, the reverse of the other handlers. The
        ' two steps set separate state.
        Aufgabe8b.Enabled = False
        a = 0
        Eintrag51.Visible = True
        Eintrag51.Focus()
    End Sub
#End Region

#Region "Aufgabe9"
    Private Sub Aufgabe9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe9.Click
        ' SelectionLength 3 at index 1 raises "n+4" as one exponent of a. 8 is the n of "an" and
        ' 13 the "3" of the divisor's "a3".
        Text9.Text = "an+4 - an : a3 + a = "

        'an+4
        Text9.SelectionStart = 1
        Text9.SelectionLength = 3
        Text9.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text9.SelectionCharOffset = 4

        'an
        Text9.SelectionStart = 8
        Text9.SelectionLength = 1
        Text9.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text9.SelectionCharOffset = 4

        'a3
        Text9.SelectionStart = 13
        Text9.SelectionLength = 1
        Text9.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text9.SelectionCharOffset = 4

        Text9.SelectionStart = 22
        Text9.SelectionLength = 3
        Text9.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text9.SelectionCharOffset = 4

        Text9.SelectionStart = 35
        Text9.SelectionLength = 3
        Text9.SelectionFont = New System.Drawing.Font("MS Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Text9.SelectionCharOffset = 4

        ' The closing steps match the other Loesung tasks: a reset, Aufgabe9 disabled, then
        ' Loesung9 shown and focused.
        a = 0
        Aufgabe9.Enabled = False
        Loesung9.Visible = True
        Loesung9.Focus()
    End Sub
#End Region

#End Region

End Class
End Namespace
