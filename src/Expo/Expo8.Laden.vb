' Fills the form's rich text boxes with sample exponential and logarithmic equations when it
' loads, then raises chosen runs of characters so they read as exponents. Each box is handled in
' the same order: its Text is assigned first, and only then are ranges selected and formatted.
' Assigning Text replaces the content along with any earlier character formatting. Every range is
' hard-coded against its own string, and nothing is shared between boxes.
Namespace Expo
Partial Public Class Expo8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once on the form's Load event, so the equations are formatted before the form is first
    ''' shown. Each SelectionStart is a zero-based index into the string just assigned, and
    ''' SelectionLength counts characters, so any edit to an equation's text means recounting its
    ''' ranges.
    ''' </summary>
    Private Sub Expo8_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Text1.Text = "22 * 3x-3 = 9 * 53+x "
        ' Index 6 with length 3 selects "x-3", because characters 0 to 5 are "22 * 3". That makes
        ' "x-3" the exponent of the 3 before it.
        Text1.SelectionStart = 6
        Text1.SelectionLength = 3
        Text1.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        ' Raises the selection 4 pixels above the baseline; with the 7-point bold font this gives
        ' the superscript look.
        Text1.SelectionCharOffset = 4
        Text1.SelectionStart = 17
        Text1.SelectionLength = 3
        Text1.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text1.SelectionCharOffset = 4

        ' Three runs are raised here: "4x-3" after the first 2, "2x+1" after the 4 at index 8, and
        ' the lone "x" after the 8 at index 17.
        Text1a.Text = "24x-3 * 42x+1 = 8x "
        Text1a.SelectionStart = 1
        Text1a.SelectionLength = 4
        Text1a.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text1a.SelectionCharOffset = 4
        Text1a.SelectionStart = 9
        Text1a.SelectionLength = 4
        Text1a.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text1a.SelectionCharOffset = 4
        Text1a.SelectionStart = 17
        Text1a.SelectionLength = 1
        Text1a.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text1a.SelectionCharOffset = 4

        Text1b.Text = "33x+1 * 91-2x = 27x "
        Text1b.SelectionStart = 1
        Text1b.SelectionLength = 4
        Text1b.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text1b.SelectionCharOffset = 4
        Text1b.SelectionStart = 9
        Text1b.SelectionLength = 4
        Text1b.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text1b.SelectionCharOffset = 4
        Text1b.SelectionStart = 18
        Text1b.SelectionLength = 1
        Text1b.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text1b.SelectionCharOffset = 4

        ' Only "2x" and the "x" after the second 3 are raised, so the trailing " + 3" stays on the
        ' baseline. Lengthening the second range would pull that constant into the exponent.
        Text2.Text = "32x - 4 * 3x + 3  = 0                         "
        Text2.SelectionStart = 1
        Text2.SelectionLength = 2
        Text2.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text2.SelectionCharOffset = 4
        Text2.SelectionStart = 11
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text2.SelectionCharOffset = 4

        Text2a.Text = "9x + 3x = 6 "
        Text2a.SelectionStart = 1
        Text2a.SelectionLength = 1
        Text2a.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text2a.SelectionCharOffset = 4
        Text2a.SelectionStart = 6
        Text2a.SelectionLength = 1
        Text2a.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text2a.SelectionCharOffset = 4

        Text2b.Text = "4x - 12 * 2x + 32 = 0 "
        Text2b.SelectionStart = 1
        Text2b.SelectionLength = 1
        Text2b.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text2b.SelectionCharOffset = 4
        Text2b.SelectionStart = 11
        Text2b.SelectionLength = 1
        Text2b.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text2b.SelectionCharOffset = 4

        Text3.Text = "7x + 4 = 21 * 7-x  "
        Text3.SelectionStart = 1
        Text3.SelectionLength = 1
        Text3.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text3.SelectionCharOffset = 4
        Text3.SelectionStart = 15
        Text3.SelectionLength = 2
        Text3.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text3.SelectionCharOffset = 4

        Text4a.Text = "2x - 3x+1 = 2x+2 - 3x+3 "
        Text4a.SelectionStart = 1
        Text4a.SelectionLength = 1
        Text4a.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text4a.SelectionCharOffset = 4
        Text4a.SelectionStart = 6
        Text4a.SelectionLength = 3
        Text4a.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text4a.SelectionCharOffset = 4
        Text4a.SelectionStart = 13
        Text4a.SelectionLength = 3
        Text4a.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text4a.SelectionCharOffset = 4
        Text4a.SelectionStart = 20
        Text4a.SelectionLength = 3
        Text4a.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text4a.SelectionCharOffset = 4

        ' Index 5 is the 2 directly after e, so the four characters "2x-3" become the exponent of
        ' e. Index 13 with length 2 does the same for "-x".
        Text5.Text = "2 * e2x-3 = e-x  "
        Text5.SelectionStart = 5
        Text5.SelectionLength = 4
        Text5.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text5.SelectionCharOffset = 4
        Text5.SelectionStart = 13
        Text5.SelectionLength = 2
        Text5.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text5.SelectionCharOffset = 4

        Text5a.Text = "ex * (ex - 1) = 0   "
        Text5a.SelectionStart = 1
        Text5a.SelectionLength = 1
        Text5a.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text5a.SelectionCharOffset = 4
        Text5a.SelectionStart = 7
        Text5a.SelectionLength = 1
        Text5a.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text5a.SelectionCharOffset = 4

        ' Only the x at index 7 is raised; "200", "e" and "2000" stay as normal text.
        Text5b.Text = "200 * ex = 2000      "
        Text5b.SelectionStart = 7
        Text5b.SelectionLength = 1
        Text5b.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text5b.SelectionCharOffset = 4

        Text9.Text = "lg 5x = lg 2x + 2 "
        Text9.SelectionStart = 4
        Text9.SelectionLength = 1
        Text9.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text9.SelectionCharOffset = 4
        Text9.SelectionStart = 12
        Text9.SelectionLength = 1
        Text9.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text9.SelectionCharOffset = 4

        Text9a.Text = "5lgx = 2 * 3lgx  "
        Text9a.SelectionStart = 1
        Text9a.SelectionLength = 3
        Text9a.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text9a.SelectionCharOffset = 4
        Text9a.SelectionStart = 12
        Text9a.SelectionLength = 3
        Text9a.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text9a.SelectionCharOffset = 4

        ' Length 5 from index 1 raises "2*lgx", so the whole product sits in the exponent of the
        ' leading 3.
        Text9b.Text = "32*lgx = 12       "
        Text9b.SelectionStart = 1
        Text9b.SelectionLength = 5
        Text9b.SelectionFont = New Font("MS Sans Serif", 7.0F, FontStyle.Bold)
        Text9b.SelectionCharOffset = 4

    End Sub

End Class
End Namespace
