' Runs an exercise form on exponential growth. Clicking a task button disables it and shows either
' a solution link or an answer box. An answer box is checked when Enter is pressed; a wrong entry
' is replaced by the expected text, the box is locked either way, and a follow-up solution link
' appears. Solution links open PDF documents through Process.Start, and one handler starts the
' calculator and keeps it above other windows.
Imports System.Runtime.InteropServices


Namespace Expo
Public Class Expo14

    ''' <summary>
    ''' Holds the calculator process last started, so its main window handle can be read once it is
    ''' idle.
    ''' </summary>
    Private p As Process

    ''' <summary>
    ''' Passed together with Or to SetWindowPos, these flags keep the window's current size and
    ''' position so that only its Z-order changes.
    ''' </summary>
    Public Const SWP_NOSIZE = &H1
    Public Const SWP_NOMOVE = &H2
    Dim a As Integer

    ''' <summary>
    ''' SetLastError lets a failure code be read with Marshal.GetLastWin32Error, but the call below
    ''' ignores the Boolean result.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)>
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    End Function


    ''' <summary>
    ''' Disabling the button means each task can reveal its solution link only once per opening of
    ''' the form.
    ''' </summary>
    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
        a = 0
        Aufgabe1.Enabled = False
        Loesung1.Visible = True
        Loesung1.Focus()

    End Sub


    Private Sub Aufgabe1a_Click(sender As Object, e As EventArgs) Handles Aufgabe1a.Click
        ' Each Chr(10) breaks the task text onto a new line in the label, and the run of spaces
        ' after "Es sind" leaves room for the answer.
        Text1a.Text = "In einem Labor züchtet man Bakterien. Zu Beginn sind " & Chr(10) & "7,1 Millionen vorhanden. Nach 4 Stunden sind es 9,7 Mio, nach " & Chr(10) & _
            "6 Stunden 11,3 Mio. Wie viel Bakterien sind es nach 2,5 Stunden? " & Chr(10) & "Es sind             Mio." & Chr(10) & "Wie viele sind es 1 Stunde vor Beginn der Beobachtung? "
        a = 0
        Aufgabe1a.Enabled = False
        Eintrag2.Visible = True
        Eintrag2.Focus()
    End Sub


    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
        a = 0
        Aufgabe2.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
    End Sub


    Private Sub Aufgabe2a_Click(sender As Object, e As EventArgs) Handles Aufgabe2a.Click
        Text2a.Text = "Auf welchen Betrag sind umgerechnet 100 € angewachsen," & Chr(10) & "wenn sie" & _
            " am 1. 1. 1950 zu 5% angelegt und am 1. 1. 2010 " & Chr(10) & "abgehoben werden? Auf                   €." & Chr(10) & "Wie viel € sind am 1. 4. 2005 auf dem Sparbuch? "
        a = 0
        Aufgabe2a.Enabled = False
        Eintrag6.Visible = True
        Eintrag6.Focus()
    End Sub


    Private Sub Aufgabe3_Click(sender As Object, e As EventArgs) Handles Aufgabe3.Click
        a = 0
        Aufgabe3.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()
    End Sub

    ''' <summary>
    ''' Expo0 is shown before this form closes, so a form stays visible.
    ''' </summary>
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Expo0.Visible = True
        Me.Close()
    End Sub


    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        p = Process.Start("calc.exe")
        ' If the launched process has already exited, the window is left where it is.
        Try
            ' WaitForInputIdle blocks until the calculator's message loop is idle, so
            ' MainWindowHandle is set. An insert-after handle of -1 is HWND_TOPMOST, which keeps
            ' the calculator above non-topmost windows.
            p.WaitForInputIdle()
            SetWindowPos(p.MainWindowHandle, -1, 0, 0, 0, 0, SWP_NOMOVE Or SWP_NOSIZE)
        Catch ex As InvalidOperationException
        End Try

    End Sub

    Private Sub Eintrag2_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag2.KeyPress
        ' Only Enter starts the check; every other key reaches the text box unchanged.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            ' This is an exact string match, so "8.63", "8,630" or added spaces all count as wrong
            ' and are overwritten.
            If Eintrag2.Text = "8,63" Then
                MsgBox("Richtig")
                Eintrag2.ReadOnly = True
                Loesung1a.Visible = True
                Loesung1a.Focus()
            ElseIf Eintrag2.Text = "" Then   'Abfrage, ob richtig oder falsch eingetragen wurde
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' Writing the expected value and locking the box ends in the same state as a
                ' correct answer, except that a becomes 1.
                Eintrag2.Text = "8,63"
                Eintrag2.ReadOnly = True
                Loesung1a.Visible = True
                Loesung1a.Focus()
                a = 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same steps as Eintrag2_Keypress, with "1867,92" as the expected text and
    ''' Loesung2a as the follow-up link.
    ''' </summary>
    Private Sub Eintrag6_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag6.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            If Eintrag6.Text = "1867,92" Then
            MsgBox("Richtig")
            Eintrag6.ReadOnly = True
                Loesung2a.Visible = True
                Loesung2a.Focus()
            ElseIf Eintrag6.Text = "" Then   'Abfrage, ob richtig oder falsch eingetragen wurde
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag6.Text = "1867,92"
                Eintrag6.ReadOnly = True
                Loesung2a.Visible = True
                Loesung2a.Focus()
                a = 1
            End If
        End If
    End Sub

    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        ' The address is passed straight to Process.Start, which opens it with the program
        ' registered for that kind of address.
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe94.pdf")
    End Sub

    Private Sub Loesung1a_Click(sender As Object, e As EventArgs) Handles Loesung1a.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe94a.pdf")
    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe95.pdf")
    End Sub

    Private Sub Loesung2a_Click(sender As Object, e As EventArgs) Handles Loesung2a.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe95a.pdf")
    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Expo/Expo_Aufgabe96.pdf")
    End Sub

End Class
End Namespace
