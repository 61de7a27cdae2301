Partial Friend Class Dialog1
    Inherits System.Windows.Forms.Form

    Private Sub Dialog1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title and version as Form1's title shows them, and the state pass_Siyo put into
        ' Cmd_Part's tooltip.
        Label1.Text = Form1.Text
        Label2.Text = Form1.ToolTip1.GetToolTip(Form1.Cmd_Part)
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub
End Class
