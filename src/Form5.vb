''' <summary>
''' Window with a text box and a close button; each resize stretches the text box across the form
''' and keeps the button directly beneath it.
''' </summary>
Friend Class Form5
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Me.Close()
	End Sub
	
	Private Sub Form5_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Resize
        Me.ErrorText1.Width = Me.Width - 30
        ' Skipped when the form is 70 or shorter, so the text box keeps its last height and never
        ' gets zero or negative height.
        If Me.Height - 70 > 0 Then
            Me.ErrorText1.Height = Me.Height - 70
        End If


        Me.Command1.Width = Me.ErrorText1.Width
        Me.Command1.Top = Me.ErrorText1.Top + Me.ErrorText1.Height
    End Sub
End Class
