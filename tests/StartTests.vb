Imports LT_CALC3_REG

Public Class StartTests
    <Fact>
    Public Sub StartShowsTrialTitleAndScriptFileRemovedOnClose()
        ' Ui.Run is used directly because the test needs the messages Show raises and must check
        ' the script file after Close.
        Ui.Run(Sub()
                   Dim Main As Form1 = Global.LT_CALC3_REG.My.MyProject.Forms.Form1
                   ' Starting shows exactly one message, a trial notice. The script 数式作図.scr sits
                   ' beside the program's assembly while the form is open and is removed on close.
                   Dim Messages = Answered(AddressOf Main.Show)
                   Dim Script As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Form1).Assembly.Location), "数式作図.scr")
                   Assert.Contains("試用", Messages.Single())
                   Assert.Equal("LTCALC3REG Ver1.0.0", Main.Text)
                   Assert.Equal("試用版解除", Main.Cmd_Part.Text)
                   Assert.True(IO.File.Exists(Script))
                   Main.Close()
                   Assert.False(IO.File.Exists(Script))
               End Sub)
    End Sub

    <Fact>
    Public Sub KeypadAndSymbolsWriteIntoTheActiveBox()
        WithForm1(Sub(F)
                      F.Option18.PerformClick()
                      ' With Option18, Text1 receives the keys, which the result shows as 1, ＋, Ａ,
                      ' √ and 4. The root key leaves its closing bracket after the caret, so the 4
                      ' lands inside.
                      For Each Key As Button In {F._Command26_1, F.Command5, F._Command26_12, F.ルート, F._Command26_4}
                          Key.PerformClick()
                      Next
                      ' Option19 moves the target to Text13, which receives π.
                      F.Option19.PerformClick()
                      F.パイ.PerformClick()
                      Assert.Equal("1＋Ａ√(4)", F.Text1.Text)
                      Assert.Equal("π", F.Text13.Text)
                  End Sub)
    End Sub

    <Fact>
    Public Sub BackAndArrowsWorkAtTheCaret()
        WithForm1(Sub(F)
                      F.Option18.PerformClick()
                      F.Text1.Text = "1＋2"
                      ' Caret 3 is the end of 1＋2. For 123: left moves the caret to 2, back
                      ' deletes ＋ and leaves it at 1, right passes 2, and 3 is typed at the end.
                      F.Text1.SelectionStart = 3
                      F.Command38.PerformClick()
                      F.Command27.PerformClick()
                      F.Command39.PerformClick()
                      F._Command26_3.PerformClick()
                      Assert.Equal("123", F.Text1.Text)
                  End Sub)
    End Sub

    <Fact>
    Public Sub ClearAsksFirst()
        WithForm1(Sub(F)
                      F.Text13.Text = "Ａ×2"
                      F.Text1.Text = "3×2"
                      F.Combo2.Text = "本"
                      ' Cancel leaves the boxes as they are; OK clears Text13, Text1 and Combo2.
                      Answered(AddressOf F.Command28.PerformClick, DialogResult.Cancel)
                      Assert.Equal("3×2", F.Text1.Text)
                      Dim Question = Answered(AddressOf F.Command28.PerformClick).Single()
                      Assert.Contains("クリア", Question)
                      Assert.Equal("", F.Text13.Text & F.Text1.Text & F.Combo2.Text)
                  End Sub)
    End Sub

    <Fact>
    Public Sub DataClearTakesTheCheckedColumns()
        WithForm1(Sub(F)
                      F.Text14(0).Text = "5"
                      F._Text23_0.Text = "幅"
                      ' With no column checked, the clear asks for a range. With only Check13
                      ' checked, clearing removes the name 幅 and keeps the value 5.
                      Assert.Contains("範囲", Answered(AddressOf F.Command30.PerformClick).Single())
                      F.Check13.Checked = True
                      F.Check14.Checked = True
                      Answered(AddressOf F.Command30.PerformClick, DialogResult.Cancel)
                      Assert.Equal("5幅", F.Text14(0).Text & F._Text23_0.Text)
                      F.Check14.Checked = False
                      Answered(AddressOf F.Command30.PerformClick)
                      Assert.Equal("5", F.Text14(0).Text & F._Text23_0.Text)
                  End Sub)
    End Sub

    <Fact>
    Public Sub DataPanelOpensAndCloses()
        WithForm1(Sub(F)
                      F.Cmd_Data.PerformClick()
                      ' The form's width switches between the widths of the two sizing panels, and
                      ' the button caption follows.
                      Assert.Equal(F.Panel_Size2.Width, F.Width)
                      Assert.Equal("データ入力閉じる", F.Cmd_Data.Text)
                      F.Cmd_Data.PerformClick()
                      Assert.Equal(F.Panel_Size1.Width, F.Width)
                  End Sub)
    End Sub

    <Fact>
    Public Sub UnitDialogSetsLabel10()
        WithForm1(Sub(F)
                      F.Command29.PerformClick()
                      Dim Unit As Form2 = Global.LT_CALC3_REG.My.MyProject.Forms.Form2
                      ' Confirming Form2 writes the chosen conversion, with a full-width ｍ, into
                      ' Label10 and hides Form2.
                      Unit.Option2.Checked = True
                      Unit.Option4.Checked = True
                      Unit.Command1.PerformClick()
                      Assert.Equal("ｍ  →　mm", F.Label10.Text)
                      Assert.False(Unit.Visible)
                  End Sub)
    End Sub

    <Fact>
    Public Sub ProductInformationShowsTitleAndTrialState()
        WithForm1(Sub(F)
                      F.Cmd_Part.PerformClick()
                      Dim Info As Dialog1 = Global.LT_CALC3_REG.My.MyProject.Forms.Dialog1
                      ' Dialog1 repeats the main window's title and, in trial mode, the remaining
                      ' trial period.
                      Assert.Equal(F.Text, Info.Label1.Text)
                      Assert.StartsWith("試用期間はあと", Info.Label2.Text)
                      Info.OK_Button.PerformClick()
                      Assert.False(Info.Visible)
                  End Sub)
    End Sub
End Class
