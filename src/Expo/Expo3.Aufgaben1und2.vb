' Poses six polynomial-division exercises, with one click handler per exercise button. Each
' handler writes its task into a RichTextBox as plain text. It then turns single exponent digits
' into superscripts by selecting one character at a time and giving it a small bold font raised
' with SelectionCharOffset. Finally it sets the shared field a to 0, disables its own button so
' the task is posed once, and shows and focuses a follow-up control.
Namespace Expo
Partial Public Class Expo3
    Inherits System.Windows.Forms.Form

#Region "* Aufgabe 1 *"

    Private Sub Aufgabe1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1.Click

        ' Assigning Text replaces all content and formatting, so the superscript steps below must
        ' run after it.
        Text1.Text = "3x3 + 5x2 - 6x - 2 : x - 1 =       "

        ' Index 2 is the '3' in 3x3. Start and length must be set before SelectionFont and
        ' SelectionCharOffset, which act on the current selection.
        Text1.SelectionStart = 2
        Text1.SelectionLength = 1
        ' A 7-point bold font plus a 4-pixel rise makes the digit read as an exponent, and the
        ' same pair is repeated for every raised digit.
        Text1.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1.SelectionCharOffset = 4

        ' Index 8 is the '2' in 5x2.
        Text1.SelectionStart = 8
        Text1.SelectionLength = 1
        Text1.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1.SelectionCharOffset = 4

        Text1.SelectionStart = 36
        Text1.SelectionLength = 1
        Text1.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1.SelectionCharOffset = 4


        ' Reset to 0 each time a task is posed, before any input follows.
        a = 0
        ' Disabling the button keeps a second click from rewriting the task and resetting a again.
        Aufgabe1.Enabled = False

        ' The next control appears only now and takes focus, so typing goes straight to it.
        Loesung1.Visible = True
        Loesung1.Focus()

    End Sub

#End Region

#Region "* Aufgabe 1a *"

    Private Sub Aufgabe1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1a.Click

        ' Part of the quotient is already given here, so the indices below are counted on this
        ' string, not copied from Aufgabe 1.
        Text1a.Text = "2x3 + 4x2 + 4x + 2 : x + 1 = 2x2 +       x + 2 "

        Text1a.SelectionStart = 2
        Text1a.SelectionLength = 1
        Text1a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1a.SelectionCharOffset = 4

        Text1a.SelectionStart = 8
        Text1a.SelectionLength = 1
        Text1a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1a.SelectionCharOffset = 4

        ' Index 31 is the '2' of 2x2 in the given quotient, the one exponent raised right of '='.
        Text1a.SelectionStart = 31
        Text1a.SelectionLength = 1
        Text1a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1a.SelectionCharOffset = 4


        a = 0
        Aufgabe1a.Enabled = False

        Eintrag5.Visible = True
        Eintrag5.Focus()

    End Sub

#End Region

#Region "* Aufgabe 1b *"

    Private Sub Aufgabe1b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1b.Click

        Text1b.Text = "2x3 + 2 : x + 1 = "

        Text1b.SelectionStart = 2
        Text1b.SelectionLength = 1
        Text1b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1b.SelectionCharOffset = 4

        Text1b.SelectionStart = 20
        Text1b.SelectionLength = 1
        Text1b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1b.SelectionCharOffset = 4


        a = 0
        Aufgabe1b.Enabled = False

        Loesung1b.Visible = True
        Loesung1b.Focus()

    End Sub

#End Region


#Region "* Aufgabe 2 *"

    Private Sub Aufgabe2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2.Click

        Text2.Text = "3x3 + x2 - 9x + 2 : x + 2 =       x2 - 5x + 1"

        Text2.SelectionStart = 2
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2.SelectionCharOffset = 4

        ' Index 7 rather than 8, because the x2 term has no coefficient: in '3x3 + x2' the 2 sits
        ' at position 7.
        Text2.SelectionStart = 7
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2.SelectionCharOffset = 4

        ' Index 35 is the '2' of the x2 to the right of '='.
        Text2.SelectionStart = 35
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2.SelectionCharOffset = 4


        a = 0
        Aufgabe2.Enabled = False

        Eintrag10.Visible = True
        Eintrag10.Focus()

    End Sub

#End Region

#Region "* Aufgabe 2a *"

    Private Sub Aufgabe2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2a.Click

        Text2a.Text = "4x3 + 40x2 - 5x - 50 : x + 10 = "

        Text2a.SelectionStart = 2
        Text2a.SelectionLength = 1
        Text2a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2a.SelectionCharOffset = 4

        ' Index 9 is the '2' in 40x2, one place further right than in 5x2 because of the two-digit
        ' coefficient.
        Text2a.SelectionStart = 9
        Text2a.SelectionLength = 1
        Text2a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2a.SelectionCharOffset = 4

        Text2a.SelectionStart = 34
        Text2a.SelectionLength = 1
        Text2a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2a.SelectionCharOffset = 4


        a = 0
        Aufgabe2a.Enabled = False

        Loesung2a.Visible = True
        Loesung2a.Focus()

    End Sub

#End Region

#Region "* Aufgabe 2b *"

    Private Sub Aufgabe2b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2b.Click

        Text2b.Text = "6x3 + 16x2 - 13x - 14 : 3x + 2 = 2x2 + 4x -"

        Text2b.SelectionStart = 2
        Text2b.SelectionLength = 1
        Text2b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2b.SelectionCharOffset = 4

        Text2b.SelectionStart = 9
        Text2b.SelectionLength = 1
        Text2b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2b.SelectionCharOffset = 4

        ' Index 35 is the '2' of 2x2 in the given quotient. The divisor 3x + 2 has no exponent, so
        ' only three digits are raised.
        Text2b.SelectionStart = 35
        Text2b.SelectionLength = 1
        Text2b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2b.SelectionCharOffset = 4


        ' As in every handler, a is reset and the button disabled before Eintrag17 is shown and
        ' focused.
        a = 0
        Aufgabe2b.Enabled = False

        Eintrag17.Visible = True
        Eintrag17.Focus()

    End Sub

#End Region

End Class
End Namespace
