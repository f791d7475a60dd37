Namespace Expo
''' <summary>
''' Form for one exercise sheet. Each Aufgabe button disables itself and reveals either an answer
''' box (Eintrag…) or a solution link (Loesung…). Answer boxes grade the input when Enter is
''' pressed. Solution links open a worked-solution document, and Label22 and Label4 switch to other
''' forms.
''' </summary>
Public Class Expo5
    ''' <summary>
    ''' Holds the process last started by Rechner_Click, so the handler can wait for it and reach
    ''' its main window handle.
    ''' </summary>
    Dim p As System.Diagnostics.Process
    ''' <summary>
    ''' Win32 SetWindowPos, declared via P/Invoke. Rechner_Click uses it only to change the Z-order
    ''' of the launched window, not its position or size.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, _
   ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, _
   ByVal uFlags As UInteger) As Boolean

    ''' <summary>
    ''' Standard SetWindowPos flags. Or-ed together they make the call ignore the X, Y, cx and cy
    ''' arguments, so passing zeros leaves the window's geometry unchanged.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2
    ''' <summary>
    ''' Form-wide flag shared by the handlers. Aufgabe1 to Aufgabe4b reset it to 0, and a wrong
    ''' answer in Eintrag1 or Eintrag20 sets it to 1. Only Eintrag3_Keypress reads it, to decide
    ''' whether a correct answer also reveals Loesung1b.
    ''' </summary>
    Dim a As Integer

    ''' <summary>
    ''' Disabling the button makes the reveal happen once. The flag is cleared before the answer box
    ''' appears, so an earlier wrong answer no longer counts.
    ''' </summary>
    Private Sub Aufgabe1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1.Click
        a = 0
        Aufgabe1.Enabled = False
        Eintrag1.Visible = True
        Eintrag1.Focus()
    End Sub
    ''' <summary>
    ''' Assigning Text drops all earlier character formatting in the rich text box. That is why both
    ''' exponent digits are selected and raised again after the shorter text replaces the padded one
    ''' set in Expo5_Load.
    ''' </summary>
    Private Sub Aufgabe1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1a.Click
        Text1a.Text = "(a - x)3 - (x - a)3 =  "
        ' Index 7 is the digit after "(a - x)". Counting ( a space - space x ) as 0 to 6 puts the
        ' 3 at 7. It is drawn small, bold and raised 4 pixels so it reads as an exponent.
        Text1a.SelectionStart = 7
        Text1a.SelectionLength = 1
        Text1a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1a.SelectionCharOffset = 4

        ' Index 18 is the digit after "(x - a)". The 11 characters "(a - x)3 + " come first, so
        ' the closing parenthesis sits at 17 and the exponent at 18.
        Text1a.SelectionStart = 18
        Text1a.SelectionLength = 1
        Text1a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1a.SelectionCharOffset = 4
        a = 0
        Aufgabe1a.Enabled = False
        Loesung1a.Visible = True
        Loesung1a.Focus()
    End Sub
    ''' <summary>
    ''' Replaces the fraction puzzle with a version that adds the right-hand side with its blank.
    ''' The three exponents are then re-raised at indexes matching the new, longer text.
    ''' </summary>
    Private Sub Aufgabe1b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1b.Click

        ' Line feeds separate the three text rows, and each counts as one character when the
        ' selection indexes below are computed.
        Text1b.Text = "   u - v         u2 - v2                1 " & vbLf & "----------- : ----------- = ---------------------" & vbLf & "  (s - r)2         r - s        (u +        )(r - s) "
        Text1b.SelectionStart = 18
        Text1b.SelectionLength = 1
        Text1b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1b.SelectionCharOffset = 4

        ' Index 23 is the 2 in "v2". It follows "u2 - v" on the first row, five positions after
        ' the 2 of "u2" at 18.
        Text1b.SelectionStart = 23
        Text1b.SelectionLength = 1
        Text1b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1b.SelectionCharOffset = 4

        ' The first row here is 42 characters and the dash row 49, so with two line feeds the
        ' third row starts at 93. "  (s - r)" then fills 93 to 101, putting its exponent at 102.
        Text1b.SelectionStart = 102
        Text1b.SelectionLength = 1
        Text1b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1b.SelectionCharOffset = 4
        ' The flag is cleared before Eintrag3 appears. Eintrag3 only sees a value of 1 if Eintrag1
        ' or Eintrag20 is answered wrongly after this click.
        a = 0
        Aufgabe1b.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
    End Sub
    ''' <summary>
    ''' This exercise has no answer box; clicking the button goes straight to its solution link.
    ''' </summary>
    Private Sub Aufgabe2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2.Click
        a = 0
        Aufgabe2.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
    End Sub
    Private Sub Aufgabe2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2a.Click
        a = 0
        Aufgabe2a.Enabled = False
        Eintrag5.Visible = True
        Eintrag5.Focus()
    End Sub
    Private Sub Aufgabe2b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2b.Click
        a = 0
        Aufgabe2b.Enabled = False
        Loesung2b.Visible = True
        Loesung2b.Focus()
    End Sub
    ''' <summary>
    ''' Wurz3, presumably a root sign drawn beside the box, is shown together with the answer box.
    ''' </summary>
    Private Sub Aufgabe3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3.Click
        a = 0
        Aufgabe3.Enabled = False
        Wurz3.Visible = True
        Eintrag7.Visible = True
        Eintrag7.Focus()
    End Sub
    Private Sub Aufgabe3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3a.Click
        a = 0
        Aufgabe3a.Enabled = False
        Loesung3a.Visible = True
        Loesung3a.Focus()
    End Sub
    Private Sub Aufgabe3b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3b.Click
        a = 0
        Aufgabe3b.Enabled = False
        Wurz3b.Visible = True
        Eintrag9.Visible = True
        Eintrag9.Focus()
    End Sub
    Private Sub Aufgabe4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe4.Click
        a = 0
        Aufgabe4.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
    End Sub
    Private Sub Aufgabe4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe4a.Click
        a = 0
        Aufgabe4a.Enabled = False
        Eintrag11.Visible = True
        Eintrag11.Focus()
    End Sub
    Private Sub Aufgabe4b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe4b.Click
        a = 0
        Aufgabe4b.Enabled = False
        Loesung4b.Visible = True
        Loesung4b.Focus()
    End Sub
    ''' <summary>
    ''' From here on the buttons no longer touch the shared flag, so it keeps whatever value earlier
    ''' handlers left in it.
    ''' </summary>
    Private Sub Aufgabe5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe5.Click
        Aufgabe5.Enabled = False
        Eintrag13.Visible = True
        Eintrag13.Focus()
    End Sub
    Private Sub Aufgabe5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe5a.Click
        Aufgabe5a.Enabled = False
        Loesung5a.Visible = True
        Loesung5a.Focus()
    End Sub
    Private Sub Aufgabe5b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe5b.Click
        Aufgabe5b.Enabled = False
        Eintrag15.Visible = True
        Eintrag15.Focus()
    End Sub
    Private Sub Aufgabe6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe6.Click
        Aufgabe6.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
    End Sub
    ''' <summary>
    ''' Text6a becomes visible after focus has already moved to Eintrag18, so showing it does not
    ''' take focus away.
    ''' </summary>
    Private Sub Aufgabe6a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe6a.Click
        Aufgabe6a.Enabled = False
        Eintrag18.Visible = True
        Eintrag18.Focus()
        Text6a.Visible = True
    End Sub
    Private Sub Aufgabe6b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe6b.Click
        Aufgabe6b.Enabled = False
        Loesung6b.Visible = True
        Loesung6b.Focus()
    End Sub
    ''' <summary>
    ''' Wurz7 is revealed after the answer box, in the reverse order from Aufgabe3.
    ''' </summary>
    Private Sub Aufgabe7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe7.Click
        Aufgabe7.Enabled = False
        Eintrag20.Visible = True
        Eintrag20.Focus()
        Wurz7.Visible = True
    End Sub
    Private Sub Aufgabe7a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe7a.Click
        Aufgabe7a.Enabled = False
        Loesung7a.Visible = True
        Loesung7a.Focus()
    End Sub
    Private Sub Aufgabe7b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe7b.Click
        Aufgabe7b.Enabled = False
        Eintrag24.Visible = True
        Eintrag24.Focus()
        Wurz7b.Visible = True
    End Sub

    ''' <summary>
    ''' Shows the Expo6 default instance before closing this form. This order keeps another window
    ''' on screen while this one goes away.
    ''' </summary>
    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        My.Forms.Expo6.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same navigation as Label22_Click, but it returns to the Expo0 default instance.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        My.Forms.Expo0.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts the Windows calculator and tries to keep its window above all non-topmost windows.
    ''' </summary>
    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        p = System.Diagnostics.Process.Start("calc.exe")
        ' If the launched process has already exited, the window is left where it is.
        Try
            ' Blocks until the new process's message loop is idle, so MainWindowHandle refers to a
            ' created window. It throws InvalidOperationException when the process has no
            ' graphical interface, which the Catch absorbs.
            p.WaitForInputIdle()
            ' An insert-after handle of -1 is HWND_TOPMOST in Win32. The NOMOVE and NOSIZE flags
            ' restrict the call to that Z-order change.
            SetWindowPos(p.MainWindowHandle, CType(-1, IntPtr), 0, 0, 0, 0, SWP_NOMOVE Or SWP_NOSIZE)
        Catch ex As InvalidOperationException
        End Try
    End Sub

    ''' <summary>
    ''' Grading pattern shared by the Eintrag handlers. Keys other than Enter pass through
    ''' untouched. On Enter there are three outcomes: a correct answer locks the box, an empty box
    ''' prompts and stays editable, and anything else is replaced by the correct answer, locked, and
    ''' the solution link is revealed.
    ''' </summary>
    Private Sub Eintrag1_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag1.KeyPress
        ' Chr(13) is the carriage return that Enter produces in KeyPress, so grading happens only
        ' when the student confirms.
        If e.KeyChar = Chr(13) Then
            ' The comparison is exact and case-sensitive, without trimming. " 0" or "0 " therefore
            ' falls into the wrong-answer branch.
            If Eintrag1.Text = "0" Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True

            ElseIf Eintrag1.Text = "" Then
                ' An empty box is neither graded nor locked, so the student can type an answer and
                ' press Enter again.
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                ' Overwriting the text and setting ReadOnly means a later Enter finds "0" and
                ' takes the correct branch, showing "Richtig" without changing anything.
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag1.Text = "0"
                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
                ' Marks that a wrong answer was given here. Eintrag3_Keypress uses this to reveal
                ' Loesung1b even when its own answer is right.
                a = 1
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same grading as Eintrag1, but the correct answer has two branches depending on the shared
    ''' flag.
    ''' </summary>
    Private Sub Eintrag3_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag3.KeyPress
        If e.KeyChar = Chr(13) Then
            ' With the flag not equal to 1, a correct answer only locks the box, as in the other
            ' handlers.
            If Eintrag3.Text = "v" And a <> 1 Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True

            ElseIf Eintrag3.Text = "v" And a = 1 Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
                Loesung1b.Visible = True
                Loesung1b.Focus()
            ElseIf Eintrag3.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag3.Text = "v"
                Eintrag3.ReadOnly = True
                Loesung1b.Visible = True
                Loesung1b.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Standard grading; the expected answer is the exact text "12", and Loesung2a is revealed only
    ''' after a wrong answer.
    ''' </summary>
    Private Sub Eintrag5_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag5.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag5.Text = "12" Then
                MsgBox("Richtig")
                Eintrag5.ReadOnly = True

            ElseIf Eintrag5.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag5.Text = "12"
                Eintrag5.ReadOnly = True
                Loesung2a.Visible = True
                Loesung2a.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Standard grading against "11"; Loesung3 is reachable only through a wrong answer, because
    ''' Aufgabe3 shows no solution link itself.
    ''' </summary>
    Private Sub Eintrag7_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag7.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag7.Text = "11" Then
                MsgBox("Richtig")
                Eintrag7.ReadOnly = True

            ElseIf Eintrag7.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag7.Text = "11"
                Eintrag7.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The expected text includes the minus sign, so "- 2" with a space counts as wrong.
    ''' </summary>
    Private Sub Eintrag9_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag9.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag9.Text = "-2" Then
                MsgBox("Richtig")
                Eintrag9.ReadOnly = True

            ElseIf Eintrag9.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag9.Text = "-2"
                Eintrag9.ReadOnly = True
                Loesung3b.Visible = True
                Loesung3b.Focus()
            End If
            ' Runs after every Enter, including the empty-input prompt. Wurz3b is shown regardless
            ' of the grading result.
            Wurz3b.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Standard grading against "4", revealing Loesung4a after a wrong answer.
    ''' </summary>
    Private Sub Eintrag11_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag11.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag11.Text = "4" Then
                MsgBox("Richtig")
                Eintrag11.ReadOnly = True

            ElseIf Eintrag11.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag11.Text = "4"
                Eintrag11.ReadOnly = True
                Loesung4a.Visible = True
                Loesung4a.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Standard grading against "7". Aufgabe5 does not reset the shared flag, and this handler does
    ''' not set it.
    ''' </summary>
    Private Sub Eintrag13_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag13.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag13.Text = "7" Then
                MsgBox("Richtig")
                Eintrag13.ReadOnly = True

            ElseIf Eintrag13.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag13.Text = "7"
                Eintrag13.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The expected answer uses the single superscript-two character, so typing "a2" or "a^2" is
    ''' graded as wrong.
    ''' </summary>
    Private Sub Eintrag15_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag15.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag15.Text = "a²" Then
                MsgBox("Richtig")
                Eintrag15.ReadOnly = True

            ElseIf Eintrag15.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag15.Text = "a²"
                Eintrag15.ReadOnly = True
                Loesung5b.Visible = True
                Loesung5b.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Standard grading against "y"; comparison is case-sensitive, so "Y" is wrong.
    ''' </summary>
    Private Sub Eintrag18_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag18.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag18.Text = "y" Then
                MsgBox("Richtig")
                Eintrag18.ReadOnly = True

            ElseIf Eintrag18.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag18.Text = "y"
                Eintrag18.ReadOnly = True
                Loesung6a.Visible = True
                Loesung6a.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Besides revealing Loesung7, a wrong answer sets the shared flag. If Eintrag3 is still
    ''' editable, a correct answer there will then also reveal Loesung1b.
    ''' </summary>
    Private Sub Eintrag20_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag20.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag20.Text = "a" Then
                MsgBox("Richtig")
                Eintrag20.ReadOnly = True

            ElseIf Eintrag20.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag20.Text = "a"
                Eintrag20.ReadOnly = True
                Loesung7.Visible = True
                Loesung7.Focus()
                a = 1
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same expected answer as Eintrag20, but a wrong answer here leaves the shared flag unchanged.
    ''' </summary>
    Private Sub Eintrag24_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag24.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag24.Text = "a" Then
                MsgBox("Richtig")
                Eintrag24.ReadOnly = True

            ElseIf Eintrag24.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag24.Text = "a"
                Eintrag24.ReadOnly = True
                Loesung7b.Visible = True
                Loesung7b.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Passes a web address to Process.Start, which hands it to the shell, so it opens in the
    ''' system's default handler. Each Loesung handler below does the same with its own exercise's
    ''' document.
    ''' </summary>
    Private Sub Loesung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe27.pdf")
    End Sub
    Private Sub Loesung1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1a.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe27a.pdf")
    End Sub
    Private Sub Loesung1b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1b.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe27b.pdf")
    End Sub
    Private Sub Loesung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe28.pdf")
    End Sub
    Private Sub Loesung2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2a.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe28a.pdf")
    End Sub
    Private Sub Loesung2b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2b.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe28b.pdf")
    End Sub
    Private Sub Loesung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe29.pdf")
    End Sub
    Private Sub Loesung3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3a.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe29a.pdf")
    End Sub
    Private Sub Loesung3b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3b.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe29b.pdf")
    End Sub
    Private Sub Loesung4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe30.pdf")
    End Sub
    Private Sub Loesung4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4a.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe30a.pdf")
    End Sub
    Private Sub Loesung4b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4b.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe30b.pdf")
    End Sub
    Private Sub Loesung5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe31.pdf")
    End Sub
    Private Sub Loesung5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5a.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe31a.pdf")
    End Sub
    Private Sub Loesung5b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5b.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe31b.pdf")
    End Sub
    Private Sub Loesung6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe32.pdf")
    End Sub
    Private Sub Loesung6a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6a.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe32a.pdf")
    End Sub
    Private Sub Loesung6b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6b.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe32b.pdf")
    End Sub
    Private Sub Loesung7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung7.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe33.pdf")
    End Sub
    Private Sub Loesung7a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung7a.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe33a.pdf")
    End Sub
    Private Sub Loesung7b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung7b.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe33b.pdf")
    End Sub

    ''' <summary>
    ''' Lays out the three formula displays with raised exponents before the form is shown.
    ''' Aufgabe1a and Aufgabe1b later replace two of these texts and must redo the formatting.
    ''' </summary>
    Private Sub Expo5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The exponents are plain digits in the string. Only the character formatting below makes
        ' them look like powers, so any change to this text must keep the digits at indexes 7 and
        ' 18.
        Text1.Text = "(a - x)3 + (x - a)3 = "
        Text1.SelectionStart = 7
        Text1.SelectionLength = 1
        Text1.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1.SelectionCharOffset = 4

        Text1.SelectionStart = 18
        Text1.SelectionLength = 1
        Text1.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1.SelectionCharOffset = 4

        ' Trailing spaces reserve room for the answer. Aufgabe1a later shortens the text, and the
        ' exponent indexes stay at 7 and 18 because only the tail changes.
        Text1a.Text = "(a - x)3 - (x - a)3 =                  "
        Text1a.SelectionStart = 7
        Text1a.SelectionLength = 1
        Text1a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1a.SelectionCharOffset = 4

        Text1a.SelectionStart = 18
        Text1a.SelectionLength = 1
        Text1a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1a.SelectionCharOffset = 4

        ' Shorter rows than in Aufgabe1b, ending after "=", so the exponent on the third row sits
        ' at a lower index than 102.
        Text1b.Text = "   u - v         u2 - v2   " & vbLf & "----------- : ----------- =   " & vbLf & "  (s - r)2         r - s   "
        Text1b.SelectionStart = 18
        Text1b.SelectionLength = 1
        Text1b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1b.SelectionCharOffset = 4

        Text1b.SelectionStart = 23
        Text1b.SelectionLength = 1
        Text1b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1b.SelectionCharOffset = 4

        ' The first row is 27 characters and the dash row 30, and each line feed adds one. The
        ' third row therefore starts at 59, and "  (s - r)" occupies 59 to 67, leaving the
        ' exponent at 68.
        Text1b.SelectionStart = 68
        Text1b.SelectionLength = 1
        Text1b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1b.SelectionCharOffset = 4
    End Sub
End Class
End Namespace
