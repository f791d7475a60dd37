Namespace ExpoTests
    Public Class NavigationTests
        ''' <summary>Job 1: the program starts on Expo0, and each topic label opens its page.</summary>
        Public Shared Sub TestStartUndThemen()
            ' Several labels share a page: Label2 and Label10 both open Expo4, and Label4, Label11
            ' and Label12 all open Expo6.
            Dim themen As New Dictionary(Of String, Type) From {
                {"Label1", GetType(Expo.Expo1)}, {"Label3", GetType(Expo.Expo3)}, {"Label2", GetType(Expo.Expo4)},
                {"Label10", GetType(Expo.Expo4)}, {"Label8", GetType(Expo.Expo5)}, {"Label4", GetType(Expo.Expo6)},
                {"Label11", GetType(Expo.Expo6)}, {"Label12", GetType(Expo.Expo6)}, {"Label7", GetType(Expo.Expo7)},
                {"Label9", GetType(Expo.Expo9)}}
            For Each thema In themen
                ' Starting again for every topic means each click begins on Expo0.
                Dim inhalt = Starten()
                Pruefen(TypeOf inhalt Is Expo.Expo0, "Startform ist " & inhalt.Name)
                Klicken(inhalt, thema.Key)
                Pruefen(Not inhalt.Visible, thema.Key & ": Inhalt bleibt sichtbar")
                ' The page is looked up among the open forms by exact type and visibility, so a
                ' hidden form of that type does not count.
                Dim seite = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso f.GetType() Is thema.Value)
                Pruefen(seite IsNot Nothing, thema.Key & " öffnet nicht " & thema.Value.Name)
                AllesSchliessen()
            Next
        End Sub

        ''' <summary>Job 2: "mehr ..." leads from Expo1 to Expo14 (through Expo9), and "zurück" on each page shows Expo0.</summary>
        Public Shared Sub TestSeitenVorUndZurueck()
            Dim inhalt = Starten()
            Klicken(inhalt, "Label1")
            Dim seite As Form = Sichtbar(Of Expo.Expo1)()
            ' Each 'mehr ...' click must hide or dispose the current page and show the form named
            ' Expo2, then Expo3 and so on up to Expo14.
            For nummer = 2 To 14
                KlickenAuf(seite, "mehr ...")
                Pruefen(seite.IsDisposed OrElse Not seite.Visible, seite.Name & " bleibt offen")
                seite = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso f.Name = "Expo" & nummer)
                Pruefen(seite IsNot Nothing, "mehr ... führt nicht zu Expo" & nummer)
            Next
            ' Every type in the Expo namespace except Expo0 is created and shown on its own, so
            ' each must be a Form with a parameterless constructor and a 'zurück' control.
            For Each seitenTyp In GetType(Expo.Expo0).Assembly.GetTypes().Where(Function(t) t.Namespace = "Expo" AndAlso t.Name <> "Expo0")
                ' Because everything is closed first, Expo0 can only be visible afterwards if
                ' 'zurück' shows it.
                AllesSchliessen()
                seite = CType(Activator.CreateInstance(seitenTyp), Form)
                seite.Show()
                KlickenAuf(seite, "zurück")
                Pruefen(Sichtbar(Of Expo.Expo0)() IsNot Nothing, "zurück auf " & seitenTyp.Name & " zeigt nicht Expo0")
                Pruefen(seite.IsDisposed OrElse Not seite.Visible, seitenTyp.Name & " bleibt offen")
            Next
        End Sub
    End Class
End Namespace
