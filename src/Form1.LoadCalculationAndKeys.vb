' Handles Form1's start-up, formula calculation and keyboard movement. On load it stops if another
' process with the same name is running, creates an empty script file beside the executable, puts
' the version in the title, and gathers the designer's numbered controls into the Command26,
' Text14 and Text23 arrays so that shared handlers can serve them. Check4 and Check5 record which
' formula box is current, Text13 or Text1. The Enter and option handlers keep these two in step,
' and every insert or caret button reads them to decide where its text goes. Command2 evaluates
' Text1, rounds the result and writes it to Text3 and Text4, and on close the script file made at
' load is deleted again.
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Check13 selects the name boxes (Text23) and Check14 the input boxes (Text14). The four
    ''' combinations are tested separately, so at most one block runs, and cancelling its
    ''' confirmation leaves every box as it was.
    ''' </summary>
    Private Sub Command30_Click(eventSender As Object, eventArgs As EventArgs) Handles Command30.Click
        'クリア機能 By 2020.09.03
        If Check13.CheckState = CheckState.Unchecked And Check14.CheckState = CheckState.Unchecked Then
            MsgBox("クリアする範囲を選択して下さい。")
            Exit Sub
        End If
        '入力データのクリア
        If Check13.CheckState = CheckState.Unchecked And Check14.CheckState = CheckState.Checked Then
            ' Cancel returns before any box is touched. OK falls through to blank all ten Text14
            ' boxes, indices 0 to 9, matching the bound MAX_INP set at load.
            If MsgBox("すべての入力データをクリアします。よろしいですか？", vbCritical + vbQuestion + vbOKCancel) = vbCancel Then Exit Sub
            Text14(0).Text = ""
            Text14(1).Text = ""
            Text14(2).Text = ""
            Text14(3).Text = ""
            Text14(4).Text = ""
            Text14(5).Text = ""
            Text14(6).Text = ""
            Text14(7).Text = ""
            Text14(8).Text = ""
            Text14(9).Text = ""
        End If
        '名称のクリア
        If Check13.CheckState = CheckState.Checked And Check14.CheckState = CheckState.Unchecked Then
            If MsgBox("すべての名称をクリアします。よろしいですか？", vbCritical + vbQuestion + vbOKCancel) = vbCancel Then Exit Sub
            Text23(0).Text = ""
            Text23(1).Text = ""
            Text23(2).Text = ""
            Text23(3).Text = ""
            Text23(4).Text = ""
            Text23(5).Text = ""
            Text23(6).Text = ""
            Text23(7).Text = ""
            Text23(8).Text = ""
            Text23(9).Text = ""
        End If
        '入力データと名称の両クリア
        If Check13.CheckState = CheckState.Checked And Check14.CheckState = CheckState.Checked Then
            If MsgBox("すべての「名称」と「入力データ」をクリアします。" & vbCr & "よろしいですか？", vbCritical + vbQuestion + vbOKCancel) = vbCancel Then Exit Sub
            Text14(0).Text = ""
            Text14(1).Text = ""
            Text14(2).Text = ""
            Text14(3).Text = ""
            Text14(4).Text = ""
            Text14(5).Text = ""
            Text14(6).Text = ""
            Text14(7).Text = ""
            Text14(8).Text = ""
            Text14(9).Text = ""
            Text23(0).Text = ""
            Text23(1).Text = ""
            Text23(2).Text = ""
            Text23(3).Text = ""
            Text23(4).Text = ""
            Text23(5).Text = ""
            Text23(6).Text = ""
            Text23(7).Text = ""
            Text23(8).Text = ""
            Text23(9).Text = ""
        End If
    End Sub
    Private Sub Command36_Click(eventSender As Object, eventArgs As EventArgs) Handles Command36.Click
        ヘルプ()
    End Sub

    ''' <summary>
    ''' Moves the caret one place left in whichever formula box is current and stops at 0, so
    ''' SelectionStart never goes negative. Focus then returns to that box so typing continues
    ''' there; Check4 wins if both flags are ticked.
    ''' </summary>
    Private Sub Command38_Click(eventSender As Object, eventArgs As EventArgs) Handles Command38.Click
        Dim Temp As Object
        If Check4.CheckState = CheckState.Checked Then 'フォーカスあり（真なら１）なし（偽 0）
            Temp = Text13.SelectionStart
            If Temp = 0 Then
                Text13.SelectionStart = Temp
            Else
                Text13.SelectionStart = Temp - 1
            End If
            Text13.Focus()
        ElseIf Check5.CheckState = CheckState.Checked Then
            Temp = Text1.SelectionStart
            If Temp = 0 Then
                Text1.SelectionStart = Temp
            Else
                Text1.SelectionStart = Temp - 1
            End If
            Text1.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Moves the caret one place right. The test is on the text's length, not on the caret, so an
    ''' empty box keeps its caret at 0 and any other box advances by one.
    ''' </summary>
    Private Sub Command39_Click(eventSender As Object, eventArgs As EventArgs) Handles Command39.Click
        Dim Temp As Object
        If Check4.CheckState = CheckState.Checked Then 'フォーカスあり（真なら１）なし（偽 0）
            Temp = Text13.SelectionStart
            If Len(Text13.Text) = 0 Then
                Text13.SelectionStart = Temp
            Else
                Text13.SelectionStart = Temp + 1
            End If
            Text13.Focus()
        ElseIf Check5.CheckState = CheckState.Checked Then
            Temp = Text1.SelectionStart
            If Len(Text1.Text) = 0 Then
                Text1.SelectionStart = Temp
            Else
                Text1.SelectionStart = Temp + 1
            End If
            Text1.Focus()
        End If

    End Sub


    ''' <summary>
    ''' Fills the control arrays that the shared handlers index into, so Text14, Text23 and
    ''' Command26 can be used only after this has run.
    ''' </summary>
    Private Sub Form1_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load
        ' MAX_INP is the upper bound, not the count: ReDim Text14(9) gives ten slots, 0 to 9,
        ' matching the ten designer boxes and the index 9 that the key handlers wrap on.
        Const MAX_INP As Integer = 9
        Dim Index As Integer

        pass_Siyo() '2022.12.30

        ' GetProcessesByName includes this process, so UBound is 0 when it runs alone. Any value
        ' above 0 means another process with the same name exists, and End stops this one before
        ' the script file is created.
        If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then
            MsgBox("すでに起動しています")
            End                            'すでに起動していればプログラムを終了する
        End If


        Dim Fso As Object
        ' The late-bound FileSystemObject creates the script file beside the executable, or
        ' empties it if it already exists, and closes it at once. Form1_FormClosed deletes it
        ' later.
        Fso = CreateObject("Scripting.FileSystemObject")
        Fso.CreateTextFile(My.Application.Info.DirectoryPath & "\数式作図.scr").Close()

        Me.Text = My.Application.Info.Title & " Ver" & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision

        ' Collecting the 24 designer buttons into one array lets the loop below attach the single
        ' Command26_Click handler to every one of them.
        ReDim Command26(23)
        Command26(0) = _Command26_0
        Command26(1) = _Command26_1
        Command26(2) = _Command26_2
        Command26(3) = _Command26_3
        Command26(4) = _Command26_4
        Command26(5) = _Command26_5
        Command26(6) = _Command26_6
        Command26(7) = _Command26_7
        Command26(8) = _Command26_8
        Command26(9) = _Command26_9
        Command26(10) = _Command26_10
        Command26(11) = _Command26_11
        Command26(12) = _Command26_12
        Command26(13) = _Command26_13
        Command26(14) = _Command26_14
        Command26(15) = _Command26_15
        Command26(16) = _Command26_16
        Command26(17) = _Command26_17
        Command26(18) = _Command26_18
        Command26(19) = _Command26_19
        Command26(20) = _Command26_20
        Command26(21) = _Command26_21
        Command26(22) = _Command26_22
        Command26(23) = _Command26_23
        For Index = 0 To Command26.Length - 1
            AddHandler Command26(Index).Click, AddressOf Command26_Click
        Next

        ReDim Text14(MAX_INP)
        Text14(0) = _Text14_0
        Text14(1) = _Text14_1
        Text14(2) = _Text14_2
        Text14(3) = _Text14_3
        Text14(4) = _Text14_4
        Text14(5) = _Text14_5
        Text14(6) = _Text14_6
        Text14(7) = _Text14_7
        Text14(8) = _Text14_8
        Text14(9) = _Text14_9
        ' Each input box gets both handlers: KeyPress filters characters and handles Enter, and
        ' KeyDown handles the Up and Down keys.
        For Index = 0 To Text14.Length - 1
            AddHandler Text14(Index).KeyPress, AddressOf Text14_KeyPress
            AddHandler Text14(Index).KeyDown, AddressOf Text14_KeyDown
        Next

        ReDim Text23(MAX_INP)
        Text23(0) = _Text23_0
        Text23(1) = _Text23_1
        Text23(2) = _Text23_2
        Text23(3) = _Text23_3
        Text23(4) = _Text23_4
        Text23(5) = _Text23_5
        Text23(6) = _Text23_6
        Text23(7) = _Text23_7
        Text23(8) = _Text23_8
        Text23(9) = _Text23_9

        With Cbo_Ext_seido
            For Index = 0 To 5
                .Items.Add(Index.ToString)
            Next
            .Text = "8"
        End With
        Opt_Plus.Checked = True

        ' The name boxes take ↑/↓ only; Text23_KeyPress would let no name but digits in.
        For Index = 0 To Text23.Length - 1
            AddHandler Text23(Index).KeyDown, AddressOf Text23_KeyDown
        Next
    End Sub

    ''' <summary>
    ''' Every change of selection rewrites Text9 with 作図文字 of the chosen text, so Text9 always
    ''' follows the current choice.
    ''' </summary>
    Private Sub Combo2_SelectedIndexChanged(eventSender As Object, eventArgs As EventArgs) Handles Combo2.SelectedIndexChanged
        Text9.Text = 作図文字(Combo2.Text)        'コンボボックス作図文字化
    End Sub


    ''' <summary>
    ''' Does nothing when Text1 is empty. Otherwise it evaluates Text1 through 数式 and rounds first
    ''' to MaxKeta (12) places, then to the Combo1 place count if one is given. The result goes to
    ''' Text3 and is copied to Text4, and Text2 receives 作図文字 of the formula.
    ''' </summary>
    Private Sub Command2_Click(eventSender As Object, eventArgs As EventArgs) Handles Command2.Click
        Const MaxKeta As Integer = 12
        Dim Siki As Object
        Dim Kangaku As Double
        Dim Keta As Object
        Keta = Combo1.Text    '丸め桁
        ' The upper limit is checked only when Combo1 is numeric; for example, 13 is refused here,
        ' while non-numeric text passes on to the test further down.
        If IsNumeric(Keta) AndAlso MaxKeta < Keta Then
            MsgBox("計算丸めは、" & MaxKeta.ToString & "以下を指定して下さい。")
            Exit Sub
        End If
        If Not Text1.Text = "" Then
            Siki = Text1.Text   '入力数式
            ' An empty Combo1 means no user rounding: the value keeps its 12-place rounding, and
            ' the Combo7 formatting below is not applied.
            If Keta = "" Then
                Kangaku = Math.Round(数式(Siki), MaxKeta, MidpointRounding.AwayFromZero) '数式の計算後に丸める
                Text3.Text = Kangaku
                Text4.Text = Text3.Text
                Text2.Text = 作図文字(Text1.Text)     '作図文字
                Text1.Focus()
            ElseIf Not IsNumeric(Keta) OrElse Keta < 0 Then
                MsgBox("丸める値は正の数値を入力してください。")
            Else
                If Not (Keta = "") Then
                    Keta = CDbl(Keta)
                    ' Example: if 数式 returns 2/3, the first rounding gives 0.666666666667, and
                    ' with Combo1 = 3 the second Math.Round gives 0.667. Both steps round
                    ' midpoints away from zero.
                    Kangaku = Math.Round(数式(Siki), MaxKeta, MidpointRounding.AwayFromZero) '数式の計算後に丸める
                    Text3.Text = Math.Round(Kangaku, Keta, MidpointRounding.AwayFromZero)
                    Text4.Text = Text3.Text
                    Text2.Text = 作図文字(Text1.Text)     '作図文字
                    Text1.Focus()
                End If
                ' Runs only when Combo7 holds a number and Check11 is ticked. Text3 is then
                ' reformatted with thousands separators and exactly Combo7 decimals; for example,
                ' Combo7 = 2 builds "#,##0.00" and turns 1234.56 into 1,234.56, while Combo7 = 0
                ' gives "#,##0" and 1,235.
                If IsNumeric(Combo7.Text) And Check11.CheckState = CheckState.Checked Then
                    Dim j As Integer
                    Dim keta_org As String = ""
                    Dim keta2 As String
                    If Check11.CheckState = CheckState.Checked Then
                        If Val(Combo7.Text) Then
                            keta_org = ""               '表示小数点以下の桁数指定であれば
                            ' Appends one "0" per decimal place; for example, Combo7 = 3 runs j
                            ' from 0 to 2 and builds "000".
                            For j = 0 To Val(Combo7.Text) - 1
                                keta_org = keta_org & "0" '小数点の右側に桁を形成する
                            Next j
                            keta2 = "#,##0." & keta_org
                        Else
                            keta2 = "#,##0"
                        End If
                    ElseIf Val(Combo7.Text) Then
                        keta_org = ""               '表示小数点以下の桁数指定であれば
                        For j = 0 To Val(Combo7.Text) - 1
                            keta_org = keta_org & "0" '小数点の右側に桁を形成する
                        Next j
                        keta2 = "#0." & keta_org
                    Else
                        keta2 = "#0"
                    End If
                    ' Text3 already holds the rounded number as text, so CDbl reads it back before
                    ' Format. Text4 and Text2 are then refreshed to match.
                    Text3.Text = Format(CDbl(Text3.Text), keta2)
                    Text4.Text = Text3.Text
                    Text2.Text = 作図文字(Text1.Text)     '作図文字
                    Text1.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closes Form2 and calls ACAD_Kaiho(True) before removing the script file made at load.
    ''' getFile raises an error if that file is missing, so this step relies on Form1_Load having
    ''' created it.
    ''' </summary>
    Private Sub Form1_FormClosed(eventSender As Object, eventArgs As FormClosedEventArgs) Handles Me.FormClosed
        '全体終了ルーチン 2014.08.28/03
        Dim Fso As Object
        Form2.Close()               'Form2を閉じる
        ACAD_Kaiho(True)            'ACADオブジェクト削除
        '作図支援跡始末
        Fso = CreateObject("Scripting.FileSystemObject")
        Fso.getFile(My.Application.Info.DirectoryPath & "\数式作図.scr")
        Fso.DeleteFile(My.Application.Info.DirectoryPath & "\数式作図.scr")

    End Sub

    ''' <summary>
    ''' Only the newly checked option acts; the CheckedChanged raised for the option being cleared
    ''' does nothing. Selecting Option18 makes Text1 the target of the insert buttons.
    ''' </summary>
    Private Sub Option18_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles Option18.CheckedChanged
        If eventSender.Checked Then
            Check5.CheckState = CheckState.Checked
            Check4.CheckState = CheckState.Unchecked
            Text1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The mirror of Option18: Option19 makes Text13 current and moves focus into it.
    ''' </summary>
    Private Sub Option19_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles Option19.CheckedChanged
        If eventSender.Checked Then
            Check4.CheckState = CheckState.Checked
            Check5.CheckState = CheckState.Unchecked
            Text13.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Entering Text13 by click or Tab makes it current, just as Option19 does, so the buttons
    ''' always target the box entered last. Setting Option19 here raises Option19_CheckedChanged
    ''' only if it was not already checked.
    ''' </summary>
    Private Sub Text13_Enter(eventSender As Object, eventArgs As EventArgs) Handles Text13.Enter
        Check4.CheckState = CheckState.Checked
        Check5.CheckState = CheckState.Unchecked
        Option19.Checked = True
    End Sub

    ''' <summary>
    ''' Keeps the flags and Option18 in step when Text1 gains focus by any route, so Command5,
    ''' Command1 and the other insert buttons write into Text1.
    ''' </summary>
    Private Sub Text1_Enter(eventSender As Object, eventArgs As EventArgs) Handles Text1.Enter
        Check5.CheckState = CheckState.Checked
        Check4.CheckState = CheckState.Unchecked
        Option18.Checked = True
    End Sub

    ''' <summary>
    ''' Characters other than digits, backspace, "." and "-" are marked handled, so they never reach
    ''' the box. Enter, character code 13, sorts below "0", so it is marked handled too and is then
    ''' acted on below.
    ''' </summary>
    Private Sub Text14_KeyPress(eventSender As Object, e As KeyPressEventArgs)
        'キーポイントイベント DownならCHR(40) Enterなら13
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = vbBack And Not e.KeyChar = "." And Not e.KeyChar = "-" Then e.Handled = True
        If e.KeyChar = ChrW(Keys.Enter) Then
            Dim i As Integer
            Dim arrNo As Int16
            For i = 0 To Text14.Length - 1
                If Text14(i).Equals(eventSender) Then arrNo = i
                If arrNo = 9 Then arrNo = -1
                Text14(arrNo + 1).Focus()
            Next
        End If
        Exit Sub
    End Sub

    ''' <summary>
    ''' Finds the sender's index, then maps the last box, 9, to -1. This makes Down wrap from box 9
    ''' to box 0, and Up from box 9 go to box 8. Up on box 0 stays put; for example, Down in box 4
    ''' focuses box 5.
    ''' </summary>
    Private Sub Text14_KeyDown(eventSender As Object, eventArgs As KeyEventArgs)
        Dim arrNo As Int16
        Dim i As Integer
        For i = 0 To Text14.Length - 1
            If Text14(i).Equals(eventSender) Then arrNo = i
        Next
        If arrNo = 9 Then arrNo = -1
        Select Case eventArgs.KeyCode
            Case System.Windows.Forms.Keys.Up
                If arrNo = 0 Then
                    Exit Sub
                ElseIf arrNo = -1 Then
                    Text14(8).Focus()
                Else
                    Text14(arrNo - 1).Focus()
                End If
            Case System.Windows.Forms.Keys.Down
                Text14(arrNo + 1).Focus()
        End Select
        Exit Sub
    End Sub

    Private Sub Text23_KeyPress(eventSender As Object, e As KeyPressEventArgs)
        'キーポイントイベント DownならCHR(40) Enterなら13
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = vbBack And Not e.KeyChar = "." And Not e.KeyChar = "-" Then e.Handled = True
        If e.KeyChar = ChrW(Keys.Enter) Then
            Dim i As Integer
            Dim arrNo As Int16
            For i = 0 To Text23.Length - 1
                If Text23(i).Equals(eventSender) Then arrNo = i
                If arrNo = 9 Then arrNo = -1
                Text23(arrNo + 1).Focus()
            Next
        End If
        Exit Sub
    End Sub

    ''' <summary>
    ''' Uses the same index wrapping as Text14_KeyDown on the ten name boxes: Down from box 9
    ''' returns to box 0, and Up from box 0 does nothing.
    ''' </summary>
    Private Sub Text23_KeyDown(eventSender As Object, eventArgs As KeyEventArgs)
        Dim arrNo As Int16
        Dim i As Integer
        For i = 0 To Text23.Length - 1
            If Text23(i).Equals(eventSender) Then arrNo = i
        Next
        If arrNo = 9 Then arrNo = -1
        Select Case eventArgs.KeyCode
            Case System.Windows.Forms.Keys.Up
                If arrNo = 0 Then
                    Exit Sub
                ElseIf arrNo = -1 Then
                    Text23(8).Focus()
                Else
                    Text23(arrNo - 1).Focus()
                End If
            Case System.Windows.Forms.Keys.Down
                Text23(arrNo + 1).Focus()
        End Select
        Exit Sub

    End Sub

    ''' <summary>
    ''' Inserts a full-width plus sign at the caret of the current formula box, replacing any
    ''' selection. Nothing is inserted or focused if neither Check4 nor Check5 is ticked.
    ''' </summary>
    Private Sub Command5_Click(eventSender As Object, eventArgs As EventArgs) Handles Command5.Click
        If Check4.CheckState = CheckState.Checked Then 'フォーカスあり（真なら１）なし（偽 0）
            Text13.SelectedText = "＋"
            Text13.Focus()
        ElseIf Check5.CheckState = CheckState.Checked Then
            Text1.SelectedText = "＋"
            Text1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Option2 inserts the degrees-minutes-seconds template and Option1 the degrees-only one.
    ''' "sin(°'"")" is 8 characters, so stepping back 4 leaves the caret just after "("; "sin(°)" is
    ''' 6, and stepping back 2 gives the same spot. If neither option is checked, nothing is
    ''' inserted but the box is still focused.
    ''' </summary>
    Private Sub Command1_Click(eventSender As Object, eventArgs As EventArgs) Handles Command1.Click
        If Check4.CheckState = CheckState.Checked Then 'フォーカスあり（TRUE）なし（偽false）
            If Option2.Checked Then
                Text13.SelectedText = "sin(°'"")"
                Text13.SelectionStart -= 4
            Else
                If Option1.Checked Then
                    Text13.SelectedText = "sin(°)"
                    Text13.SelectionStart -= 2
                End If
            End If
            Text13.Focus()
        ElseIf Check5.CheckState = CheckState.Checked Then
            If Option2.Checked Then
                Text1.SelectedText = "sin(°'"")"
                Text1.SelectionStart -= 4
            Else
                If Option1.Checked Then
                    Text1.SelectedText = "sin(°)"
                    Text1.SelectionStart -= 2
                End If
            End If
            Text1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Shows the key code it receives in a message box.
    ''' </summary>
    Private Sub Text24_KeyPress(ByRef KeyAscii As Short) 'キーポイントイベント DownならCHR(40) Enterなら13
        MsgBox(KeyAscii)
    End Sub


    ''' <summary>
    ''' Inserts "/" at the caret of the current formula box, replacing any selection, and focuses
    ''' that box.
    ''' </summary>
    Private Sub クリア_Click(sender As Object, e As EventArgs) Handles クリア.Click
        If Check4.CheckState = CheckState.Checked Then 'フォーカスあり（TRUE）なし（偽false）
            Text13.SelectedText = "/"
            Text13.Focus()
        ElseIf Check5.CheckState = CheckState.Checked Then
            Text1.SelectedText = "/"
            Text1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same template and caret logic as Command1 with cos: the caret ends just after "(",
    ''' ready for the angle.
    ''' </summary>
    Private Sub コサイン_Click(sender As Object, e As EventArgs) Handles コサイン.Click
        If Check4.CheckState = CheckState.Checked Then 'フォーカスあり（TRUE）なし（偽false）
            If Option2.Checked Then
                Text13.SelectedText = "cos(°'"")"
                Text13.SelectionStart -= 4
            Else
                If Option1.Checked Then
                    Text13.SelectedText = "cos(°)"
                    Text13.SelectionStart -= 2
                End If
            End If
            Text13.Focus()
        ElseIf Check5.CheckState = CheckState.Checked Then
            If Option2.Checked Then
                Text1.SelectedText = "cos(°'"")"
                Text1.SelectionStart -= 4
            Else
                If Option1.Checked Then
                    Text1.SelectedText = "cos(°)"
                    Text1.SelectionStart -= 2
                End If
            End If
            Text1.Focus()
        End If
    End Sub


    ''' <summary>
    ''' Uses the same template and caret logic as Command1 with tan. With neither Option1 nor
    ''' Option2 checked, only the focus moves.
    ''' </summary>
    Private Sub Command7_Click(eventSender As Object, eventArgs As EventArgs) Handles Command7.Click
        If Check4.CheckState = CheckState.Checked Then 'フォーカスあり（TRUE）なし（偽false）
            If Option2.Checked Then
                Text13.SelectedText = "tan(°'"")"
                Text13.SelectionStart -= 4
            Else
                If Option1.Checked Then
                    Text13.SelectedText = "tan(°)"
                    Text13.SelectionStart -= 2
                End If
            End If
            Text13.Focus()
        ElseIf Check5.CheckState = CheckState.Checked Then
            If Option2.Checked Then
                Text1.SelectedText = "tan(°'"")"
                Text1.SelectionStart -= 4
            Else
                If Option1.Checked Then
                    Text1.SelectedText = "tan(°)"
                    Text1.SelectionStart -= 2
                End If
            End If
            Text1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Inserts the inverse-sine template and steps back one place, so the caret sits between the
    ''' empty final parentheses. Here focus is given before the caret moves, unlike in the sin, cos
    ''' and tan buttons.
    ''' </summary>
    Private Sub Command8_Click(eventSender As Object, eventArgs As EventArgs) Handles Command8.Click
        If Check4.CheckState = CheckState.Checked Then 'フォーカスあり（TRUE）なし（偽false）
            Text13.SelectedText = "sin^(-1)()"
            Text13.Focus()
            Text13.SelectionStart -= 1
        ElseIf Check5.CheckState = CheckState.Checked Then
            Text1.SelectedText = "sin^(-1)()"
            Text1.Focus()
            Text1.SelectionStart -= 1
        End If
    End Sub

    ''' <summary>
    ''' Inserts the inverse-cosine template in the same way as Command8, leaving the caret inside
    ''' the empty final parentheses.
    ''' </summary>
    Private Sub Command9_Click(eventSender As Object, eventArgs As EventArgs) Handles Command9.Click
        If Check4.CheckState = CheckState.Checked Then 'フォーカスあり（TRUE）なし（偽false）
            Text13.SelectedText = "cos^(-1)()"
            Text13.Focus()
            Text13.SelectionStart -= 1
        ElseIf Check5.CheckState = CheckState.Checked Then
            Text1.SelectedText = "cos^(-1)()"
            Text1.Focus()
            Text1.SelectionStart -= 1
        End If
    End Sub
End Class
