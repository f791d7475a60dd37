' Runs one page of exponential growth and decay word problems. Most Aufgabe buttons write their
' problem into a text control. Each Aufgabe button then disables itself and reveals either a
' Loesung button or an Eintrag answer box. Pressing Enter in an answer box compares the typed text
' with a fixed answer string; right or wrong, the box is then locked and the matching Loesung
' button appears. Each Loesung button opens a solution sheet through Process.Start, and Label22
' and Label4 switch to the Expo11 and Expo0 forms. A separate handler starts the calculator and
' keeps its window on top through SetWindowPos.
Namespace Expo
Public Class Expo10

    ''' <summary>
    ''' Win32 call used by Rechner_Click; with SWP_NOSIZE and SWP_NOMOVE set in uFlags, the X, Y, cx
    ''' and cy arguments are ignored and only the window's Z-order changes.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr,
                           ByVal hWndInsertAfter As IntPtr, ByVal X As Integer,
                           ByVal Y As Integer, ByVal cx As Integer,
                           ByVal cy As Integer, ByVal uFlags As UInt32) As Boolean

    ''' <summary>
    ''' Holds the calculator process started by Rechner_Click, so its main window handle can be read
    ''' once it is idle.
    ''' </summary>
    Private p As Process
    ''' <summary>
    ''' Win32 SetWindowPos flags: 1 keeps the window's current size and 2 keeps its current
    ''' position; combined with Or they give 3.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = 1
    Public Const SWP_NOMOVE As Integer = 2
    ''' <summary>
    ''' Set to 0 by every Aufgabe handler.
    ''' </summary>
    Private a As Integer

    ''' <summary>
    ''' Problem 1 has no answer box and only offers the solution sheet. For example, 12:00 to 17:00
    ''' is 10 doublings, so 100 × 2^10 = 102400, and one hour earlier gives 100 / 4 = 25. Disabling
    ''' the button keeps the problem from being set up twice, and focus moves to Loesung1.
    ''' </summary>
    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
        Text1.Text = "Bakterien vermehren sich so, dass sich ihre Anzahl alle 30" + vbLf +
            "Minuten verdoppelt. Um 12.00 Uhr waren es 100 Bakterien." + vbLf +
            "Wie viel Bakterien sind es um 17.00 Uhr?" + vbLf +
            "Wie viel waren es um 11.00 Uhr? "
        a = 0
        Aufgabe1.Enabled = False
        Loesung1.Visible = True
        Loesung1.Focus()

    End Sub

    ''' <summary>
    ''' The blank in the last sentence is where the typed number of years belongs. Eintrag4 takes
    ''' that answer, and Eintrag4_Keypress checks it and then reveals Loesung1a.
    ''' </summary>
    Private Sub Aufgabe1a_Click(sender As Object, e As EventArgs) Handles Aufgabe1a.Click
        Text1a.Text = "Ein Angestellter verdient  3 500 € pro Monat. Sein Gehalt steigt um" + vbLf +
            "3% jährlich an. Wie viel verdient er in 5 Jahren monatlich? " + vbLf +
            "Nach wie viel Jahren verdient er 4 433,70 €? Nach        Jahren"
        a = 0
        Aufgabe1a.Enabled = False
        Eintrag4.Visible = True
        Eintrag4.Focus()

    End Sub

    ''' <summary>
    ''' Same pattern as Aufgabe1: it shows the text and offers only the solution sheet, with nothing
    ''' to check.
    ''' </summary>
    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
        Text2.Text = "Im Jahr 2000 kostete der Liter Benzin 0,90 €. Wie viel kostet " + vbLf +
            "er im Jahr 2030, wenn mit einer jährlichen Steigerung von 10%" + vbLf +
            "gerechnet wird? Um wie viel Prozent dürfte der Preis jährlich" + vbLf +
            "steigen, wenn der Liter im Jahr 2020 1,52 € kosten darf? "
        a = 0
        Aufgabe2.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()

    End Sub

    ''' <summary>
    ''' Reveals Eintrag8 for the number of the stick; the blank in the text marks where that number
    ''' fits.
    ''' </summary>
    Private Sub Aufgabe2a_Click(sender As Object, e As EventArgs) Handles Aufgabe2a.Click
        Text2a.Text = "Eine Reihe von Stäben ist so angeordnet, dass der folgende Stab" + vbLf +
            "immer doppelt so groß ist wie der vorherige. Der erste Stab ist 1 cm" + vbLf +
            "hoch. Wie hoch ist der 6. Stab? " + vbLf +
            "Welcher Stab ist ca. 10 000 km hoch? Es ist der         . Stab."
        a = 0
        Aufgabe2a.Enabled = False
        Eintrag8.Visible = True
        Eintrag8.Focus()

    End Sub

    ''' <summary>
    ''' Like Aufgabe1 and Aufgabe2, this problem has no answer box, only Loesung3.
    ''' </summary>
    Private Sub Aufgabe3_Click(sender As Object, e As EventArgs) Handles Aufgabe3.Click
        Text3.Text = "Jemand hat die Absicht abzunehmen und zwar jeden Monat 2% " + vbLf +
            "seines Körpergewichts. Im Moment wiegt die Person 120 kg. Wie viel " + vbLf +
            "wiegt sie nach 5 Monaten? Nach wie viel Monaten wiegt sie 90 kg? "
        a = 0
        Aufgabe3.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()


    End Sub

    ''' <summary>
    ''' Only the second question, the percentage lost per wash, is checked, through Eintrag12.
    ''' </summary>
    Private Sub Aufgabe3a_Click(sender As Object, e As EventArgs) Handles Aufgabe3a.Click
        Text3a.Text = "Jeans werden schon beim Neukauf ausgewaschen angeboten. Bei" + vbLf +
            "jedem Waschgang verlieren sie 10% der Farbe. Wie oft muss eine " + vbLf +
            "Jeans gewaschen werden, wenn noch 60% der ursprünglichen Farbe " + vbLf +
            "vorhanden sein sollen? Wie viel Prozent der Farbe müsste sie " + vbLf +
            "verlieren, wenn dafür 4 maliges Waschen reichen soll? " + vbLf +
            "Es sind          %."
        a = 0
        Aufgabe3a.Enabled = False
        Eintrag12.Visible = True
        Eintrag12.Focus()

    End Sub

    ''' <summary>
    ''' Unlike Aufgabe1 to Aufgabe3, this handler sets no problem text; it only disables itself and
    ''' reveals Loesung4. Aufgabe5 to Aufgabe7 follow the same pattern.
    ''' </summary>
    Private Sub Aufgabe4_Click(sender As Object, e As EventArgs) Handles Aufgabe4.Click
        a = 0
        Aufgabe4.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()

    End Sub

    ''' <summary>
    ''' Only the pressure at 4500 m is typed in Eintrag16; the decay factor asked for first is not
    ''' checked.
    ''' </summary>
    Private Sub Aufgabe4a_Click(sender As Object, e As EventArgs) Handles Aufgabe4a.Click
        Text4a.Text = "In 1 000 m herrscht ein Luftdruck von 900 hPa, in 9 000 m  einer von" + vbLf +
            "300 hPa (Hektopascal). Wie groß ist der Abnahmefaktor pro 1 000 m? " + vbLf +
            "Wie hoch ist der Druck in 4 500 m Höhe? Es sind " + vbLf +
            "                hPa."
        a = 0
        Aufgabe4a.Enabled = False
        Eintrag16.Visible = True
        Eintrag16.Focus()

    End Sub

    Private Sub Aufgabe5_Click(sender As Object, e As EventArgs) Handles Aufgabe5.Click
        a = 0
        Aufgabe5.Enabled = False
        Loesung5.Visible = True
        Loesung5.Focus()

    End Sub

    ''' <summary>
    ''' Eintrag20 takes the percentage decrease after 10 years, not the yearly rate.
    ''' </summary>
    Private Sub Aufgabe5a_Click(sender As Object, e As EventArgs) Handles Aufgabe5a.Click
        Text5a.Text = "Cadmium wird durch die Nahrung aufgenommen und hat in einem " + vbLf +
            "menschlichen Körper eine Halbwertszeit von 19 Jahren. Wie hoch ist die " + vbLf +
            "prozentuale Abnahme pro Jahr? Um wie viel Prozent hat die Menge nach" + vbLf +
            "10 Jahren abgenommen? Um             %."
        a = 0
        Aufgabe5a.Enabled = False
        Eintrag20.Visible = True
        Eintrag20.Focus()

    End Sub

    Private Sub Aufgabe6_Click(sender As Object, e As EventArgs) Handles Aufgabe6.Click
        a = 0
        Aufgabe6.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()

    End Sub

    ''' <summary>
    ''' Of the three questions, only the interest rate for 500 € after 5 years goes into Eintrag24.
    ''' </summary>
    Private Sub Aufgabe6a_Click(sender As Object, e As EventArgs) Handles Aufgabe6a.Click
        Text6a.Text = "Auf einem Sparbuch sind 250 € zu einem Zinssatz von 3,5 % " + vbLf +
            "angelegt. Wie viel € sind nach 5 Jahren angespart? " + vbLf +
            "Nach wie viel Jahren sind 500 € angespart? Mit welchem " + vbLf +
            "Zinssatz wären nach 5 Jahren 500 € angespart? Mit             %."
        a = 0
        Aufgabe6a.Enabled = False
        Eintrag24.Visible = True
        Eintrag24.Focus()

    End Sub

    Private Sub Aufgabe7_Click(sender As Object, e As EventArgs) Handles Aufgabe7.Click
        a = 0
        Aufgabe7.Enabled = False
        Loesung7.Visible = True
        Loesung7.Focus()

    End Sub

    ''' <summary>
    ''' Eintrag28 takes the number of years until the population halves.
    ''' </summary>
    Private Sub Aufgabe7a_Click(sender As Object, e As EventArgs) Handles Aufgabe7a.Click
        Text7a.Text = "In einer ländlichen Region mit 175 000 Einwohnern nimmt die " + vbLf +
            "Einwohnerzahl jährlich um 1,5% ab. Wie viel Einwohner hat die Region " + vbLf +
            "in 5 Jahren? In wie viel Jahren hätte sich, bei gleicher Abnahme, die" + vbLf +
            "Einwohnerzahl halbiert? In        Jahren."
        a = 0
        Aufgabe7a.Enabled = False
        Eintrag28.Visible = True
        Eintrag28.Focus()

    End Sub

    ''' <summary>
    ''' Shows the Expo11 form before closing this one, so moving on does not leave a gap with no
    ''' page showing.
    ''' </summary>
    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        Expo11.Visible = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Returns to the Expo0 form in the same way, showing it first and then closing this form.
    ''' </summary>
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Expo0.Visible = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Starts the calculator and places its window above the others.
    ''' </summary>
    Private Sub Rechner_Click(sender As Object, e As EventArgs)
        'Starten des Taschenrechners
        p = Process.Start("calc.exe") 'Speichert Start in einer Variabel   
        ' If the launched process has already exited, the window is left where it is.
        Try
            ' WaitForInputIdle waits until the new process is idle, so that MainWindowHandle is
            ' filled in before it is read. It throws InvalidOperationException when the process
            ' has no graphical interface or has exited; the Catch swallows that exception.
            p.WaitForInputIdle() 'Warte bis wirklich alles gestartet ist   
            ' A hWndInsertAfter of -1 is HWND_TOPMOST, which keeps the calculator above all
            ' non-topmost windows.
            SetWindowPos(p.MainWindowHandle, CType(-1, IntPtr), 0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)
        Catch ex As InvalidOperationException
        End Try

    End Sub

    ''' <summary>
    ''' The check runs only on Enter (Chr(13)); other keys reach the box as normal. The comparison
    ''' is an exact string match, so "08" or "8 " counts as wrong and is replaced by "8". Correct
    ''' and wrong answers end the same way, with the box read-only and Loesung1a shown and focused.
    ''' Only an empty box stays editable. For example, 3500 × 1.03^8 ≈ 4433.8, which is why 8 is
    ''' expected.
    ''' </summary>
    Private Sub Eintrag4_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag4.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag4.Text = "8" Then
                MsgBox("Richtig")
                Eintrag4.ReadOnly = True
                Loesung1a.Visible = True
                Loesung1a.Focus()

            ElseIf Eintrag4.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")

            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag4.Text = "8"
                Eintrag4.ReadOnly = True
                Loesung1a.Visible = True
                Loesung1a.Focus()

            End If
        End If

    End Sub

    ''' <summary>
    ''' Stick n is 2^(n−1) cm high, and 10 000 km is 10^9 cm. Since 2^30 ≈ 1.07 × 10^9, the stick is
    ''' number 31. Any other non-empty text is overwritten with "31".
    ''' </summary>
    Private Sub Eintrag8_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag8.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag8.Text = "31" Then
                MsgBox("Richtig")
                Eintrag8.ReadOnly = True
                Loesung2a.Visible = True
                Loesung2a.Focus()

            ElseIf Eintrag8.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")

            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag8.Text = "31"
                Eintrag8.ReadOnly = True
                Loesung2a.Visible = True
                Loesung2a.Focus()

            End If
        End If

    End Sub

    ''' <summary>
    ''' Solving (1 − p)^4 = 0.6 gives 1 − p ≈ 0.880, a loss of 12% per wash. Only the bare number
    ''' "12" matches; "12%" is treated as wrong.
    ''' </summary>
    Private Sub Eintrag12_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag12.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag12.Text = "12" Then
                MsgBox("Richtig")
                Eintrag12.ReadOnly = True
                Loesung3a.Visible = True
                Loesung3a.Focus()

            ElseIf Eintrag12.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")

            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag12.Text = "12"
                Eintrag12.ReadOnly = True
                Loesung3a.Visible = True
                Loesung3a.Focus()

            End If
        End If


    End Sub

    ''' <summary>
    ''' The expected text uses a decimal comma, so "552.8" is treated as wrong. The factor is
    ''' (300/900)^(1/8) ≈ 0.87, and 4500 m is 3.5 steps of 1000 m above 1000 m, so 900 × 0.87^3.5 ≈
    ''' 552.8.
    ''' </summary>
    Private Sub Eintrag16_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag16.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag16.Text = "552,8" Then
                MsgBox("Richtig")
                Eintrag16.ReadOnly = True
                Loesung4a.Visible = True
                Loesung4a.Focus()

            ElseIf Eintrag16.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")

            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag16.Text = "552,8"
                Eintrag16.ReadOnly = True
                Loesung4a.Visible = True
                Loesung4a.Focus()

            End If
        End If

    End Sub

    ''' <summary>
    ''' Example: the yearly factor is 0.5^(1/19) ≈ 0.964, and 0.964^10 ≈ 0.693, a decrease of about
    ''' 30.7%. As with the other boxes, only the exact text "30,7" counts as right.
    ''' </summary>
    Private Sub Eintrag20_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag20.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag20.Text = "30,7" Then
                MsgBox("Richtig")
                Eintrag20.ReadOnly = True
                Loesung5a.Visible = True
                Loesung5a.Focus()

            ElseIf Eintrag20.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")

            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag20.Text = "30,7"
                Eintrag20.ReadOnly = True
                Loesung5a.Visible = True
                Loesung5a.Focus()

            End If
        End If

    End Sub

    ''' <summary>
    ''' Solving 250 × (1 + p)^5 = 500 gives 1 + p = 2^(1/5) ≈ 1.1487, which rounds to 14.9% and is
    ''' written with a decimal comma.
    ''' </summary>
    Private Sub Eintrag24_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag24.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag24.Text = "14,9" Then
                MsgBox("Richtig")
                Eintrag24.ReadOnly = True
                Loesung6a.Visible = True
                Loesung6a.Focus()

            ElseIf Eintrag24.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")

            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag24.Text = "14,9"
                Eintrag24.ReadOnly = True
                Loesung6a.Visible = True
                Loesung6a.Focus()

            End If
        End If

    End Sub

    ''' <summary>
    ''' Solving 0.985^n = 0.5 gives n = ln 0.5 / ln 0.985 ≈ 45.9, so the first whole year in which
    ''' the population has halved is 46.
    ''' </summary>
    Private Sub Eintrag28_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag28.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag28.Text = "46" Then
                MsgBox("Richtig")
                Eintrag28.ReadOnly = True
                Loesung7a.Visible = True
                Loesung7a.Focus()

            ElseIf Eintrag28.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")

            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag28.Text = "46"
                Eintrag28.ReadOnly = True
                Loesung7a.Visible = True
                Loesung7a.Focus()

            End If
        End If

    End Sub

    ''' <summary>
    ''' Each Loesung handler passes a fixed web address to Process.Start. Loesung1 to Loesung7 and
    ''' their a-variants open consecutive sheets in the same order.
    ''' </summary>
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        System.Diagnostics.Process.Start("https://www.solution-sheets.example/Expo/Expo_Aufgabe63.pdf")

    End Sub

    ''' <summary>
    ''' Loesung1a becomes visible only after Eintrag4_Keypress has settled an answer.
    ''' </summary>
    Private Sub Loesung1a_Click(sender As Object, e As EventArgs) Handles Loesung1a.Click
        System.Diagnostics.Process.Start("https://www.solution-sheets.example/Expo/Expo_Aufgabe63a.pdf")

    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.solution-sheets.example/Expo/Expo_Aufgabe64.pdf")

    End Sub

    Private Sub Loesung2a_Click(sender As Object, e As EventArgs) Handles Loesung2a.Click
        System.Diagnostics.Process.Start("https://www.solution-sheets.example/Expo/Expo_Aufgabe64a.pdf")

    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.solution-sheets.example/Expo/Expo_Aufgabe65.pdf")

    End Sub

    Private Sub Loesung3a_Click(sender As Object, e As EventArgs) Handles Loesung3a.Click
        System.Diagnostics.Process.Start("https://www.solution-sheets.example/Expo/Expo_Aufgabe65a.pdf")

    End Sub

    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.solution-sheets.example/Expo/Expo_Aufgabe66.pdf")

    End Sub

    Private Sub Loesung4a_Click(sender As Object, e As EventArgs) Handles Loesung4a.Click
        System.Diagnostics.Process.Start("https://www.solution-sheets.example/Expo/Expo_Aufgabe66a.pdf")

    End Sub

    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.solution-sheets.example/Expo/Expo_Aufgabe67.pdf")

    End Sub

    Private Sub Loesung5a_Click(sender As Object, e As EventArgs) Handles Loesung5a.Click
        System.Diagnostics.Process.Start("https://www.solution-sheets.example/Expo/Expo_Aufgabe67a.pdf")

    End Sub

    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        System.Diagnostics.Process.Start("https://www.solution-sheets.example/Expo/Expo_Aufgabe68.pdf")

    End Sub

    Private Sub Loesung6a_Click(sender As Object, e As EventArgs) Handles Loesung6a.Click
        System.Diagnostics.Process.Start("https://www.solution-sheets.example/Expo/Expo_Aufgabe68a.pdf")

    End Sub

    Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
        System.Diagnostics.Process.Start("https://www.solution-sheets.example/Expo/Expo_Aufgabe69.pdf")

    End Sub

    ''' <summary>
    ''' Last of the solution links, reached after Eintrag28_Keypress has settled the population
    ''' answer.
    ''' </summary>
    Private Sub Loesung7a_Click(sender As Object, e As EventArgs) Handles Loesung7a.Click
        System.Diagnostics.Process.Start("https://www.solution-sheets.example/Expo/Expo_Aufgabe69a.pdf")

    End Sub

End Class
End Namespace
