Partial Friend Class Form2
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' The source unit is picked by Option1 or Option2 and the target by Option3 or Option4; if
		' no pair is checked, Label10 keeps its text.
		If Option1.Checked = True And Option4.Checked = True Then
			Form1.Label10.Text = "mm  →　mm" 'ｍｍ→ｍｍ
		ElseIf Option1.Checked = True And Option3.Checked = True Then 
			Form1.Label10.Text = "mm  →　ｍ" 'ｍｍ→ｍ
		ElseIf Option2.Checked = True And Option4.Checked = True Then 
			Form1.Label10.Text = "ｍ  →　mm" 'ｍ→ｍｍ
		ElseIf Option2.Checked = True And Option3.Checked = True Then 
			Form1.Label10.Text = "ｍ  →　ｍ" 'ｍ→ｍ
		End If
		' Hiding rather than closing keeps this instance and its option states for the next
		' showing.
		Me.Hide()
		
	End Sub
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Hide()
	End Sub
	
    Private Sub Form2_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Only a user close is turned into a hide; other close reasons, such as application exit,
        ' still close the form.
        If eventArgs.CloseReason = System.Windows.Forms.CloseReason.UserClosing Then
            eventArgs.Cancel = True
            Me.Hide()
        End If
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Check2 is hidden each time the form loads.
        Check2.Visible = False
    End Sub

End Class
