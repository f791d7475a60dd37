' Drives one exercise sheet of exponential equations. The load handler writes the equations into
' rich text boxes and raises their exponents. Each task button unlocks either an answer box or a
' solution link, and pressing Enter in an answer box checks the typed text against a fixed
' expected string. A wrong answer is replaced by the expected one, the box is locked and the
' matching solution link is shown, while a correct answer only locks the box. Solution links open
' documents through the shell, two labels switch to neighbouring forms, and a calculator can be
' started and kept above other windows.
Namespace Expo
''' <summary>
''' Form class whose handlers share only two fields: the calculator process, and the integer a that
''' every task button sets to 0 before revealing its controls.
''' </summary>
Public Class Expo7
    ''' <summary>
    ''' Holds the calculator process started by Rechner_Click, so that its main window handle can be
    ''' read once WaitForInputIdle has returned.
    ''' </summary>
    Dim p As Process
    ''' <summary>
    ''' Win32 P/Invoke declaration; the Boolean result reports success, and the caller does not
    ''' check it, so a failed call leaves the calculator in normal window order without any message.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInt32) As Boolean ' ermögliche Rechner die Darstellung im Vordergrund

    ''' <summary>
    ''' With both SWP_NOSIZE and SWP_NOMOVE set (combined value 3), SetWindowPos ignores the X, Y,
    ''' cx and cy arguments, which is why zeros are passed for them; only the z-order changes.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2
    Dim a As Integer
    ''' <summary>
    ''' Task buttons work one way only: disabling the button stops a second reveal, and the focus
    ''' call puts the caret into the answer box so the student can type and press Enter at once.
    ''' Example: Aufgabe1 reveals Eintrag1, whose Enter handler expects "-2".
    ''' </summary>
    Private Sub Aufgabe1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe1.Click

        a = 0
        Aufgabe1.Enabled = False
        Eintrag1.Visible = True
        Eintrag1.Focus()
       
    End Sub
    ''' <summary>
    ''' Tasks without an answer box, such as 1a, reveal and focus the solution link directly, so the
    ''' worked solution can be opened without typing anything.
    ''' </summary>
    Private Sub Aufgabe1a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe1a.Click

        a = 0
        Aufgabe1a.Enabled = False
        loesung1a.Visible = True
        loesung1a.Focus()
    End Sub
    ''' <summary>
    ''' Task 1b reveals Eintrag3, whose Enter handler expects the symbolic answer "-n" rather than a
    ''' number.
    ''' </summary>
    Private Sub Aufgabe1b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe1b.Click

        a = 0
        Aufgabe1b.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
    End Sub
    Private Sub Aufgabe2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe2.Click
        a = 0
        Aufgabe2.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
    End Sub
    ''' <summary>
    ''' Besides the answer box, a second control (Log2a) is shown before the box gets focus; tasks
    ''' 3, 3b, 4a, 5, 5b, 6a, 7 and 7b use the same two-control pattern with their own boxes.
    ''' </summary>
    Private Sub Aufgabe2a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe2a.Click
        a = 0
        Aufgabe2a.Enabled = False
        Log2a.Visible = True
        Eintrag5.Visible = True
        Eintrag5.Focus()
    End Sub
    Private Sub Aufgabe2b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe2b.Click
        a = 0
        Aufgabe2b.Enabled = False
        Loesung2b.Visible = True
        Loesung2b.Focus()
    End Sub
    Private Sub Aufgabe3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe3.Click
        a = 0
        Aufgabe3.Enabled = False
        Text3.Visible = True
        Eintrag7.Visible = True
        Eintrag7.Focus()
    End Sub
    Private Sub Aufgabe3a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe3a.Click
        a = 0
        Aufgabe3a.Enabled = False
        Loesung3a.Visible = True
        Loesung3a.Focus()
    End Sub
    Private Sub Aufgabe3b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe3b.Click
        a = 0
        Aufgabe3b.Enabled = False
        Text3b.Visible = True
        Eintrag9.Visible = True
        Eintrag9.Focus()
    End Sub
    Private Sub Aufgabe4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe4.Click
        a = 0
        Aufgabe4.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
    End Sub
    Private Sub Aufgabe4a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe4a.Click
        a = 0
        Aufgabe4a.Enabled = False
        Text4a.Visible = True
        Eintrag11.Visible = True
        Eintrag11.Focus()
    End Sub
    Private Sub Aufgabe4b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe4b.Click
        a = 0
        Aufgabe4b.Enabled = False
        Loesung4b.Visible = True
        Loesung4b.Focus()
    End Sub
    ''' <summary>
    ''' Task 5 reveals Log5 together with Eintrag13, whose expected answer "1,21" is written with a
    ''' decimal comma.
    ''' </summary>
    Private Sub Aufgabe5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe5.Click
        a = 0
        Aufgabe5.Enabled = False
        Log5.Visible = True
        Eintrag13.Visible = True
        Eintrag13.Focus()
    End Sub
    Private Sub Aufgabe5a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe5a.Click
        a = 0
        Aufgabe5a.Enabled = False
        Loesung5a.Visible = True
        Loesung5a.Focus()
    End Sub
    Private Sub Aufgabe5b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe5b.Click
        a = 0
        Aufgabe5b.Enabled = False
        Log5b.Visible = True
        Eintrag15.Visible = True
        Eintrag15.Focus()
    End Sub
    Private Sub Aufgabe6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe6.Click
        Aufgabe6.Enabled = False
        a = 0
        Aufgabe6.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
    End Sub
    Private Sub Aufgabe6a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe6a.Click
        Aufgabe6a.Enabled = False
        a = 0
        Aufgabe6a.Enabled = False
        Log6a.Visible = True
        Eintrag17.Visible = True
        Eintrag17.Focus()
    End Sub
    Private Sub Aufgabe6b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe6b.Click
        Aufgabe6b.Enabled = False
        a = 0
        Aufgabe6b.Enabled = False
        Loesung6b.Visible = True
        Loesung6b.Focus()
    End Sub
    ''' <summary>
    ''' Task 7 reveals Log7 and Eintrag19, which expects "-4,59" with both the sign and the decimal
    ''' comma.
    ''' </summary>
    Private Sub Aufgabe7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe7.Click
        Aufgabe7.Enabled = False
        a = 0
        Aufgabe7.Enabled = False
        Log7.Visible = True
        Eintrag19.Visible = True
        Eintrag19.Focus()
    End Sub
    Private Sub Aufgabe7a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe7a.Click
        Aufgabe7a.Enabled = False
        a = 0
        Aufgabe7a.Enabled = False
        Loesung7a.Visible = True
        Loesung7a.Focus()
    End Sub
    Private Sub Aufgabe7b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Aufgabe7b.Click
        Aufgabe7b.Enabled = False
        a = 0
        Aufgabe7b.Enabled = False
        Log7b.Visible = True
        Eintrag21.Visible = True
        Eintrag21.Focus()
    End Sub
    ''' <summary>
    ''' Navigation makes Expo8 visible before this form closes, so a sheet window stays on screen
    ''' during the switch.
    ''' </summary>
    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        Expo8.Visible = True
        Close()
    End Sub
    ''' <summary>
    ''' Goes back to Expo0 in the same show-then-close order.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Expo0.Visible = True
        Close()
    End Sub
    ''' <summary>
    ''' Starts the calculator and makes it a topmost window. The main window handle is read only
    ''' after WaitForInputIdle, because before then the process may not have created its main window
    ''' and the handle would be zero.
    ''' </summary>
    Private Sub Rechner_Click(ByVal sender As Object, ByVal e As System.EventArgs) 
        p = System.Diagnostics.Process.Start("calc.exe")
        ' If the launched process has already exited, the window is left where it is.
        Try
            p.WaitForInputIdle() ' Dies ist ein Blockierende Befehl, der solange wartet, bis Prozeß gestartet ist
            ' Passing -1 as hWndInsertAfter is the Win32 HWND_TOPMOST value, so the calculator
            ' stays above every non-topmost window, this form included, until it is closed.
            SetWindowPos(p.MainWindowHandle, -1, 0, 0, 0, 0, SWP_NOMOVE Or SWP_NOSIZE)  ' auch die Grösse das Rechners kann verändert werden
        Catch ex As InvalidOperationException
        End Try
    End Sub
  
    ''' <summary>
    ''' The check runs only on Enter (Chr(13)); other keys are typed normally. The text must equal
    ''' "-2" exactly, so " -2" or "- 2" counts as wrong. An empty box only shows a prompt and stays
    ''' editable for another try. Any other wrong entry ends the task: "-2" is filled in, the box is
    ''' locked and Loesung1 is revealed. A correct answer locks the box but does not show the link.
    ''' </summary>
    Private Sub Eintrag1_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag1.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag1.Text = "-2" Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
            ElseIf Eintrag1.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag1.Text = "-2"
                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The expected answer is the literal text "-n", so any numeric entry is judged wrong and
    ''' replaced; a wrong answer reveals Loesung1b.
    ''' </summary>
    Private Sub Eintrag3_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag3.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag3.Text = "-n" Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
            ElseIf Eintrag3.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag3.Text = "-n"
                Eintrag3.ReadOnly = True
                Loesung1b.Visible = True
                Loesung1b.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same check as Eintrag1_Keypress; only the expected string ("6") and the link revealed on
    ''' failure (loesung2a) differ.
    ''' </summary>
    Private Sub Eintrag5_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag5.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag5.Text = "6" Then
                MsgBox("Richtig")
                Eintrag5.ReadOnly = True
            ElseIf Eintrag5.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag5.Text = "6"
                Eintrag5.ReadOnly = True
                loesung2a.Visible = True
                loesung2a.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Expects "32"; a wrong entry is replaced and Loesung3 is revealed.
    ''' </summary>
    Private Sub Eintrag7_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag7.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag7.Text = "32" Then
                MsgBox("Richtig")
                Eintrag7.ReadOnly = True
            ElseIf Eintrag7.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag7.Text = "32"
                Eintrag7.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Expects "9"; a wrong entry reveals Loesung3b.
    ''' </summary>
    Private Sub Eintrag9_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag9.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag9.Text = "9" Then
                MsgBox("Richtig")
                Eintrag9.ReadOnly = True
            ElseIf Eintrag9.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag9.Text = "9"
                Eintrag9.ReadOnly = True
                Loesung3b.Visible = True
                Loesung3b.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Expects "3"; a wrong entry reveals Loesung4a.
    ''' </summary>
    Private Sub Eintrag11_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag11.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag11.Text = "3" Then
                MsgBox("Richtig")
                Eintrag11.ReadOnly = True
            ElseIf Eintrag11.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag11.Text = "3"
                Eintrag11.ReadOnly = True
                Loesung4a.Visible = True
                Loesung4a.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Decimal answers are compared as text with a comma, with no number parsing or rounding
    ''' tolerance: "1,21" is accepted, while "1.21" or "1,210" is judged wrong and overwritten.
    ''' </summary>
    Private Sub Eintrag13_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag13.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag13.Text = "1,21" Then
                MsgBox("Richtig")
                Eintrag13.ReadOnly = True
            ElseIf Eintrag13.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag13.Text = "1,21"
                Eintrag13.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Expects "10,6"; "10,60" differs as text and is therefore judged wrong, which reveals
    ''' Loesung5b.
    ''' </summary>
    Private Sub Eintrag15_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag15.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag15.Text = "10,6" Then
                MsgBox("Richtig")
                Eintrag15.ReadOnly = True
            ElseIf Eintrag15.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag15.Text = "10,6"
                Eintrag15.ReadOnly = True
                Loesung5b.Visible = True
                Loesung5b.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Expects "5,36"; a wrong entry reveals Loesung6a.
    ''' </summary>
    Private Sub Eintrag17_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag17.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag17.Text = "5,36" Then
                MsgBox("Richtig")
                Eintrag17.ReadOnly = True
            ElseIf Eintrag17.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag17.Text = "5,36"
                Eintrag17.ReadOnly = True
                Loesung6a.Visible = True
                Loesung6a.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Expects "-4,59"; a missing minus sign or a point instead of the comma counts as wrong and
    ''' reveals Loesung7.
    ''' </summary>
    Private Sub Eintrag19_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag19.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag19.Text = "-4,59" Then
                MsgBox("Richtig")
                Eintrag19.ReadOnly = True
            ElseIf Eintrag19.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag19.Text = "-4,59"
                Eintrag19.ReadOnly = True
                Loesung7.Visible = True
                Loesung7.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Expects "0,5"; ",5" or "0,50" is judged wrong and reveals Loesung7b.
    ''' </summary>
    Private Sub Eintrag21_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag21.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag21.Text = "0,5" Then
                MsgBox("Richtig")
                Eintrag21.ReadOnly = True
            ElseIf Eintrag21.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag21.Text = "0,5"
                Eintrag21.ReadOnly = True
                Loesung7b.Visible = True
                Loesung7b.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Hands the document address to the shell, which opens it with the default handler. The
    ''' documents are numbered from 40 upward, so task n uses number 39 + n with the same letter
    ''' suffix; task 1 maps to 40.
    ''' </summary>
    Private Sub Loesung1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe40.pdf")
    End Sub
    ''' <summary>
    ''' Task 1a maps to 40a under the same numbering.
    ''' </summary>
    Private Sub Loesung1a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles loesung1a.Click
        System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe40a.pdf")
    End Sub
    Private Sub Loesung1b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung1b.Click
        System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe40b.pdf")
    End Sub
    Private Sub Loesung2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe41.pdf")
    End Sub
    Private Sub Loesung2a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles loesung2a.Click
        System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe41a.pdf")
    End Sub
    Private Sub Loesung2b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung2b.Click
        System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe41b.pdf")
    End Sub
    Private Sub Loesung3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe42.pdf")
    End Sub
    Private Sub Loesung3a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung3a.Click
        System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe42a.pdf")
    End Sub
    Private Sub Loesung3b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung3b.Click
        System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe42b.pdf")
    End Sub
    Private Sub Loesung4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe43.pdf")
    End Sub
    Private Sub Loesung4a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung4a.Click
        System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe43a.pdf")
    End Sub
    Private Sub Loesung4b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung4b.Click
        System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe43b.pdf")
    End Sub
    ''' <summary>
    ''' Task 5 maps to 44 (39 + 5).
    ''' </summary>
    Private Sub Loesung5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe44.pdf")
    End Sub
    Private Sub Loesung5a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung5a.Click
        System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe44a.pdf")
    End Sub
    Private Sub Loesung5b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung5b.Click
        System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe44b.pdf")
    End Sub
    Private Sub Loesung6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung6.Click
        System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe45.pdf")
    End Sub
    Private Sub Loesung6a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung6a.Click
        System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe45a.pdf")
    End Sub
    Private Sub Loesung6b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung6b.Click
        System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe45b.pdf")
    End Sub
    ''' <summary>
    ''' Task 7 maps to 46, the last number on this sheet.
    ''' </summary>
    Private Sub Loesung7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung7.Click
        System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe46.pdf")
    End Sub
    Private Sub Loesung7a_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung7a.Click
        System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe46a.pdf")
    End Sub
    Private Sub Loesung7b_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Loesung7b.Click
        System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe46b.pdf")
    End Sub

    ''' <summary>
    ''' Writes the equations and formats their exponents. In a RichTextBox, SelectionFont and
    ''' SelectionCharOffset act on the current selection, so each exponent is selected first through
    ''' SelectionStart and SelectionLength, then set to a 7-point bold font raised 4 pixels above
    ''' the baseline. Text is assigned before any formatting because assigning it replaces the
    ''' content together with its formatting.
    ''' </summary>
    Private Sub Expo7_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Only index 1, the x of "5x", is raised, giving 5^x = 7; the b) and c) parts in this box
        ' stay on the baseline.
        Text5.Text = "5x = 7         " & vbLf & vbLf & "b) 3x+1 = 2 * 32x         " & vbLf & vbLf & "c) 32x = 4 * 5x+3      "
        Text5.SelectionStart = 1
        Text5.SelectionLength = 1
        Text5.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5.SelectionCharOffset = 4

        ' Indices start at 0: characters 1–3 are "x+1" and characters 12–13 are "2x", so the box
        ' reads 3^(x+1) = 2 · 3^(2x). The offsets depend on this exact string, so editing it means
        ' counting the positions again.
        Text5a.Text = "3x+1 = 2 * 32x "
        Text5a.SelectionStart = 1
        Text5a.SelectionLength = 3
        Text5a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5a.SelectionCharOffset = 4
        Text5a.SelectionStart = 12
        Text5a.SelectionLength = 2
        Text5a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5a.SelectionCharOffset = 4

        ' Characters 1–2 ("2x") and 11–13 ("x+3") are raised, giving 3^(2x) = 4 · 5^(x+3).
        Text5b.Text = "32x = 4 * 5x+3      "
        Text5b.SelectionStart = 1
        Text5b.SelectionLength = 2
        Text5b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5b.SelectionCharOffset = 4
        Text5b.SelectionStart = 11
        Text5b.SelectionLength = 3
        Text5b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5b.SelectionCharOffset = 4

        ' Characters 7–10 cover "x-1" plus the space after it, and characters 18–21 cover "2x-1",
        ' giving 18 · 27^(x-1) = 2 · 5^(2x-1).
        Text6.Text = "18 * 27x-1 = 2 * 52x-1 "
        Text6.SelectionStart = 7
        Text6.SelectionLength = 4
        Text6.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6.SelectionCharOffset = 4
        Text6.SelectionStart = 18
        Text6.SelectionLength = 4
        Text6.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6.SelectionCharOffset = 4

        ' Characters 1–3 ("x-1") are raised, giving 3^(x-1) = 120.
        Text6a.Text = "3x-1 = 120  "
        Text6a.SelectionStart = 1
        Text6a.SelectionLength = 3
        Text6a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6a.SelectionCharOffset = 4

        ' Characters 5–8 are "2x+1", giving 5 · 4^(2x+1) = 26.
        Text6b.Text = "5 * 42x+1 = 26 "
        Text6b.SelectionStart = 5
        Text6b.SelectionLength = 4
        Text6b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text6b.SelectionCharOffset = 4

        ' Characters 5–7 ("x+1") and 12–14 ("x-1") are raised, giving 3 · 4^(x+1) = 2^(x-1).
        Text7.Text = "3 * 4x+1 = 2x-1 "
        Text7.SelectionStart = 5
        Text7.SelectionLength = 3
        Text7.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text7.SelectionCharOffset = 4
        Text7.SelectionStart = 12
        Text7.SelectionLength = 3
        Text7.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text7.SelectionCharOffset = 4

        ' Character 1 ("x") and characters 10–12 ("x+1") are raised, giving 5^x = 2 · 7^(x+1).
        Text7a.Text = "5x = 2 * 7x+1 "
        Text7a.SelectionStart = 1
        Text7a.SelectionLength = 1
        Text7a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text7a.SelectionCharOffset = 4
        Text7a.SelectionStart = 10
        Text7a.SelectionLength = 3
        Text7a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text7a.SelectionCharOffset = 4

        ' Characters 5–6 and 15–16 are both "2x", giving 5 · 6^(2x) = 6 · 5^(2x).
        Text7b.Text = "5 * 62x = 6 * 52x     "
        Text7b.SelectionStart = 5
        Text7b.SelectionLength = 2
        Text7b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text7b.SelectionCharOffset = 4
        Text7b.SelectionStart = 15
        Text7b.SelectionLength = 2
        Text7b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text7b.SelectionCharOffset = 4

    End Sub
End Class
End Namespace
