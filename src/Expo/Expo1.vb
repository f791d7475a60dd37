Namespace Expo
''' <summary>
''' Form for one exponent worksheet. Each task has a formula box, a task button, and either a
''' solution link or an answer box. The answer box is checked on Enter and, if the answer is wrong,
''' leads on to the solution link. Formula boxes are rich text controls whose exponent digits are
''' raised and shrunk in place by the Load handler.
''' </summary>
Public Class Expo1
    Private p As Process
    ''' <summary>
    ''' Flag shared by the handlers. Every task button resets it to 0. The wrong-answer branch of
    ''' Eintrag4, Eintrag6 and Eintrag8 sets it to 1. Eintrag2 leaves it unchanged.
    ''' </summary>
    Dim a As Integer
    ''' <summary>
    ''' Win32 uFlags bit for SetWindowPos that keeps the window's current size, so cx and cy are
    ''' ignored. It can be combined with SWP_NOMOVE by Or.
    ''' </summary>
    Public Const SWP_NOSIZE = &H1
    ''' <summary>
    ''' Win32 uFlags bit that keeps the current position, so X and Y are ignored. Passing both bits
    ''' changes only the Z order given by hWndInsertAfter.
    ''' </summary>
    Public Const SWP_NOMOVE = &H2

    ''' <summary>
    ''' Platform call into user32 to reorder, move or resize a window by handle. It returns False
    ''' when the call fails. Only the declaration is here.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInt32) As Boolean

    ''' <summary>
    ''' Task-button pattern shared by all the Aufgabe handlers. The button disables itself so the
    ''' step cannot be repeated, the matching solution link or answer box is made visible, and focus
    ''' moves to it.
    ''' </summary>
    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
        ' Clears the shared flag so a new task starts from 0 until a wrong answer sets it again.
        a = 0
        Aufgabe1.Enabled = False
        Loesung1.Visible = True
        Loesung1.Focus()
    End Sub
    ''' <summary>
    ''' Unlike the plain tasks, this one reveals the answer box Eintrag2 for the formula in Text1a.
    ''' Its solution link Loesung1a only appears if the typed answer is wrong.
    ''' </summary>
    Private Sub Aufgabe1a_Click(sender As Object, e As EventArgs) Handles Aufgabe1a.Click
        a = 0
        Aufgabe1a.Enabled = False
        Eintrag2.Visible = True
        Eintrag2.Focus()
    End Sub
    Private Sub Aufgabe1b_Click(sender As Object, e As EventArgs) Handles Aufgabe1b.Click
        a = 0
        Aufgabe1b.Enabled = False
        Loesung1b.Visible = True
        Loesung1b.Focus()
    End Sub
    ''' <summary>
    ''' Reveals the answer box Eintrag4 for the formula in Text1c. Loesung1c stays hidden unless the
    ''' answer is rejected.
    ''' </summary>
    Private Sub Aufgabe1c_Click(sender As Object, e As EventArgs) Handles Aufgabe1c.Click
        a = 0
        Aufgabe1c.Enabled = False
        Eintrag4.Visible = True
        Eintrag4.Focus()
    End Sub
    ''' <summary>
    ''' Besides revealing Loesung2, this rewrites Text2 with an extra answer slot and a trailing
    ''' term. Assigning Text discards all earlier formatting, so every exponent must be raised again
    ''' afterwards, including those already set in Load.
    ''' </summary>
    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
        a = 0
        ' The run of spaces after the equals sign leaves a gap for the result. The trailing term
        ' supplies the variable part of the answer.
        Text2.Text = "7a3 - 2a3 + 4a3 + 11a3 - 15a3 =       * a3"
        Text2.SelectionStart = 2
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        ' Raises the selected digit 4 pixels above the baseline. Together with the smaller bold
        ' font, this makes it read as an exponent.
        Text2.SelectionCharOffset = 4
        Text2.SelectionStart = 8
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2.SelectionCharOffset = 4
        Text2.SelectionStart = 14
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2.SelectionCharOffset = 4
        Text2.SelectionStart = 21
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2.SelectionCharOffset = 4
        Text2.SelectionStart = 28
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2.SelectionCharOffset = 4
        ' Index 41 is the final 3 of the appended term. Counting from 0, the equals sign sits at
        ' 30, seven spaces fill 31 to 37, the star is at 38, and the letter a is at 40. Moving the
        ' spaces shifts this offset.
        Text2.SelectionStart = 41
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2.SelectionCharOffset = 4
        ' Disabled after the rewrite, so a second click cannot stack the tail onto the text again.
        Aufgabe2.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
    End Sub
    Private Sub Aufgabe2a_Click(sender As Object, e As EventArgs) Handles Aufgabe2a.Click
        a = 0
        Aufgabe2a.Enabled = False
        Loesung2a.Visible = True
        Loesung2a.Focus()
    End Sub
    Private Sub Aufgabe2b_Click(sender As Object, e As EventArgs) Handles Aufgabe2b.Click
        a = 0
        Aufgabe2b.Enabled = False
        Loesung2b.Visible = True
        Loesung2b.Focus()
    End Sub
    Private Sub Aufgabe3_Click(sender As Object, e As EventArgs) Handles Aufgabe3.Click
        a = 0
        Aufgabe3.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()
    End Sub
    Private Sub Aufgabe3a_Click(sender As Object, e As EventArgs) Handles Aufgabe3a.Click
        a = 0
        Aufgabe3a.Enabled = False
        Loesung3a.Visible = True
        Loesung3a.Focus()
    End Sub
    Private Sub Aufgabe3b_Click(sender As Object, e As EventArgs) Handles Aufgabe3b.Click
        a = 0
        Aufgabe3b.Enabled = False
        Loesung3b.Visible = True
        Loesung3b.Focus()
    End Sub
    ''' <summary>
    ''' Same pattern as the other plain tasks: the solution link is shown directly, with no answer
    ''' check.
    ''' </summary>
    Private Sub Aufgabe4_Click(sender As Object, e As EventArgs) Handles Aufgabe4.Click
        a = 0
        Aufgabe4.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
    End Sub
    Private Sub Aufgabe4a_Click(sender As Object, e As EventArgs) Handles Aufgabe4a.Click
        a = 0
        Aufgabe4a.Enabled = False
        Loesung4a.Visible = True
        Loesung4a.Focus()
    End Sub
    Private Sub Aufgabe4b_Click(sender As Object, e As EventArgs) Handles Aufgabe4b.Click
        a = 0
        Aufgabe4b.Enabled = False
        Loesung4b.Visible = True
        Loesung4b.Focus()
    End Sub
    Private Sub Aufgabe5_Click(sender As Object, e As EventArgs) Handles Aufgabe5.Click
        a = 0
        Aufgabe5.Enabled = False
        Loesung5.Visible = True
        Loesung5.Focus()
    End Sub
    Private Sub Aufgabe5a_Click(sender As Object, e As EventArgs) Handles Aufgabe5a.Click
        a = 0
        Aufgabe5a.Enabled = False
        Loesung5a.Visible = True
        Loesung5a.Focus()
    End Sub
    Private Sub Aufgabe5b_Click(sender As Object, e As EventArgs) Handles Aufgabe5b.Click
        a = 0
        Aufgabe5b.Enabled = False
        Loesung5b.Visible = True
        Loesung5b.Focus()
    End Sub
    Private Sub Aufgabe6_Click(sender As Object, e As EventArgs) Handles Aufgabe6.Click
        a = 0
        Aufgabe6.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
    End Sub

    Private Sub Aufgabe6a_Click(sender As Object, e As EventArgs) Handles Aufgabe6a.Click
        a = 0
        Aufgabe6a.Enabled = False
        Loesung6a.Visible = True
        Loesung6a.Focus()
    End Sub

    Private Sub Aufgabe6b_Click(sender As Object, e As EventArgs) Handles Aufgabe6b.Click
        a = 0
        Aufgabe6b.Enabled = False
        Loesung6b.Visible = True
        Loesung6b.Focus()
    End Sub

    ''' <summary>
    ''' Reveals answer box Eintrag6 for the formula in Text7 instead of a solution link.
    ''' </summary>
    Private Sub Aufgabe7_Click(sender As Object, e As EventArgs) Handles Aufgabe7.Click
        a = 0
        Aufgabe7.Enabled = False
        Eintrag6.Visible = True
        Eintrag6.Focus()
    End Sub
    Private Sub Aufgabe7a_Click(sender As Object, e As EventArgs) Handles Aufgabe7a.Click
        a = 0
        Aufgabe7a.Enabled = False
        Loesung7a.Visible = True
        Loesung7a.Focus()
    End Sub
    ''' <summary>
    ''' Reveals answer box Eintrag8 for the formula in Text7b. Its solution link Loesung7b is shown
    ''' only on a wrong answer.
    ''' </summary>
    Private Sub Aufgabe7b_Click(sender As Object, e As EventArgs) Handles Aufgabe7b.Click
        a = 0
        Aufgabe7b.Enabled = False
        Eintrag8.Visible = True
        Eintrag8.Focus()
    End Sub
    ''' <summary>
    ''' Navigates forward by showing the form Expo2 through its default instance, then closing this
    ''' form.
    ''' </summary>
    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        Expo2.Visible = True
        ' The next form is made visible before this one closes, so a window of the program stays
        ' open throughout the switch.
        Me.Close()

    End Sub
    ''' <summary>
    ''' Navigates back by showing the default instance of Expo0, then closing this form.
    ''' </summary>
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Expo0.Visible = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Checks the answer to Text1a, (5 + 7) squared. 5 + 7 = 12 and 12 * 12 = 144, which is the
    ''' expected string.
    ''' </summary>
    Private Sub Eintrag2_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag2.KeyPress
        ' Chr(13) is the carriage return produced by the Enter key. Other keys pass through
        ' without any check, so typing proceeds normally.
        If e.KeyChar = Chr(13) Then 'ausgelöst durch Enter
            ' Comparison is an exact string match. Leading or trailing spaces, or any other
            ' spelling of the number, count as wrong. A correct entry only locks the box and does
            ' not show the solution link.
            If Eintrag2.Text = "144" Then
                MsgBox("Richtig")
                Eintrag2.ReadOnly = True
            Else
                ' Empty input is not treated as wrong. A prompt appears and the box stays
                ' editable, so the student can still try.
                If Eintrag2.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    ' Wrong answers are overwritten with the expected value and locked, so the box
                    ' ends in the same read-only state as after a correct answer.
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag2.Text = "144"
                    Eintrag2.ReadOnly = True
                    ' The solution link is revealed only on this wrong-answer path and receives
                    ' focus so it can be opened at once.
                    Loesung1a.Visible = True
                    Loesung1a.Focus()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checks Text1c, (5 - 3 - 2) cubed. The bracket is 5 - 3 - 2 = 0, and 0 cubed is 0, so the
    ''' literal "0" is expected. An entry such as "00" is rejected.
    ''' </summary>
    Private Sub Eintrag4_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag4.KeyPress
        If e.KeyChar = Chr(13) Then 'ausgelöst durch Enter
            If Eintrag4.Text = "0" Then
                MsgBox("Richtig")
                Eintrag4.ReadOnly = True
            Else
                If Eintrag4.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag4.Text = "0"
                    Eintrag4.ReadOnly = True
                    Loesung1c.Visible = True
                    Loesung1c.Focus()
                    ' Marks that a wrong answer was replaced. The next task button resets this to
                    ' 0.
                    a = 1
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks Text7, 16 cubed times 25 cubed. The equal exponents let the bases be multiplied
    ''' first: 16 * 25 = 400, and 400 cubed = 64,000,000.
    ''' </summary>
    Private Sub Eintrag6_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag6.KeyPress
        If e.KeyChar = Chr(13) Then 'ausgelöst durch Enter
            ' The expected digits have no group separators, so 64.000.000 or 64 000 000 would be
            ' rejected as wrong.
            If Eintrag6.Text = "64000000" Then
                MsgBox("Richtig")
                Eintrag6.ReadOnly = True
            Else
                If Eintrag6.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag6.Text = "64000000"
                    Eintrag6.ReadOnly = True
                    Loesung7.Visible = True
                    Loesung7.Focus()
                    a = 1
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks Text7b, 0,92 to the fourth divided by 0,23 to the fourth. The bases divide first:
    ''' 0,92 / 0,23 = 4, and 4 to the fourth = 256.
    ''' </summary>
    Private Sub Eintrag8_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag8.KeyPress
        If e.KeyChar = Chr(13) Then 'ausgelöst durch Enter
            If Eintrag8.Text = "256" Then
                MsgBox("Richtig")
                Eintrag8.ReadOnly = True
            Else
                If Eintrag8.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag8.Text = "256"
                    Eintrag8.ReadOnly = True
                    Loesung7b.Visible = True
                    Loesung7b.Focus()
                    ' Same flag as in Eintrag4 and Eintrag6, set only when the typed value was
                    ' replaced.
                    a = 1
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each solution link passes a web address to Process.Start, which opens the solution PDF
    ''' carrying the same task suffix as the control. No state of the form changes.
    ''' </summary>
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        System.Diagnostics.Process.Start("https://www.lernportal.example/Expo/Expo_Aufgabe1.pdf")

    End Sub
    Private Sub Loesung1a_Click(sender As Object, e As EventArgs) Handles Loesung1a.Click
        System.Diagnostics.Process.Start("https://www.lernportal.example/Expo/Expo_Aufgabe1a.pdf")
    End Sub
    Private Sub Loesung1b_Click(sender As Object, e As EventArgs) Handles Loesung1b.Click
        System.Diagnostics.Process.Start("https://www.lernportal.example/Expo/Expo_Aufgabe1b.pdf")
    End Sub
    Private Sub Loesung1c_Click(sender As Object, e As EventArgs) Handles Loesung1c.Click
        System.Diagnostics.Process.Start("https://www.lernportal.example/Expo/Expo_Aufgabe1c.pdf")
    End Sub
    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.lernportal.example/Expo/Expo_Aufgabe2.pdf")

    End Sub
    Private Sub Loesung2a_Click(sender As Object, e As EventArgs) Handles Loesung2a.Click

        System.Diagnostics.Process.Start("https://www.lernportal.example/Expo/Expo_Aufgabe2a.pdf")
    End Sub
    Private Sub Loesung2b_Click(sender As Object, e As EventArgs) Handles Loesung2b.Click
        System.Diagnostics.Process.Start("https://www.lernportal.example/Expo/Expo_Aufgabe2b.pdf")
    End Sub
    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.lernportal.example/Expo/Expo_Aufgabe3.pdf")
    End Sub
    Private Sub Loesung3a_Click(sender As Object, e As EventArgs) Handles Loesung3a.Click
        System.Diagnostics.Process.Start("https://www.lernportal.example/Expo/Expo_Aufgabe3a.pdf")
    End Sub
    Private Sub Loesung3b_Click(sender As Object, e As EventArgs) Handles Loesung3b.Click
        System.Diagnostics.Process.Start("https://www.lernportal.example/Expo/Expo_Aufgabe3b.pdf")
    End Sub

    ''' <summary>
    ''' Same pattern for task 4: opens the matching solution document.
    ''' </summary>
    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.lernportal.example/Expo/Expo_Aufgabe4.pdf")
    End Sub
    Private Sub Loesung4a_Click(sender As Object, e As EventArgs) Handles Loesung4a.Click
        System.Diagnostics.Process.Start("https://www.lernportal.example/Expo/Expo_Aufgabe4a.pdf")
    End Sub
    Private Sub Loesung4b_Click(sender As Object, e As EventArgs) Handles Loesung4b.Click
        System.Diagnostics.Process.Start("https://www.lernportal.example/Expo/Expo_Aufgabe4b.pdf")
    End Sub

    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.lernportal.example/Expo/Expo_Aufgabe5.pdf")

    End Sub
    Private Sub Loesung5a_Click(sender As Object, e As EventArgs) Handles Loesung5a.Click
        System.Diagnostics.Process.Start("https://www.lernportal.example/Expo/Expo_Aufgabe5a.pdf")

    End Sub
    Private Sub Loesung5b_Click(sender As Object, e As EventArgs) Handles Loesung5b.Click
        System.Diagnostics.Process.Start("https://www.lernportal.example/Expo/Expo_Aufgabe5b.pdf")

    End Sub
    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        System.Diagnostics.Process.Start("https://www.lernportal.example/Expo/Expo_Aufgabe6.pdf")

    End Sub
    Private Sub Loesung6a_Click(sender As Object, e As EventArgs) Handles Loesung6a.Click
        System.Diagnostics.Process.Start("https://www.lernportal.example/Expo/Expo_Aufgabe6a.pdf")

    End Sub
    Private Sub Loesung6b_Click(sender As Object, e As EventArgs) Handles Loesung6b.Click
        System.Diagnostics.Process.Start("https://www.lernportal.example/Expo/Expo_Aufgabe6b.pdf")

    End Sub
    ''' <summary>
    ''' Loesung7 becomes visible only through the wrong-answer branch of Eintrag6, so this handler
    ''' runs only after a rejected answer.
    ''' </summary>
    Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
        System.Diagnostics.Process.Start("https://www.lernportal.example/Expo/Expo_Aufgabe7.pdf")

    End Sub
    Private Sub Loesung7a_Click(sender As Object, e As EventArgs) Handles Loesung7a.Click
        System.Diagnostics.Process.Start("https://www.lernportal.example/Expo/Expo_Aufgabe7a.pdf")

    End Sub
    Private Sub Loesung7b_Click(sender As Object, e As EventArgs) Handles Loesung7b.Click
        System.Diagnostics.Process.Start("https://www.lernportal.example/Expo/Expo_Aufgabe7b.pdf")

    End Sub

    ''' <summary>
    ''' Builds every formula box on load. Each box gets its text first, then its exponent characters
    ''' are raised one selection at a time. The order matters, because a later assignment to Text
    ''' would erase the formatting.
    ''' </summary>
    Private Sub Expo1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Exponenziale Schreibweise für Eingabezeilen 1 bis 7 anpassen
        Text1.Text = "52 + 72 = "
        ' Offsets are zero-based character positions in the text just assigned. Index 1 is the 2
        ' after the 5 and index 6 is the 2 after the 7, giving 5 squared plus 7 squared.
        Text1.SelectionStart = 1
        Text1.SelectionLength = 1
        ' A 7 point bold font makes the raised digit smaller than the surrounding text. A new Font
        ' object is created for each selection.
        Text1.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1.SelectionCharOffset = 4
        Text1.SelectionStart = 6
        Text1.SelectionLength = 1
        Text1.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1.SelectionCharOffset = 4
        'Exponenziale Schreibweise für Eingabezeilen 1 (a) bis 1(c) anpassen
        Text1a.Text = "(5 + 7)2 = "
        ' Index 7 is the digit after the closing bracket at 6, so the whole bracket is squared.
        Text1a.SelectionStart = 7
        Text1a.SelectionLength = 1
        Text1a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1a.SelectionCharOffset = 4
        ' Offsets 1, 6 and 11 are the second digit of each two-digit run, so 53 displays as 5
        ' cubed. Only the formatting separates base from exponent.
        Text1b.Text = "53 - 33 - 23 = "
        Text1b.SelectionStart = 1
        Text1b.SelectionLength = 1
        Text1b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1b.SelectionCharOffset = 4
        Text1b.SelectionStart = 6
        Text1b.SelectionLength = 1
        Text1b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1b.SelectionCharOffset = 4
        Text1b.SelectionStart = 11
        Text1b.SelectionLength = 1
        Text1b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1b.SelectionCharOffset = 4
        Text1c.Text = "(5 - 3 - 2)3 = "
        ' Index 11 follows the closing bracket at 10, so the whole difference is cubed.
        Text1c.SelectionStart = 11
        Text1c.SelectionLength = 1
        Text1c.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1c.SelectionCharOffset = 4
        'Exponenziale Schreibweise für Eingabezeilen 2 bis 2(b) anpassen
        Text2.Text = "7a3 - 2a3 + 4a3 + 11a3 - 15a3 ="
        ' First version of Text2, without the answer slot. Aufgabe2_Click replaces it and
        ' reapplies these five offsets plus one more.
        Text2.SelectionStart = 2
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2.SelectionCharOffset = 4
        Text2.SelectionStart = 8
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2.SelectionCharOffset = 4
        Text2.SelectionStart = 14
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2.SelectionCharOffset = 4
        Text2.SelectionStart = 21
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2.SelectionCharOffset = 4
        Text2.SelectionStart = 28
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2.SelectionCharOffset = 4

        ' Offsets 3, 9, 16 and 22 each pick the digit after an x. In 12x5, the 1 and 2 at 13 and
        ' 14 stay normal as the coefficient.
        Text2a.Text = "14x7 - 9x6 + 12x5 - 5x4 ="
        Text2a.SelectionStart = 3
        Text2a.SelectionLength = 1
        Text2a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2a.SelectionCharOffset = 4
        Text2a.SelectionStart = 9
        Text2a.SelectionLength = 1
        Text2a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2a.SelectionCharOffset = 4
        Text2a.SelectionStart = 16
        Text2a.SelectionLength = 1
        Text2a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2a.SelectionCharOffset = 4
        Text2a.SelectionStart = 22
        Text2a.SelectionLength = 1
        Text2a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2a.SelectionCharOffset = 4

        ' Two exponents per term after the first: in 36b2x8, index 10 raises the 2 on b and index
        ' 12 raises the 8 on x, while 36 stays a coefficient.
        Text2b.Text = "2ax8 - 36b2x8 + 7c3x8 - 5d4x8 ="
        Text2b.SelectionStart = 3
        Text2b.SelectionLength = 1
        Text2b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2b.SelectionCharOffset = 4
        Text2b.SelectionStart = 10
        Text2b.SelectionLength = 1
        Text2b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2b.SelectionCharOffset = 4
        Text2b.SelectionStart = 12
        Text2b.SelectionLength = 1
        Text2b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2b.SelectionCharOffset = 4
        Text2b.SelectionStart = 18
        Text2b.SelectionLength = 1
        Text2b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2b.SelectionCharOffset = 4
        Text2b.SelectionStart = 20
        Text2b.SelectionLength = 1
        Text2b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2b.SelectionCharOffset = 4
        Text2b.SelectionStart = 26
        Text2b.SelectionLength = 1
        Text2b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2b.SelectionCharOffset = 4
        Text2b.SelectionStart = 28
        Text2b.SelectionLength = 1
        Text2b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2b.SelectionCharOffset = 4

        'Exponenziale Schreibweise für Eingabezeilen 3 bis 3(b) anpassen
        Text3.Text = "xn * x4 ="
        ' Index 1 is the letter n, raised as a symbolic exponent. Index 6 is the 4 on the second
        ' x.
        Text3.SelectionStart = 1
        Text3.SelectionLength = 1
        Text3.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3.SelectionCharOffset = 4
        Text3.SelectionStart = 6
        Text3.SelectionLength = 1
        Text3.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3.SelectionCharOffset = 4

        ' A selection length of 3 raises the whole expression m-1, starting at index 6, as one
        ' exponent. Multi-character exponents need their length counted exactly.
        Text3a.Text = "pm * pm-1 = "
        Text3a.SelectionStart = 1
        Text3a.SelectionLength = 1
        Text3a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3a.SelectionCharOffset = 4
        Text3a.SelectionStart = 6
        Text3a.SelectionLength = 3
        Text3a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3a.SelectionCharOffset = 4

        ' The last exponent, 2-n, spans indices 11 to 13. The first two are single characters at 1
        ' and 6.
        Text3b.Text = "tn * t7 * t2-n = "
        Text3b.SelectionStart = 1
        Text3b.SelectionLength = 1
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3b.SelectionCharOffset = 4
        Text3b.SelectionStart = 6
        Text3b.SelectionLength = 1
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3b.SelectionCharOffset = 4
        Text3b.SelectionStart = 11
        Text3b.SelectionLength = 3
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3b.SelectionCharOffset = 4

        'Exponenziale Schreibweise für Eingabezeile 4 anpassen
        Text4.Text = "             1  " & Chr(10) &
"4x2y3 * ---x3y2 * 0,5x3y3 =" & Chr(10) &
"             2 "
        ' Chr(10) counts as one character. The first line holds 16 characters, indices 0 to 15,
        ' and the newline is 16, so the middle line starts at 17 and the 2 of x2 sits at 19.
        Text4.SelectionStart = 19
        Text4.SelectionLength = 1
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4.SelectionCharOffset = 4
        Text4.SelectionStart = 21
        Text4.SelectionLength = 1
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4.SelectionCharOffset = 4
        Text4.SelectionStart = 29
        Text4.SelectionLength = 1
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4.SelectionCharOffset = 4
        Text4.SelectionStart = 31
        Text4.SelectionLength = 1
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4.SelectionCharOffset = 4
        Text4.SelectionStart = 39
        Text4.SelectionLength = 1
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4.SelectionCharOffset = 4
        Text4.SelectionStart = 41
        Text4.SelectionLength = 1
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4.SelectionCharOffset = 4
        ' Three-line layout: numerators on the first line, fraction bars and the products on the
        ' middle line, denominators on the last. Every offset counts the whole first line and its
        ' newline before reaching the middle line.
        Text4a.Text = " 5              6               4   " & Chr(10) &
        "---a3b2x * ---a2by3 * ---anb2xmyn =" & Chr(10) &
        " 9              7               5  "
        ' Offsets from 41 onward fall on the middle line. Changing any spacing in the numerator
        ' line shifts every one of them.
        Text4a.SelectionStart = 41
        Text4a.SelectionLength = 1
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4a.SelectionCharOffset = 4
        Text4a.SelectionStart = 43
        Text4a.SelectionLength = 1
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4a.SelectionCharOffset = 4
        Text4a.SelectionStart = 52
        Text4a.SelectionLength = 1
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4a.SelectionCharOffset = 4
        Text4a.SelectionStart = 55
        Text4a.SelectionLength = 1
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4a.SelectionCharOffset = 4
        Text4a.SelectionStart = 63
        Text4a.SelectionLength = 1
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4a.SelectionCharOffset = 4
        Text4a.SelectionStart = 65
        Text4a.SelectionLength = 1
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4a.SelectionCharOffset = 4
        Text4a.SelectionStart = 67
        Text4a.SelectionLength = 1
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4a.SelectionCharOffset = 4
        Text4a.SelectionStart = 69
        Text4a.SelectionLength = 1
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4a.SelectionCharOffset = 4
        ' Exponents of lengths 4, 6 and 4 cover 3n-2 from 1, m-4n+7 from 10, and 2n+m from 21. The
        ' coefficients 2 and 5 before each x stay on the baseline.
        Text4b.Text = "x3n-2 * 2xm-4n+7 * 5x2n+m ="
        Text4b.SelectionStart = 1
        Text4b.SelectionLength = 4
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4b.SelectionCharOffset = 4
        Text4b.SelectionStart = 10
        Text4b.SelectionLength = 6
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4b.SelectionCharOffset = 4
        Text4b.SelectionStart = 21
        Text4b.SelectionLength = 4
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4b.SelectionCharOffset = 4

        'Exponenziale Schreibweise für Eingabezeile 5 anpassen
        Text5.Text = " 5                7              6      " & Chr(10) &
"---mxn2t5 * ---mnyt3 * ---m3ntz =        " & Chr(10) &
" 6                8              7 "
        ' Same three-line fraction layout as Text4a. The seven offsets all lie on the middle line,
        ' past the first line and its newline.
        Text5.SelectionStart = 45
        Text5.SelectionLength = 1
        Text5.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5.SelectionCharOffset = 4
        Text5.SelectionStart = 47
        Text5.SelectionLength = 1
        Text5.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5.SelectionCharOffset = 4
        Text5.SelectionStart = 49
        Text5.SelectionLength = 1
        Text5.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5.SelectionCharOffset = 4
        Text5.SelectionStart = 58
        Text5.SelectionLength = 1
        Text5.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5.SelectionCharOffset = 4
        Text5.SelectionStart = 60
        Text5.SelectionLength = 1
        Text5.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5.SelectionCharOffset = 4
        Text5.SelectionStart = 68
        Text5.SelectionLength = 1
        Text5.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5.SelectionCharOffset = 4
        Text5.SelectionStart = 71
        Text5.SelectionLength = 1
        Text5.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5.SelectionCharOffset = 4
        ' Mixed lengths: m-2n at 2 (length 4), 2 at 7, 3-m at 9 (length 3), 3 at 17, and 2-3n+5m
        ' at 19 (length 7). Each starts right after the letter it raises.
        Text5a.Text = "abm-2na2b3-m * 4a3b2-3n+5m = "
        Text5a.SelectionStart = 2
        Text5a.SelectionLength = 4
        Text5a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5a.SelectionCharOffset = 4
        Text5a.SelectionStart = 7
        Text5a.SelectionLength = 1
        Text5a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5a.SelectionCharOffset = 4
        Text5a.SelectionStart = 9
        Text5a.SelectionLength = 3
        Text5a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5a.SelectionCharOffset = 4
        Text5a.SelectionStart = 17
        Text5a.SelectionLength = 1
        Text5a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5a.SelectionCharOffset = 4
        Text5a.SelectionStart = 19
        Text5a.SelectionLength = 7
        Text5a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5a.SelectionCharOffset = 4

        ' Inside 52x7, index 13 raises the 2, so the term reads 5 squared times x to the 7. Index
        ' 26 does the same for 23, giving 2 cubed. Brackets get their exponents at 8, 21 and 34.
        Text5b.Text = "3x2(y-z)3 * 52x7(y-z)4 * 23x3(z-y)6 ="
        Text5b.SelectionStart = 2
        Text5b.SelectionLength = 1
        Text5b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5b.SelectionCharOffset = 4
        Text5b.SelectionStart = 8
        Text5b.SelectionLength = 1
        Text5b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5b.SelectionCharOffset = 4
        Text5b.SelectionStart = 13
        Text5b.SelectionLength = 1
        Text5b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5b.SelectionCharOffset = 4
        Text5b.SelectionStart = 15
        Text5b.SelectionLength = 1
        Text5b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5b.SelectionCharOffset = 4
        Text5b.SelectionStart = 21
        Text5b.SelectionLength = 1
        Text5b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5b.SelectionCharOffset = 4
        Text5b.SelectionStart = 26
        Text5b.SelectionLength = 1
        Text5b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5b.SelectionCharOffset = 4
        Text5b.SelectionStart = 28
        Text5b.SelectionLength = 1
        Text5b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5b.SelectionCharOffset = 4
        Text5b.SelectionStart = 34
        Text5b.SelectionLength = 1
        Text5b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5b.SelectionCharOffset = 4

        'Exponenziale Schreibweise für Eingabezeile 6 anpassen
        Text6.Text = "(-a)7 * (-a)2n * (-a)4-n ="
        ' Exponents follow each closing bracket: 7 at 4, 2n at 12 with length 2, and 4-n at 21
        ' with length 3.
        Text6.SelectionStart = 4
        Text6.SelectionLength = 1
        Text6.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6.SelectionCharOffset = 4
        Text6.SelectionStart = 12
        Text6.SelectionLength = 2
        Text6.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6.SelectionCharOffset = 4
        Text6.SelectionStart = 21
        Text6.SelectionLength = 3
        Text6.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6.SelectionCharOffset = 4

        'Brüche
        Text6a.Text = " 2               5                  3            4       " & Chr(10) &
"--- * (-x)6 * --- * (-x)10 * --- * x9 * --- x13 =" & Chr(10) &
" 6                8                 4            5     "
        ' Numbers on the middle line are offset by the long first line. Lengths of 2 at 82 and 103
        ' cover the two-digit exponents 10 and 13.
        Text6a.SelectionStart = 68
        Text6a.SelectionLength = 1
        Text6a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6a.SelectionCharOffset = 4
        Text6a.SelectionStart = 82
        Text6a.SelectionLength = 2
        Text6a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6a.SelectionCharOffset = 4
        Text6a.SelectionStart = 94
        Text6a.SelectionLength = 1
        Text6a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6a.SelectionCharOffset = 4
        Text6a.SelectionStart = 103
        Text6a.SelectionLength = 2
        Text6a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6a.SelectionCharOffset = 4
        ' Five exponents across both brackets. The constant 1 in the second bracket gets none, so
        ' only offsets up to 29 are raised.
        Text6b.Text = "(7a4 - 3a3 + 5a2) * (3a3 - 2a2 + 1) ="
        Text6b.SelectionStart = 3
        Text6b.SelectionLength = 1
        Text6b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6b.SelectionCharOffset = 4
        Text6b.SelectionStart = 9
        Text6b.SelectionLength = 1
        Text6b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6b.SelectionCharOffset = 4
        Text6b.SelectionStart = 15
        Text6b.SelectionLength = 1
        Text6b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6b.SelectionCharOffset = 4
        Text6b.SelectionStart = 23
        Text6b.SelectionLength = 1
        Text6b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6b.SelectionCharOffset = 4
        Text6b.SelectionStart = 29
        Text6b.SelectionLength = 1
        Text6b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6b.SelectionCharOffset = 4

        'Exponenziale Schreibweise für Eingabezeile 7 anpassen
        Text7.Text = "163 * 253 = "
        ' Index 2 raises the 3 after 16, and index 8 the 3 after 25. This is the formula that
        ' Eintrag6 checks against 64000000.
        Text7.SelectionStart = 2
        Text7.SelectionLength = 1
        Text7.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text7.SelectionCharOffset = 4
        Text7.SelectionStart = 8
        Text7.SelectionLength = 1
        Text7.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text7.SelectionCharOffset = 4

        ' The first line has 22 characters and the newline is at 22, so the middle line starts at
        ' 23. The opening bracket is at 23 and the first exponent 5 lands at 30.
        Text7a.Text = "     1          3     " & Chr(10) &
            "(3 ---)5 * (---)5 = " & Chr(10) &
            "     3          5    "
        ' Offsets 30 and 39 are the digits right after each closing bracket, at 29 and 38.
        Text7a.SelectionStart = 30
        Text7a.SelectionLength = 1
        Text7a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text7a.SelectionCharOffset = 4
        Text7a.SelectionStart = 39
        Text7a.SelectionLength = 1
        Text7a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text7a.SelectionCharOffset = 4

        ' Index 4 is the final 4 of 0,924 and index 12 the final 4 of 0,234, so both decimals are
        ' raised to the fourth power, as checked by Eintrag8.
        Text7b.Text = "0,924 : 0,234 ="
        Text7b.SelectionStart = 4
        Text7b.SelectionLength = 1
        Text7b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text7b.SelectionCharOffset = 4
        ' Index 12 counts the comma as a character. A base written with more decimal places would
        ' move this offset.
        Text7b.SelectionStart = 12
        Text7b.SelectionLength = 1
        Text7b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text7b.SelectionCharOffset = 4
    End Sub
End Class
End Namespace
