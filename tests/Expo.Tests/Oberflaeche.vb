Imports System.Reflection

Namespace ExpoTests
    ''' <summary>
    ''' Drives the program's forms as a user would: starts it, clicks controls, presses Enter in a box
    ''' and closes the message box that follows, reading its text.
    ''' </summary>
    Public Module Oberflaeche
        Private Const Intern As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance

        ''' <summary>Creates the program's start (My.MyApplication) and shows the main form it picks.</summary>
        Public Function Starten() As Form
            Dim anwendungTyp = GetType(Expo.Expo0).Assembly.GetType("My.MyApplication")
            Dim anwendung = Activator.CreateInstance(anwendungTyp, True)
            anwendungTyp.GetMethod("OnCreateMainForm", Intern).Invoke(anwendung, Nothing)
            Dim hauptform = CType(anwendungTyp.GetProperty("MainForm", Intern).GetValue(anwendung, Nothing), Form)
            hauptform.Show()
            Application.DoEvents()
            Return hauptform
        End Function

        Public Function Oeffnen(Of T As {Form, New})() As T
            Dim seite As New T()
            seite.Show()
            Application.DoEvents()
            Return seite
        End Function

        Public Function Steuerung(seite As Form, name As String) As Control
            Dim gefunden = seite.Controls.Find(name, True)
            If gefunden.Length = 0 Then Throw New Exception(seite.Name & " hat kein " & name)
            Return gefunden(0)
        End Function

        Public Sub Klicken(seite As Form, name As String)
            Dim element = Steuerung(seite, name)
            element.GetType().GetMethod("OnClick", Intern).Invoke(element, New Object() {EventArgs.Empty})
            Application.DoEvents()
        End Sub

        ''' <summary>The label of the page that shows this text, e.g. "mehr ..." or "zurück".</summary>
        Public Sub KlickenAuf(seite As Form, text As String)
            Dim element = seite.Controls.Cast(Of Control)().First(Function(c) c.Text = text)
            Klicken(seite, element.Name)
        End Sub

        ''' <summary>The shown form of this type, or Nothing.</summary>
        Public Function Sichtbar(Of T As Form)() As T
            Return Application.OpenForms.Cast(Of Form)().OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
        End Function

        ''' <summary>Presses Enter in the box and returns the text of the message box it opens (Nothing if none).</summary>
        Public Function EnterDruecken(box As Control) As String
            Dim meldung As String = Nothing
            Dim uhr As New Timer() With {.Interval = 50}
            AddHandler uhr.Tick, Sub()
                                     For Each f As Form In Application.OpenForms
                                         If f.GetType().Name = "MessageBoxForm" Then
                                             meldung = CStr(f.GetType().GetField("msgbox_text", Intern).GetValue(f))
                                             uhr.Stop()
                                             f.Close()
                                             Exit For
                                         End If
                                     Next
                                 End Sub
            uhr.Start()
            box.GetType().GetMethod("OnKeyPress", Intern).Invoke(box, New Object() {New KeyPressEventArgs(Chr(13))})
            uhr.Dispose()
            Application.DoEvents()
            Return meldung
        End Function

        Public Sub AllesSchliessen()
            For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                f.Close()
            Next
            Application.DoEvents()
        End Sub

        Public Sub Pruefen(bedingung As Boolean, meldung As String)
            If Not bedingung Then Throw New Exception(meldung)
        End Sub
    End Module
End Namespace
