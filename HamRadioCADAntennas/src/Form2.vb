' Declares the controls on this designer-generated form: labels, the freq1 text box, the calbtn
' and clear_btn buttons and a rich text box, plus a private string field.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, other parts of the class can attach to their events
    ''' with Handles clauses, and reassigning a field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents cap2 As Label
    Friend WithEvents cap1 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents XL3 As Label
    Friend WithEvents XL2 As Label
    Friend WithEvents XL1 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Sum3 As Label
    Friend WithEvents Sum2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents freq1 As TextBox
    Friend WithEvents calbtn As Button
    Friend WithEvents clear_btn As Button
    Friend WithEvents Sum1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label141 As Label
    Friend WithEvents Label142 As Label
    Friend WithEvents RichTextBox4 As RichTextBox

    ''' <summary>
    ''' At class level, Dim declares a private field; it is Nothing until assigned.
    ''' </summary>
    Dim data As String

End Class
