Namespace Expo
Public Class Expo9

    ''' <summary>
    ''' Shows the default Expo10 page before closing this one.
    ''' </summary>
    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        Expo10.Visible = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Returns to the Expo0 page.
    ''' </summary>
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Expo0.Visible = True
        Me.Close()

    End Sub
End Class
End Namespace
