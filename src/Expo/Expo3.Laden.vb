' Fills each rich text box on the form with a polynomial division exercise and makes the exponent
' digits look like small raised text. Each block first assigns the whole string to Text, then
' repeats a four-step pattern for each character it raises: set SelectionStart, set
' SelectionLength, give the selection a smaller bold font, and lift it with SelectionCharOffset.
' The selection indexes are hard-coded character positions in the string assigned just above them,
' so editing the text means recounting every index that follows the edit. Multi-line exercises
' stack fractions with vbLf and space padding, and those line lengths shift the indexes on later
' lines. Nothing outside the controls is read or changed.
Imports System.Drawing
Imports System.Drawing.Font
Imports System.Windows.Forms

Namespace Expo
Partial Public Class Expo3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the form's Load event, before the form is first drawn, so the boxes already show
    ''' their formatted exercises when the user first sees them. All formatting is reapplied from
    ''' scratch on each load.
    ''' </summary>
    Private Sub Expo3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Assigning Text replaces the box's whole content and its formatting, so it must come
        ' before the selections below; moving it after them would erase the raised digits. In "3x3
        ' + 5x2 - ...", index 0 is '3', index 1 is 'x', and index 2 is the exponent '3'. That
        ' exponent is the one selected next.
        Text1.Text = "3x3 + 5x2 - 6x - 2 : x - 1 ="
        Text1.SelectionStart = 2
        Text1.SelectionLength = 1
        ' The font applies only to the current selection, here one character. Size 7 is meant to
        ' draw the exponent smaller than the surrounding text, and a new Font object is built for
        ' every selection.
        Text1.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        ' Raises the selected character above the baseline. In a RichTextBox this value is in
        ' pixels, and a positive value moves text up. Together with the smaller font, this is what
        ' makes the digit read as an exponent.
        Text1.SelectionCharOffset = 4
        ' Moving SelectionStart replaces the earlier selection but keeps the formatting already
        ' applied to it. Index 8 is the '2' in "5x2": '5' sits at 6 and 'x' at 7.
        Text1.SelectionStart = 8
        Text1.SelectionLength = 1
        Text1.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1.SelectionCharOffset = 4

        ' The layout up to the second exponent matches Text1, so the same indexes 2 and 8 apply.
        ' The trailing spaces come after every formatted index and do not shift any of them.
        Text1a.Text = "2x3 + 4x2 + 4x + 2 : x + 1 =                     "
        Text1a.SelectionStart = 2
        Text1a.SelectionLength = 1
        Text1a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1a.SelectionCharOffset = 4
        Text1a.SelectionStart = 8
        Text1a.SelectionLength = 1
        Text1a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1a.SelectionCharOffset = 4

        ' Only one character is raised here, because "2x3 + 2 : x + 1" has just one exponent.
        Text1b.Text = "2x3 + 2 : x + 1 =                       "
        Text1b.SelectionStart = 2
        Text1b.SelectionLength = 1
        Text1b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1b.SelectionCharOffset = 4

        ' The second term "x2" has no coefficient, so its exponent is at index 7, not 8 as in
        ' Text1. Index 6 holds the 'x' that follows "3x3 + ".
        Text2.Text = "3x3 + x2 - 9x + 2 : x + 2 =                       "
        Text2.SelectionStart = 2
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2.SelectionCharOffset = 4
        Text2.SelectionStart = 7
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2.SelectionCharOffset = 4

        ' The two-digit coefficient "40" pushes the second exponent one place right, to index 9:
        ' '4' is at 6, '0' at 7, 'x' at 8.
        Text2a.Text = "4x3 + 40x2 - 5x - 50 : x + 10 =             "
        Text2a.SelectionStart = 2
        Text2a.SelectionLength = 1
        Text2a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2a.SelectionCharOffset = 4
        Text2a.SelectionStart = 9
        Text2a.SelectionLength = 1
        Text2a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2a.SelectionCharOffset = 4

        ' Same shape as Text2a ("6x3 + 16x2"), so the indexes stay 2 and 9. The divisor "3x + 2"
        ' has no exponent and needs no selection.
        Text2b.Text = "6x3 + 16x2 - 13x - 14 : 3x + 2 =                       "
        Text2b.SelectionStart = 2
        Text2b.SelectionLength = 1
        Text2b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2b.SelectionCharOffset = 4
        Text2b.SelectionStart = 9
        Text2b.SelectionLength = 1
        Text2b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2b.SelectionCharOffset = 4

        ' The leading "16" moves the first exponent to index 3, and "8x2" puts the second one at
        ' index 9.
        Text3.Text = "16x3 - 8x2 - 15x + 9 : 4x - 3 =                 "
        Text3.SelectionStart = 3
        Text3.SelectionLength = 1
        Text3.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3.SelectionCharOffset = 4
        Text3.SelectionStart = 9
        Text3.SelectionLength = 1
        Text3.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3.SelectionCharOffset = 4
        Text3.SelectionStart = 40
        Text3.SelectionLength = 1
        Text3.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3.SelectionCharOffset = 4

        ' The first and third lines hold only a fraction's numerator and denominator, so the
        ' formula starts on the second line. The selection counts straight through the first line
        ' and its vbLf. The code puts the second line's first character at index 40, which makes
        ' index 42 the '3' of "3x3". Index 49 is the '2' of "10x2", seven columns further on.
        ' Changing the padding of the first line shifts both indexes.
        Text3a.Text = "                                   1   " & vbLf & "3x3 + 10x2 - 4x + 16 : --- x + 2 =                         " & vbLf & "                                   2"
        Text3a.SelectionStart = 42
        Text3a.SelectionLength = 1
        Text3a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3a.SelectionCharOffset = 4
        Text3a.SelectionStart = 49
        Text3a.SelectionLength = 1
        Text3a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3a.SelectionCharOffset = 4

        ' The decimal commas in "12,5x" and "0,5" are literal display text, and nothing in this
        ' handler parses them. Index 3 is the exponent after "40x", and index 10 is the exponent
        ' after "21x".
        Text3b.Text = "40x3 - 21x2 - 12,5x - 1 : 5x + 0,5 =                     "
        Text3b.SelectionStart = 3
        Text3b.SelectionLength = 1
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3b.SelectionCharOffset = 4
        Text3b.SelectionStart = 10
        Text3b.SelectionLength = 1
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3b.SelectionCharOffset = 4

        ' Three exercises share this box, separated by blank lines made from two vbLf characters.
        ' Only the first exercise gets raised exponents: index 3 after "-4x" and index 10 after
        ' "16x". The b) and c) lines stay plain here. Their formulas appear again in Text4a and
        ' Text4b, where their exponents are raised.
        Text4.Text = "-4x3 + 16x2 - 29x + 21 : 2x - 3 =                        " & vbLf & vbLf & "b) 3x3 + 5x2 + 3x + 1 : 3x2 + 2x + 1 =     " & vbLf & vbLf & "c) 2x3 - 9x2 + 17x - 35 : x2 - x + 5 =            "
        Text4.SelectionStart = 3
        Text4.SelectionLength = 1
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4.SelectionCharOffset = 4
        Text4.SelectionStart = 10
        Text4.SelectionLength = 1
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4.SelectionCharOffset = 4

        ' The divisor "3x2" also has an exponent. Counting through " + 3x + 1 : " puts it at index
        ' 23.
        Text4a.Text = "3x3 + 5x2 + 3x + 1 : 3x2 + 2x + 1 =     "
        Text4a.SelectionStart = 2
        Text4a.SelectionLength = 1
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4a.SelectionCharOffset = 4
        Text4a.SelectionStart = 8
        Text4a.SelectionLength = 1
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4a.SelectionCharOffset = 4
        Text4a.SelectionStart = 23
        Text4a.SelectionLength = 1
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4a.SelectionCharOffset = 4

        ' The divisor's "x2" starts with no coefficient, so its exponent sits at index 24. The two
        ' dividend exponents sit at 2 and 8.
        Text4b.Text = "2x3 - 9x2 + 17x - 35 : x2 - x + 5 =            "
        Text4b.SelectionStart = 2
        Text4b.SelectionLength = 1
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4b.SelectionCharOffset = 4
        Text4b.SelectionStart = 8
        Text4b.SelectionLength = 1
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4b.SelectionCharOffset = 4
        Text4b.SelectionStart = 24
        Text4b.SelectionLength = 1
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4b.SelectionCharOffset = 4

        ' Two-digit coefficients in "20x3" and "90x2" put the dividend exponents at indexes 3 and
        ' 10. Index 27 is the '2' in the divisor "2x2".
        Text5.Text = "20x3 - 90x2 + 90x + 20 : 2x2 - 5x - 1 =             "
        Text5.SelectionStart = 3
        Text5.SelectionLength = 1
        Text5.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5.SelectionCharOffset = 4
        Text5.SelectionStart = 10
        Text5.SelectionLength = 1
        Text5.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5.SelectionCharOffset = 4
        Text5.SelectionStart = 27
        Text5.SelectionLength = 1
        Text5.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5.SelectionCharOffset = 4

        ' Four characters are raised here: the '4' of "4x4" (index 2), the '3' of "8x3" (8), the
        ' '2' of "11x2" (15) and the divisor's '2' of "2x2" (26). The term "7x" has no exponent.
        Text5a.Text = "4x4 + 8x3 - 11x2 - 7x : 2x2 + 3x - 7 =              "
        Text5a.SelectionStart = 2
        Text5a.SelectionLength = 1
        Text5a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5a.SelectionCharOffset = 4
        Text5a.SelectionStart = 8
        Text5a.SelectionLength = 1
        Text5a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5a.SelectionCharOffset = 4
        Text5a.SelectionStart = 15
        Text5a.SelectionLength = 1
        Text5a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5a.SelectionCharOffset = 4
        Text5a.SelectionStart = 26
        Text5a.SelectionLength = 1
        Text5a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5a.SelectionCharOffset = 4

        ' Only character positions matter to the formatting, so the variable letter 'a' is handled
        ' exactly like 'x'. The indexes are 2 and 8.
        Text5b.Text = "2a3 + 3a2 - 4a + 35 : 2a + 7 =                 "
        Text5b.SelectionStart = 2
        Text5b.SelectionLength = 1
        Text5b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5b.SelectionCharOffset = 4
        Text5b.SelectionStart = 8
        Text5b.SelectionLength = 1
        Text5b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5b.SelectionCharOffset = 4

        ' Index 9 is the '2' of "28z2", shifted one place by the two-digit coefficient.
        Text6.Text = "8z3 - 28z2 - 12z + 2 : 4z + 2 =                       "
        Text6.SelectionStart = 2
        Text6.SelectionLength = 1
        Text6.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6.SelectionCharOffset = 4
        Text6.SelectionStart = 9
        Text6.SelectionLength = 1
        Text6.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6.SelectionCharOffset = 4

        ' The third term "b2" has no coefficient, so its exponent is at 13 ('b' at 12). Index 23
        ' is the '3' of the divisor "2b3".
        Text6a.Text = "2b4 + 2b3 - b2 + 1 : 2b3 - b + 1 =    "
        Text6a.SelectionStart = 2
        Text6a.SelectionLength = 1
        Text6a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6a.SelectionCharOffset = 4
        Text6a.SelectionStart = 8
        Text6a.SelectionLength = 1
        Text6a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6a.SelectionCharOffset = 4
        Text6a.SelectionStart = 13
        Text6a.SelectionLength = 1
        Text6a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6a.SelectionCharOffset = 4
        Text6a.SelectionStart = 23
        Text6a.SelectionLength = 1
        Text6a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6a.SelectionCharOffset = 4

        ' Six selections cover every exponent in "6h6 - 18h5 - h4 + 9h3 - h2 : 2h2 - 1". The
        ' indexes run 2, 9, 14, 20, 25 and 31.
        Text6b.Text = "6h6 - 18h5 - h4 + 9h3 - h2 : 2h2 - 1 =                           "
        Text6b.SelectionStart = 2
        Text6b.SelectionLength = 1
        Text6b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6b.SelectionCharOffset = 4
        Text6b.SelectionStart = 9
        Text6b.SelectionLength = 1
        Text6b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6b.SelectionCharOffset = 4
        Text6b.SelectionStart = 14
        Text6b.SelectionLength = 1
        Text6b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6b.SelectionCharOffset = 4
        Text6b.SelectionStart = 20
        Text6b.SelectionLength = 1
        Text6b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6b.SelectionCharOffset = 4
        Text6b.SelectionStart = 25
        Text6b.SelectionLength = 1
        Text6b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6b.SelectionCharOffset = 4
        Text6b.SelectionStart = 31
        Text6b.SelectionLength = 1
        Text6b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6b.SelectionCharOffset = 4

        ' The terms are written out of degree order, and only the first exercise's exponents are
        ' raised. These are indexes 2, 8, 13 and 32; index 32 is the '3' of "x3" in the divisor.
        ' The b) and c) lines stay plain here and are repeated with formatting in Text7a and
        ' Text7b.
        Text7.Text = "2x2 - 4x3 + x4 - 7x - 4 : 2x + x3 + 1 =    " & vbLf & vbLf & "b) 2x6 + 2x4 + 5x3 + 5x5 : 5x + 2x2 =                    " & vbLf & vbLf & "c) a3 + a4 - 2a : 2a + 2 + a2 =      "
        Text7.SelectionStart = 2
        Text7.SelectionLength = 1
        Text7.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text7.SelectionCharOffset = 4
        Text7.SelectionStart = 8
        Text7.SelectionLength = 1
        Text7.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text7.SelectionCharOffset = 4
        Text7.SelectionStart = 13
        Text7.SelectionLength = 1
        Text7.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text7.SelectionCharOffset = 4
        Text7.SelectionStart = 32
        Text7.SelectionLength = 1
        Text7.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text7.SelectionCharOffset = 4

        Text7a.Text = "2x6 + 2x4 + 5x3 + 5x5 : 5x + 2x2 =                    "
        Text7a.SelectionStart = 2
        Text7a.SelectionLength = 1
        Text7a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text7a.SelectionCharOffset = 4
        Text7a.SelectionStart = 8
        Text7a.SelectionLength = 1
        Text7a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text7a.SelectionCharOffset = 4
        Text7a.SelectionStart = 14
        Text7a.SelectionLength = 1
        Text7a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text7a.SelectionCharOffset = 4
        Text7a.SelectionStart = 20
        Text7a.SelectionLength = 1
        Text7a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text7a.SelectionCharOffset = 4
        Text7a.SelectionStart = 31
        Text7a.SelectionLength = 1
        Text7a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text7a.SelectionCharOffset = 4

        ' The formula starts with "a3", which has no coefficient, so the first exponent is at
        ' index 1. Index 25 is the '2' of the final divisor term "a2".
        Text7b.Text = "a3 + a4 - 2a : 2a + 2 + a2 =      "
        Text7b.SelectionStart = 1
        Text7b.SelectionLength = 1
        Text7b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text7b.SelectionCharOffset = 4
        Text7b.SelectionStart = 6
        Text7b.SelectionLength = 1
        Text7b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text7b.SelectionCharOffset = 4
        Text7b.SelectionStart = 25
        Text7b.SelectionLength = 1
        Text7b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text7b.SelectionCharOffset = 4

        ' The leading term "z" has no exponent, so the first raised character is the '3' of "2z3"
        ' at index 6. Indexes 31 and 37 fall in the divisor "2z2" and "5z3".
        Text8.Text = "z - 2z3 + 5z4 - z2 : 1 - z - 2z2 + 5z3 = "
        Text8.SelectionStart = 6
        Text8.SelectionLength = 1
        Text8.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text8.SelectionCharOffset = 4
        Text8.SelectionStart = 12
        Text8.SelectionLength = 1
        Text8.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text8.SelectionCharOffset = 4
        Text8.SelectionStart = 17
        Text8.SelectionLength = 1
        Text8.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text8.SelectionCharOffset = 4
        Text8.SelectionStart = 31
        Text8.SelectionLength = 1
        Text8.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text8.SelectionCharOffset = 4
        Text8.SelectionStart = 37
        Text8.SelectionLength = 1
        Text8.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text8.SelectionCharOffset = 4

        ' "58a2b2" has two exponents in one term, so it needs two separate one-character
        ' selections, at 9 and 11. The 'b' between them, at 10, stays normal size.
        Text8a.Text = "9a4 - 58a2b2 + 49b4 : 3a2 - 4ab - 7b2 =                                  "
        Text8a.SelectionStart = 2
        Text8a.SelectionLength = 1
        Text8a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text8a.SelectionCharOffset = 4
        Text8a.SelectionStart = 9
        Text8a.SelectionLength = 1
        Text8a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text8a.SelectionCharOffset = 4
        Text8a.SelectionStart = 11
        Text8a.SelectionLength = 1
        Text8a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text8a.SelectionCharOffset = 4
        Text8a.SelectionStart = 18
        Text8a.SelectionLength = 1
        Text8a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text8a.SelectionCharOffset = 4
        Text8a.SelectionStart = 24
        Text8a.SelectionLength = 1
        Text8a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text8a.SelectionCharOffset = 4
        Text8a.SelectionStart = 36
        Text8a.SelectionLength = 1
        Text8a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text8a.SelectionCharOffset = 4

        ' The exponents "3n" are two characters long, so the first two selections use length 2 and
        ' raise both characters. In "y3n", index 1 is '3' and index 2 is 'n'. The divisor
        ' exponents "n" are single characters, at 13 and 18.
        Text8b.Text = "y3n + z3n : yn + zn =                                         "
        Text8b.SelectionStart = 1
        Text8b.SelectionLength = 2
        Text8b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text8b.SelectionCharOffset = 4
        Text8b.SelectionStart = 7
        Text8b.SelectionLength = 2
        Text8b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text8b.SelectionCharOffset = 4
        Text8b.SelectionStart = 13
        Text8b.SelectionLength = 1
        Text8b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text8b.SelectionCharOffset = 4
        Text8b.SelectionStart = 18
        Text8b.SelectionLength = 1
        Text8b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text8b.SelectionCharOffset = 4

        ' The first exponent "n+4" is three characters, so index 1 with length 3 raises the whole
        ' expression. Only the first exercise is formatted: "n+4", the 'n' of "an" at 8 and the
        ' '3' of "a3" at 13. The b) and c) lines, including the stacked fractions in c), are left
        ' plain here.
        Text9.Text = "an+4 - an : a3 + a =                        " & vbLf & vbLf & "b) x9 - 3x6x3 + 3x3y6 - y9 : x4 - x3y - xy3 + y4 =                                                            " & vbLf & vbLf & "            1          1                  1                          " & vbLf & "c) a2 - --- ab - --- b2 : 2a + --- b =                        " & vbLf & "            2          9                  3                             "
        Text9.SelectionStart = 1
        Text9.SelectionLength = 3
        Text9.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9.SelectionCharOffset = 4
        Text9.SelectionStart = 8
        Text9.SelectionLength = 1
        Text9.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9.SelectionCharOffset = 4
        Text9.SelectionStart = 13
        Text9.SelectionLength = 1
        Text9.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9.SelectionCharOffset = 4

        ' Ten one-character selections raise every exponent digit in the formula. The trailing
        ' vbLf characters and the spaced line add no formatted positions.
        Text9a.Text = "x9 - 3x6x3 + 3x3y6 - y9 : x4 - x3y - xy3 + y4 = " & vbLf & vbLf & "                                     "
        Text9a.SelectionStart = 1
        Text9a.SelectionLength = 1
        Text9a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9a.SelectionCharOffset = 4
        Text9a.SelectionStart = 7
        Text9a.SelectionLength = 1
        Text9a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9a.SelectionCharOffset = 4
        Text9a.SelectionStart = 9
        Text9a.SelectionLength = 1
        Text9a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9a.SelectionCharOffset = 4
        Text9a.SelectionStart = 15
        Text9a.SelectionLength = 1
        Text9a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9a.SelectionCharOffset = 4
        Text9a.SelectionStart = 17
        Text9a.SelectionLength = 1
        Text9a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9a.SelectionCharOffset = 4
        Text9a.SelectionStart = 22
        Text9a.SelectionLength = 1
        Text9a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9a.SelectionCharOffset = 4
        Text9a.SelectionStart = 27
        Text9a.SelectionLength = 1
        Text9a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9a.SelectionCharOffset = 4
        Text9a.SelectionStart = 32
        Text9a.SelectionLength = 1
        Text9a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9a.SelectionCharOffset = 4
        Text9a.SelectionStart = 39
        Text9a.SelectionLength = 1
        Text9a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9a.SelectionCharOffset = 4
        Text9a.SelectionStart = 44
        Text9a.SelectionLength = 1
        Text9a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9a.SelectionCharOffset = 4

        ' Like Text3a, the fractions need a numerator line above and a denominator line below, so
        ' the formula sits on the middle line. Indexes 68 and 86 point at columns 1 and 19 of that
        ' middle line, which are the '2' of "a2" and the '2' of "b2". Both indexes depend on the
        ' exact length of the first line plus its vbLf, so adding or removing a padding space
        ' there shifts both.
        Text9b.Text = "        1          1                  1                           " & vbLf & "a2 - --- ab - --- b2 : 2a + --- b =                        " & vbLf & "        2          9                  3                             "
        Text9b.SelectionStart = 68
        Text9b.SelectionLength = 1
        Text9b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9b.SelectionCharOffset = 4
        Text9b.SelectionStart = 86
        Text9b.SelectionLength = 1
        Text9b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9b.SelectionCharOffset = 4

    End Sub
End Class
End Namespace
