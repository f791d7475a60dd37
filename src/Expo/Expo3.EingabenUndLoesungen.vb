' Runs a form of polynomial division exercises. Exercise buttons write an expression into a rich
' text box, raise its exponent digits, disable themselves and reveal the next control. Each answer
' box checks its text when Enter is pressed; a wrong answer is replaced by the expected one and a
' solution control is revealed. Solution controls open a document through the shell, and two
' labels switch to other forms. The fields a and p are shared with the rest of the class: a is
' reset to 0 when an exercise is shown and set to 1 by several wrong-answer branches.
Imports System.Drawing

Namespace Expo
Partial Public Class Expo3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds exercise 9a in Text9a. Plain digits in the string become exponents by formatting them
    ''' one by one: each character is selected, given a smaller bold font and raised. Afterwards the
    ''' button is disabled and input moves to Eintrag59.
    ''' </summary>
    Private Sub Aufgabe9a_Click(sender As Object, e As EventArgs) Handles Aufgabe9a.Click
        ' Every SelectionStart below is an index into exactly this string. Editing the expression,
        ' even by one space, shifts every later exponent and means recounting all indices.
        Text9a.Text = "x9 - 3x6y3 + 3x3y6 - y9 : x4 - x3y - xy3 + y4 = " & vbLf & vbLf & "= x5 + x4y + x3y2 + x3y2 - x2y3 - xy4 -        5 "
        ' Index 1 is the "9" of "x9". Indices 7 and 9 below are the "6" and "3" of "3x6y3".
        Text9a.SelectionStart = 1
        Text9a.SelectionLength = 1
        ' A 7-point font makes the exponent smaller than the surrounding text. Each block creates
        ' its own Font rather than sharing one instance.
        Text9a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        ' A positive SelectionCharOffset raises the selected character above the baseline, which
        ' gives the superscript look. 4 is the same value in every block of this form.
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

        ' The first line is 48 characters long (indices 0 to 47), ending with "y4 = ". The two
        ' vbLf characters that follow take indices 48 and 49.
        Text9a.SelectionStart = 39
        Text9a.SelectionLength = 1
        Text9a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9a.SelectionCharOffset = 4

        Text9a.SelectionStart = 44
        Text9a.SelectionLength = 1
        Text9a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9a.SelectionCharOffset = 4

        ' The answer line starts at index 50 with "= x5". Index 53 is therefore its first
        ' exponent, the "5", and the indices from here on count within that second line.
        Text9a.SelectionStart = 53
        Text9a.SelectionLength = 1
        Text9a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9a.SelectionCharOffset = 4

        Text9a.SelectionStart = 58
        Text9a.SelectionLength = 1
        Text9a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9a.SelectionCharOffset = 4

        Text9a.SelectionStart = 64
        Text9a.SelectionLength = 1
        Text9a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9a.SelectionCharOffset = 4

        Text9a.SelectionStart = 66
        Text9a.SelectionLength = 1
        Text9a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9a.SelectionCharOffset = 4

        Text9a.SelectionStart = 71
        Text9a.SelectionLength = 1
        Text9a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9a.SelectionCharOffset = 4

        Text9a.SelectionStart = 73
        Text9a.SelectionLength = 1
        Text9a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9a.SelectionCharOffset = 4

        Text9a.SelectionStart = 78
        Text9a.SelectionLength = 1
        Text9a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9a.SelectionCharOffset = 4

        Text9a.SelectionStart = 80
        Text9a.SelectionLength = 1
        Text9a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9a.SelectionCharOffset = 4

        Text9a.SelectionStart = 86
        Text9a.SelectionLength = 1
        Text9a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9a.SelectionCharOffset = 4

        ' Index 97 is the last exponent raised. The trailing "5" after the run of spaces is not
        ' part of this table and keeps normal formatting.
        Text9a.SelectionStart = 97
        Text9a.SelectionLength = 1
        Text9a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9a.SelectionCharOffset = 4

        ' Exercise 9a starts with a at 0. The wrong-answer branches of several Enter handlers set
        ' a to 1.
        a = 0
        ' Disabling the button stops a second click from rewriting the text and reformatting it
        ' again.
        Aufgabe9a.Enabled = False

        ' Eintrag59 stays hidden until the exercise text exists. Focus puts the cursor there, so
        ' the student can type and press Enter straight away.
        Eintrag59.Visible = True
        Eintrag59.Focus()
    End Sub

    ''' <summary>
    ''' Builds exercise 9b as three text lines so the fractions can be shown stacked. Numerators sit
    ''' on the first line and denominators on the third, above and below the "---" bars of the
    ''' middle line.
    ''' </summary>
    Private Sub Aufgabe9b_Click(sender As Object, e As EventArgs) Handles Aufgabe9b.Click
        ' The spaces in the first and third lines line up each "1", "2", "9" and "3" with a bar on
        ' the middle line. Changing the middle line means realigning both of them.
        Text9b.Text = "        1          1                  1         " & vbLf & "a2 - --- ab - --- b2 : 2a + --- b = " & vbLf & "        2          9                  3         "

        ' The first line is 48 characters plus one vbLf, so the middle line starts at index 49
        ' with "a". Index 50 is therefore the "2" of "a2".
        Text9b.SelectionStart = 50
        Text9b.SelectionLength = 1
        Text9b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9b.SelectionCharOffset = 4

        ' The middle line reads "a2 - --- ab - --- b2". The "2" of "b2" is its 19th character
        ' counted from zero, and 49 + 19 gives index 68.
        Text9b.SelectionStart = 68
        Text9b.SelectionLength = 1
        Text9b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text9b.SelectionCharOffset = 4

        ' Exercise 9b resets a to 0, as exercise 9a does.
        a = 0
        Aufgabe9b.Enabled = False

        ' Unlike 9a, exercise 9b has no answer box: the solution control is shown and focused at
        ' once.
        Loesung9b.Visible = True
        Loesung9b.Focus()
    End Sub

    ''' <summary>
    ''' Switches to the Expo4 form. The other form is made visible before Close runs, so a window is
    ''' already showing when this one goes away.
    ''' </summary>
    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        Expo4.Visible = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Same pattern as Label22_Click, but it returns to the Expo0 form.
    ''' </summary>
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Expo0.Visible = True
        Close()
    End Sub
    ''' <summary>
    ''' Starts the system calculator and stores the process in the shared field p. It then raises
    ''' the calculator's window in front of other windows. No Handles clause is attached, so it runs
    ''' only where the event is wired elsewhere.
    ''' </summary>
    Private Sub Rechner_Click(sender As Object, e As EventArgs)
        ' Process.Start returns a Process object whose MainWindowHandle is used below. The window
        ' handle is only valid once the program has created its window.
        p = Process.Start("calc.exe")
        ' Blocks until the calculator can take input, so that MainWindowHandle refers to its
        ' window.
        ' If the launched process has already exited, the window is left where it is.
        Try
            p.WaitForInputIdle()
            ' The position and size arguments are all zero. The flags value 3 is passed with them
            ' for the call to change only the window's stacking.
            SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, 3)
        Catch ex As InvalidOperationException
        End Try
    End Sub

    ''' <summary>
    ''' Checks the answer only when Enter is pressed, since Chr(13) is the carriage return. Other
    ''' keys fall through all branches and are typed normally. The comparison is exact and
    ''' case-sensitive, with no trimming, so " 2" or "2 " counts as wrong.
    ''' </summary>
    Private Sub Eintrag5_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag5.KeyPress
        ' Branch order matters: the empty check comes before the wrong-answer check, so an empty
        ' box only prompts for input and does not give away the answer.
        If e.KeyChar = Chr(13) AndAlso Eintrag5.Text = "2" Then
            MsgBox("Richtig")
            ' ReadOnly locks a correct answer so it cannot be edited afterwards.
            Eintrag5.ReadOnly = True
        ElseIf e.KeyChar = Chr(13) AndAlso Eintrag5.Text = "" Then
            MsgBox("Bitte eíne Eingabe machen!")
        ElseIf e.KeyChar = Chr(13) AndAlso Not Eintrag5.Text = "2" Then
            ' Example: typing "3" and pressing Enter shows this message, writes "2" into the box,
            ' locks it and reveals Loesung1a.
            MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
            Eintrag5.Text = "2"
            Eintrag5.ReadOnly = True
            Loesung1a.Visible = True
            ' Focus moves to the newly shown solution control, so the student sees it right after
            ' the message box closes.
            Loesung1a.Focus()
            ' Marks that this answer was corrected rather than given by the student.
            a = 1
        End If
    End Sub
    ''' <summary>
    ''' Same check as Eintrag5_Keypress with the expected answer "3". A wrong entry reveals Loesung2
    ''' and sets a to 1.
    ''' </summary>
    Private Sub Eintrag10_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag10.KeyPress
        If e.KeyChar = Chr(13) AndAlso Eintrag10.Text = "3" Then
            MsgBox("Richtig")
            Eintrag10.ReadOnly = True
        ElseIf e.KeyChar = Chr(13) AndAlso Eintrag10.Text = "" Then
            MsgBox("Bitte eíne Eingabe machen!")
        ElseIf e.KeyChar = Chr(13) AndAlso Not Eintrag10.Text = "3" Then
            MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
            Eintrag10.Text = "3"
            Eintrag10.ReadOnly = True
            Loesung2.Visible = True
            Loesung2.Focus()
            a = 1
        End If
    End Sub
    ''' <summary>
    ''' Expected answer "7". A wrong entry reveals Loesung2b; a is not changed here.
    ''' </summary>
    Private Sub Eintrag17_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag17.KeyPress
        If e.KeyChar = Chr(13) AndAlso Eintrag17.Text = "7" Then
            MsgBox("Richtig")
            Eintrag17.ReadOnly = True
        ElseIf e.KeyChar = Chr(13) AndAlso Eintrag17.Text = "" Then
            MsgBox("Bitte eíne Eingabe machen!")
        ElseIf e.KeyChar = Chr(13) AndAlso Not Eintrag17.Text = "7" Then
            MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
            Eintrag17.Text = "7"
            Eintrag17.ReadOnly = True
            Loesung2b.Visible = True
            Loesung2b.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Expected answer "4". A wrong entry reveals Loesung3a and sets a to 1.
    ''' </summary>
    Private Sub Eintrag21_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag21.KeyPress
        If e.KeyChar = Chr(13) AndAlso Eintrag21.Text = "4" Then
            MsgBox("Richtig")
            Eintrag21.ReadOnly = True
        ElseIf e.KeyChar = Chr(13) AndAlso Eintrag21.Text = "" Then
            MsgBox("Bitte eíne Eingabe machen!")
        ElseIf e.KeyChar = Chr(13) AndAlso Not Eintrag21.Text = "4" Then
            MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
            Eintrag21.Text = "4"
            Eintrag21.ReadOnly = True
            Loesung3a.Visible = True
            Loesung3a.Focus()
            a = 1
        End If
    End Sub
    ''' <summary>
    ''' Expected answer "2". A wrong entry reveals Loesung4 and sets a to 1.
    ''' </summary>
    Private Sub Eintrag26_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag26.KeyPress
        If e.KeyChar = Chr(13) AndAlso Eintrag26.Text = "2" Then
            MsgBox("Richtig")
            Eintrag26.ReadOnly = True
        ElseIf e.KeyChar = Chr(13) AndAlso Eintrag26.Text = "" Then
            MsgBox("Bitte eíne Eingabe machen!")
        ElseIf e.KeyChar = Chr(13) AndAlso Not Eintrag26.Text = "2" Then
            MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
            Eintrag26.Text = "2"
            Eintrag26.ReadOnly = True
            Loesung4.Visible = True
            Loesung4.Focus()
            a = 1
        End If
    End Sub
    ''' <summary>
    ''' Expected answer "7". A wrong entry reveals Loesung4b; a is left as it is.
    ''' </summary>
    Private Sub Eintrag31_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag31.KeyPress
        If e.KeyChar = Chr(13) AndAlso Eintrag31.Text = "7" Then
            MsgBox("Richtig")
            Eintrag31.ReadOnly = True
        ElseIf e.KeyChar = Chr(13) AndAlso Eintrag31.Text = "" Then
            MsgBox("Bitte eíne Eingabe machen!")
        ElseIf e.KeyChar = Chr(13) AndAlso Not Eintrag31.Text = "7" Then
            MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
            Eintrag31.Text = "7"
            Eintrag31.ReadOnly = True
            Loesung4b.Visible = True
            Loesung4b.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Expected answer "2". A wrong entry reveals Loesung5a; a is left as it is.
    ''' </summary>
    Private Sub Eintrag34_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag34.KeyPress
        If e.KeyChar = Chr(13) AndAlso Eintrag34.Text = "2" Then
            MsgBox("Richtig")
            Eintrag34.ReadOnly = True
        ElseIf e.KeyChar = Chr(13) AndAlso Eintrag34.Text = "" Then
            MsgBox("Bitte eíne Eingabe machen!")
        ElseIf e.KeyChar = Chr(13) AndAlso Not Eintrag34.Text = "2" Then
            MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
            Eintrag34.Text = "2"
            Eintrag34.ReadOnly = True
            Loesung5a.Visible = True
            Loesung5a.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Expected answer "2". A wrong entry reveals Loesung6 and sets a to 1.
    ''' </summary>
    Private Sub Eintrag37_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag37.KeyPress
        If e.KeyChar = Chr(13) AndAlso Eintrag37.Text = "2" Then
            MsgBox("Richtig")
            Eintrag37.ReadOnly = True
        ElseIf e.KeyChar = Chr(13) AndAlso Eintrag37.Text = "" Then
            MsgBox("Bitte eíne Eingabe machen!")
        ElseIf e.KeyChar = Chr(13) AndAlso Not Eintrag37.Text = "2" Then
            MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
            Eintrag37.Text = "2"
            Eintrag37.ReadOnly = True
            Loesung6.Visible = True
            Loesung6.Focus()
            a = 1
        End If
    End Sub
    ''' <summary>
    ''' Expected answer "9". A wrong entry reveals Loesung6b; a is left as it is.
    ''' </summary>
    Private Sub Eintrag42_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag42.KeyPress
        If e.KeyChar = Chr(13) AndAlso Eintrag42.Text = "9" Then
            MsgBox("Richtig")
            Eintrag42.ReadOnly = True
        ElseIf e.KeyChar = Chr(13) AndAlso Eintrag42.Text = "" Then
            MsgBox("Bitte eíne Eingabe machen!")
        ElseIf e.KeyChar = Chr(13) AndAlso Not Eintrag42.Text = "9" Then
            MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
            Eintrag42.Text = "9"
            Eintrag42.ReadOnly = True
            Loesung6b.Visible = True
            Loesung6b.Focus()
        End If
    End Sub
    ''' <summary>
    ''' The expected answer is the lowercase letter "x". Because the comparison is case-sensitive,
    ''' "X" takes the wrong-answer branch and is replaced. A wrong entry reveals Loesung7a.
    ''' </summary>
    Private Sub Eintrag45_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag45.KeyPress
        If e.KeyChar = Chr(13) AndAlso Eintrag45.Text = "x" Then
            MsgBox("Richtig")
            Eintrag45.ReadOnly = True
        ElseIf e.KeyChar = Chr(13) AndAlso Eintrag45.Text = "" Then
            MsgBox("Bitte eíne Eingabe machen!")
        ElseIf e.KeyChar = Chr(13) AndAlso Not Eintrag45.Text = "x" Then
            MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
            Eintrag45.Text = "x"
            Eintrag45.ReadOnly = True
            Loesung7a.Visible = True
            Loesung7a.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Expected answer "z", compared case-sensitively. A wrong entry reveals Loesung8.
    ''' </summary>
    Private Sub Eintrag47_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag47.KeyPress
        If e.KeyChar = Chr(13) AndAlso Eintrag47.Text = "z" Then
            MsgBox("Richtig")
            Eintrag47.ReadOnly = True
        ElseIf e.KeyChar = Chr(13) AndAlso Eintrag47.Text = "" Then
            MsgBox("Bitte eíne Eingabe machen!")
        ElseIf e.KeyChar = Chr(13) AndAlso Not Eintrag47.Text = "z" Then
            MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
            Eintrag47.Text = "z"
            Eintrag47.ReadOnly = True
            Loesung8.Visible = True
            Loesung8.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Expected answer "y", compared case-sensitively. A wrong entry reveals Loesung8b and sets a
    ''' to 1.
    ''' </summary>
    Private Sub Eintrag51_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag51.KeyPress
        If e.KeyChar = Chr(13) AndAlso Eintrag51.Text = "y" Then
            MsgBox("Richtig")
            Eintrag51.ReadOnly = True
        ElseIf e.KeyChar = Chr(13) AndAlso Eintrag51.Text = "" Then
            MsgBox("Bitte eíne Eingabe machen!")
        ElseIf e.KeyChar = Chr(13) AndAlso Not Eintrag51.Text = "y" Then
            MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
            Eintrag51.Text = "y"
            Eintrag51.ReadOnly = True
            Loesung8b.Visible = True
            Loesung8b.Focus()
            a = 1
        End If
    End Sub
    ''' <summary>
    ''' Answer box for exercise 9a, made visible by Aufgabe9a_Click. Expected answer "y". A wrong
    ''' entry reveals Loesung9a, which completes the 9a sequence.
    ''' </summary>
    Private Sub Eintrag59_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag59.KeyPress
        If e.KeyChar = Chr(13) AndAlso Eintrag59.Text = "y" Then
            MsgBox("Richtig")
            Eintrag59.ReadOnly = True
        ElseIf e.KeyChar = Chr(13) AndAlso Eintrag59.Text = "" Then
            MsgBox("Bitte eíne Eingabe machen!")
        ElseIf e.KeyChar = Chr(13) AndAlso Not Eintrag59.Text = "y" Then
            MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
            Eintrag59.Text = "y"
            Eintrag59.ReadOnly = True
            Loesung9a.Visible = True
            Loesung9a.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Each LoesungN handler passes a document address to Process.Start, which opens it with the
    ''' program the system associates with it. The document number is N plus 12, with the same
    ''' letter suffix. For example, Loesung1 opens number 13 and Loesung1a opens 13a.
    ''' </summary>
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe13.pdf")
    End Sub

    Private Sub Loesung1a_Click(sender As Object, e As EventArgs) Handles Loesung1a.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe13a.pdf")
    End Sub

    Private Sub Loesung1b_Click(sender As Object, e As EventArgs) Handles Loesung1b.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe13b.pdf")
    End Sub
    ''' <summary>
    ''' Loesung2 follows the N plus 12 rule: 2 + 12 gives document 14.
    ''' </summary>
    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe14.pdf")
    End Sub

    Private Sub Loesung2a_Click(sender As Object, e As EventArgs) Handles Loesung2a.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe14a.pdf")
    End Sub

    Private Sub Loesung2b_Click(sender As Object, e As EventArgs) Handles Loesung2b.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe14b.pdf")
    End Sub
    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe15.pdf")
    End Sub

    Private Sub Loesung3a_Click(sender As Object, e As EventArgs) Handles Loesung3a.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe15a.pdf")
    End Sub

    Private Sub Loesung3b_Click(sender As Object, e As EventArgs) Handles Loesung3b.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe15b.pdf")
    End Sub

    ''' <summary>
    ''' Loesung4 opens document 16, and 4a and 4b open 16a and 16b.
    ''' </summary>
    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe16.pdf")
    End Sub

    Private Sub Loesung4a_Click(sender As Object, e As EventArgs) Handles Loesung4a.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe16a.pdf")
    End Sub

    Private Sub Loesung4b_Click(sender As Object, e As EventArgs) Handles Loesung4b.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe16b.pdf")
    End Sub
    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe17.pdf")
    End Sub

    Private Sub Loesung5a_Click(sender As Object, e As EventArgs) Handles Loesung5a.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe17a.pdf")
    End Sub

    Private Sub Loesung5b_Click(sender As Object, e As EventArgs) Handles Loesung5b.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe17b.pdf")
    End Sub

    ''' <summary>
    ''' Loesung6 opens document 18. Loesung6 and Loesung6b are also revealed by the Eintrag37 and
    ''' Eintrag42 handlers.
    ''' </summary>
    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe18.pdf")
    End Sub

    Private Sub Loesung6a_Click(sender As Object, e As EventArgs) Handles Loesung6a.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe18a.pdf")
    End Sub

    Private Sub Loesung6b_Click(sender As Object, e As EventArgs) Handles Loesung6b.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe18b.pdf")
    End Sub

    Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe19.pdf")
    End Sub

    Private Sub Loesung7a_Click(sender As Object, e As EventArgs) Handles Loesung7a.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe19a.pdf")
    End Sub

    Private Sub Loesung7b_Click(sender As Object, e As EventArgs) Handles Loesung7b.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe19b.pdf")
    End Sub


    ''' <summary>
    ''' Loesung8 opens document 20. Loesung8 is revealed when the Eintrag47 answer is wrong.
    ''' </summary>
    Private Sub Loesung8_Click(sender As Object, e As EventArgs) Handles Loesung8.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe20.pdf")
    End Sub

    Private Sub Loesung8a_Click(sender As Object, e As EventArgs) Handles Loesung8a.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe20a.pdf")
    End Sub

    Private Sub Loesung8b_Click(sender As Object, e As EventArgs) Handles Loesung8b.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe20b.pdf")
    End Sub

    ''' <summary>
    ''' Loesung9 opens document 21, the last number in this series.
    ''' </summary>
    Private Sub Loesung9_Click(sender As Object, e As EventArgs) Handles Loesung9.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe21.pdf")
    End Sub

    ''' <summary>
    ''' Loesung9a opens document 21a. It is reachable after exercise 9a once Eintrag59 reveals it.
    ''' </summary>
    Private Sub Loesung9a_Click(sender As Object, e As EventArgs) Handles Loesung9a.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe21a.pdf")
    End Sub

    ''' <summary>
    ''' Loesung9b opens document 21b. Aufgabe9b_Click reveals it as soon as the exercise is shown.
    ''' </summary>
    Private Sub Loesung9b_Click(sender As Object, e As EventArgs) Handles Loesung9b.Click
        Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe21b.pdf")
    End Sub


End Class
End Namespace
