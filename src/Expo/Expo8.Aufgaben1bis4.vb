' Click handlers for the exercise buttons of the Expo8 form, each of which starts one task. Every
' handler resets the shared field a to 0, disables its own button so the task can start only once,
' and then reveals either a solution control or a log label plus an entry box, moving focus there.
' Aufgabe2 and Aufgabe2b also write their equation text into a rich text box and raise single
' characters into exponents.
Namespace Expo
Partial Public Class Expo8
    Inherits System.Windows.Forms.Form

    Private Sub Aufgabe1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1.Click
        a = 0
        ' Disabling the button before revealing the answer keeps a second click from resetting a
        ' again while the task is open.
        Aufgabe1.Enabled = False
        Loesung1.Visible = True
        Loesung1.Focus()
    End Sub

    Private Sub Aufgabe1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1a.Click
        a = 0
        Aufgabe1a.Enabled = False
        Log1a.Visible = True
        Eintrag2.Visible = True
        Eintrag2.Focus()
    End Sub

    Private Sub Aufgabe1b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe1b.Click
        a = 0
        Aufgabe1b.Enabled = False
        Loesung1b.Visible = True
        Loesung1b.Focus()
    End Sub

    Private Sub Aufgabe2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2.Click
        a = 0
        Aufgabe2.Enabled = False
        ' The text is assigned first, because replacing Text drops the exponent formatting applied
        ' below; x₁ is left blank for input in Eintrag4.
        Text2.Text = "32x - 4 * 3x + 3  = 0      x₁ =       ; x₂ = 1 "
        Text2.SelectionStart = 1
        ' Start 1, length 2 selects "2x" after the leading 3, so the first term reads 3 to the
        ' power 2x.
        Text2.SelectionLength = 2
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        ' The offset lifts the smaller bold selection by 4 pixels above the baseline to imitate
        ' superscript.
        Text2.SelectionCharOffset = 4
        ' Index 11 is the x after the second 3, giving 3 to the power x.
        Text2.SelectionStart = 11
        Text2.SelectionLength = 1
        Text2.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2.SelectionCharOffset = 4
        Eintrag4.Visible = True
        Eintrag4.Focus()
    End Sub

    Private Sub Aufgabe2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2a.Click
        a = 0
        Aufgabe2a.Enabled = False
        Loesung2a.Visible = True
        Loesung2a.Focus()
    End Sub

    Private Sub Aufgabe2b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe2b.Click
        a = 0
        Aufgabe2b.Enabled = False
        ' Same layout as Aufgabe2, here with x₂ blank for input in Eintrag8.
        Text2b.Text = "4x - 12 * 2x + 32 = 0     x₁ = 2; x₂ = "
        Text2b.SelectionStart = 1
        ' Only the x at index 1 becomes an exponent, giving 4 to the power x; index 11 below marks
        ' the x after the 2.
        Text2b.SelectionLength = 1
        Text2b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2b.SelectionCharOffset = 4
        Text2b.SelectionStart = 11
        Text2b.SelectionLength = 1
        Text2b.SelectionFont = New Font("MS Sans Serif", 7, FontStyle.Bold)
        Text2b.SelectionCharOffset = 4
        Eintrag8.Visible = True
        Eintrag8.Focus()
    End Sub

    Private Sub Aufgabe3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3.Click
        a = 0
        Aufgabe3.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()
    End Sub

    Private Sub Aufgabe3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3a.Click
        a = 0
        Aufgabe3a.Enabled = False
        Log3a.Visible = True
        Eintrag10.Visible = True
        Eintrag10.Focus()
    End Sub

    Private Sub Aufgabe3b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe3b.Click
        a = 0
        Aufgabe3b.Enabled = False
        Loesung3b.Visible = True
        Loesung3b.Focus()
    End Sub

    Private Sub Aufgabe4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe4.Click
        a = 0
        Aufgabe4.Enabled = False
        ' Like Aufgabe1a and Aufgabe3a, this task shows a log label with an entry box rather than
        ' a ready solution.
        Log4.Visible = True
        Eintrag12.Visible = True
        Eintrag12.Focus()
    End Sub

    Private Sub Aufgabe4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe4a.Click
        a = 0
        Aufgabe4a.Enabled = False
        Loesung4a.Visible = True
        Loesung4a.Focus()
    End Sub

End Class
End Namespace
