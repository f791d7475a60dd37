Namespace Expo
Partial Class Expo3
    Inherits System.Windows.Forms.Form

    Friend WithEvents Text2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe5 As System.Windows.Forms.Label
    Friend WithEvents Loesung5 As System.Windows.Forms.Button
    Friend WithEvents Loesung4 As System.Windows.Forms.Button
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe4 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe3 As System.Windows.Forms.Label
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe2 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe1 As System.Windows.Forms.Label
    Friend WithEvents Text3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text5 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text4 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag5 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung6 As System.Windows.Forms.Button
    Friend WithEvents Eintrag17 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag10 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag21 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag26 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag31 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag34 As System.Windows.Forms.RichTextBox
    Friend WithEvents Aufgabe6 As System.Windows.Forms.Label
    Friend WithEvents Text6 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag37 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag42 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag47 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag45 As System.Windows.Forms.RichTextBox
    Friend WithEvents Aufgabe7 As System.Windows.Forms.Label
    Friend WithEvents Text7 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung7 As System.Windows.Forms.Button
    Friend WithEvents Eintrag51 As System.Windows.Forms.RichTextBox
    Friend WithEvents Aufgabe8 As System.Windows.Forms.Label
    Friend WithEvents Text8 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung8 As System.Windows.Forms.Button
    Friend WithEvents Eintrag59 As System.Windows.Forms.RichTextBox
    Friend WithEvents Aufgabe9 As System.Windows.Forms.Label
    Friend WithEvents Loesung9 As System.Windows.Forms.Button
    Friend WithEvents Text9 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe1b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe1a As System.Windows.Forms.Label
    Friend WithEvents Loesung1b As System.Windows.Forms.Button
    Friend WithEvents Loesung1a As System.Windows.Forms.Button
    Friend WithEvents Text1b As System.Windows.Forms.RichTextBox
    Friend WithEvents Text1a As System.Windows.Forms.RichTextBox
    Friend WithEvents Aufgabe2b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe2a As System.Windows.Forms.Label
    Friend WithEvents Text2b As System.Windows.Forms.RichTextBox
    Friend WithEvents Text2a As System.Windows.Forms.RichTextBox
End Class
End Namespace
