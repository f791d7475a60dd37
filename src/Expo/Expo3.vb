' Defines a Windows Forms window holding labels, rich text boxes and buttons, named in a and b
' pairs per number, plus a Win32 SetWindowPos import with flag constants for moving or reordering
' a window by its handle. The constructor sets the form up through InitializeComponent, and the
' WithEvents fields let Handles clauses in the partial class bind to the controls' events.
Imports System
Imports System.Runtime.InteropServices
Imports System.Diagnostics

Namespace Expo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Expo3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Numbers 3 to 9 each have a label, a rich text box and a button for both the a and the b
    ''' suffix, while number 2 has only its two buttons. Because these fields are WithEvents,
    ''' assigning a control to one attaches the handlers declared with Handles on it, and replacing
    ''' the control detaches them from the old one.
    ''' </summary>
    Friend WithEvents Loesung2b As System.Windows.Forms.Button
    Friend WithEvents Loesung2a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe3b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe3a As System.Windows.Forms.Label
    Friend WithEvents Text3b As System.Windows.Forms.RichTextBox
    Friend WithEvents Text3a As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung3b As System.Windows.Forms.Button
    Friend WithEvents Loesung3a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe4b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe4a As System.Windows.Forms.Label
    Friend WithEvents Loesung4b As System.Windows.Forms.Button
    Friend WithEvents Loesung4a As System.Windows.Forms.Button
    Friend WithEvents Text4b As System.Windows.Forms.RichTextBox
    Friend WithEvents Aufgabe5a As System.Windows.Forms.Label
    Friend WithEvents Loesung5a As System.Windows.Forms.Button
    Friend WithEvents Text5a As System.Windows.Forms.RichTextBox
    Friend WithEvents Text6a As System.Windows.Forms.RichTextBox
    Friend WithEvents Text6b As System.Windows.Forms.RichTextBox
    Friend WithEvents Aufgabe6a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe6b As System.Windows.Forms.Label
    Friend WithEvents Loesung6a As System.Windows.Forms.Button
    Friend WithEvents Loesung6b As System.Windows.Forms.Button
    Friend WithEvents Aufgabe7b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe7a As System.Windows.Forms.Label
    Friend WithEvents Text7b As System.Windows.Forms.RichTextBox
    Friend WithEvents Text7a As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung7b As System.Windows.Forms.Button
    Friend WithEvents Loesung7a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe8b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe8a As System.Windows.Forms.Label
    Friend WithEvents Text8b As System.Windows.Forms.RichTextBox
    Friend WithEvents Text8a As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung8b As System.Windows.Forms.Button
    Friend WithEvents Loesung8a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe9b As System.Windows.Forms.Label
    Friend WithEvents Aufgabe9a As System.Windows.Forms.Label
    Friend WithEvents Text9a As System.Windows.Forms.RichTextBox
    Friend WithEvents Text9b As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung9b As System.Windows.Forms.Button
    Friend WithEvents Loesung9a As System.Windows.Forms.Button
    Friend WithEvents Loesung5b As System.Windows.Forms.Button
    Friend WithEvents Aufgabe5b As System.Windows.Forms.Label
    Friend WithEvents Text5b As System.Windows.Forms.RichTextBox
    Friend WithEvents Text4a As System.Windows.Forms.RichTextBox

    Dim p As System.Diagnostics.Process
    ''' <summary>
    ''' These are flags for the uFlags argument of SetWindowPos. SWP_NOSIZE makes the call ignore cx
    ''' and cy, and SWP_NOMOVE makes it ignore X and Y. Combined with Or they give 3, so only the Z
    ''' order relative to hWndInsertAfter changes.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2

    Dim a As Integer

#Disable Warning BC42105 ' Funktionspfad endet nicht bei einem Rückgabewert
    ''' <summary>
    ''' The empty body never runs because calls go to user32, and the BC42105 warning about its
    ''' missing return is switched off around it. SetLastError lets Marshal.GetLastWin32Error report
    ''' the cause after the call returns False.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)> _
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInt32) As Boolean
    End Function
#Enable Warning BC42105 ' Funktionspfad endet nicht bei einem Rückgabewert

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
