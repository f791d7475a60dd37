Namespace ExpoTests
    Public Class RechnerTests
        ''' <summary>Each click on Expo0's calculator button starts another calculator (stubs/calc.exe on PATH).</summary>
        Public Shared Sub TestRechnerknopfStartetJeKlickEinenRechner()
            Dim inhalt = Starten()
            Dim feld = inhalt.GetType().GetField("p", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            ' The page disposes the last Process object on the next click, so each one is looked up again by its id.
            Dim gestartet As New List(Of Process)
            Try
                For klick = 1 To 2
                    Klicken(inhalt, "Rechner")
                    gestartet.Add(Process.GetProcessById(CType(feld.GetValue(inhalt), Process).Id))
                Next
                Pruefen(gestartet(0).Id <> gestartet(1).Id, "der zweite Klick startet keinen weiteren Rechner")
                For Each rechner In gestartet
                    ' The script replaces itself with xcalc a moment after the start.
                    Dim bis = Date.Now.AddSeconds(5)
                    Do While Date.Now < bis AndAlso Not rechner.HasExited AndAlso IO.File.ReadAllText("/proc/" & rechner.Id & "/comm").Trim() <> "xcalc"
                        Threading.Thread.Sleep(50)
                    Loop
                    Pruefen(Not rechner.HasExited AndAlso IO.File.ReadAllText("/proc/" & rechner.Id & "/comm").Trim() = "xcalc", "Rechner " & rechner.Id & " läuft nicht")
                Next
            Finally
                For Each rechner In gestartet.Where(Function(r) r IsNot Nothing AndAlso Not r.HasExited)
                    rechner.Kill()
                Next
            End Try
        End Sub
    End Class
End Namespace
