Imports System.Windows.Forms
Imports System.Runtime.InteropServices

Namespace Expo
''' <summary>
''' One page of eight task pairs. Each "AufgabeN" label reveals either a solution button (plain
''' tasks) or an answer box "EintragN" (a-tasks). A checked answer box in turn reveals its
''' "LoesungNa" button.
''' </summary>
Public Class Expo11

   ''' <summary>
   ''' Holds the calculator process started by Rechner_Click. Each launch replaces the reference, so
   ''' only the most recent process is kept.
   ''' </summary>
   Private p As Process

   ''' <summary>
   ''' Win32 call used here only to change the calculator window's Z-order. Position and size stay
   ''' untouched because of the flags passed with it.
   ''' </summary>
   <DllImportAttribute("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)>
   Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
   End Function

   ''' <summary>
   ''' Win32 SetWindowPos flag values. When they are combined with Or, the call ignores its X, Y, cx
   ''' and cy arguments, so only the window order changes.
   ''' </summary>
   Public Const SWP_NOSIZE As Integer = 1
   Public Const SWP_NOMOVE As Integer = 2

   ''' <summary>
   ''' Reset to 0 whenever any task is revealed. It is set to 1 only in the wrong-answer branches of
   ''' Eintrag4, Eintrag8 and Eintrag12, and the other answer boxes leave it unchanged.
   ''' </summary>
   Dim a As Integer

   '' Buttons
   '' Aufgaben
   Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
      ' Only the first plain task rewrites its text. Aufgabe2 to Aufgabe8 reveal their button
      ' without touching any text, so their wording comes from the designer.
      Text1.Text = "Ein radioaktiver Stoff hat eine Halbwertszeit von 22 Minuten." & vbLf & "Nach wie viel Minuten hat seine Strahlung auf 10% abgenommen?"
      a = 0
      ' Disabling the label makes each task reveal once; later clicks on it do nothing.
      Aufgabe1.Enabled = False
      ' The button is made visible before Focus is called, because a hidden control cannot take
      ' the focus. Swapping these two lines would leave the focus where it was.
      Loesung1.Visible = True
      Loesung1.Focus()
   End Sub
   Private Sub Aufgabe1a_Click(sender As Object, e As EventArgs) Handles Aufgabe1a.Click
      ' The a-tasks rewrite their text with a run of spaces where the answer box sits. The box is
      ' placed over the text at fixed designer coordinates, so rewording the sentence moves the
      ' gap away from the box.
      Text1a.Text = "Die Strahlung eines radioaktiven Stoffes hat sich in 10 Jahren" & vbLf & "um 8% verringert. Welche Halbwertszeit hat der Stoff? " & vbLf & "Es sind        Jahre."
      a = 0
      Aufgabe1a.Enabled = False
      ' The answer box for task 1a is Eintrag2. The boxes are numbered 2, 4, 8, 12, 16, 20, 22 and
      ' 24 rather than 1 to 8, so each a-task's box has to be found through its handler, not by
      ' its number.
      Eintrag2.Visible = True
      Eintrag2.Focus()
   End Sub

   ''' <summary>
   ''' Plain tasks 2 to 8 repeat the reveal-once pattern of Aufgabe1: reset a, disable the label,
   ''' then show and focus the solution button.
   ''' </summary>
   Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
      a = 0
      Aufgabe2.Enabled = False
      Loesung2.Visible = True
      Loesung2.Focus()
   End Sub
   Private Sub Aufgabe2a_Click(sender As Object, e As EventArgs) Handles Aufgabe2a.Click
      ' The gap after "Im Jahr" takes the year checked in Eintrag4. The question about 2003 that
      ' follows has no answer box on this page.
      Text2a.Text = "Im Jahr 2 000 gab es 308 Millionen Internetnutzer, 2001 sind es" & vbLf & "492,8 Millionen. In welchem Jahr waren es 4 Millionen bei linearer" & vbLf & "Zunahme? Im Jahr             . Wie viel Nutzer sind es im Jahr 2003 bei" & vbLf & "exponentieller Zunahme? "
      a = 0
      Aufgabe2a.Enabled = False
      Eintrag4.Visible = True
      Eintrag4.Focus()
   End Sub

   Private Sub Aufgabe3_Click(sender As Object, e As EventArgs) Handles Aufgabe3.Click
      a = 0
      Aufgabe3.Enabled = False
      Loesung3.Visible = True
      Loesung3.Focus()
   End Sub
   Private Sub Aufgabe3a_Click(sender As Object, e As EventArgs) Handles Aufgabe3a.Click
      ' Eintrag8 checks only the compound-interest amount in the gap. The simple-interest question
      ' after it has no box.
      Text3a.Text = "10 000 € sind für 8 Jahre zu einem Zinssatz von 7% fest angelegt." & vbLf & "Wie viel € sind es nach 8 Jahren ? Es sind                      €. Auf wie viel " & vbLf & "€ wächst das Kapital nach 8 Jahren bei einfacher Verzinsung, kein " & vbLf & "Zinseszins? "
      a = 0
      Aufgabe3a.Enabled = False
      Eintrag8.Visible = True
      Eintrag8.Focus()
   End Sub

   Private Sub Aufgabe4_Click(sender As Object, e As EventArgs) Handles Aufgabe4.Click
      a = 0
      Aufgabe4.Enabled = False
      Loesung4.Visible = True
      Loesung4.Focus()
   End Sub

   Private Sub Aufgabe4a_Click(sender As Object, e As EventArgs) Handles Aufgabe4a.Click
      ' Eintrag12 checks only the count at 2,5 hours. The starting count asked for afterwards is
      ' not checked.
      Text4a.Text = "1 l Kuhmilch enthält 2 Stunden nach dem Melken 9 000 Keime, nach" & vbLf & "3 Stunden sind es 32 000. Wie viel Keime waren es nach 2,5 Stunden? " & vbLf & "Es waren                Keime. Wie viele waren es zu Beginn? "
      a = 0
      Aufgabe4a.Enabled = False
      Eintrag12.Visible = True
      Eintrag12.Focus()
   End Sub

   Private Sub Aufgabe5_Click(sender As Object, e As EventArgs) Handles Aufgabe5.Click
      a = 0
      Aufgabe5.Enabled = False
      Loesung5.Visible = True
      Loesung5.Focus()
   End Sub
   Private Sub Aufgabe5a_Click(sender As Object, e As EventArgs) Handles Aufgabe5a.Click
      ' Eintrag16 checks only the number of years until the value falls to 50 000 €. The value
      ' after 10 years has no box.
      Text5a.Text = "Eine Maschine kostet 400 000 €, sie wird jährlich mit 15% " & vbLf & "abgeschrieben. Welchen Wert hat die Maschine nach 10 Jahren?" & vbLf & "Nach wie viel Jahren ist sie noch 50 000 € wert?" & vbLf & "Nach        Jahren."
      a = 0
      Aufgabe5a.Enabled = False
      Eintrag16.Visible = True
      Eintrag16.Focus()
   End Sub


   Private Sub Aufgabe6_Click(sender As Object, e As EventArgs) Handles Aufgabe6.Click
      a = 0
      Aufgabe6.Enabled = False
      Loesung6.Visible = True
      Loesung6.Focus()
   End Sub

   Private Sub Aufgabe6a_Click(sender As Object, e As EventArgs) Handles Aufgabe6a.Click
      ' The gap in the last line takes the age checked in Eintrag20.
      Text6a.Text = "Der prozentuale Anteil von Kohlenstoff C-14 im Holz wird dazu " & vbLf & "benutzt, dessen Alter zu bestimmen. C-14 hat eine Halbwertszeit von " & vbLf & "5 570 Jahren. Wie alt ist ein Holz, wenn noch 70% C-14 vorhanden " & vbLf & "sind? Es ist                   Jahre alt."
      a = 0
      Aufgabe6a.Enabled = False
      Eintrag20.Visible = True
      Eintrag20.Focus()
   End Sub

   Private Sub Aufgabe7_Click(sender As Object, e As EventArgs) Handles Aufgabe7.Click
      a = 0
      Aufgabe7.Enabled = False
      Loesung7.Visible = True
      Loesung7.Focus()
   End Sub
   Private Sub Aufgabe7a_Click(sender As Object, e As EventArgs) Handles Aufgabe7a.Click
      ' Eintrag22 expects the larger of the two variants' final amounts, which is the amount after
      ' "Es sind".
      Text7a.Text = "Eine Jugendliche soll einen Zuschuss für einen Einkauf bekommen." & vbLf & "Sie hat 2 Varianten zur Auswahl. Variante 1: 10 € sofort und 14 Tage " & vbLf & "lang jeden Tag 2 € dazu. Variante 2: 2 Cent sofort und 14 Tage lang " & vbLf & "jeden Tag den Betrag verdoppelt. Wie hoch ist der höchste Betrag? " & vbLf & "Es sind                   €."
      a = 0
      Aufgabe7a.Enabled = False
      Eintrag22.Visible = True
      Eintrag22.Focus()
   End Sub

   Private Sub Aufgabe8_Click(sender As Object, e As EventArgs) Handles Aufgabe8.Click
      a = 0
      Aufgabe8.Enabled = False
      Loesung8.Visible = True
      Loesung8.Focus()
   End Sub
   Private Sub Aufgabe8a_Click(sender As Object, e As EventArgs) Handles Aufgabe8a.Click
      ' Eintrag24 takes the hours in the gap after "Nach".
      Text8a.Text = "Nach einer Feier hat ein Teilnehmer 2,3 Promille im Blut." & vbLf & "Der Alkohol wird um 0,2 Promille pro Stunde abgebaut. Nach wie " & vbLf & "viel Stunden hat er noch 0,8 Promille im Blut? Nach          Stunden."
      a = 0
      Aufgabe8a.Enabled = False
      Eintrag24.Visible = True
      Eintrag24.Focus()
   End Sub
   '' Return
   Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
      ' The following page is made visible before this form closes, so one page stays on screen
      ' during the switch.
      Expo12.Visible = True
      Me.Close()
   End Sub
   Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
      ' Same handover order as Label22, but the Expo0 form is shown instead of Expo12.
      Expo0.Visible = True
      Me.Close()
   End Sub

   '' Taschenrechner
   Private Sub Rechner_Click(sender As Object, e As EventArgs)
      ' Process.Start returns the started process, so its main window can be looked up for the
      ' Z-order change below.
      p = System.Diagnostics.Process.Start("calc.exe")
      ' If the launched process has already exited, the window is left where it is.
      Try
         ' WaitForInputIdle blocks until the calculator's message loop is idle. This makes
         ' MainWindowHandle refer to a created window before SetWindowPos uses it. Called earlier,
         ' the handle can still be zero.
         p.WaitForInputIdle()
         ' IntPtr(-1) is the Win32 HWND_TOPMOST value, which keeps the calculator above
         ' non-topmost windows such as this form. The zero coordinates and sizes are ignored
         ' because of the two flags.
         SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOMOVE Or SWP_NOSIZE)
      Catch ex As InvalidOperationException
      End Try
   End Sub
   ' Lösungeinträge Aufgaben
   Private Sub Eintrag2_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag2.KeyPress
      ' Only Enter triggers a check; other keys pass through to the box. The check is an exact
      ' string match, so spaces, a decimal point instead of a comma, or a thousands separator all
      ' count as wrong.
      If e.KeyChar = Chr(13) Then
         ' The expected string is exactly Eintrag2.MaxLength (2) characters long. A longer answer
         ' could never be typed, so changing the answer here means changing MaxLength in the
         ' designer too. The same rule holds for every answer box on this page.
         If Eintrag2.Text = "83" Then
            ' 92% remain after 10 years, so 0,92 = 0,5^(10 / T) and T = 10 · ln 0,5 / ln 0,92 ≈ 10
            ' · 0,6931 / 0,0834 ≈ 83,1, which the check takes as 83. MsgBox is modal, so the lock
            ' and reveal below run only after the message is dismissed.
            MsgBox("Richtig", MsgBoxStyle.OkOnly, Nothing)
            ' ReadOnly only stops editing, and KeyPress still fires. Pressing Enter in the box
            ' again repeats the check against the locked-in text.
            Eintrag2.ReadOnly = True
            Loesung1a.Visible = True
            Loesung1a.Focus()
         ElseIf Eintrag2.Text = "" Then
            ' An empty box is neither filled nor locked, so the learner can type an answer and
            ' press Enter again. This is the only branch that keeps the task open.
            MsgBox("Bitte eíne Eingabe machen!", MsgBoxStyle.OkOnly, Nothing)
         Else
            ' A wrong answer still unlocks Loesung1a. The correct value replaces the entry and the
            ' box is locked exactly as in the right-answer branch.
            MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.", MsgBoxStyle.OkOnly, Nothing)
            Eintrag2.Text = "83"
            Eintrag2.ReadOnly = True
            Loesung1a.Visible = True
            Loesung1a.Focus()
         End If
      End If
   End Sub

   Private Sub Eintrag4_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag4.KeyPress
      If e.KeyChar = Chr(13) Then
         ' Linear growth is 492,8 − 308 = 184,8 million per year. Going back from 2000 to reach 4
         ' million: (308 − 4) / 184,8 ≈ 1,65 years, giving 1998.
         If Eintrag4.Text = "1998" Then
            ' Same three outcomes as Eintrag2: right locks and reveals, empty only warns, wrong
            ' fills in the answer, locks and reveals.
            MsgBox("Richtig", MsgBoxStyle.OkOnly, Nothing)
            Eintrag4.ReadOnly = True
            Loesung2a.Visible = True
            Loesung2a.Focus()
         ElseIf Eintrag4.Text = "" Then
            MsgBox("Bitte eíne Eingabe machen!", MsgBoxStyle.OkOnly, Nothing)
         Else
            MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.", MsgBoxStyle.OkOnly, Nothing)
            Eintrag4.Text = "1998"
            Eintrag4.ReadOnly = True
            Loesung2a.Visible = True
            Loesung2a.Focus()
            ' Set only here and in the wrong branches of Eintrag8 and Eintrag12, after the correct
            ' value has been written into the box.
            a = 1
         End If
      End If
   End Sub
   Private Sub Eintrag8_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag8.KeyPress
      If e.KeyChar = Chr(13) Then
         ' 10 000 · 1,07^8 ≈ 17 181,86. This is eight characters, matching MaxLength 8.
         If Eintrag8.Text = "17181,86" Then
            MsgBox("Richtig", MsgBoxStyle.OkOnly, Nothing)
            Eintrag8.ReadOnly = True
            Loesung3a.Visible = True
            Loesung3a.Focus()
         ElseIf Eintrag8.Text = "" Then
            MsgBox("Bitte eíne Eingabe machen!", MsgBoxStyle.OkOnly, Nothing)
         Else
            MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.", MsgBoxStyle.OkOnly, Nothing)
            ' The overwritten value must match the expected string above exactly, or a repeated
            ' Enter on the locked box would report it as wrong.
            Eintrag8.Text = "17181,86"
            Eintrag8.ReadOnly = True
            Loesung3a.Visible = True
            Loesung3a.Focus()
            a = 1
         End If
      End If
   End Sub
   Private Sub Eintrag12_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag12.KeyPress
      If e.KeyChar = Chr(13) Then
         ' 9 000 Keime after 2 hours and 32 000 after 3 hours give a growth factor of 32 000 / 9
         ' 000 ≈ 3,556 per hour. Half an hour later the count is 9 000 · √3,556 ≈ 9 000 · 1,886 ≈
         ' 16 971, which is five characters.
         If Eintrag12.Text = "16971" Then
            MsgBox("Richtig", MsgBoxStyle.OkOnly, Nothing)
            Eintrag12.ReadOnly = True
            Loesung4a.Visible = True
            Loesung4a.Focus()
         ElseIf Eintrag12.Text = "" Then
            MsgBox("Bitte eíne Eingabe machen!", MsgBoxStyle.OkOnly, Nothing)
         Else
            MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.", MsgBoxStyle.OkOnly, Nothing)
            Eintrag12.Text = "16971"
            Eintrag12.ReadOnly = True
            Loesung4a.Visible = True
            Loesung4a.Focus()
            ' Marks the wrong answer in the same way as Eintrag4 and Eintrag8.
            a = 1
         End If
      End If
   End Sub
   Private Sub Eintrag16_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag16.KeyPress
      If e.KeyChar = Chr(13) Then
         ' 400 000 · 0,85^n = 50 000 gives 0,85^n = 0,125, so n = ln 0,125 / ln 0,85 ≈ 12,8. The
         ' check expects this rounded up to whole years, 13.
         If Eintrag16.Text = "13" Then
            MsgBox("Richtig", MsgBoxStyle.OkOnly, Nothing)
            Eintrag16.ReadOnly = True
            Loesung5a.Visible = True
            Loesung5a.Focus()
         ElseIf Eintrag16.Text = "" Then
            MsgBox("Bitte eíne Eingabe machen!", MsgBoxStyle.OkOnly, Nothing)
         Else
            MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.", MsgBoxStyle.OkOnly, Nothing)
            ' The rounded-up year count is written back so the locked box shows the same value the
            ' check expects.
            Eintrag16.Text = "13"
            Eintrag16.ReadOnly = True
            Loesung5a.Visible = True
            Loesung5a.Focus()
         End If
      End If
   End Sub
   Private Sub Eintrag20_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag20.KeyPress
      If e.KeyChar = Chr(13) Then
         ' 70% remaining gives 0,7 = 0,5^(t / 5 570), so t = 5 570 · ln 0,7 / ln 0,5 ≈ 5 570 ·
         ' 0,5146 ≈ 2 866,2 years. The expected string keeps one decimal with a comma, six
         ' characters.
         If Eintrag20.Text = "2866,2" Then
            MsgBox("Richtig", MsgBoxStyle.OkOnly, Nothing)
            Eintrag20.ReadOnly = True
            Loesung6a.Visible = True
            Loesung6a.Focus()
         ElseIf Eintrag20.Text = "" Then
            MsgBox("Bitte eíne Eingabe machen!", MsgBoxStyle.OkOnly, Nothing)
         Else
            MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.", MsgBoxStyle.OkOnly, Nothing)
            ' The corrected value uses the same comma format as the check, so the locked entry
            ' matches on a repeated Enter.
            Eintrag20.Text = "2866,2"
            Eintrag20.ReadOnly = True
            Loesung6a.Visible = True
            Loesung6a.Focus()
         End If
      End If
   End Sub
   Private Sub Eintrag22_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag22.KeyPress
      If e.KeyChar = Chr(13) Then
         ' Variant 2 is 0,02 € doubled 14 times: 0,02 · 2^14 = 327,68 €. Variant 1 only reaches 10
         ' + 14 · 2 = 38 €.
         If Eintrag22.Text = "327,68" Then
            MsgBox("Richtig", MsgBoxStyle.OkOnly, Nothing)
            Eintrag22.ReadOnly = True
            Loesung7a.Visible = True
            Loesung7a.Focus()
         ElseIf Eintrag22.Text = "" Then
            MsgBox("Bitte eíne Eingabe machen!", MsgBoxStyle.OkOnly, Nothing)
         Else
            MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.", MsgBoxStyle.OkOnly, Nothing)
            ' The correct amount keeps two decimals, as the check above requires.
            Eintrag22.Text = "327,68"
            Eintrag22.ReadOnly = True
            Loesung7a.Visible = True
            Loesung7a.Focus()
         End If
      End If
   End Sub
   Private Sub Eintrag24_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag24.KeyPress
      If e.KeyChar = Chr(13) Then
         ' (2,3 − 0,8) / 0,2 = 7,5 hours, which fits MaxLength 3.
         If Eintrag24.Text = "7,5" Then
            MsgBox("Richtig", MsgBoxStyle.OkOnly, Nothing)
            Eintrag24.ReadOnly = True
            Loesung8a.Visible = True
            Loesung8a.Focus()
         ElseIf Eintrag24.Text = "" Then
            MsgBox("Bitte eíne Eingabe machen!", MsgBoxStyle.OkOnly, Nothing)
         Else
            MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.", MsgBoxStyle.OkOnly, Nothing)
            ' The comma decimal is written back exactly as the check expects.
            Eintrag24.Text = "7,5"
            Eintrag24.ReadOnly = True
            Loesung8a.Visible = True
            Loesung8a.Focus()
         End If
      End If
   End Sub

   ' Lösungsbuttons Aufgaben
   Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
      ' The PDF numbers form their own series (70 to 77, with "a" for the a-tasks) and do not
      ' match the task numbers on the labels. The pairing is Loesung1 ↔ 70, Loesung1a ↔ 70a, and
      ' so on.
      System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe70.pdf")
   End Sub
   Private Sub Loesung1a_Click(sender As Object, e As EventArgs) Handles Loesung1a.Click
      ' Each solution button only opens its document and changes no state on the page, so it can
      ' be clicked any number of times.
      System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe70a.pdf")
   End Sub
   Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
      ' Task 2 pairs with document 71. The same pattern continues up to Loesung8 with 77.
      System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe71.pdf")
   End Sub
   Private Sub Loesung2a_Click(sender As Object, e As EventArgs) Handles Loesung2a.Click
      System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe71a.pdf")
   End Sub
   Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
      System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe72.pdf")
   End Sub
   Private Sub Loesung3a_Click(sender As Object, e As EventArgs) Handles Loesung3a.Click
      System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe72a.pdf")
   End Sub
   Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
      System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe73.pdf")
   End Sub
   Private Sub Loesung4a_Click(sender As Object, e As EventArgs) Handles Loesung4a.Click
      System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe73a.pdf")
   End Sub
   Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
      System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe74.pdf")
   End Sub
   Private Sub Loesung5a_Click(sender As Object, e As EventArgs) Handles Loesung5a.Click
      ' Revealed only by Eintrag16, in both its right-answer and wrong-answer branches.
      System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe74a.pdf")
   End Sub
   Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
      System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe75.pdf")
   End Sub
   Private Sub Loesung6a_Click(sender As Object, e As EventArgs) Handles Loesung6a.Click
      System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe75a.pdf")
   End Sub
   Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
      System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe76.pdf")
   End Sub
   Private Sub Loesung7a_Click(sender As Object, e As EventArgs) Handles Loesung7a.Click
      System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe76a.pdf")
   End Sub
   Private Sub Loesung8_Click(sender As Object, e As EventArgs) Handles Loesung8.Click
      System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe77.pdf")
   End Sub
   Private Sub Loesung8a_Click(sender As Object, e As EventArgs) Handles Loesung8a.Click
      ' The last pair, revealed by Eintrag24 after its check.
      System.Diagnostics.Process.Start("https://www.rechenblatt.example/Expo/Expo_Aufgabe77a.pdf")
   End Sub

End Class
End Namespace
