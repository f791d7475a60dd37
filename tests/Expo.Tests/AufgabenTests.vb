Namespace ExpoTests
    Public Class AufgabenTests
        ''' <summary>Job 3: a task label reveals its solution button or answer box once.</summary>
        Public Shared Sub TestAufgabeZeigtLoesungOderEingabe()
            ' The first clicks cover both kinds of task: Aufgabe1 reveals the solution button
            ' Loesung1, and Aufgabe1a reveals the answer box Eintrag2.
            Dim seite = Oeffnen(Of Expo.Expo1)()
            Klicken(seite, "Aufgabe1")
            ' A clicked task label must become disabled, which keeps each reveal to a single
            ' click.
            Pruefen(Not Steuerung(seite, "Aufgabe1").Enabled, "Aufgabe1 bleibt anklickbar")
            Pruefen(Steuerung(seite, "Loesung1").Visible, "Loesung1 erscheint nicht")
            ' Eintrag2 belongs to Aufgabe1a, so clicking Aufgabe1 alone must not reveal it.
            Pruefen(Not Steuerung(seite, "Eintrag2").Visible, "Eintrag2 ist vor seiner Aufgabe sichtbar")
            Klicken(seite, "Aufgabe1a")
            Pruefen(Not Steuerung(seite, "Aufgabe1a").Enabled, "Aufgabe1a bleibt anklickbar")
            Pruefen(Steuerung(seite, "Eintrag2").Visible, "Eintrag2 erscheint nicht")
            ' The numerator of Expo3's task 9a is (x3 - y3) cubed.
            Dim expo3 = Oeffnen(Of Expo.Expo3)()
            Klicken(expo3, "Aufgabe9a")
            Dim text9a = Steuerung(expo3, "Text9a").Text
            ' Only the start of Text9a up to the colon is compared, so text after it can change
            ' without breaking this check.
            Pruefen(text9a.StartsWith("x9 - 3x6y3 + 3x3y6 - y9 :"), "Text9a: " & text9a)
            expo3.Close()
        End Sub

        ''' <summary>Job 3: Enter in an answer box with the right, a wrong and no answer.</summary>
        Public Shared Sub TestAntwortMitEnter()
            ' Each case gives the typed text, the expected message, the text left in the box,
            ' whether the box locks and whether Loesung1a appears. A wrong answer such as 12 is
            ' replaced by 144 and shows the solution button, while an empty entry leaves the box
            ' empty and editable.
            For Each fall In {New With {.Eingabe = "144", .Meldung = "Richtig", .Danach = "144", .Gesperrt = True, .Loesung = False},
                              New With {.Eingabe = "12", .Meldung = "Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.", .Danach = "144", .Gesperrt = True, .Loesung = True},
                              New With {.Eingabe = "", .Meldung = "Bitte eíne Eingabe machen!", .Danach = "", .Gesperrt = False, .Loesung = False}}
                ' A fresh Expo1 for each case keeps the lock and button state of one case from
                ' carrying into the next.
                Dim seite = Oeffnen(Of Expo.Expo1)()
                Klicken(seite, "Aufgabe1a")
                ' If Eintrag2 is not a RichTextBox, this cast throws InvalidCastException.
                Dim box = CType(Steuerung(seite, "Eintrag2"), RichTextBox)
                box.Text = fall.Eingabe
                Dim meldung = EnterDruecken(box)
                Pruefen(meldung = fall.Meldung, "Eingabe '" & fall.Eingabe & "': Meldung " & meldung)
                Pruefen(box.Text = fall.Danach, "Eingabe '" & fall.Eingabe & "': danach steht " & box.Text)
                Pruefen(box.ReadOnly = fall.Gesperrt, "Eingabe '" & fall.Eingabe & "': ReadOnly " & box.ReadOnly)
                Pruefen(Steuerung(seite, "Loesung1a").Visible = fall.Loesung, "Eingabe '" & fall.Eingabe & "': Lösungsknopf")
                seite.Close()
            Next
        End Sub

        ''' <summary>Job 3: each of these answers gets its message and locks the box.</summary>
        Public Shared Sub TestAntwortSperrtDasFeld()
            ' The cases span several pages, and the last one expects the wrong-answer message yet
            ' still requires the box to lock. Decimal answers are written with a comma, as in
            ' 2866,2.
            For Each fall In {New With {.Seite = GetType(Expo.Expo10), .Aufgabe = "Aufgabe2a", .Feld = "Eintrag8", .Eingabe = "31", .Meldung = "Richtig"},
                              New With {.Seite = GetType(Expo.Expo11), .Aufgabe = "Aufgabe1a", .Feld = "Eintrag2", .Eingabe = "83", .Meldung = "Richtig"},
                              New With {.Seite = GetType(Expo.Expo11), .Aufgabe = "Aufgabe4a", .Feld = "Eintrag12", .Eingabe = "16971", .Meldung = "Richtig"},
                              New With {.Seite = GetType(Expo.Expo11), .Aufgabe = "Aufgabe6a", .Feld = "Eintrag20", .Eingabe = "2866,2", .Meldung = "Richtig"},
                              New With {.Seite = GetType(Expo.Expo12), .Aufgabe = "Aufgabe1a", .Feld = "Eintrag3", .Eingabe = "1842", .Meldung = "Richtig"},
                              New With {.Seite = GetType(Expo.Expo8), .Aufgabe = "Aufgabe2", .Feld = "Eintrag4", .Eingabe = "0", .Meldung = "Richtig"},
                              New With {.Seite = GetType(Expo.Expo2), .Aufgabe = "Aufgabe1a", .Feld = "Eintrag2", .Eingabe = "1", .Meldung = "Der Eintrag ist falsch. Die richtige Lösung wird eingetragen."}}
                ' Reflection creates each page, so every listed type needs a public parameterless
                ' constructor, and DoEvents then processes pending window messages before the
                ' click.
                Dim seite = CType(Activator.CreateInstance(fall.Seite), Form)
                seite.Show()
                Application.DoEvents()
                Klicken(seite, fall.Aufgabe)
                ' TextBoxBase accepts both TextBox and RichTextBox answer fields.
                Dim box = CType(Steuerung(seite, fall.Feld), TextBoxBase)
                box.Text = fall.Eingabe
                Dim meldung = EnterDruecken(box)
                Pruefen(meldung = fall.Meldung AndAlso box.ReadOnly, fall.Seite.Name & "." & fall.Feld & " '" & fall.Eingabe & "': " & meldung & ", ReadOnly " & box.ReadOnly)
                seite.Close()
            Next
        End Sub
    End Class
End Namespace
