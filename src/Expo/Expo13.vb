' Runs one page of exponential-growth word problems in a Windows Forms window. Clicking a task
' button writes the question into its label, disables the button and reveals an answer box.
' Pressing Enter in that box compares the typed text with a fixed answer, locks the box and,
' depending on the task, reveals a link label that opens a solution document. Other buttons skip
' the answer box and reveal their solution link directly. Two labels switch to neighbouring pages,
' and a separate handler starts the Windows calculator and pins it above other windows.
Imports System.Runtime.InteropServices

Namespace Expo
Public Class Expo13
    ''' <summary>
    ''' Holds the calculator process from the most recent launch; each launch overwrites it.
    ''' </summary>
    Private p As System.Diagnostics.Process
    ''' <summary>
    ''' Win32 call that can change a window's Z order, position and size; here it is used once, to
    ''' raise the calculator to the topmost layer.
    ''' </summary>
    <DllImport("user32.dll", SetLastError:=True)> Private Shared Function SetWindowPos(hWnd As IntPtr, _
       hWndInsertAfter As IntPtr, X As Int32, Y As Int32, cx As Int32, cy As Int32, uFlags As UInt32) _
       As Boolean
    End Function
    ''' <summary>
    ''' Flags for the uFlags argument; combined with Or, they make SetWindowPos ignore X, Y, cx and
    ''' cy so that only the Z order changes.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = 1
    Public Const SWP_NOMOVE As Integer = 2
    ''' <summary>
    ''' Each task or follow-up button resets this to 0, and the wrong-answer branches of Eintrag7,
    ''' Eintrag11 and Eintrag15 set it to 1.
    ''' </summary>
    Private a As Integer
    ''' <summary>
    ''' Chr(10) is a line feed, so the question appears as several lines in the label. Disabling the
    ''' button keeps a second click from rewriting the question. Focusing the answer box sends the
    ''' next Enter key straight to Eintrag1_Keypress.
    ''' </summary>
    Private Sub Aufgabe1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1.Click
        Text1.Text = "Von täglich 2 mg eines Medikaments werden 20% " + Chr(10) + _
                    "ausgeschieden. Am wievielten Tag hat ein Patient 9,9 mg im " + Chr(10) + _
                    "Körper? Am         Tag."
        a = 0
        Aufgabe1.Enabled = False
        Eintrag1.Visible = True
        Eintrag1.Focus()
    End Sub
    ''' <summary>
    ''' Follow-up task with no answer box: the click only reveals its solution link and disables
    ''' itself so the link stays the single way forward.
    ''' </summary>
    Private Sub Aufgabe1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1a.Click
        a = 0
        Aufgabe1a.Enabled = False
        Loesung1a.Visible = True
        Loesung1a.Focus()
    End Sub
    ''' <summary>
    ''' Same pattern as the first task, with Eintrag5 as the answer box that Eintrag5_Keypress
    ''' checks.
    ''' </summary>
    Private Sub Aufgabe2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2.Click
        Text2.Text = "Cholerabazillen vermehren sich exponentiell. Aus 400 sind" + Chr(10) + _
                     "nach 1 Stunde 3 600 geworden. Wie viel sind es nach 10 Stunden?" + Chr(10) + _
                     "Nach wie viel Sunden hat sich deren Anzahl verdoppelt?" + Chr(10) + _
                     "Nach                Stunden."
        a = 0
        Aufgabe2.Enabled = False
        Eintrag5.Visible = True
        Eintrag5.Focus()
    End Sub
    Private Sub Aufgabe2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2a.Click
        a = 0
        Aufgabe2a.Enabled = False
        Loesung2a.Visible = True
        Loesung2a.Focus()
    End Sub
    ''' <summary>
    ''' Same pattern, with Eintrag7 as the answer box; its handler reveals Loesung3 whether the
    ''' answer is right or wrong.
    ''' </summary>
    Private Sub Aufgabe3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3.Click
        Text3.Text = "Ein Bienenvolk ist innerhalb einer Woche von 50 000 Bienen" + Chr(10) + _
                     "auf 40 000 zurückgegangen. Nach wie viel Wochen ist die " + Chr(10) + _
                     "Population bei exponentieller Abnahme nur noch halb so groß? " + Chr(10) + _
                     "Nach          Wochen. In welcher Woche stirbt die letzte Biene? "
        a = 0
        Aufgabe3.Enabled = False
        Eintrag7.Visible = True
        Eintrag7.Focus()
    End Sub
    Private Sub Aufgabe3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3a.Click
        a = 0
        Aufgabe3a.Enabled = False
        Loesung3a.Visible = True
        Loesung3a.Focus()
    End Sub
    ''' <summary>
    ''' Same pattern, with Eintrag11 as the answer box. The text has five line-feed-separated lines,
    ''' so the label must be tall enough to show them all.
    ''' </summary>
    Private Sub Aufgabe4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe4.Click
        Text4.Text = "Eine Firma hat einen Umsatz von 300 Millionen €, im Jahr" + Chr(10) + _
                     "darauf einen von 375 Millionen. Welcher Umsatz ist In 3 Jahren" + Chr(10) + _
                     "zu erwarten, wenn der prozentuale Zuwachs gleich bleibt? Es" + Chr(10) + _
                     "sind                Mio zu erwarten. Nach wie viel Jahren überschreitet" + Chr(10) + _
                     "der Umsatz 650 Mio €? "
        a = 0
        Aufgabe4.Enabled = False
        Eintrag11.Visible = True
        Eintrag11.Focus()
    End Sub
    Private Sub Aufgabe4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe4a.Click
        a = 0
        Aufgabe4a.Enabled = False
        Loesung4a.Visible = True
        Loesung4a.Focus()
    End Sub
    ''' <summary>
    ''' Same pattern, with Eintrag15 as the answer box checked by Eintrag15_Keypress.
    ''' </summary>
    Private Sub Aufgabe5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe5.Click
        Text5.Text = "a) Ein Betrieb hat seinen Umsatz In 5 Jahren auf 4 Millionen €" + Chr(10) + _
                     "verdoppelt. Wie groß ist  der Wachstumsfaktor q? q =           " + Chr(10) + _
                     "b) Nach wie viel Jahren hat sich der Umsatz des Betriebes von" + Chr(10) + _
                     "60 Mio bei einem jährlichen prozentualen Wachstum von 9,5% " + Chr(10) + _
                     "auf 200 Mio gesteigert? "
        a = 0
        Aufgabe5.Enabled = False
        Eintrag15.Visible = True
        Eintrag15.Focus()
    End Sub
    ''' <summary>
    ''' Here the pairing is reversed compared with tasks 1 to 4: the plain button reveals a solution
    ''' link directly, while Aufgabe6a carries the question and the answer box.
    ''' </summary>
    Private Sub Aufgabe6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe6.Click
        a = 0
        Aufgabe6.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
    End Sub
    ''' <summary>
    ''' Opens the question checked by Eintrag18_Keypress; Loesung6a is made visible only when that
    ''' answer is wrong.
    ''' </summary>
    Private Sub Aufgabe6a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe6a.Click
        Text6a.Text = "2 Personen kennen eine Neuigkeit. Sie verbreitet sich in einer " + Chr(10) + _
                       "Stadt so, dass die Anzahl der 'Mitwisser' wöchentlich um 20% " + Chr(10) + _
                       "zunimmt. Nach wie viel Wochen hat sich die Neuigkeit in einer " + Chr(10) + _
                       "Stadt von 80 000 Einwohnern verbreitet? Nach             Wochen."
        a = 0
        Aufgabe6a.Enabled = False
        Eintrag18.Visible = True
        Eintrag18.Focus()
    End Sub
    ''' <summary>
    ''' Like Aufgabe6, this reveals its solution link without any answer check.
    ''' </summary>
    Private Sub Aufgabe7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe7.Click
        a = 0
        Aufgabe7.Enabled = False
        Loesung7.Visible = True
        Loesung7.Focus()
    End Sub
    ''' <summary>
    ''' Opens the question whose answer box, Eintrag21, reveals Loesung7a on both right and wrong
    ''' answers.
    ''' </summary>
    Private Sub Aufgabe7a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe7a.Click
        Text7a.Text = "Die Temperatur einer Tasse Kaffee von 50° kühlt jede Minute um" + Chr(10) + _
                      "2,7% ab. Nach wie viel Minuten beträgt ihre Temperatur 40°? " + Chr(10) + _
                      "Um wie viel Grad ist ihre Temperatur In den ersten " + Chr(10) + _
                      "10 Minuten gesunken? Um        °."
        a = 0
        Aufgabe7a.Enabled = False
        Eintrag21.Visible = True
        Eintrag21.Focus()
    End Sub
    ''' <summary>
    ''' Reveals Loesung8 directly; no answer box belongs to this button.
    ''' </summary>
    Private Sub Aufgabe8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe8.Click
        a = 0
        Aufgabe8.Enabled = False
        Loesung8.Visible = True
        Loesung8.Focus()
    End Sub
    ''' <summary>
    ''' Opens the question checked by Eintrag23_Keypress.
    ''' </summary>
    Private Sub Aufgabe8a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe8a.Click
        Text8a.Text = "Ein Computervirus verbreitet sich exponentiell und zwar nimmt " + Chr(10) + _
                     "die Anzahl der infizierten Computer um 27% pro Stunde zu. Im " + Chr(10) + _
                     "Moment sind 4 498 Computer betroffen. Vor wie viel Stunden " + Chr(10) + _
                     "wurde der 5. Computer infiziert? Vor             Stunden."
        a = 0
        Aufgabe8a.Enabled = False
        Eintrag23.Visible = True
        Eintrag23.Focus()
    End Sub
    ''' <summary>
    ''' Moves forward one page: the next form is shown first, then this one closes, so a page window
    ''' stays on screen throughout the switch.
    ''' </summary>
    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        Expo14.Visible = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Moves back to the start page in the same order: show the target form, then close this one.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Expo0.Visible = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Starts the calculator and pins it above other windows so it stays visible while the form is
    ''' used.
    ''' </summary>
    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        p = System.Diagnostics.Process.Start("calc.exe")
        ' If the launched process has already exited, the window is left where it is.
        Try
            ' WaitForInputIdle blocks until the calculator's message loop is idle, so
            ' MainWindowHandle refers to a created window rather than being zero.
            p.WaitForInputIdle()
            ' New IntPtr(-1) is the Win32 HWND_TOPMOST value, which places the window above all
            ' non-topmost windows.
            SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOMOVE Or SWP_NOSIZE)
        Catch ex As InvalidOperationException
        End Try
    End Sub
    ''' <summary>
    ''' Only the Enter key (Chr(13)) triggers a check; other keys type normally. The text must match
    ''' the expected answer exactly, so "20,0" or "20 " falls into the wrong branch and is
    ''' overwritten.
    ''' </summary>
    Private Sub Eintrag1_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag1.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag1.Text = "20" Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
            ElseIf Eintrag1.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag1.Text = "20"
                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The expected answer uses a decimal comma, so "0.315" typed with a point counts as wrong and
    ''' is replaced.
    ''' </summary>
    Private Sub Eintrag5_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag5.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag5.Text = "0,315" Then
                MsgBox("Richtig")
                Eintrag5.ReadOnly = True
            ElseIf Eintrag5.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag5.Text = "0,315"
                Eintrag5.ReadOnly = True
                Loesung2.Visible = True
                Loesung2.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Unlike Eintrag1, both the correct and the wrong branch reveal the solution link. Only the
    ''' wrong branch sets a to 1.
    ''' </summary>
    Private Sub Eintrag7_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag7.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag7.Text = "3,1" Then
                MsgBox("Richtig")
                Eintrag7.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
            ElseIf Eintrag7.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag7.Text = "3,1"
                Eintrag7.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
                a = 1
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same check as Eintrag7: the comma-formatted "585,9" must match exactly, and both outcomes
    ''' reveal Loesung4.
    ''' </summary>
    Private Sub Eintrag11_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag11.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag11.Text = "585,9" Then
                MsgBox("Richtig")
                Eintrag11.ReadOnly = True
                Loesung4.Visible = True
                Loesung4.Focus()
            ElseIf Eintrag11.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag11.Text = "585,9"
                Eintrag11.ReadOnly = True
                Loesung4.Visible = True
                Loesung4.Focus()
                a = 1
            End If
        End If
    End Sub
    ''' <summary>
    ''' Compares the typed text with "1,149" character for character. Both outcomes reveal Loesung5,
    ''' and only the wrong one sets a to 1.
    ''' </summary>
    Private Sub Eintrag15_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag15.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag15.Text = "1,149" Then
                MsgBox("Richtig")
                Eintrag15.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()
            ElseIf Eintrag15.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag15.Text = "1,149"
                Eintrag15.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()
                a = 1
            End If
        End If
    End Sub
    ''' <summary>
    ''' Like Eintrag1, only a wrong answer reveals the solution link (Loesung6a); a correct one just
    ''' locks the box.
    ''' </summary>
    Private Sub Eintrag18_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag18.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag18.Text = "58,1" Then
                MsgBox("Richtig")
                Eintrag18.ReadOnly = True
            ElseIf Eintrag18.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag18.Text = "58,1"
                Eintrag18.ReadOnly = True
                Loesung6a.Visible = True
                Loesung6a.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Both outcomes reveal Loesung7a. A correct answer locks the box exactly as the overwrite
    ''' branch does, so the two paths end in the same state.
    ''' </summary>
    Private Sub Eintrag21_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag21.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag21.Text = "12" Then
                MsgBox("Richtig")
                Eintrag21.ReadOnly = True
                Loesung7a.Visible = True
                Loesung7a.Focus()
            ElseIf Eintrag21.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag21.Text = "12"
                Eintrag21.ReadOnly = True
                Loesung7a.Visible = True
                Loesung7a.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Only a wrong answer reveals Loesung8a. After either outcome the box is read-only, so the
    ''' answer cannot be retyped.
    ''' </summary>
    Private Sub Eintrag23_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag23.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag23.Text = "28,9" Then
                MsgBox("Richtig")
                Eintrag23.ReadOnly = True
            ElseIf Eintrag23.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag23.Text = "28,9"
                Eintrag23.ReadOnly = True
                Loesung8a.Visible = True
                Loesung8a.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Process.Start hands the address to the shell, which opens the solution sheet in the default
    ''' viewer. Each Loesung label opens its own sheet in the same way.
    ''' </summary>
    Private Sub Loesung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        System.Diagnostics.Process.Start("https://www.loesungsblaetter.example/Expo/Expo_Aufgabe86.pdf")
    End Sub
    Private Sub Loesung1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1a.Click
        System.Diagnostics.Process.Start("https://www.loesungsblaetter.example/Expo/Expo_Aufgabe86a.pdf")
    End Sub
    ''' <summary>
    ''' Loesung2 is made visible only by the wrong-answer branch of Eintrag5_Keypress.
    ''' </summary>
    Private Sub Loesung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.loesungsblaetter.example/Expo/Expo_Aufgabe87.pdf")
    End Sub
    Private Sub Loesung2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2a.Click
        System.Diagnostics.Process.Start("https://www.loesungsblaetter.example/Expo/Expo_Aufgabe87a.pdf")
    End Sub
    ''' <summary>
    ''' Loesung3 is made visible by both branches of Eintrag7_Keypress, so the solution is offered
    ''' even after a correct answer.
    ''' </summary>
    Private Sub Loesung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.loesungsblaetter.example/Expo/Expo_Aufgabe88.pdf")
    End Sub
    Private Sub Loesung3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3a.Click
        System.Diagnostics.Process.Start("https://www.loesungsblaetter.example/Expo/Expo_Aufgabe88a.pdf")
    End Sub
    Private Sub Loesung4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.loesungsblaetter.example/Expo/Expo_Aufgabe89.pdf")
    End Sub
    Private Sub Loesung4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4a.Click
        System.Diagnostics.Process.Start("https://www.loesungsblaetter.example/Expo/Expo_Aufgabe89a.pdf")
    End Sub
    Private Sub Loesung5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.loesungsblaetter.example/Expo/Expo_Aufgabe90.pdf")
    End Sub
    ''' <summary>
    ''' Loesung6 is revealed by the Aufgabe6 button directly, not by an answer check.
    ''' </summary>
    Private Sub Loesung6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6.Click
        System.Diagnostics.Process.Start("https://www.loesungsblaetter.example/Expo/Expo_Aufgabe91.pdf")
    End Sub
    Private Sub Loesung6a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6a.Click
        System.Diagnostics.Process.Start("https://www.loesungsblaetter.example/Expo/Expo_Aufgabe91a.pdf")
    End Sub
    Private Sub Loesung7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung7.Click
        System.Diagnostics.Process.Start("https://www.loesungsblaetter.example/Expo/Expo_Aufgabe92.pdf")
    End Sub
    Private Sub Loesung7a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung7a.Click
        System.Diagnostics.Process.Start("https://www.loesungsblaetter.example/Expo/Expo_Aufgabe92a.pdf")
    End Sub
    Private Sub Loesung8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung8.Click
        System.Diagnostics.Process.Start("https://www.loesungsblaetter.example/Expo/Expo_Aufgabe93.pdf")
    End Sub
    ''' <summary>
    ''' Loesung8a is made visible by this form's code only in the wrong-answer branch of
    ''' Eintrag23_Keypress.
    ''' </summary>
    Private Sub Loesung8a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung8a.Click
        System.Diagnostics.Process.Start("https://www.loesungsblaetter.example/Expo/Expo_Aufgabe93a.pdf")
    End Sub
End Class
End Namespace
