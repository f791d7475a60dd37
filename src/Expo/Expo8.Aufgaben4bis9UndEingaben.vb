Imports System.Runtime.InteropServices

Namespace Expo
Partial Public Class Expo8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clicking a task label reveals its input box and puts the cursor in it. Disabling the label
    ''' first makes the reveal happen only once.
    ''' </summary>
    Private Sub Aufgabe4b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe4b.Click
        ' Aufgabe4b, 5, 5a and 5b reset a to 0 when clicked, while the handlers from Aufgabe6
        ' onward leave it as it is. In these handlers a is set to 1 only in the wrong-answer
        ' branches of Eintrag4 and Eintrag26.
        a = 0
        Aufgabe4b.Enabled = False
        ' Log4b is revealed together with the box. Each task that opens a box also shows a LogN
        ' control with it (Log5a, Log6, Log6b, Log7a, Log8, Log9a), except Aufgabe8b, which writes
        ' into Text8b instead.
        Log4b.Visible = True
        ' Eintrag14 expects "1,136", and a wrong answer there reveals Loesung4b. The chain for
        ' this task is therefore label, then box, then solution button.
        Eintrag14.Visible = True
        ' Focus has to come after Visible = True. A hidden control cannot take focus, so swapping
        ' the two lines would leave the cursor where it was.
        Eintrag14.Focus()
    End Sub

    ''' <summary>
    ''' This kind of task has no input box. Clicking it reveals the solution button straight away,
    ''' and the label is disabled so it cannot fire twice.
    ''' </summary>
    Private Sub Aufgabe5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe5.Click
        ' From here the tasks alternate. Aufgabe5, 5b, 6a, 7, 7b, 8a, 9 and 9b reveal their
        ' solution button straight away, while 4b, 5a, 6, 6b, 7a, 8, 8b and 9a open an answer box
        ' first.
        a = 0
        Aufgabe5.Enabled = False
        ' By the N + 46 rule used by the Loesung handlers, Loesung5 opens Expo_Aufgabe51.pdf.
        ' Nothing hides the button again, so each later click starts the shell once more.
        Loesung5.Visible = True
        Loesung5.Focus()
    End Sub

    Private Sub Aufgabe5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe5a.Click
        a = 0
        Aufgabe5a.Enabled = False
        ' Eintrag16 expects "0" and leads to Loesung5a on a wrong answer.
        Log5a.Visible = True
        Eintrag16.Visible = True
        Eintrag16.Focus()
    End Sub

    Private Sub Aufgabe5b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe5b.Click
        a = 0
        Aufgabe5b.Enabled = False
        ' Loesung5b opens Expo_Aufgabe51b.pdf, which keeps the letter of the task label.
        Loesung5b.Visible = True
        Loesung5b.Focus()
    End Sub

    ''' <summary>
    ''' Unlike Aufgabe5b just above, this handler does not reset a. Eintrag18, which it reveals,
    ''' expects "2,32" and reveals Loesung6 on a wrong answer.
    ''' </summary>
    Private Sub Aufgabe6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe6.Click
        Aufgabe6.Enabled = False
        Log6.Visible = True
        Eintrag18.Visible = True
        Eintrag18.Focus()
    End Sub

    ''' <summary>
    ''' Same one-time reveal as above, but the solution button is shown at once instead of an input
    ''' box.
    ''' </summary>
    Private Sub Aufgabe6a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe6a.Click
        Aufgabe6a.Enabled = False
        ' Loesung6a opens Expo_Aufgabe52a.pdf, since 6 + 46 = 52.
        Loesung6a.Visible = True
        Loesung6a.Focus()
    End Sub

    Private Sub Aufgabe6b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe6b.Click
        Aufgabe6b.Enabled = False
        Log6b.Visible = True
        ' Eintrag20 expects exactly "0,000066". A value in scientific notation, or one with fewer
        ' zeros after the comma, does not match and is replaced.
        Eintrag20.Visible = True
        Eintrag20.Focus()
    End Sub

    Private Sub Aufgabe7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe7.Click
        Aufgabe7.Enabled = False
        ' Loesung7 is the plain variant, with no letter, and opens Expo_Aufgabe53.pdf.
        Loesung7.Visible = True
        Loesung7.Focus()
    End Sub

    Private Sub Aufgabe7a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe7a.Click
        Aufgabe7a.Enabled = False
        Log7a.Visible = True
        ' Eintrag22 expects "212,3". The check compares strings, not numbers, so "212,30" and
        ' "212.3" are both graded wrong.
        Eintrag22.Visible = True
        Eintrag22.Focus()
    End Sub

    Private Sub Aufgabe7b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe7b.Click
        Aufgabe7b.Enabled = False
        Loesung7b.Visible = True
        Loesung7b.Focus()
    End Sub

    Private Sub Aufgabe8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe8.Click
        Aufgabe8.Enabled = False
        Log8.Visible = True
        ' Eintrag24 expects "0,68". Writing it as ",68" or "0,680" fails the comparison.
        Eintrag24.Visible = True
        Eintrag24.Focus()
    End Sub

    Private Sub Aufgabe8a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe8a.Click
        Aufgabe8a.Enabled = False
        Loesung8a.Visible = True
        Loesung8a.Focus()
    End Sub

    ''' <summary>
    ''' Unlike the other reveal handlers, this one does not make a control visible for the question.
    ''' It writes the equation text into Text8b, and then shows the answer box.
    ''' </summary>
    Private Sub Aufgabe8b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe8b.Click
        ' Assigning Text replaces the whole content of Text8b. Disabling the label first means
        ' this handler writes the equation only once.
        Aufgabe8b.Enabled = False
        ' The gap after x₁ is left blank for Eintrag26 to fill. Squaring gives (x + 1)² = 10(x -
        ' 1), so x² - 8x + 11 = 0 and x = 4 ± √5. That yields 6,24 (shown here) and 1,76 (the
        ' value Eintrag26 checks for).
        Text8b.Text = "2 * lg (x + 1) = lg (x - 1) + 1      x₁ =             ; x₂ = 6,24"
        ' The box is shown only after the equation has been written, so the blank after x₁ is
        ' already on screen when Eintrag26 appears.
        Eintrag26.Visible = True
        Eintrag26.Focus()
    End Sub

    Private Sub Aufgabe9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe9.Click
        Aufgabe9.Enabled = False
        ' Loesung9 opens Expo_Aufgabe55.pdf, the highest number used by these handlers.
        Loesung9.Visible = True
        Loesung9.Focus()
    End Sub

    Private Sub Aufgabe9a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe9a.Click
        Aufgabe9a.Enabled = False
        Log9a.Visible = True
        ' Eintrag29 expects "22,7" and reveals Loesung9a on a wrong answer.
        Eintrag29.Visible = True
        Eintrag29.Focus()
    End Sub

    Private Sub Aufgabe9b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe9b.Click
        Aufgabe9b.Enabled = False
        ' Aufgabe9b is the last of the task labels handled here. Its button Loesung9b opens
        ' Expo_Aufgabe55b.pdf.
        Loesung9b.Visible = True
        Loesung9b.Focus()
    End Sub

    ''' <summary>
    ''' Expo9 is made visible before this form closes, so one page window stays shown during the
    ''' switch.
    ''' </summary>
    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        Expo9.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' This goes back to Expo0 the same way: that form is shown first, then this one closes.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Expo0.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each call starts a new calculator and leaves any earlier one running. p only ever refers to
    ''' the one started last.
    ''' </summary>
    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The result is kept in p so its main window can be found for the topmost call below.
        p = Diagnostics.Process.Start("calc.exe")
        ' If the launched process has already exited, the window is left where it is.
        Try
            ' MainWindowHandle stays zero until the new process has created its window. Waiting until
            ' it is idle for input gives SetWindowPos a real handle to act on.
            p.WaitForInputIdle()
            ' New IntPtr(-1) is HWND_TOPMOST, and flags 3 are SWP_NOSIZE or SWP_NOMOVE. That is why
            ' the X, Y, cx and cy zeros are ignored: the calculator keeps the place and size it opened
            ' with, but stays above all normal windows, including this form.
            SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, 3)
        Catch ex As InvalidOperationException
        End Try
    End Sub

    ''' <summary>
    ''' Each box reveals one fixed button on a wrong answer: Eintrag2 reveals Loesung1a, Eintrag4
    ''' reveals Loesung2, Eintrag8 reveals Loesung2b, Eintrag10 reveals Loesung3a, and Eintrag12
    ''' reveals Loesung4.
    ''' </summary>
    Private Sub Eintrag2_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag2.KeyPress
        ' Only Enter (character 13) triggers the check. Every other key is typed into the box as
        ' usual.
        If e.KeyChar = Chr(13) Then
            ' The answer must match the stored text character for character, with a comma as the
            ' decimal mark. So "0.2", "0,20" or a trailing space all count as wrong.
            If Eintrag2.Text = "0,2" Then
                ' MsgBox is modal, so ReadOnly is set only after the user closes the message.
                ' Until then the box still accepts the typed text.
                MsgBox("Richtig")
                ' A correct answer locks the box, so a later Enter cannot grade it again.
                Eintrag2.ReadOnly = True
            ElseIf Eintrag2.Text = "" Then
                ' An empty box changes nothing. The box stays editable and no solution button
                ' appears, so the user can type an answer and press Enter again. A box that holds
                ' only spaces is not empty, so it reaches the wrong-answer branch.
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                ' The message is shown while the wrong input is still visible. That input is
                ' replaced only after the message is closed.
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' Writing the stored answer overwrites what the user typed, so the wrong value is
                ' not kept anywhere.
                Eintrag2.Text = "0,2"
                ' Locking the box right after the overwrite means each box can be graded wrong
                ' only once, and the stored answer cannot be edited away.
                Eintrag2.ReadOnly = True
                Loesung1a.Visible = True
                ' Giving the revealed button focus also moves the cursor out of Eintrag2.
                Loesung1a.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The stored answer for this box is "0". Every other value except empty is overwritten with
    ''' it.
    ''' </summary>
    Private Sub Eintrag4_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag4.KeyPress
        ' Same three-way check as Eintrag2: correct input locks the box, empty input only asks for
        ' an entry, and anything else is replaced by "0".
        If e.KeyChar = Chr(13) Then
            If Eintrag4.Text = "0" Then
                MsgBox("Richtig")
                Eintrag4.ReadOnly = True
            ElseIf Eintrag4.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag4.Text = "0"
                Eintrag4.ReadOnly = True
                Loesung2.Visible = True
                Loesung2.Focus()
                ' Among these boxes, only Eintrag4 and Eintrag26 set a to 1 on a wrong answer. A
                ' correct or empty answer leaves a untouched.
                a = 1
            End If
        End If
    End Sub

    Private Sub Eintrag8_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag8.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Eintrag8 and Eintrag10 both expect "3" but reveal different buttons: Loesung2b here
            ' and Loesung3a below.
            If Eintrag8.Text = "3" Then
                MsgBox("Richtig")
                Eintrag8.ReadOnly = True
            ElseIf Eintrag8.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag8.Text = "3"
                Eintrag8.ReadOnly = True
                Loesung2b.Visible = True
                Loesung2b.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag10_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag10.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag10.Text = "3" Then
                MsgBox("Richtig")
                Eintrag10.ReadOnly = True
            ElseIf Eintrag10.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag10.Text = "3"
                Eintrag10.ReadOnly = True
                Loesung3a.Visible = True
                Loesung3a.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag12_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag12.KeyPress
        If e.KeyChar = Chr(13) Then
            ' The stored answer begins with a plain hyphen used as the minus sign. "- 1,23" with a
            ' space, or the number typed with another dash character, fails the exact comparison.
            If Eintrag12.Text = "-1,23" Then
                MsgBox("Richtig")
                Eintrag12.ReadOnly = True
            ElseIf Eintrag12.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag12.Text = "-1,23"
                Eintrag12.ReadOnly = True
                Loesung4.Visible = True
                Loesung4.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag14_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag14.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Three decimals are required. A rounded "1,14" is graded wrong and replaced with
            ' "1,136".
            If Eintrag14.Text = "1,136" Then
                MsgBox("Richtig")
                Eintrag14.ReadOnly = True
            ElseIf Eintrag14.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag14.Text = "1,136"
                Eintrag14.ReadOnly = True
                Loesung4b.Visible = True
                Loesung4b.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag16_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag16.KeyPress
        If e.KeyChar = Chr(13) Then
            ' As with Eintrag4, only the single character "0" matches, so "0,0" or "-0" is graded
            ' wrong.
            If Eintrag16.Text = "0" Then
                MsgBox("Richtig")
                Eintrag16.ReadOnly = True
            ElseIf Eintrag16.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag16.Text = "0"
                Eintrag16.ReadOnly = True
                Loesung5a.Visible = True
                Loesung5a.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag18_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag18.KeyPress
        If e.KeyChar = Chr(13) Then
            ' "2,32" must use the comma. "2.32" goes to the wrong-answer branch and is replaced.
            If Eintrag18.Text = "2,32" Then
                MsgBox("Richtig")
                Eintrag18.ReadOnly = True
            ElseIf Eintrag18.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag18.Text = "2,32"
                Eintrag18.ReadOnly = True
                Loesung6.Visible = True
                Loesung6.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag20_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag20.KeyPress
        If e.KeyChar = Chr(13) Then
            ' The zeros are counted exactly, so "0,00066" with one zero fewer is graded wrong.
            If Eintrag20.Text = "0,000066" Then
                MsgBox("Richtig")
                Eintrag20.ReadOnly = True
            ElseIf Eintrag20.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag20.Text = "0,000066"
                Eintrag20.ReadOnly = True
                Loesung6b.Visible = True
                Loesung6b.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag22_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag22.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag22.Text = "212,3" Then
                MsgBox("Richtig")
                Eintrag22.ReadOnly = True
            ElseIf Eintrag22.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag22.Text = "212,3"
                Eintrag22.ReadOnly = True
                Loesung7a.Visible = True
                Loesung7a.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag24_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag24.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Only "0,68" matches. A leading ",68" without the zero is replaced.
            If Eintrag24.Text = "0,68" Then
                MsgBox("Richtig")
                Eintrag24.ReadOnly = True
            ElseIf Eintrag24.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag24.Text = "0,68"
                Eintrag24.ReadOnly = True
                Loesung8.Visible = True
                Loesung8.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' This box holds x₁ of the equation that Aufgabe8b_Click writes into Text8b. That is why its
    ''' expected value is 1,76.
    ''' </summary>
    Private Sub Eintrag26_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag26.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag26.Text = "1,76" Then
                MsgBox("Richtig")
                Eintrag26.ReadOnly = True
            ElseIf Eintrag26.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag26.Text = "1,76"
                Eintrag26.ReadOnly = True
                Loesung8b.Visible = True
                Loesung8b.Focus()
                ' As in Eintrag4, a wrong answer here also sets a to 1, after the button has been
                ' revealed.
                a = 1
            End If
        End If
    End Sub

    Private Sub Eintrag29_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag29.KeyPress
        If e.KeyChar = Chr(13) Then
            ' "22,7" is the only accepted form. "22,70" is graded wrong.
            If Eintrag29.Text = "22,7" Then
                MsgBox("Richtig")
                Eintrag29.ReadOnly = True
            ElseIf Eintrag29.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag29.Text = "22,7"
                Eintrag29.ReadOnly = True
                Loesung9a.Visible = True
                Loesung9a.Focus()
            End If
        End If
    End Sub

    Private Sub Loesung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        ' Each Loesung button opens one PDF. LoesungN maps to Expo_Aufgabe(N + 46), and a trailing
        ' a or b is carried over. For example, Loesung4b opens Expo_Aufgabe50b.pdf. With .NET
        ' Framework defaults, ProcessStartInfo uses the shell, so the link opens in whatever
        ' program handles such links. Nothing is downloaded or checked here.
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe47.pdf")
        ' The value returned by Process.Start is discarded, so nothing here tracks or waits for
        ' the program that shows the link.
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1a.Click
        ' Loesung1a is revealed by a wrong answer in Eintrag2, and it keeps its letter in the file
        ' name: 47a.
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe47a.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung1b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1b.Click
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe47b.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        ' Loesung2 is revealed by a wrong answer in Eintrag4 and opens the plain variant 48.
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe48.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2a.Click
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe48a.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung2b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2b.Click
        ' Loesung2b is revealed by a wrong answer in Eintrag8.
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe48b.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe49.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3a.Click
        ' Loesung3a is revealed by a wrong answer in Eintrag10 and opens 49a, since 3 + 46 = 49.
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe49a.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung3b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3b.Click
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe49b.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        ' Loesung4 is revealed by a wrong answer in Eintrag12.
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe50.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4a.Click
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe50a.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung4b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4b.Click
        ' Loesung4b is revealed by a wrong answer in Eintrag14, which Aufgabe4b shows.
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe50b.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        ' Loesung5 is shown directly by Aufgabe5_Click, with no answer box in between.
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe51.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5a.Click
        ' Loesung5a is revealed by a wrong answer in Eintrag16.
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe51a.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung5b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5b.Click
        ' Loesung5b is shown directly by Aufgabe5b_Click.
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe51b.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6.Click
        ' Loesung6 is revealed by a wrong answer in Eintrag18.
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe52.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung6a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6a.Click
        ' Loesung6a is shown directly by Aufgabe6a_Click.
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe52a.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung6b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6b.Click
        ' Loesung6b is revealed by a wrong answer in Eintrag20.
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe52b.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung7.Click
        ' Loesung7 is shown directly by Aufgabe7_Click.
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe53.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung7a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung7a.Click
        ' Loesung7a is revealed by a wrong answer in Eintrag22.
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe53a.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung7b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung7b.Click
        ' Loesung7b is shown directly by Aufgabe7b_Click.
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe53b.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung8.Click
        ' Loesung8 is revealed by a wrong answer in Eintrag24.
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe54.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung8a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung8a.Click
        ' Loesung8a is shown directly by Aufgabe8a_Click.
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe54a.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung8b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung8b.Click
        ' Loesung8b is revealed by a wrong answer in Eintrag26, the box for the equation in
        ' Text8b.
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe54b.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung9.Click
        ' Loesung9 is shown directly by Aufgabe9_Click.
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe55.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung9a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung9a.Click
        ' Loesung9a is revealed by a wrong answer in Eintrag29.
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe55a.pdf")
        Process.Start(startInfo)
    End Sub

    Private Sub Loesung9b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung9b.Click
        ' Loesung9b is shown directly by Aufgabe9b_Click and opens 55b.
        Dim startInfo As New System.Diagnostics.ProcessStartInfo("https://www.uebungsserver.example/Expo/Expo_Aufgabe55b.pdf")
        Process.Start(startInfo)
    End Sub

End Class
End Namespace
