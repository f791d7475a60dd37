' Drives an exercise form whose parts are revealed step by step. Each Aufgabe button is disabled
' after one click and makes either a Loesung link or an Eintrag input box (often with a Wurz
' control) visible and focused. Each Eintrag box is checked against a fixed answer string when
' Enter is pressed. A wrong answer is replaced by the expected one, the box is locked, and the
' matching Loesung link appears; each link opens its own web document through the shell. Two
' labels switch to the Expo0 or Expo7 form, and a calculator launcher uses the Win32 SetWindowPos
' call to keep the calculator above other windows.
Imports System.Runtime.InteropServices

Namespace Expo
Partial Public Class Expo6
    ''' <summary>
    ''' Holds the most recently started calculator process; each launch overwrites it.
    ''' </summary>
    Dim p As Process
    ''' <summary>
    ''' SetWindowPos flag that keeps the window's current size; combined with SWP_NOMOVE so that
    ''' only the Z-order changes.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2
    ''' <summary>
    ''' Reset to zero by the handlers of parts 1 to 5; the part 6 handlers leave it as it is.
    ''' </summary>
    Private a As Integer
    ''' <summary>
    ''' Win32 call used here only to change the Z-order of the calculator window; SetLastError lets
    ''' a failure code be read through Marshal.GetLastWin32Error, though the Boolean result is not
    ''' checked.
    ''' </summary>
    <DllImport("user32.dll", SetLastError:=True)> _
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Int32, ByVal Y As Int32, ByVal cx As Int32, ByVal cy As Int32, ByVal uFlags As UInteger) As Boolean
    End Function
    ''' <summary>
    ''' Disabling the button first makes the reveal a one-shot action; focus moves to the revealed
    ''' control so the user can go on straight away.
    ''' </summary>
    Private Sub Aufgabe1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1.Click
        a = 0
        Me.Aufgabe1.Enabled = False
        Me.Wurz1.Visible = True
        Me.Loesung1.Visible = True
        Me.Loesung1.Focus()
    End Sub
    ''' <summary>
    ''' Same one-shot reveal as part 1, showing the Wurz1a control and the Loesung1a link.
    ''' </summary>
    Private Sub Aufgabe1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1a.Click
        a = 0
        Me.Aufgabe1a.Enabled = False
        Me.Wurz1a.Visible = True
        Me.Loesung1a.Visible = True
        Me.Loesung1a.Focus()
    End Sub
    ''' <summary>
    ''' This part reveals an input box instead of a link; Eintrag1 is shown and focused, and its
    ''' Loesung1b link stays hidden until a wrong answer is entered.
    ''' </summary>
    Private Sub Aufgabe1b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1b.Click
        a = 0
        Me.Aufgabe1b.Enabled = False
        Me.Wurz1b.Visible = True
        Me.Eintrag1.Visible = True
        Me.Eintrag1.Focus()
    End Sub
    ''' <summary>
    ''' Part 2 has no Wurz control to show, so only the link is revealed.
    ''' </summary>
    Private Sub Aufgabe2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2.Click
        a = 0
        Me.Aufgabe2.Enabled = False
        Me.Loesung2.Visible = True
        Me.Loesung2.Focus()
    End Sub
    ''' <summary>
    ''' Reveals Eintrag3, whose wrong answers later bring up Loesung2a.
    ''' </summary>
    Private Sub Aufgabe2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2a.Click
        a = 0
        Me.Aufgabe2a.Enabled = False
        Me.Wurz2a.Visible = True
        Me.Eintrag3.Visible = True
        Me.Eintrag3.Focus()
    End Sub
    ''' <summary>
    ''' Input-less part: the Loesung2b link is shown directly.
    ''' </summary>
    Private Sub Aufgabe2b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2b.Click
        a = 0
        Me.Aufgabe2b.Enabled = False
        Me.Loesung2b.Visible = True
        Me.Loesung2b.Focus()
    End Sub
    ''' <summary>
    ''' Reveals Eintrag5; a wrong answer there unlocks Loesung3 rather than a lettered link.
    ''' </summary>
    Private Sub Aufgabe3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3.Click
        a = 0
        Me.Aufgabe3.Enabled = False
        Me.Wurz3.Visible = True
        Me.Eintrag5.Visible = True
        Me.Eintrag5.Focus()
    End Sub
    Private Sub Aufgabe3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3a.Click
        a = 0
        Me.Aufgabe3a.Enabled = False
        Me.Loesung3a.Visible = True
        Me.Loesung3a.Focus()
    End Sub
    ''' <summary>
    ''' Reveals Eintrag7, paired with Loesung3b.
    ''' </summary>
    Private Sub Aufgabe3b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3b.Click
        a = 0
        Me.Aufgabe3b.Enabled = False
        Me.Wurz3b.Visible = True
        Me.Eintrag7.Visible = True
        Me.Eintrag7.Focus()
    End Sub
    Private Sub Aufgabe4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe4.Click
        a = 0
        Me.Aufgabe4.Enabled = False
        Me.Loesung4.Visible = True
        Me.Loesung4.Focus()
    End Sub
    ''' <summary>
    ''' Reveals Eintrag9, paired with Loesung4a.
    ''' </summary>
    Private Sub Aufgabe4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe4a.Click
        a = 0
        Me.Aufgabe4a.Enabled = False
        Me.Wurz4a.Visible = True
        Me.Eintrag9.Visible = True
        Me.Eintrag9.Focus()
    End Sub
    Private Sub Aufgabe4b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe4b.Click
        a = 0
        Me.Aufgabe4b.Enabled = False
        Me.Loesung4b.Visible = True
        Me.Loesung4b.Focus()
    End Sub
    ''' <summary>
    ''' Reveals Eintrag11, paired with Loesung5.
    ''' </summary>
    Private Sub Aufgabe5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe5.Click
        a = 0
        Me.Aufgabe5.Enabled = False
        Me.Wurz5.Visible = True
        Me.Eintrag11.Visible = True
        Me.Eintrag11.Focus()
    End Sub
    Private Sub Aufgabe5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe5a.Click
        a = 0
        Me.Aufgabe5a.Enabled = False
        Me.Loesung5a.Visible = True
        Me.Loesung5a.Focus()
    End Sub
    ''' <summary>
    ''' Reveals Eintrag13, paired with Loesung5b, which expects a decimal answer.
    ''' </summary>
    Private Sub Aufgabe5b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe5b.Click
        a = 0
        Me.Aufgabe5b.Enabled = False
        Me.Wurz5b.Visible = True
        Me.Eintrag13.Visible = True
        Me.Eintrag13.Focus()
    End Sub
    ''' <summary>
    ''' Part 6 handlers differ from the others by not resetting a.
    ''' </summary>
    Private Sub Aufgabe6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe6.Click
        Me.Aufgabe6.Enabled = False
        Me.Loesung6.Visible = True
        Me.Loesung6.Focus()
    End Sub
    ''' <summary>
    ''' Reveals Eintrag15 without a Wurz control; wrong answers bring up Loesung6a.
    ''' </summary>
    Private Sub Aufgabe6a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe6a.Click
        Me.Aufgabe6a.Enabled = False
        Me.Eintrag15.Visible = True
        Me.Eintrag15.Focus()
    End Sub
    Private Sub Aufgabe6b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe6b.Click
        Me.Aufgabe6b.Enabled = False
        Me.Loesung6b.Visible = True
        Me.Loesung6b.Focus()
    End Sub
    ''' <summary>
    ''' Makes the Expo7 form visible before closing this one, so navigation moves on to that form.
    ''' </summary>
    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        Expo7.Visible = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Returns to the Expo0 form, then closes this one.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Expo0.Visible = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Starts the calculator and pins its window above all non-topmost windows.
    ''' </summary>
    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        p = Process.Start("calc.exe")
        ' If the launched process has already exited, the window is left where it is.
        Try
            ' Blocks until the new process's message loop is idle, so MainWindowHandle refers to a
            ' created window instead of being zero.
            p.WaitForInputIdle()
            ' IntPtr(-1) is HWND_TOPMOST; with both flags set, the all-zero position and size
            ' arguments are ignored and only the topmost state changes.
            SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)
        Catch ex As InvalidOperationException
        End Try
    End Sub
    ''' <summary>
    ''' Acts only on Enter (character 13); other keys reach the box untouched. The comparison is an
    ''' exact string match, so " 10" or "10,0" counts as wrong.
    ''' </summary>
    Private Sub Eintrag1_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag1.KeyPress
        If e.KeyChar = Chr(13) Then
            If Me.Eintrag1.Text = "10" Then
                MsgBox("Richtig")
                Me.Eintrag1.ReadOnly = True
            ElseIf Me.Eintrag1.Text = "" Then
                ' Empty input only gets a prompt and leaves the box editable, so the user can try
                ' again.
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                ' A wrong answer is overwritten with the expected value and locked, then this
                ' part's solution link is revealed and focused; a correct answer locks the box but
                ' leaves the link hidden.
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Me.Eintrag1.Text = "10"
                Me.Eintrag1.ReadOnly = True
                Me.Loesung1b.Visible = True
                Me.Loesung1b.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same flow as Eintrag1, with expected value 2; a wrong answer reveals Loesung2a.
    ''' </summary>
    Private Sub Eintrag3_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag3.KeyPress
        If e.KeyChar = Chr(13) Then
            If Me.Eintrag3.Text = "2" Then
                MsgBox("Richtig")
                Me.Eintrag3.ReadOnly = True
            ElseIf Me.Eintrag3.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Me.Eintrag3.Text = "2"
                Me.Eintrag3.ReadOnly = True
                Me.Loesung2a.Visible = True
                Me.Loesung2a.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same flow with expected value 5; a wrong answer reveals Loesung3.
    ''' </summary>
    Private Sub Eintrag5_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag5.KeyPress
        If e.KeyChar = Chr(13) Then
            If Me.Eintrag5.Text = "5" Then
                MsgBox("Richtig")
                Me.Eintrag5.ReadOnly = True
            ElseIf Me.Eintrag5.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Me.Eintrag5.Text = "5"
                Me.Eintrag5.ReadOnly = True
                Me.Loesung3.Visible = True
                Me.Loesung3.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same flow with expected value 6; a wrong answer reveals Loesung3b.
    ''' </summary>
    Private Sub Eintrag7_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag7.KeyPress
        If e.KeyChar = Chr(13) Then
            If Me.Eintrag7.Text = "6" Then
                MsgBox("Richtig")
                Me.Eintrag7.ReadOnly = True
            ElseIf Me.Eintrag7.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Me.Eintrag7.Text = "6"
                Me.Eintrag7.ReadOnly = True
                Me.Loesung3b.Visible = True
                Me.Loesung3b.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same flow with expected value 6; a wrong answer reveals Loesung4a.
    ''' </summary>
    Private Sub Eintrag9_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag9.KeyPress
        If e.KeyChar = Chr(13) Then
            If Me.Eintrag9.Text = "6" Then
                MsgBox("Richtig")
                Me.Eintrag9.ReadOnly = True
            ElseIf Me.Eintrag9.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Me.Eintrag9.Text = "6"
                Me.Eintrag9.ReadOnly = True
                Me.Loesung4a.Visible = True
                Me.Loesung4a.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same flow with expected value 20; a wrong answer reveals Loesung5.
    ''' </summary>
    Private Sub Eintrag11_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag11.KeyPress
        If e.KeyChar = Chr(13) Then
            If Me.Eintrag11.Text = "20" Then
                MsgBox("Richtig")
                Me.Eintrag11.ReadOnly = True
            ElseIf Me.Eintrag11.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Me.Eintrag11.Text = "20"
                Me.Eintrag11.ReadOnly = True
                Me.Loesung5.Visible = True
                Me.Loesung5.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The expected value uses a comma as decimal separator, so "0.5" or ",5" is judged wrong and
    ''' replaced by the comma form.
    ''' </summary>
    Private Sub Eintrag13_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag13.KeyPress
        If e.KeyChar = Chr(13) Then
            If Me.Eintrag13.Text = "0,5" Then
                MsgBox("Richtig")
                Me.Eintrag13.ReadOnly = True
            ElseIf Me.Eintrag13.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Me.Eintrag13.Text = "0,5"
                Me.Eintrag13.ReadOnly = True
                Me.Loesung5b.Visible = True
                Me.Loesung5b.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same flow with expected value 6; a wrong answer reveals Loesung6a.
    ''' </summary>
    Private Sub Eintrag15_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag15.KeyPress
        If e.KeyChar = Chr(13) Then
            If Me.Eintrag15.Text = "6" Then
                MsgBox("Richtig")
                Me.Eintrag15.ReadOnly = True
            ElseIf Me.Eintrag15.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Me.Eintrag15.Text = "6"
                Me.Eintrag15.ReadOnly = True
                Me.Loesung6a.Visible = True
                Me.Loesung6a.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Passing a web address to Process.Start lets the shell open it in the default handler. The
    ''' document number is the part number plus 33 (part 1 gives 34), with the part's letter
    ''' appended for a and b. Any exception from the start is not caught.
    ''' </summary>
    Private Sub Loesung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe34.pdf")
    End Sub
    Private Sub Loesung1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1a.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe34a.pdf")
    End Sub
    ''' <summary>
    ''' Part 1b document, reachable only after a wrong Eintrag1 answer.
    ''' </summary>
    Private Sub Loesung1b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1b.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe34b.pdf")
    End Sub
    ''' <summary>
    ''' Part 2 gives document number 35, following the plus-33 numbering.
    ''' </summary>
    Private Sub Loesung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe35.pdf")
    End Sub
    Private Sub Loesung2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2a.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe35a.pdf")
    End Sub
    Private Sub Loesung2b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2b.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe35b.pdf")
    End Sub
    ''' <summary>
    ''' Shown only after a wrong Eintrag5 answer; part 3 maps to number 36.
    ''' </summary>
    Private Sub Loesung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe36.pdf")
    End Sub
    Private Sub Loesung3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3a.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe36a.pdf")
    End Sub
    Private Sub Loesung3b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3b.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe36b.pdf")
    End Sub
    ''' <summary>
    ''' Part 4 maps to number 37; this link is revealed directly by Aufgabe4.
    ''' </summary>
    Private Sub Loesung4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe37.pdf")
    End Sub
    Private Sub Loesung4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4a.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe37a.pdf")
    End Sub
    Private Sub Loesung4b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4b.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe37b.pdf")
    End Sub
    ''' <summary>
    ''' Part 5 maps to number 38; reached through a wrong Eintrag11 answer.
    ''' </summary>
    Private Sub Loesung5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe38.pdf")
    End Sub
    Private Sub Loesung5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5a.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe38a.pdf")
    End Sub
    Private Sub Loesung5b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5b.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe38b.pdf")
    End Sub
    ''' <summary>
    ''' Part 6 maps to number 39, the highest in this form.
    ''' </summary>
    Private Sub Loesung6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe39.pdf")
    End Sub
    Private Sub Loesung6a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6a.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe39a.pdf")
    End Sub
    ''' <summary>
    ''' Revealed directly by Aufgabe6b, with no input box in between.
    ''' </summary>
    Private Sub Loesung6b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6b.Click
        System.Diagnostics.Process.Start("https://www.uebungsportal.example/Expo/Expo_Aufgabe39b.pdf")
    End Sub
End Class
End Namespace
