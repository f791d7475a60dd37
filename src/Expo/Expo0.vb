' Starts the calculator and keeps its window above all others, and lets label clicks switch
' screens by showing another Expo window and hiding this one. The field p keeps the last
' calculator process, so its handle is released before a new launch replaces it.
Imports System.Runtime.InteropServices
Namespace Expo
Public Class Expo0
    ''' <summary>
    ''' Holds the most recently started calculator process and is Nothing until the first click.
    ''' </summary>
    Dim p As Process
    Public Const SWP_NOSIZE As Integer = 1
    Public Const SWP_NOMOVE As Integer = 2
    Dim a As Integer
    <DllImport("user32.dll", SetLastError:=True)> _
    Private Shared Function SetWindowPos( _
    ByVal hWnd As IntPtr, _
    ByVal hWndInsertAfter As IntPtr, _
    ByVal X As Int32, _
    ByVal Y As Int32, _
    ByVal cx As Int32, _
    ByVal cy As Int32, _
    ByVal uFlags As UInt32) _
    As Boolean
    End Function
    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rechner.Click
        ' Releases the previous process handle before p is overwritten; disposing does not close
        ' the earlier calculator, which keeps running.
        If p IsNot Nothing Then p.Dispose()
        p = Process.Start("calc.exe")
        ' If the launched process has already exited, the window is left where it is.
        Try
            ' Waiting until the process is idle for input gives it time to create its main window,
            ' so MainWindowHandle refers to a real window.
            p.WaitForInputIdle()
            ' New IntPtr(-1) is HWND_TOPMOST, and flags 3 equal SWP_NOSIZE Or SWP_NOMOVE (1 + 2),
            ' so the zero position and size are ignored and only the z-order changes.
            SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, 3)
        Catch ex As InvalidOperationException
        End Try
    End Sub
    Private Sub Label1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.Click
        Expo1.Visible = True
        Me.Hide()
    End Sub
    Private Sub Label3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.Click
        Expo3.Visible = True
        Me.Hide()
    End Sub
    Private Sub Label2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click
        Expo4.Visible = True  'gegeänderte Reihendfolge
        Me.Hide()
     End Sub
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Expo6.Visible = True
        Me.Hide()
    End Sub
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        Expo5.Visible = True
        Me.Hide()
    End Sub
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Expo7.Visible = True
        Me.Hide()
    End Sub
    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        Expo9.Visible = True
        Me.Hide()
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        ' Label10 opens the same window as Label2.
        Expo4.Visible = True
        Me.Hide()
    End Sub
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        ' Label4, Label11 and Label12 all open Expo6.
        Expo6.Visible = True
        Me.Hide()
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Expo6.Visible = True
        Me.Hide()
    End Sub
End Class
End Namespace
