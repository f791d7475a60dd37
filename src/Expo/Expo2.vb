' Runs one worksheet of power and exponent exercises in a Windows Forms window. On load, each
' exercise is written into a rich text box as plain characters, and its exponents are then raised
' one by one by character offset. Each task button disables itself and reveals either an answer
' box or a link that opens a worked-solution PDF. The first three answer boxes check the typed
' value when Enter is pressed; on a wrong entry they fill in the right value and reveal the
' matching solution link. Two labels switch to the Expo0 or Expo3 form, and one handler starts the
' calculator and keeps it above other windows.
Namespace Expo
''' <summary>
''' Controls come in groups that share a suffix: an Aufgabe button plus either an Eintrag box and a
''' Loesung link, or a Loesung link alone. Handlers are tied to controls only through their Handles
''' clauses, so renaming a control means changing the clause as well.
''' </summary>
Public Class Expo2
    ''' <summary>
    ''' Calculator process started by Rechner_Click, held so its window handle can be read after
    ''' Process.Start returns; each click replaces it.
    ''' </summary>
    Private p As Process
    ''' <summary>
    ''' Win32 SetWindowPos flags: NOSIZE (1) keeps the current width and height and NOMOVE (2) keeps
    ''' the position, so OR-ed together (3) they change only the z-order.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = 1
    Public Const SWP_NOMOVE As Integer = 2
    ''' <summary>
    ''' Set to 1 when a typed answer was wrong and the correct value was filled in for the user;
    ''' every task button resets it to 0 before revealing its own control.
    ''' </summary>
    Private a As Integer
    ''' <summary>
    ''' P/Invoke into user32 SetWindowPos; SetLastError makes the Win32 error code available through
    ''' Marshal.GetLastWin32Error after a False return, though the only caller discards the result.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)> _
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    End Function

    ''' <summary>
    ''' Starts task 1. The button disables itself so the task can be opened only once, then the
    ''' answer box is shown and focused so the Enter key reaches Eintrag1_Keypress without an extra
    ''' click.
    ''' </summary>
    Private Sub Aufgabe1_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe1.Click
        a = 0
        Aufgabe1.Enabled = False
        Eintrag1.Visible = True
        Eintrag1.Focus()
    End Sub

    ''' <summary>
    ''' Same pattern for task 1a, revealing the second answer box; the check runs in
    ''' Eintrag2_Keypress.
    ''' </summary>
    Private Sub Aufgabe1a_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe1a.Click
        a = 0
        Aufgabe1a.Enabled = False
        Eintrag2.Visible = True
        Eintrag2.Focus()
    End Sub
    ''' <summary>
    ''' Same pattern for task 1b; the answer is checked in Eintrag3_Keypress.
    ''' </summary>
    Private Sub Aufgabe1b_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe1b.Click
        a = 0
        Aufgabe1b.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
    End Sub

    ''' <summary>
    ''' From task 1c on there is no answer box to check, so the button reveals the solution link
    ''' directly and moves focus to it.
    ''' </summary>
    Private Sub Aufgabe1c_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe1c.Click
        a = 0
        Aufgabe1c.Enabled = False
        Loesung1c.Visible = True
        Loesung1c.Focus()
    End Sub

    Private Sub Aufgabe1d_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe1d.Click
        a = 0
        Aufgabe1d.Enabled = False
        Loesung1d.Visible = True
        Loesung1d.Focus()
    End Sub

    ''' <summary>
    ''' Tasks 2 through 5b share one shape: reset the flag, disable the button, show the solution
    ''' link. Unlike 1c and 1d, focus stays where it was.
    ''' </summary>
    Private Sub Aufgabe2_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe2.Click
        a = 0
        Aufgabe2.Enabled = False
        Loesung2.Visible = True
    End Sub

    Private Sub Aufgabe2a_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe2a.Click
        a = 0
        Aufgabe2a.Enabled = False
        Loesung2a.Visible = True
    End Sub

    Private Sub Aufgabe2b_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe2b.Click
        a = 0
        Aufgabe2b.Enabled = False
        Loesung2b.Visible = True
    End Sub

    Private Sub Aufgabe3_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe3.Click
        a = 0
        Aufgabe3.Enabled = False
        Loesung3.Visible = True
    End Sub

    Private Sub Aufgabe3a_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe3a.Click
        a = 0
        Aufgabe3a.Enabled = False
        Loesung3a.Visible = True
    End Sub

    Private Sub Aufgabe3b_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe3b.Click
        a = 0
        Aufgabe3b.Enabled = False
        Loesung3b.Visible = True
    End Sub

    Private Sub Aufgabe4_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe4.Click
        a = 0
        Aufgabe4.Enabled = False
        Loesung4.Visible = True
    End Sub

    Private Sub Aufgabe4a_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe4a.Click
        a = 0
        Aufgabe4a.Enabled = False
        Loesung4a.Visible = True
    End Sub

    Private Sub Aufgabe4b_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe4b.Click
        a = 0
        Aufgabe4b.Enabled = False
        Loesung4b.Visible = True
    End Sub

    Private Sub Aufgabe5_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe5.Click
        a = 0
        Aufgabe5.Enabled = False
        Loesung5.Visible = True
    End Sub

    Private Sub Aufgabe5a_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe5a.Click
        a = 0
        Aufgabe5a.Enabled = False
        Loesung5a.Visible = True
    End Sub

    Private Sub Aufgabe5b_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe5b.Click
        a = 0
        Aufgabe5b.Enabled = False
        Loesung5b.Visible = True
    End Sub
    ''' <summary>
    ''' Shows the default instance of Expo3 and then closes this form, so the sheets are swapped
    ''' rather than stacked. Because closing disposes the default instance, the next use of Expo2
    ''' builds a new form, and its buttons and answer boxes start over.
    ''' </summary>
    Private Sub Label22_Click(sender As System.Object, e As System.EventArgs) Handles Label22.Click
        Expo3.Visible = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Same swap towards the default instance of Expo0.
    ''' </summary>
    Private Sub Label4_Click(sender As System.Object, e As System.EventArgs) Handles Label4.Click
        Expo0.Visible = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Starts the Windows calculator and makes it topmost so it stays visible above this form while
    ''' the exercises are worked.
    ''' </summary>
    Private Sub Rechner_Click(sender As System.Object, e As System.EventArgs)
        p = Process.Start("calc.exe")
        ' If the launched process has already exited, the window is left where it is.
        Try
            ' WaitForInputIdle blocks until the new process has created its window and is waiting
            ' for input; before that, MainWindowHandle can still be zero and SetWindowPos would
            ' have no window to act on.
            p.WaitForInputIdle()
            ' Inserting after handle -1 (HWND_TOPMOST) moves the window into the topmost band. The
            ' zero coordinates and size are ignored because of the NOMOVE and NOSIZE flags.
            Call SetWindowPos(p.MainWindowHandle, CType(-1, System.IntPtr), 0, 0, 0, 0, SWP_NOMOVE Or SWP_NOSIZE)
        Catch ex As InvalidOperationException
        End Try
    End Sub

    ''' <summary>
    ''' Grades task 1 only when Enter is pressed; other keys just edit the text. The check is an
    ''' exact string match, so "1" passes but " 1", "01" or "1,0" count as wrong. The expected value
    ''' follows from Text1: 0,375 times 8/3 is 1, and 1 to the fourth power is 1.
    ''' </summary>
    Private Sub Eintrag1_Keypress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag1.KeyPress
        If e.KeyChar = CChar(ChrW(Keys.Enter)) Then
            If Eintrag1.Text = "1" Then
                MsgBox("Richtig")
                ' A correct answer locks the box but leaves the solution link hidden; only the
                ' wrong-answer branch reveals it.
                Eintrag1.ReadOnly = True

            ElseIf Eintrag1.Text = "" Then
                ' An empty box is not graded. The message asks for input and the box stays
                ' editable, so the user can simply type and press Enter again.
                MsgBox("Bitte eíne Eingabe machen!")

            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' The wrong entry is overwritten with the correct value and the box is locked, so
                ' the task cannot be retried with another guess.
                Eintrag1.Text = "1"
                Eintrag1.ReadOnly = True

                ' In this form, this is the only place Loesung1 becomes visible, since
                ' Aufgabe1_Click reveals only the answer box.
                Loesung1.Visible = True
                Loesung1.Focus()

                ' Marks that the value now shown was filled in for the user rather than typed by
                ' them.
                a = 1

            End If
        End If
    End Sub

    ''' <summary>
    ''' Task 1a follows the same flow as Eintrag1_Keypress. 216 comes from Text1a: 16 1/5 is 81/5
    ''' and 2 2/9 is 20/9, whose product is 36, and 36 cubed divided by 6 cubed is 6 cubed, which is
    ''' 216.
    ''' </summary>
    Private Sub Eintrag2_Keypress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag2.KeyPress
        If e.KeyChar = CChar(ChrW(Keys.Enter)) Then
            If Eintrag2.Text = "216" Then
                MsgBox("Richtig")
                Eintrag2.ReadOnly = True

            ElseIf Eintrag2.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")

            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag2.Text = "216"
                Eintrag2.ReadOnly = True

                Loesung1a.Visible = True
                Loesung1a.Focus()

                a = 1

            End If
        End If
    End Sub
    ''' <summary>
    ''' Task 1b follows the same flow. 1000000 comes from Text1b: 15 times 28 times 35 is 14700,
    ''' divided by 147 that gives 100, and 100 cubed is 1000000. Digit grouping such as 1.000.000
    ''' fails the exact match.
    ''' </summary>
    Private Sub Eintrag3_Keypress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag3.KeyPress
        If e.KeyChar = CChar(ChrW(Keys.Enter)) Then
            If Eintrag3.Text = "1000000" Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True

            ElseIf Eintrag3.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag3.Text = "1000000"
                Eintrag3.ReadOnly = True
                Loesung1b.Visible = True
                Loesung1b.Focus()
                a = 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each Loesung link passes a web address to Process.Start, which hands it to the shell to open
    ''' in the default browser or PDF viewer. Every link from Loesung1 to Loesung5b opens a
    ''' different solution sheet.
    ''' </summary>
    Private Sub Loesung1_Click(sender As System.Object, e As System.EventArgs) Handles Loesung1.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Expo/Expo_Aufgabe8.pdf")
    End Sub

    Private Sub Loesung1a_Click(sender As System.Object, e As System.EventArgs) Handles Loesung1a.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Expo/Expo_Aufgabe8a.pdf")
    End Sub

    Private Sub Loesung1b_Click(sender As System.Object, e As System.EventArgs) Handles Loesung1b.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Expo/Expo_Aufgabe8b.pdf")
    End Sub

    Private Sub Loesung1c_Click(sender As System.Object, e As System.EventArgs) Handles Loesung1c.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Expo/Expo_Aufgabe8c.pdf")
    End Sub

    Private Sub Loesung1d_Click(sender As System.Object, e As System.EventArgs) Handles Loesung1d.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Expo/Expo_Aufgabe8d.pdf")
    End Sub

    Private Sub Loesung2_Click(sender As System.Object, e As System.EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Expo/Expo_Aufgabe9.pdf")
    End Sub

    Private Sub Loesung2a_Click(sender As System.Object, e As System.EventArgs) Handles Loesung2a.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Expo/Expo_Aufgabe9a.pdf")
    End Sub

    Private Sub Loesung2b_Click(sender As System.Object, e As System.EventArgs) Handles Loesung2b.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Expo/Expo_Aufgabe9b.pdf")
    End Sub

    Private Sub Loesung3_Click(sender As System.Object, e As System.EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Expo/Expo_Aufgabe10.pdf")
    End Sub

    Private Sub Loesung3a_Click(sender As System.Object, e As System.EventArgs) Handles Loesung3a.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Expo/Expo_Aufgabe10a.pdf")
    End Sub

    Private Sub Loesung3b_Click(sender As System.Object, e As System.EventArgs) Handles Loesung3b.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Expo/Expo_Aufgabe10b.pdf")
    End Sub

    Private Sub Loesung4_Click(sender As System.Object, e As System.EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Expo/Expo_Aufgabe11.pdf")
    End Sub

    Private Sub Loesung4a_Click(sender As System.Object, e As System.EventArgs) Handles Loesung4a.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Expo/Expo_Aufgabe11a.pdf")
    End Sub

    Private Sub Loesung4b_Click(sender As System.Object, e As System.EventArgs) Handles Loesung4b.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Expo/Expo_Aufgabe11b.pdf")
    End Sub

    Private Sub Loesung5_Click(sender As System.Object, e As System.EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Expo/Expo_Aufgabe12.pdf")
    End Sub

    Private Sub Loesung5a_Click(sender As System.Object, e As System.EventArgs) Handles Loesung5a.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Expo/Expo_Aufgabe12a.pdf")
    End Sub

    Private Sub Loesung5b_Click(sender As System.Object, e As System.EventArgs) Handles Loesung5b.Click
        System.Diagnostics.Process.Start("https://www.solutions.example/Expo/Expo_Aufgabe12b.pdf")
    End Sub

    ''' <summary>
    ''' Fills each exercise box with its formula, then fakes superscripts. For each exponent, it
    ''' selects the characters by offset, gives them a small bold font and lifts them with
    ''' SelectionCharOffset. Offsets count from the start of the whole string, and each vbLf counts
    ''' as one character, just as the control stores line breaks. Editing any text, even a single
    ''' space, therefore shifts every later offset in that box, and the SelectionStart values must
    ''' be recounted.
    ''' </summary>
    Private Sub Expo2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The three rows are the numerator row, the operator row with the fraction bar, and the
        ' denominator row. The first row here is 19 characters and the vbLf is index 19, so row
        ' two starts at 20. Index 25 is then the final 4 of 0,3754 and index 34 the 4 after the
        ' closing bracket, which gives 0,375 to the fourth times (8/3) to the fourth.
        Text1.Text = "                8  " & vbLf & "0,3754 * (---)4 = " & vbLf & "                3 "
        Text1.SelectionStart = 25
        Text1.SelectionLength = 1
        ' Font and offset apply to whatever is currently selected, so these two lines must come
        ' after the SelectionStart and SelectionLength lines for the same exponent. The offset of
        ' 4 raises the glyph by that many pixels above the baseline.
        Text1.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1.SelectionCharOffset = 4
        Text1.SelectionStart = 34
        Text1.SelectionLength = 1
        Text1.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1.SelectionCharOffset = 4

        ' The first row is 26 characters, so row two starts at 27. Offset 35 is the 3 after (16
        ' 1/5), 46 the 3 after (2 2/9) and 51 the 3 of 63.
        Text1a.Text = "       1            2     " & vbLf & "(16 ---)3 * (2 ---)3 : 63 = " & vbLf & "       5            9 "
        Text1a.SelectionStart = 35
        Text1a.SelectionLength = 1
        Text1a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1a.SelectionCharOffset = 4
        Text1a.SelectionStart = 46
        Text1a.SelectionLength = 1
        Text1a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1a.SelectionCharOffset = 4
        Text1a.SelectionStart = 51
        Text1a.SelectionLength = 1
        Text1a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1a.SelectionCharOffset = 4

        ' Offsets 2, 8 and 14 fall in the first row and turn 153, 283 and 353 into 15, 28 and 35
        ' cubed. Rows start at 0, 19 and 46, so 60 is the last 3 of 1473 in the denominator.
        Text1b.Text = "153 * 283 * 353   " & vbLf & "-------------------- =    " & vbLf & "           1473"
        Text1b.SelectionStart = 2
        Text1b.SelectionLength = 1
        Text1b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1b.SelectionCharOffset = 4
        Text1b.SelectionStart = 8
        Text1b.SelectionLength = 1
        Text1b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1b.SelectionCharOffset = 4
        Text1b.SelectionStart = 14
        Text1b.SelectionLength = 1
        Text1b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1b.SelectionCharOffset = 4
        Text1b.SelectionStart = 60
        Text1b.SelectionLength = 1
        Text1b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1b.SelectionCharOffset = 4

        ' Single-row exercise: offset 4 raises the exponent outside the bracket and 11 the one
        ' inside, so it reads (-a) to the fourth times -(a to the fourth).
        Text1c.Text = "(-a)4 * (-a4) = "
        Text1c.SelectionStart = 4
        Text1c.SelectionLength = 1
        Text1c.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1c.SelectionCharOffset = 4
        Text1c.SelectionStart = 11
        Text1c.SelectionLength = 1
        Text1c.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1c.SelectionCharOffset = 4

        ' Rows start at 0, 9 and 24. Offsets 5 and 7 raise the exponents of a and x in the
        ' numerator, and 29 and 31 raise those in the denominator.
        Text1d.Text = "   8a3x2" & vbLf & " ----------- =" & vbLf & "  18a2x3"
        Text1d.SelectionStart = 5
        Text1d.SelectionLength = 1
        Text1d.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1d.SelectionCharOffset = 4
        Text1d.SelectionStart = 7
        Text1d.SelectionLength = 1
        Text1d.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1d.SelectionCharOffset = 4
        Text1d.SelectionStart = 29
        Text1d.SelectionLength = 1
        Text1d.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1d.SelectionCharOffset = 4
        Text1d.SelectionStart = 31
        Text1d.SelectionLength = 1
        Text1d.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text1d.SelectionCharOffset = 4

        ' Each exponent is a single digit, so every selection has length 1. The numerator's are at
        ' 7, 9 and 11, directly after u, v and w, and the denominator's are at 50, 52 and 54.
        Text2.Text = "  1540u7v5w6      " & vbLf & "------------------- = " & vbLf & "    858u3v8w4"
        Text2.SelectionStart = 7
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2.SelectionCharOffset = 4
        Text2.SelectionStart = 9
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2.SelectionCharOffset = 4
        Text2.SelectionStart = 11
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2.SelectionCharOffset = 4
        Text2.SelectionStart = 50
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2.SelectionCharOffset = 4
        Text2.SelectionStart = 52
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2.SelectionCharOffset = 4
        Text2.SelectionStart = 54
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2.SelectionCharOffset = 4

        ' Only exponents are raised; coefficients, letters and signs stay on the baseline. Inside
        ' m2 - n2, only offsets 11 and 16 are lifted.
        Text2a.Text = "    357l3(m2 - n2)n2" & vbLf & " ----------------------- =" & vbLf & "    273m2(m + n)l4"
        Text2a.SelectionStart = 8
        Text2a.SelectionLength = 1
        Text2a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2a.SelectionCharOffset = 4
        Text2a.SelectionStart = 11
        Text2a.SelectionLength = 1
        Text2a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2a.SelectionCharOffset = 4
        Text2a.SelectionStart = 16
        Text2a.SelectionLength = 1
        Text2a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2a.SelectionCharOffset = 4
        Text2a.SelectionStart = 19
        Text2a.SelectionLength = 1
        Text2a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2a.SelectionCharOffset = 4
        Text2a.SelectionStart = 56
        Text2a.SelectionLength = 1
        Text2a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2a.SelectionCharOffset = 4
        Text2a.SelectionStart = 65
        Text2a.SelectionLength = 1
        Text2a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2a.SelectionCharOffset = 4

        ' Offset 12 is the 2 after (a + b) and 20 the 2 after (d - c). In the denominator only (c
        ' - d) has an exponent, at 67, and (b + a) has none.
        Text2b.Text = "   57(a + b)2(d - c)2    " & vbLf & "------------------------- =" & vbLf & "   119(c - d)3(b + a) "
        Text2b.SelectionStart = 12
        Text2b.SelectionLength = 1
        Text2b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2b.SelectionCharOffset = 4
        Text2b.SelectionStart = 20
        Text2b.SelectionLength = 1
        Text2b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2b.SelectionCharOffset = 4
        Text2b.SelectionStart = 67
        Text2b.SelectionLength = 1
        Text2b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2b.SelectionCharOffset = 4

        ' Each offset points at the digit right after a closing bracket: two powers in the
        ' numerator and three in the denominator.
        Text3.Text = "        (6abx)3 * (10aby)4" & vbLf & "--------------------------------- =" & vbLf & " (4ab)4 * (3ax)3 * (25by)2  "
        Text3.SelectionStart = 14
        Text3.SelectionLength = 1
        Text3.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3.SelectionCharOffset = 4
        Text3.SelectionStart = 25
        Text3.SelectionLength = 1
        Text3.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3.SelectionCharOffset = 4
        Text3.SelectionStart = 69
        Text3.SelectionLength = 1
        Text3.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3.SelectionCharOffset = 4
        Text3.SelectionStart = 78
        Text3.SelectionLength = 1
        Text3.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3.SelectionCharOffset = 4
        Text3.SelectionStart = 88
        Text3.SelectionLength = 1
        Text3.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3.SelectionCharOffset = 4

        ' Same layout as Text3, with three bracketed powers on top and two below.
        Text3a.Text = "   (3ab)2 * (4ac)3 * (5bc)4 " & vbLf & "--------------------------------- =" & vbLf & "       (25abc)2 * (6abc)3 "
        Text3a.SelectionStart = 8
        Text3a.SelectionLength = 1
        Text3a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3a.SelectionCharOffset = 4
        Text3a.SelectionStart = 17
        Text3a.SelectionLength = 1
        Text3a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3a.SelectionCharOffset = 4
        Text3a.SelectionStart = 26
        Text3a.SelectionLength = 1
        Text3a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3a.SelectionCharOffset = 4
        Text3a.SelectionStart = 79
        Text3a.SelectionLength = 1
        Text3a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3a.SelectionCharOffset = 4
        Text3a.SelectionStart = 89
        Text3a.SelectionLength = 1
        Text3a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3a.SelectionCharOffset = 4

        ' Three fraction columns over three rows need fifteen raised spots. The statement
        ' continues on the next source line after the & operator, and that break adds nothing to
        ' the text.
        Text3b.Text = "   u3 * v5           u2 * v3           x4 * y7  " & vbLf & "(-----------)9 * (-----------)9 : (-----------)9 =" & vbLf &
             "   x4 * y6           x3 * y5          u6 * y10  "
        Text3b.SelectionStart = 4
        Text3b.SelectionLength = 1
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3b.SelectionCharOffset = 4
        Text3b.SelectionStart = 9
        Text3b.SelectionLength = 1
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3b.SelectionCharOffset = 4
        Text3b.SelectionStart = 22
        Text3b.SelectionLength = 1
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3b.SelectionCharOffset = 4
        Text3b.SelectionStart = 27
        Text3b.SelectionLength = 1
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3b.SelectionCharOffset = 4
        Text3b.SelectionStart = 40
        Text3b.SelectionLength = 1
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3b.SelectionCharOffset = 4
        Text3b.SelectionStart = 45
        Text3b.SelectionLength = 1
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3b.SelectionCharOffset = 4
        Text3b.SelectionStart = 62
        Text3b.SelectionLength = 1
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3b.SelectionCharOffset = 4
        Text3b.SelectionStart = 79
        Text3b.SelectionLength = 1
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3b.SelectionCharOffset = 4
        Text3b.SelectionStart = 96
        Text3b.SelectionLength = 1
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3b.SelectionCharOffset = 4
        Text3b.SelectionStart = 104
        Text3b.SelectionLength = 1
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3b.SelectionCharOffset = 4
        Text3b.SelectionStart = 109
        Text3b.SelectionLength = 1
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3b.SelectionCharOffset = 4
        Text3b.SelectionStart = 122
        Text3b.SelectionLength = 1
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3b.SelectionCharOffset = 4
        Text3b.SelectionStart = 127
        Text3b.SelectionLength = 1
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3b.SelectionCharOffset = 4
        Text3b.SelectionStart = 139
        Text3b.SelectionLength = 1
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3b.SelectionCharOffset = 4
        ' The only two-character exponent in this box: length 2 lifts both digits of the 10 on y
        ' together.
        Text3b.SelectionStart = 144
        Text3b.SelectionLength = 2
        Text3b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text3b.SelectionCharOffset = 4

        ' Only the middle fraction and the three bracket powers carry exponents; the outer
        ' fractions' contents have none, so the first raised character is the 2 of x2 at offset
        ' 20.
        Text4.Text = "  a - x            x2 - y2          x - a  " & vbLf & "(--------)3 * (-----------)2 : (--------)3 =" & vbLf & "   x - y           b2 - x2          x - b"
        Text4.SelectionStart = 20
        Text4.SelectionLength = 1
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4.SelectionCharOffset = 4
        Text4.SelectionStart = 25
        Text4.SelectionLength = 1
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4.SelectionCharOffset = 4
        Text4.SelectionStart = 54
        Text4.SelectionLength = 1
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4.SelectionCharOffset = 4
        Text4.SelectionStart = 71
        Text4.SelectionLength = 1
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4.SelectionCharOffset = 4
        Text4.SelectionStart = 85
        Text4.SelectionLength = 1
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4.SelectionCharOffset = 4
        Text4.SelectionStart = 109
        Text4.SelectionLength = 1
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4.SelectionCharOffset = 4
        Text4.SelectionStart = 114
        Text4.SelectionLength = 1
        Text4.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4.SelectionCharOffset = 4

        ' Exponents here are expressions such as 3x-4 or x-5, so each selection spans the whole
        ' exponent. Offset 11 with length 4 lifts 3x-4 after (m + n), and 57 and 62 cover 4-3x and
        ' 3x-6 in the third numerator.
        Text4a.Text = "    (m + n)3x-4                  n2x-5                  m4-3xn3x-6 " & vbLf & "(------------------ : ------------------------) * ------------------- =" & vbLf &
             "         mx-1n           m4x-3(m + n)3-2x           (m + n)x-2  "
        Text4a.SelectionStart = 11
        Text4a.SelectionLength = 4
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4a.SelectionCharOffset = 4
        Text4a.SelectionStart = 34
        Text4a.SelectionLength = 4
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4a.SelectionCharOffset = 4
        Text4a.SelectionStart = 57
        Text4a.SelectionLength = 4
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4a.SelectionCharOffset = 4
        Text4a.SelectionStart = 62
        Text4a.SelectionLength = 4
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4a.SelectionCharOffset = 4
        ' Rows start at 0, 68 and 140, so 150 with length 3 is the x-1 after m. A length longer
        ' than the exponent would lift the neighbouring letter too.
        Text4a.SelectionStart = 150
        Text4a.SelectionLength = 3
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4a.SelectionCharOffset = 4
        Text4a.SelectionStart = 166
        Text4a.SelectionLength = 4
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4a.SelectionCharOffset = 4
        Text4a.SelectionStart = 177
        Text4a.SelectionLength = 4
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4a.SelectionCharOffset = 4
        Text4a.SelectionStart = 199
        Text4a.SelectionLength = 4
        Text4a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4a.SelectionCharOffset = 4


        ' Twelve single-digit exponents. A variable with exponent 1, such as the y in 3b3y, is
        ' left on the baseline.
        Text4b.Text = "    3b3y             5x2y2           5b2y6" & vbLf & "(----------)3 * (-----------)3 : (----------)2 =" & vbLf & "    2ax2            3a2b2             4a4  "
        Text4b.SelectionStart = 6
        Text4b.SelectionLength = 1
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4b.SelectionCharOffset = 4
        Text4b.SelectionStart = 23
        Text4b.SelectionLength = 1
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4b.SelectionCharOffset = 4
        Text4b.SelectionStart = 25
        Text4b.SelectionLength = 1
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4b.SelectionCharOffset = 4
        Text4b.SelectionStart = 39
        Text4b.SelectionLength = 1
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4b.SelectionCharOffset = 4
        Text4b.SelectionStart = 41
        Text4b.SelectionLength = 1
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4b.SelectionCharOffset = 4
        Text4b.SelectionStart = 55
        Text4b.SelectionLength = 1
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4b.SelectionCharOffset = 4
        Text4b.SelectionStart = 72
        Text4b.SelectionLength = 1
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4b.SelectionCharOffset = 4
        Text4b.SelectionStart = 88
        Text4b.SelectionLength = 1
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4b.SelectionCharOffset = 4
        Text4b.SelectionStart = 99
        Text4b.SelectionLength = 1
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4b.SelectionCharOffset = 4
        Text4b.SelectionStart = 114
        Text4b.SelectionLength = 1
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4b.SelectionCharOffset = 4
        Text4b.SelectionStart = 116
        Text4b.SelectionLength = 1
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4b.SelectionCharOffset = 4
        Text4b.SelectionStart = 132
        Text4b.SelectionLength = 1
        Text4b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text4b.SelectionCharOffset = 4

        ' A sum of three fractions. The numerators 1 - r2 and 2r3 carry one exponent each, at 6
        ' and 29, and each denominator power of r has one as well.
        Text5.Text = " 1 - r2       1 + r        2r3    " & vbLf & "--------- + --------- - ------- =" & vbLf & "      r8           r6           r5 "
        Text5.SelectionStart = 6
        Text5.SelectionLength = 1
        Text5.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5.SelectionCharOffset = 4
        Text5.SelectionStart = 29
        Text5.SelectionLength = 1
        Text5.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5.SelectionCharOffset = 4
        Text5.SelectionStart = 76
        Text5.SelectionLength = 1
        Text5.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5.SelectionCharOffset = 4
        Text5.SelectionStart = 89
        Text5.SelectionLength = 1
        Text5.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5.SelectionCharOffset = 4
        Text5.SelectionStart = 102
        Text5.SelectionLength = 1
        Text5.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5.SelectionCharOffset = 4


        ' Selection length equals the exponent's character count: 3 for 7-x, 2 for 3n and for the
        ' 10 of 210, 4 for 2-3x and 2n+1, and 1 for plain digits such as the 4 of 34.
        Text5a.Text = "       34 * a7-x * b3n * 245" & vbLf & "------------------------------------- = " & vbLf & "   53 * a2-3x * 210 * b2n+1 * 65"
        Text5a.SelectionStart = 8
        Text5a.SelectionLength = 1
        Text5a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5a.SelectionCharOffset = 4
        Text5a.SelectionStart = 13
        Text5a.SelectionLength = 3
        Text5a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5a.SelectionCharOffset = 4
        Text5a.SelectionStart = 20
        Text5a.SelectionLength = 2
        Text5a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5a.SelectionCharOffset = 4
        Text5a.SelectionStart = 27
        Text5a.SelectionLength = 1
        Text5a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5a.SelectionCharOffset = 4
        Text5a.SelectionStart = 74
        Text5a.SelectionLength = 1
        Text5a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5a.SelectionCharOffset = 4
        Text5a.SelectionStart = 79
        Text5a.SelectionLength = 4
        Text5a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5a.SelectionCharOffset = 4
        Text5a.SelectionStart = 87
        Text5a.SelectionLength = 2
        Text5a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5a.SelectionCharOffset = 4
        Text5a.SelectionStart = 93
        Text5a.SelectionLength = 4
        Text5a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5a.SelectionCharOffset = 4
        Text5a.SelectionStart = 101
        Text5a.SelectionLength = 1
        Text5a.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5a.SelectionCharOffset = 4

        ' Only the denominators carry exponents, at 98, 113 and 128 in the third row, which raise
        ' the 9, 8 and 7 after each (a - 3).
        Text5b.Text = "     18              2a                1  " & vbLf & "------------ - ------------- - ----------- = " & vbLf & "  (a - 3)9       (a - 3)8       (a - 3)7"
        Text5b.SelectionStart = 98
        Text5b.SelectionLength = 1
        Text5b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5b.SelectionCharOffset = 4
        Text5b.SelectionStart = 113
        Text5b.SelectionLength = 1
        Text5b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5b.SelectionCharOffset = 4
        Text5b.SelectionStart = 128
        Text5b.SelectionLength = 1
        Text5b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text5b.SelectionCharOffset = 4
    End Sub
End Class
End Namespace
