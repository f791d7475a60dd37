Namespace Expo
''' <summary>
''' One exercise page. Tasks with an answer box rewrite their text on click to leave a gap for the
''' box. The others only reveal a solution button that opens a PDF.
''' </summary>
Public Class Expo12
    ''' <summary>
    ''' Holds the calculator process started in Rechner_Click, which reads it straight back to wait
    ''' for and move its window; no other method in this class uses it.
    ''' </summary>
    Private p As Process
    ''' <summary>
    ''' The two flags are separate bits (1 and 2), so adding them as Rechner_Click does gives 3, the
    ''' same as combining them with Or. Together they make SetWindowPos ignore the position and size
    ''' it is given.
    ''' </summary>
    Public Const SWP_NOSIZE = &H1
    Public Const SWP_NOMOVE = &H2
    ''' <summary>
    ''' Every task-label click resets this to 0, and only the wrong-answer branch of
    ''' Eintrag8_Keypress sets it to 1; no code in this class reads it.
    ''' </summary>
    Dim a As Integer

    ''' <summary>
    ''' Declares the user32 SetWindowPos function through platform invoke. SetLastError lets
    ''' Marshal.GetLastWin32Error report why a call failed, though the Boolean result is not
    ''' examined where the function is called.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)> _
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    End Function

    ''' <summary>
    ''' This task has no answer box, so clicking it goes straight to the solution button. Disabling
    ''' the label stops the click handler from running a second time.
    ''' </summary>
    Private Sub Aufgabe1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1.Click
        a = 0
        Aufgabe1.Enabled = False
        ' The button is made visible before Focus is called, because a hidden control cannot take
        ' the focus and the call would have no effect.
        Loesung1.Visible = True
        Loesung1.Focus()
    End Sub
    ''' <summary>
    ''' Unlike Aufgabe1, this task has an answer box. The label text is rewritten to open a gap,
    ''' Eintrag3 is shown over it, and Eintrag3_Keypress then decides whether Loesung1a appears.
    ''' </summary>
    Private Sub Aufgabe1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1a.Click
        ' The run of spaces must stay as wide as Eintrag3, which sits over this text at its
        ' designer location. Editing the wording can push the gap away from the box.
        Text1a.Text = "Ein radioaktiver Stoff ist nach 948 Jahren auf 70% seiner" & vbLf _
            & "ursprünglichen Masse zerfallen. In wie viel Jahren ist er auf die" & vbLf _
            & "Hälfte zerfallen? Nach             Jahren."
        a = 0
        Aufgabe1a.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
    End Sub
    ''' <summary>
    ''' Aufgabe2 has no box, so it follows the Aufgabe1 pattern and goes straight to Loesung2.
    ''' </summary>
    Private Sub Aufgabe2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2.Click
        a = 0
        Aufgabe2.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
    End Sub
    Private Sub Aufgabe3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3.Click
        ' Eintrag8 covers the gap after "Noch" on the second line. The question on the third line
        ' gets no gap, and Eintrag8_Keypress checks only the five-minute value.
        Text3.Text = "Nach jeder Minute zerfällt eine Substanz von 9 mg um 30%." & vbLf & "Wie viel ist noch nach 5 Minuten vorhanden?         Noch          mg." & vbLf & "Nach wie viel Minuten sind es noch 1 mg? "
        a = 0
        Aufgabe3.Enabled = False
        Eintrag8.Visible = True
        Eintrag8.Focus()
    End Sub
    ''' <summary>
    ''' Aufgabe3a has no box of its own either, so its click only reveals Loesung3a.
    ''' </summary>
    Private Sub Aufgabe3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3a.Click
        a = 0
        Aufgabe3a.Enabled = False
        Loesung3a.Visible = True
        Loesung3a.Focus()
    End Sub
    Private Sub Aufgabe4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe4.Click
        ' Eintrag12 sits in the gap after "Auf" on the third line. Its expected entry uses a comma
        ' for the cents and no thousands separator.
        Text4.Text = "Auf welchen Betrag wächst ein Kapital an, wenn 7 Jahre lang" & vbLf & "zu Beginn eines Jahres 3 500 € eingezahlt werden und der Zinssatz " & vbLf & "5,75% beträgt? Auf                      €."
        a = 0
        Aufgabe4.Enabled = False
        Eintrag12.Visible = True
        Eintrag12.Focus()
    End Sub
    Private Sub Aufgabe4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe4a.Click
        a = 0
        Aufgabe4a.Enabled = False
        Loesung4a.Visible = True
        Loesung4a.Focus()
    End Sub
    Private Sub Aufgabe5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe5.Click
        ' The gap takes the fifth line after "Es sind", so Eintrag15 has to sit on that line. Its
        ' expected answer is a plain digit string, without the space that "50 000" has in the
        ' text.
        Text5.Text = "Ein Holzbestand von 50 000 fm würde ohne Umwelteinflüsse " & vbLf & "jährlich um 3,5%, wachsen, tatsächlich wächst er nur noch um " & vbLf & "2,5%. Wie hoch ist der finanzielle Verlust, wenn der Zuwachs nach " & vbLf & "20 Jahren geschlagen und für 85 € pro fm verkauft wird? Es sind" & vbLf & "                  €."
        a = 0
        Aufgabe5.Enabled = False
        Eintrag15.Visible = True
        Eintrag15.Focus()
    End Sub
    Private Sub Aufgabe5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe5a.Click
        a = 0
        Aufgabe5a.Enabled = False
        Loesung5a.Visible = True
        Loesung5a.Focus()
    End Sub
    Private Sub Aufgabe6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe6.Click
        ' The text asks two questions, but only the second one, the temperature after 4 minutes,
        ' has a gap at the end of the fifth line. Eintrag18 checks only that value.
        Text6.Text = "Der Temperaturunterschied zwischen einem Joghurt aus dem" & vbLf & "Kühlschrank mit 6° und der Umgebungstemperatur beträgt 15°. Er " & vbLf & "nimmt pro Minute auf 4/10 des Ausgangswertes ab. Nach wie viel " & vbLf & "Minuten ist der Unterschied kleiner als 0,01°? " & vbLf & "Welche Temperatur hat der Joghurt nach 4 Minuten?               Grad."
        a = 0
        Aufgabe6.Enabled = False
        Eintrag18.Visible = True
        Eintrag18.Focus()
    End Sub
    Private Sub Aufgabe6a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe6a.Click
        a = 0
        Aufgabe6a.Enabled = False
        Loesung6a.Visible = True
        Loesung6a.Focus()
    End Sub
    Private Sub Aufgabe7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe7.Click
        ' The gap after "Nach" on the fourth line is for Eintrag21, which expects a whole number
        ' of years.
        Text7.Text = "Nach wie viel Jahren sind auf einem Ratensparvertrag 10 000 €," & vbLf & "wenn jeweils zu Beginn im ersten Jahr 5 000 € und in den nächsten " & vbLf & "Jahren 450 € zu einem Zinssatz von 5,25% eingezahlt werden? " & vbLf & "Nach         Jahren."
        a = 0
        Aufgabe7.Enabled = False
        Eintrag21.Visible = True
        Eintrag21.Focus()
    End Sub
    Private Sub Aufgabe7a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe7a.Click
        a = 0
        Aufgabe7a.Enabled = False
        Loesung7a.Visible = True
        Loesung7a.Focus()
    End Sub
    Private Sub Aufgabe8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe8.Click
        ' The gap after "Nach" on the third line is for Eintrag23, which expects a whole number of
        ' years.
        Text8.Text = "Nach wie viel Jahren würde eine Tierpopulation von 2 500 Tieren " & vbLf & "ausgerottet sein, wenn sie zwar jährlich um 7,5% zunimmt, aber " & vbLf & "250 Tiere jährlich durch Bejagung verloren gehen? Nach          Jahren.      "
        a = 0
        Aufgabe8.Enabled = False
        Eintrag23.Visible = True
        Eintrag23.Focus()
    End Sub
    Private Sub Aufgabe8a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe8a.Click
        a = 0
        Aufgabe8a.Enabled = False
        Loesung8a.Visible = True
        Loesung8a.Focus()
    End Sub
    ''' <summary>
    ''' The next page is made visible before this one closes.
    ''' </summary>
    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        ' Label22 moves forward to Expo13 and Label4 back to Expo0; both forms are reached through
        ' their Visual Basic default form instances.
        Expo13.Visible = True
        Close()
    End Sub
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Expo0.Visible = True
        Close()
    End Sub
    ''' <summary>
    ''' Starts the Windows calculator and raises its window above all normal windows, so it stays
    ''' visible while the exercise page is used.
    ''' </summary>
    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        p = Process.Start("calc.exe")
        ' If the launched process has already exited, the window is left where it is.
        Try
            ' WaitForInputIdle blocks until the calculator's message loop is idle, which is when
            ' its MainWindowHandle is ready. It also throws InvalidOperationException when the
            ' process has no graphical interface, and the empty Catch swallows that case too.
            p.WaitForInputIdle()
            ' The handle value -1 is HWND_TOPMOST, which places the window above all non-topmost
            ' windows. With the flags adding up to 3, the zeros passed for X, Y, cx and cy are
            ' ignored, so only the Z-order changes.
            SetWindowPos(p.MainWindowHandle, -1, 0, 0, 0, 0, SWP_NOSIZE + SWP_NOMOVE)
        Catch ex As InvalidOperationException
        End Try
    End Sub

    ''' <summary>
    ''' Each answer box has a KeyPress handler of this shape. Enter triggers the check, an empty box
    ''' gets a prompt, a correct answer locks the box, and a wrong one is overwritten with the
    ''' expected string and locked.
    ''' </summary>
    Private Sub Eintrag3_Keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag3.KeyPress
        ' Only Enter triggers the check. The text is compared as an exact string with no trimming,
        ' so "1.5" or "1,5 " counts as wrong.
        If e.KeyChar = Chr(13) Then
            ' Each answer string is exactly as long as its box's MaxLength (here 4 for "1842").
            ' Changing an answer means changing that MaxLength too, or the right value cannot be
            ' typed.
            If Eintrag3.Text = "1842" Then
                MsgBox("Richtig")
                ' A correct entry only locks the box. For this task the solution button appears
                ' only after a wrong entry.
                Eintrag3.ReadOnly = True
            ElseIf Eintrag3.Text = "" Then
                ' Nothing changes state here, so the box stays editable, no solution button
                ' appears, and the user can type and press Enter again.
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                ' A wrong entry is replaced by the answer and locked, so each box is judged only
                ' once.
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' The expected string is written back exactly as it is compared above, so after a
                ' wrong entry the box shows the same text a correct entry would have.
                Eintrag3.Text = "1842"
                Eintrag3.ReadOnly = True
                ' For this box, Loesung1a is shown only on this branch, so a user who answers
                ' correctly never gets that PDF button.
                Loesung1a.Visible = True
                Loesung1a.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Because the match is exact, a more precise value such as "1,51" is judged wrong and replaced
    ''' by "1,5".
    ''' </summary>
    Private Sub Eintrag8_Keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag8.KeyPress
        If e.KeyChar = Chr(13) Then
            ' 9 mg · 0,7^5 = 9 · 0,16807 ≈ 1,51, entered with a comma decimal to one place.
            If Eintrag8.Text = "1,5" Then
                MsgBox("Richtig")
                Eintrag8.ReadOnly = True
                ' Here the solution button is shown on a correct answer as well as on a wrong one.
                Loesung3.Visible = True
                Loesung3.Focus()
            ElseIf Eintrag8.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag8.Text = "1,5"
                Eintrag8.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
                ' Only this wrong-answer branch sets a to 1. A correct entry leaves it at the 0
                ' set by Aufgabe3_Click.
                a = 1
            End If
        End If
    End Sub
    ''' <summary>
    ''' A value keyed with a dot, such as "30831.81", or with a thousands separator does not match
    ''' and is replaced by the expected string.
    ''' </summary>
    Private Sub Eintrag12_Keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag12.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Annuity due: 3500 · 1,0575 · (1,0575^7 − 1) / 0,0575 ≈ 3500 · 8,80909 ≈ 30831,81.
            ' The eight characters fill MaxLength 8.
            If Eintrag12.Text = "30831,81" Then
                ' A correct entry here shows no solution button; Loesung4 appears only after a
                ' wrong one.
                MsgBox("Richtig")
                Eintrag12.ReadOnly = True
            ElseIf Eintrag12.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag12.Text = "30831,81"
                Eintrag12.ReadOnly = True
                Loesung4.Visible = True
                Loesung4.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The answer is compared as a plain seven-digit string, so "1 492 481" or "1.492.481" is
    ''' treated as wrong and overwritten.
    ''' </summary>
    Private Sub Eintrag15_Keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag15.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag15.Text = "1492481" Then
                MsgBox("Richtig")
                Eintrag15.ReadOnly = True
            ElseIf Eintrag15.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag15.Text = "1492481"
                Eintrag15.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Like Eintrag8_Keypress, this handler shows its solution button, Loesung6, on both the
    ''' correct and the wrong branch.
    ''' </summary>
    Private Sub Eintrag18_Keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag18.KeyPress
        If e.KeyChar = Chr(13) Then
            ' The difference falls from 15° to 15 · 0,4^4 = 0,384° after 4 minutes. The joghurt
            ' approaches 6 + 15 = 21°, so 21 − 0,384 ≈ 20,6.
            If Eintrag18.Text = "20,6" Then
                MsgBox("Richtig")
                Eintrag18.ReadOnly = True
                Loesung6.Visible = True
                Loesung6.Focus()
            ElseIf Eintrag18.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag18.Text = "20,6"
                Eintrag18.ReadOnly = True
                Loesung6.Visible = True
                Loesung6.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The answer is the single character "7", so "07" or "7 Jahre" is judged wrong and replaced.
    ''' </summary>
    Private Sub Eintrag21_Keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag21.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag21.Text = "7" Then
                MsgBox("Richtig")
                Eintrag21.ReadOnly = True
            ElseIf Eintrag21.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag21.Text = "7"
                Eintrag21.ReadOnly = True
                Loesung7.Visible = True
                Loesung7.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Only "20" is accepted here. The unrounded "19,2" or a rounded-down "19" counts as wrong and
    ''' is overwritten.
    ''' </summary>
    Private Sub Eintrag23_Keypress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag23.KeyPress
        If e.KeyChar = Chr(13) Then
            ' The population is zero when 1,075^n · (2500 − 250/0,075) = −250/0,075, i.e. 1,075^n
            ' = 4. That gives n = ln 4 / ln 1,075 ≈ 19,2, rounded up to 20 whole years.
            If Eintrag23.Text = "20" Then
                MsgBox("Richtig")
                Eintrag23.ReadOnly = True
            ElseIf Eintrag23.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag23.Text = "20"
                Eintrag23.ReadOnly = True
                Loesung8.Visible = True
                Loesung8.Focus()
            End If
        End If
    End Sub

    Private Sub Loesung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        ' Process.Start with a URL hands it to the default browser. The PDF numbers follow the
        ' control names (Loesung1 → 78, Loesung1a → 78a), not the task numbers shown on the
        ' labels.
        Process.Start("https://www.uebungsserver.example/Expo/Expo_Aufgabe78.pdf")
    End Sub
    Private Sub Loesung1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1a.Click
        Process.Start("https://www.uebungsserver.example/Expo/Expo_Aufgabe78a.pdf")
    End Sub
    Private Sub Loesung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        Process.Start("https://www.uebungsserver.example/Expo/Expo_Aufgabe79.pdf")
    End Sub
    ''' <summary>
    ''' Loesung3 can be reached from either branch of Eintrag8_Keypress, not only after a wrong
    ''' answer.
    ''' </summary>
    Private Sub Loesung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        Process.Start("https://www.uebungsserver.example/Expo/Expo_Aufgabe80.pdf")
    End Sub
    Private Sub Loesung3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3a.Click
        Process.Start("https://www.uebungsserver.example/Expo/Expo_Aufgabe80a.pdf")
    End Sub
    Private Sub Loesung4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        Process.Start("https://www.uebungsserver.example/Expo/Expo_Aufgabe81.pdf")
    End Sub
    Private Sub Loesung4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4a.Click
        Process.Start("https://www.uebungsserver.example/Expo/Expo_Aufgabe81a.pdf")
    End Sub
    ''' <summary>
    ''' Each PDF number is 77 plus the digit in the control name, with the letter kept. For example,
    ''' Loesung5 opens 82 and Loesung5a opens 82a.
    ''' </summary>
    Private Sub Loesung5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        Process.Start("https://www.uebungsserver.example/Expo/Expo_Aufgabe82.pdf")
    End Sub
    Private Sub Loesung5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5a.Click
        Process.Start("https://www.uebungsserver.example/Expo/Expo_Aufgabe82a.pdf")
    End Sub
    Private Sub Loesung6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6.Click
        Process.Start("https://www.uebungsserver.example/Expo/Expo_Aufgabe83.pdf")
    End Sub
    Private Sub Loesung6a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6a.Click
        Process.Start("https://www.uebungsserver.example/Expo/Expo_Aufgabe83a.pdf")
    End Sub
    Private Sub Loesung7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung7.Click
        Process.Start("https://www.uebungsserver.example/Expo/Expo_Aufgabe84.pdf")
    End Sub
    Private Sub Loesung7a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung7a.Click
        Process.Start("https://www.uebungsserver.example/Expo/Expo_Aufgabe84a.pdf")
    End Sub
    Private Sub Loesung8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung8.Click
        ' Loesung8 opens PDF 85, the highest number on this page.
        Process.Start("https://www.uebungsserver.example/Expo/Expo_Aufgabe85.pdf")
    End Sub
    Private Sub Loesung8a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung8a.Click
        Process.Start("https://www.uebungsserver.example/Expo/Expo_Aufgabe85a.pdf")
    End Sub


End Class
End Namespace
