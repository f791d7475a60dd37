Imports System.Runtime.InteropServices

Namespace Expo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Expo8
    Inherits System.Windows.Forms.Form

    'Window wird verschoben
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    ''' <summary>
    ''' SetWindowPos flag that keeps the window's current size, so the cx and cy arguments are
    ''' ignored.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = 1
    ''' <summary>
    ''' SetWindowPos flag that keeps the current position, so X and Y are ignored. Each flag is a
    ''' single bit, so the two can be combined with Or. With both set, only the z-order given by
    ''' hWndInsertAfter changes.
    ''' </summary>
    Public Const SWP_NOMOVE As Integer = 2

    ''' <summary>
    ''' A Dim at class level makes this field Private, and a Process reference starts as Nothing, so
    ''' any use of it must come after a value is assigned.
    ''' </summary>
    Dim p As Process
    ''' <summary>
    ''' This field is Private in the same way, and as an Integer it holds 0 until some code assigns
    ''' it.
    ''' </summary>
    Dim a As Integer

    'Erforderlich für den Windows Form-Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The controls are held in Friend WithEvents fields, so any code in the same assembly can
    ''' reach them. Assigning a new instance to one of these fields detaches its Handles-clause
    ''' event handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Text2a As System.Windows.Forms.RichTextBox
    Friend WithEvents Text2b As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' The button names use the same number-and-letter suffixes as the text boxes, such as 2a and
    ''' 2b. Nothing in these declarations links a button to a box other than the shared name.
    ''' </summary>
    Friend WithEvents Loesung2a As System.Windows.Forms.Button
    Friend WithEvents Loesung2b As System.Windows.Forms.Button
    ''' <summary>
    ''' The labels begin at group 3 and run through group 9, two per group, with the suffixes a and
    ''' b.
    ''' </summary>
    Friend WithEvents Aufgabe3a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe3b As System.Windows.Forms.Label
    Friend WithEvents Text3a As System.Windows.Forms.RichTextBox
    Friend WithEvents Text3b As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' The Log boxes are the same RichTextBox type as the Text boxes, so the type alone does not
    ''' say which boxes take input and which show output.
    ''' </summary>
    Friend WithEvents Log3a As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung3a As System.Windows.Forms.Button
    Friend WithEvents Loesung3b As System.Windows.Forms.Button
    Friend WithEvents Aufgabe4a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe4b As System.Windows.Forms.Label
    Friend WithEvents Text4a As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Some names have no letter suffix, such as Log4, Log6 and Log8. Code that reaches these
    ''' controls must use the exact names rather than build them from a group number plus a or b.
    ''' </summary>
    Friend WithEvents Log4 As System.Windows.Forms.RichTextBox
    Friend WithEvents Log4b As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung4a As System.Windows.Forms.Button
    Friend WithEvents Loesung4b As System.Windows.Forms.Button
    Friend WithEvents Aufgabe5a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe5b As System.Windows.Forms.Label
    Friend WithEvents Text5a As System.Windows.Forms.RichTextBox
    Friend WithEvents Text5b As System.Windows.Forms.RichTextBox
    Friend WithEvents Log5a As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung5a As System.Windows.Forms.Button
    Friend WithEvents Loesung5b As System.Windows.Forms.Button
    Friend WithEvents Aufgabe6a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe6b As System.Windows.Forms.Label
    Friend WithEvents Text6a As System.Windows.Forms.RichTextBox
    Friend WithEvents Text6b As System.Windows.Forms.RichTextBox
    Friend WithEvents Log6 As System.Windows.Forms.RichTextBox
    Friend WithEvents Log6b As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung6a As System.Windows.Forms.Button
    Friend WithEvents Loesung6b As System.Windows.Forms.Button
    Friend WithEvents Aufgabe7a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe7b As System.Windows.Forms.Label
    Friend WithEvents Text7b As System.Windows.Forms.RichTextBox
    Friend WithEvents Log7a As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung7a As System.Windows.Forms.Button
    Friend WithEvents Loesung7b As System.Windows.Forms.Button
    Friend WithEvents Aufgabe8a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe8b As System.Windows.Forms.Label
    Friend WithEvents Text8b As System.Windows.Forms.RichTextBox
    Friend WithEvents Text8a As System.Windows.Forms.RichTextBox
    Friend WithEvents Log8 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung8a As System.Windows.Forms.Button
    Friend WithEvents Loesung8b As System.Windows.Forms.Button
    Friend WithEvents Aufgabe9a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe9b As System.Windows.Forms.Label
    Friend WithEvents Text9b As System.Windows.Forms.RichTextBox
    Friend WithEvents Text9a As System.Windows.Forms.RichTextBox
    Friend WithEvents Log9a As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung9a As System.Windows.Forms.Button
    ''' <summary>
    ''' Every WithEvents field starts as Nothing, so no handler can run for a control until an
    ''' instance has been assigned to its field.
    ''' </summary>
    Friend WithEvents Loesung9b As System.Windows.Forms.Button

End Class
End Namespace
