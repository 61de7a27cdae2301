' Handles buttons that insert formula symbols into one of two text boxes, plus buttons that pass
' work to Extruct_Main_VBA. Each symbol button tests Check4 first and Check5 second. It inserts at
' the caret of Text13 or Text1, and does nothing if neither box is checked. After inserting a
' bracket pair, the handler steps the caret back one place so typing continues between the
' brackets. The numbered Command buttons each check one _Option17 radio button before calling
' Extruct_Main_VBA.GetAcadData. The other handlers resize the form, open a dialog, exit, and
' recolour the operator radio buttons.
Imports System.Runtime.InteropServices
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form

	'=================================================================================================

	Private Sub Command10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command10.Click

		' Check4 is tested first, so if both boxes are checked only Text13 receives the text.
		' SelectedText replaces any text currently selected rather than only inserting at the
		' caret.
		If Check4.CheckState = System.Windows.Forms.CheckState.Checked Then
			Text13.SelectedText = "tan^(-1)()"
			Text13.Focus()
			'＋（）上
			' SelectedText leaves the caret after the inserted text, so one step back puts it
			' inside the empty brackets. Inserting "tan^(-1)()" at position 0 leaves the caret at
			' 10, and moving it to 9 puts it between "(" and ")".
			Text13.SelectionStart -= 1
		ElseIf Check5.CheckState = System.Windows.Forms.CheckState.Checked Then
			Text1.SelectedText = "tan^(-1)()"
			Text1.Focus()
			'＋（）上
			Text1.SelectionStart -= 1
		End If
	End Sub


	''' <summary>
	''' No caret move follows, because π is a single symbol with nothing to enclose. The same holds
	''' for ÷, × and －.
	''' </summary>
	Private Sub パイ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles パイ.Click
		If Me.Check4.CheckState = System.Windows.Forms.CheckState.Checked Then
			Text13.SelectedText = "π"
			Text13.Focus()
		ElseIf Check5.CheckState = System.Windows.Forms.CheckState.Checked Then
			Text1.SelectedText = "π"
			Text1.Focus()
		End If
	End Sub


	Private Sub ルート_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ルート.Click

		If Check4.CheckState = System.Windows.Forms.CheckState.Checked Then
			' "√()" is three characters, so after insertion the caret sits past ")" and the single
			' step back puts it inside the brackets.
			Text13.SelectedText = "√()"
			Text13.Focus()
			'＋（）上
			Text13.SelectionStart -= 1
		ElseIf Check5.CheckState = System.Windows.Forms.CheckState.Checked Then
			Text1.SelectedText = "√()"
			Text1.Focus()
			'＋（）上
			Text1.SelectionStart -= 1
		End If

	End Sub


	Private Sub 下付き_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 下付き.Click
		If Check4.CheckState = System.Windows.Forms.CheckState.Checked Then
			Text13.SelectedText = "_()"
			Text13.Focus()
			'＋（）上付き
			Text13.SelectionStart -= 1
		ElseIf Check5.CheckState = System.Windows.Forms.CheckState.Checked Then
			Text1.SelectedText = "_()"
			Text1.Focus()
			'＋（）上付き
			Text1.SelectionStart -= 1
		End If

	End Sub


	Private Sub 割る_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 割る.Click
		If Check4.CheckState = System.Windows.Forms.CheckState.Checked Then
			Text13.SelectedText = "÷"
			Text13.Focus()
		ElseIf Check5.CheckState = System.Windows.Forms.CheckState.Checked Then
			Text1.SelectedText = "÷"
			Text1.Focus()
		End If


	End Sub


	Private Sub かける_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles かける.Click
		If Check4.CheckState = System.Windows.Forms.CheckState.Checked Then
			Text13.SelectedText = "×"
			Text13.Focus()
		ElseIf Check5.CheckState = System.Windows.Forms.CheckState.Checked Then
			Text1.SelectedText = "×"
			Text1.Focus()
		End If

	End Sub


	Private Sub マイナス_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles マイナス.Click
		If Check4.CheckState = System.Windows.Forms.CheckState.Checked Then
			' "－" is the full-width minus sign, a different character from the ASCII hyphen-minus.
			Text13.SelectedText = "－"
			Text13.Focus()
		ElseIf Check5.CheckState = System.Windows.Forms.CheckState.Checked Then
			Text1.SelectedText = "－"
			Text1.Focus()
		End If

	End Sub


	Private Sub 小カッコ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 小カッコ.Click
		If Check4.CheckState = System.Windows.Forms.CheckState.Checked Then
			Text13.SelectedText = "()"
			Text13.Focus()
			'＋（）上付き
			Text13.SelectionStart -= 1
		ElseIf Check5.CheckState = System.Windows.Forms.CheckState.Checked Then
			Text1.SelectedText = "()"
			Text1.Focus()
			'＋（）上付き
			Text1.SelectionStart -= 1
		End If

	End Sub

	Private Sub 上付き_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 上付き.Click
		If Check4.CheckState = System.Windows.Forms.CheckState.Checked Then
			Text13.SelectedText = "^()"
			Text13.Focus()
			'＋（）上付き
			Text13.SelectionStart -= 1
		ElseIf Check5.CheckState = System.Windows.Forms.CheckState.Checked Then
			Text1.SelectedText = "^()"
			Text1.Focus()
			'＋（）上付き
			Text1.SelectionStart -= 1
		End If

	End Sub
	Private Sub 大カッコ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 大カッコ.Click
		'カーソル位置に移動
		If Me.Check4.CheckState = System.Windows.Forms.CheckState.Checked Then
			Text13.SelectedText = "[]"
			Text13.Focus()
			'[］
			Text13.SelectionStart -= 1
		ElseIf Check5.CheckState = System.Windows.Forms.CheckState.Checked Then
			Text1.SelectedText = "[]"
			Text1.Focus()
			'[］
			Text1.SelectionStart -= 1
		End If
	End Sub
	Private Sub 中カッコ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 中カッコ.Click

		If Me.Check4.CheckState = System.Windows.Forms.CheckState.Checked Then
			' The full-width braces are one character each, so stepping back one place still lands
			' between them, as it does with the ASCII pairs.
			Text13.SelectedText = "｛｝"
			Text13.Focus()
			'[］
			Text13.SelectionStart -= 1
		ElseIf Check5.CheckState = System.Windows.Forms.CheckState.Checked Then
			Text1.SelectedText = "｛｝"
			Text1.Focus()
			'[］
			Text1.SelectionStart -= 1
		End If
	End Sub

	''' <summary>
	''' Checking the radio button first means that selection is already set when GetAcadData starts.
	''' Command11 through Command19 repeat this pattern for _Option17_1 to _Option17_9.
	''' </summary>
	Private Sub Command6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command6.Click
		_Option17_0.Checked = True
		Extruct_Main_VBA.GetAcadData()
	End Sub

	Private Sub Command11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command11.Click
		_Option17_1.Checked = True
		Extruct_Main_VBA.GetAcadData()
	End Sub

	Private Sub Command12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command12.Click
		_Option17_2.Checked = True
		Extruct_Main_VBA.GetAcadData()
	End Sub

	Private Sub Command13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command13.Click
		_Option17_3.Checked = True
		Extruct_Main_VBA.GetAcadData()
	End Sub

	Private Sub Command14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command14.Click
		_Option17_4.Checked = True
		Extruct_Main_VBA.GetAcadData()
	End Sub

	Private Sub Command15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command15.Click
		_Option17_5.Checked = True
		Extruct_Main_VBA.GetAcadData()
	End Sub

	Private Sub Command16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command16.Click
		_Option17_6.Checked = True
		Extruct_Main_VBA.GetAcadData()
	End Sub

	Private Sub Command17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command17.Click
		_Option17_7.Checked = True
		Extruct_Main_VBA.GetAcadData()
	End Sub

	Private Sub Command18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command18.Click
		_Option17_8.Checked = True
		Extruct_Main_VBA.GetAcadData()
	End Sub

	Private Sub Command19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command19.Click
		_Option17_9.Checked = True
		Extruct_Main_VBA.GetAcadData()
	End Sub

	Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
		LinkLabel1.LinkVisited = True
		' LinkVisited is set before the launch, so the label shows as visited even if
		' Process.Start throws.
		System.Diagnostics.Process.Start("http://www.calc-vendor.example/")
	End Sub

	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		Application.Exit()
	End Sub

	Private Sub Cmd_Part_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_Part.Click
		' TopMost is cleared so this form no longer stays above Dialog1. Show opens the dialog
		' modelessly, so this handler returns at once and both forms stay usable.
		Me.TopMost = False
		My.Forms.Dialog1.Show()
	End Sub

	Private Sub Cmd_Data_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_Data.Click
		' The button's caption serves as the open/closed state. Each click swaps the caption and
		' the form width together. A caption that matches neither string leaves both unchanged.
		If Cmd_Data.Text = "データ入力開く" Then
			Cmd_Data.Text = "データ入力閉じる"
			' The two widths come from Panel_Size2 and Panel_Size1, so resizing those panels
			' changes how wide the form opens and closes.
			Me.Width = Panel_Size2.Width
		ElseIf Cmd_Data.Text = "データ入力閉じる" Then
			Cmd_Data.Text = "データ入力開く"
			Me.Width = Panel_Size1.Width
		End If
	End Sub

	Private Sub Cmd_Get_CAD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_Get_CAD.Click
		' Unlike the Command buttons, this sets no option first, so the call runs with whatever
		' selection is current.
		Extruct_Main_VBA.Extract_Dim_Cal()
	End Sub

	''' <summary>
	''' One handler serves four radio buttons. Because sender is typed Object, Checked and ForeColor
	''' are resolved at run time through late binding. CheckedChanged fires for the button being
	''' cleared as well as the one newly checked. When the buttons share a group, the magenta
	''' highlight therefore moves to the new choice and the old one returns to black.
	''' </summary>
	Private Sub Opt_Plus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opt_Waru.CheckedChanged, Opt_Kake.CheckedChanged, Opt_Mai.CheckedChanged, Opt_Plus.CheckedChanged
		If sender.checked = True Then
			sender.ForeColor = Color.Magenta
		Else
			sender.ForeColor = Color.Black
		End If
	End Sub

End Class

'=================================================================================================
