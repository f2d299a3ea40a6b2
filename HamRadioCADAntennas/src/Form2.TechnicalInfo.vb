' When the form loads, it sets the caption and fills RichTextBox4 from a fixed RTF path; if that
' load raises an error, it beeps and shows a file-placement message instead.
Partial Public Class Form2
	Inherits System.Windows.Forms.Form

    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Antenna design results"

        On Error GoTo L0
        RichTextBox4.LoadFile("C:\Ham Radio Antenna CAD\Ant_CAD_info.rtf")
' A successful load also falls through to this label, so the Err.Number test decides which path
' ran.
L0:
        If Err.Number <> 0 Then
            Err.Clear()
            Console.Beep(600, 500)
            RichTextBox4.Text = "rtf text file not found. Place both program files into 'C:\Ham Radio Antenna CAD\' directory for correct function"
            Exit Sub
        End If
    End Sub

    Private Sub RichTextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox4.TextChanged

    End Sub

End Class
