' Keypad and command-button handlers for Form1. Two combo boxes accept only digit keys. An
' on-screen keypad inserts characters into whichever text box Check4 or Check5 selects, and a
' backspace button deletes one character there. Other buttons confirm with the user before calling
' the susiki and Extruct_Main_VBA modules, clear the entry fields, open a help page or show Form2.
' Check4 is always tested before Check5, so Text13 wins when both are checked, and keypad,
' backspace and refocus do nothing when neither is.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	
	
    ''' <summary>
    ''' Digits 0 to 9 pass through unchanged. Any other key, backspace included (code 8 is below
    ''' 48), becomes Chr(0) and is marked handled, so the combo never receives it; for example, "a"
    ''' is 97, above 57, so it is dropped.
    ''' </summary>
    Private Sub Combo1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Combo1.KeyPress
        Dim KeyIn As Short = Asc(eventArgs.KeyChar)  'コンボへのキー入力可
		If KeyIn < Asc("0") Or KeyIn > Asc("9") Then
			KeyIn = 0
		End If
		eventArgs.KeyChar = Chr(KeyIn)
		If KeyIn = 0 Then
			eventArgs.Handled = True
		End If
		
	End Sub

    ''' <summary>
    ''' Same digit-only filter as Combo1, applied to the value that Command25 requires before it
    ''' runs.
    ''' </summary>
    Private Sub Combo7_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Combo7.KeyPress
        Dim KeyIn As Short = Asc(eventArgs.KeyChar)  'コンボへのキー入力可
		If KeyIn < Asc("0") Or KeyIn > Asc("9") Then
			KeyIn = 0
		End If
		eventArgs.KeyChar = Chr(KeyIn)
		If KeyIn = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Starts help.htm from the application's startup folder, so the file must sit beside the
	''' executable.
	''' </summary>
	Public Sub ヘルプ()
		System.Diagnostics.Process.Start(System.Windows.Forms.Application.StartupPath & "\help.htm")
	End Sub
	
    Private Sub Command21_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command21.Click
        Call susiki.yomi()
    End Sub

    Private Sub Command23_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command23.Click
        Call susiki.数式保存()
    End Sub
    Private Sub Command24_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command24.Click
        ' Exits before the confirmation when Text13 is empty, and Cancel also exits, so
        ' susiki.データ入力 runs only after OK on a non-empty formula.
        If Text13.Text = "" Then
            MsgBox("計算式を入力してください。")
            Exit Sub
        End If
        If (MsgBox("データを計算式に反映します。よろしいですか？", MsgBoxStyle.Critical Or MsgBoxStyle.Question Or MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel) Then Exit Sub
        Call susiki.データ入力()
    End Sub
    Private Sub Command25_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command25.Click
        ' Needs a value in Combo7 and an OK on the dialog before Extruct_Main_VBA.丸め is called.
        If Combo7.Text = "" Then
            MsgBox("数値を入力してください。")
            Exit Sub
        End If
        If (MsgBox("全データの表示桁数を変更します。よろしいですか？", MsgBoxStyle.Critical Or MsgBoxStyle.Question Or MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel) Then Exit Sub
        Call Extruct_Main_VBA.丸め()
    End Sub

    Private Sub Command26_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim i As Integer
        Dim KeyText As String
        Dim index As Integer
        ' Finds which array element raised the click by comparing references. If none matches,
        ' index keeps its default of 0 and the handler inserts "0".
        For i = 0 To Command26.Length - 1
            If Command26(i).Equals(eventSender) Then
                index = i
            End If
        Next
        ' Indexes with no branch below, such as 10 and 22, leave KeyText empty.
        KeyText = ""
        If index = 0 Then
            KeyText = "0"
        ElseIf index = 1 Then
            KeyText = "1"
        ElseIf index = 2 Then
            KeyText = "2"
        ElseIf index = 3 Then
            KeyText = "3"
        ElseIf index = 4 Then
            KeyText = "4"
        ElseIf index = 5 Then
            KeyText = "5"
        ElseIf index = 6 Then
            KeyText = "6"
        ElseIf index = 7 Then
            KeyText = "7"
        ElseIf index = 8 Then
            KeyText = "8"
        ElseIf index = 9 Then
            KeyText = "9"
        ElseIf index = 11 Then
            KeyText = "."
        ElseIf index = 12 Then
            KeyText = "Ａ"
        ElseIf index = 13 Then
            KeyText = "Ｂ"
        ElseIf index = 14 Then
            KeyText = "Ｃ"
        ElseIf index = 15 Then
            KeyText = "Ｄ"
        ElseIf index = 16 Then
            KeyText = "Ｅ"
        ElseIf index = 17 Then
            KeyText = "Ｆ"
        ElseIf index = 18 Then
            KeyText = "Ｇ"
        ElseIf index = 19 Then
            KeyText = "Ｈ"
        ElseIf index = 20 Then
            KeyText = "Ｉ"
        ElseIf index = 21 Then
            KeyText = "Ｊ"
        ElseIf index = 23 Then
            KeyText = ","
        End If
        ' SelectedText replaces any current selection or inserts at the caret. Focus then returns
        ' to that box so keyboard typing continues where the keypad left off.
        If (Check4.CheckState = System.Windows.Forms.CheckState.Checked) Then
            Text13.SelectedText = KeyText
            Text13.Focus()
        ElseIf (Check5.CheckState = System.Windows.Forms.CheckState.Checked) Then
            Text1.SelectedText = KeyText
            Text1.Focus()
        End If
    End Sub
	
    Private Sub Command27_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command27.Click
        Dim selStart As Object
        If (Check4.CheckState = System.Windows.Forms.CheckState.Checked) Then
            selStart = Text13.SelectionStart
            ' Emulates backspace by moving the start one place left and deleting a one-character
            ' selection. For example, with the caret at 3 in "12345", index 2 is selected and
            ' "1245" remains. At position 0 the character after the caret is deleted instead, and
            ' any wider selection shrinks to one character. selStart is an Object, so this
            ' arithmetic depends on Option Strict Off.
            If selStart = 0 Then
                Text13.SelectionStart = selStart
            Else
                Text13.SelectionStart = selStart - 1
            End If
            Text13.SelectionLength = 1
            Text13.SelectedText = ""
            Text13.Focus()
        ElseIf (Check5.CheckState = System.Windows.Forms.CheckState.Checked) Then

            selStart = Text1.SelectionStart
            If selStart = 0 Then
                Text1.SelectionStart = selStart
            Else
                Text1.SelectionStart = selStart - 1
            End If
            Text1.SelectionLength = 1
            Text1.SelectedText = ""
            Text1.Focus()
        End If
    End Sub
    Private Sub Command28_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command28.Click
        ' vbCr puts the confirmation question on its own line.
        If (MsgBox("「基本式・計算式・答え・単位」をクリアします。" & vbCr & "よろしいですか？", MsgBoxStyle.Critical Or MsgBoxStyle.Question Or MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel) Then Exit Sub
        Text1.Text = ""
        Text2.Text = ""
        Text3.Text = ""
        Text13.Text = ""
        Text4.Text = ""
        Combo2.Text = ""
        Text9.Text = ""
        ' Refocus follows the same Check4-before-Check5 rule as the keypad.
        If (Check4.CheckState = System.Windows.Forms.CheckState.Checked) Then
            Text13.Focus()
        ElseIf (Check5.CheckState = System.Windows.Forms.CheckState.Checked) Then
            Text1.Focus()
        End If
    End Sub
	
    Private Sub Command29_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command29.Click
        ' Shows the My.Forms default instance, so repeated clicks reuse one Form2 rather than
        ' opening new ones.
        My.Forms.Form2.Show()
    End Sub
End Class
