Namespace ExpoTests
    Public Class FormatTests
        ''' <summary>
        ''' Job 4: each page's load code raises the exponents of its equations (first raised index each).
        ''' Mono's RichTextBox ignores SelectionCharOffset (it always reads 0), so the test reads the small
        ''' bold font that the same code gives each exponent.
        ''' </summary>
        Public Shared Sub TestLadenHebtExponentenAn()
            Dim faelle As New List(Of Tuple(Of Type, String, Integer)) From {
                Tuple.Create(GetType(Expo.Expo1), "Text1", 1), Tuple.Create(GetType(Expo.Expo2), "Text1", 25),
                Tuple.Create(GetType(Expo.Expo3), "Text1", 2), Tuple.Create(GetType(Expo.Expo4), "Text1", 11),
                Tuple.Create(GetType(Expo.Expo4), "Text1b", 12), Tuple.Create(GetType(Expo.Expo4), "Text3c", 5),
                Tuple.Create(GetType(Expo.Expo5), "Text1", 7), Tuple.Create(GetType(Expo.Expo7), "Text5", 1),
                Tuple.Create(GetType(Expo.Expo7), "Text5a", 12),
                Tuple.Create(GetType(Expo.Expo8), "Text1", 6),
                Tuple.Create(GetType(Expo.Expo8), "Text1b", 1)}
            For Each fall In faelle
                Dim seite = CType(Activator.CreateInstance(fall.Item1), Form)
                seite.Show()
                Application.DoEvents()
                Dim box = CType(Steuerung(seite, fall.Item2), RichTextBox)
                Dim ort = fall.Item1.Name & "." & fall.Item2 & " bei "
                box.Select(fall.Item3, 1)
                Pruefen(box.SelectionFont.Size = 7 AndAlso box.SelectionFont.Bold, ort & fall.Item3 & ": " & box.SelectionFont.ToString())
                box.Select(0, 1)
                Pruefen(box.SelectionFont.Size <> 7, ort & "0 ist verkleinert")
                seite.Close()
            Next
        End Sub
    End Class
End Namespace
