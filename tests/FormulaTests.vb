Imports LT_CALC3_REG

Public Class FormulaTests
    <Fact>
    Public Sub CalculateRoundsAndShowsGrouping()
        WithForm1(Sub(F)
                      ' 10÷3^(2) is 10/9, shown as 1.11 at precision 2. Text2 gets the drawing
                      ' text, with ^(2) turned into \S2^;.
                      F.Text1.Text = "10÷3^(2)"
                      F.Combo1.Text = "2"
                      F.Command2.PerformClick()
                      Assert.Equal("1.11", F.Text3.Text)
                      Assert.Equal("10÷3\S2^;", F.Text2.Text)
                      ' The comma groups digits and the _(本) note is not a factor, so
                      ' 1000×3.5=3500 is shown grouped with three decimals.
                      F.Text1.Text = "1,000×3.5_(本)"
                      F.Check11.Checked = True
                      F.Combo7.Text = "3"
                      F.Command2.PerformClick()
                      Assert.Equal("3,500.000", F.Text4.Text)
                  End Sub)
    End Sub

    <Fact>
    Public Sub UnitGivesDrawingText()
        WithForm1(Sub(F)
                      ' Setting SelectedIndex rather than Text drives the combo's selection
                      ' handling.
                      F.Combo2.SelectedIndex = F.Combo2.Items.IndexOf("掛m^(2)")
                      Assert.Equal("掛m\S2^;", F.Text9.Text)
                  End Sub)
    End Sub

    <Fact>
    Public Sub DataGoesIntoTheFormula()
        WithForm1(Sub(F)
                      ' Ａ and Ｂ take Text14(0) and Text14(1) as typed, with -3 inserted without
                      ' brackets. Ｊ stays a letter because its slot is empty.
                      F.Text13.Text = "Ａ×Ｂ＋Ｊ"
                      F.Text14(0).Text = "2"
                      F.Text14(1).Text = "-3"
                      Answered(AddressOf F.Command24.PerformClick)
                      Assert.Equal("2×-3＋Ｊ", F.Text1.Text)
                  End Sub)
    End Sub

    <Fact>
    Public Sub SavedBasicFormulaLoadsBack()
        Dim Path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        WithForm1(Sub(F)
                      ' Save keeps the multi-line formula, the unit and the name column. Reloading
                      ' after clearing restores all three and shows the file name in Label9.
                      F.Text13.Text = "Ａ×Ｂ" & vbCrLf & "＋Ｃ"
                      F.Combo2.Text = "m^(3)"
                      F._Text23_1.Text = "高さ"
                      Answered(AddressOf F.Command23.PerformClick, FileDialog:=F.CommonDialog1Save, FileName:=Path)
                      F.Text13.Text = ""
                      F.Combo2.Text = ""
                      F._Text23_1.Text = ""
                      Answered(AddressOf F.Command21.PerformClick, FileDialog:=F.CommonDialog1Open, FileName:=Path)
                      Assert.Equal("Ａ×Ｂ" & vbCrLf & "＋Ｃ", F.Text13.Text)
                      Assert.Equal("m^(3)", F.Combo2.Text)
                      Assert.Equal("高さ", F._Text23_1.Text)
                      Assert.Equal(IO.Path.GetFileName(Path), F.Label9.Text)
                  End Sub)
    End Sub

    <Fact>
    Public Sub ShortFileIsRefused()
        Dim Path As String = IO.Path.GetTempFileName()
        ' A three-line file is refused with a message naming the basic formula file, and the
        ' formula box keeps its text.
        IO.File.WriteAllLines(Path, {"m", "a", "b"})
        WithForm1(Sub(F)
                      F.Text13.Text = "1＋2"
                      Dim Messages = Answered(AddressOf F.Command21.PerformClick, FileDialog:=F.CommonDialog1Open, FileName:=Path)
                      Assert.Contains("基本式ファイル", Messages.Single())
                      Assert.Equal("1＋2", F.Text13.Text)
                  End Sub)
    End Sub

    <Fact>
    Public Sub PrecedenceAndBrackets()
        Assert.Equal(7, 数式("1＋2×3"))
        ' Power binds before unary minus, so －2^(2)=-4. 2^3^2 groups right to left as 2^9=512, and
        ' 8÷2/2 is (8÷2)/2=2.
        Assert.Equal(-4, 数式("－2^(2)"))
        Assert.Equal(512, 数式("2^3^2"))
        Assert.Equal(2, 数式("8÷2/2"))
        Assert.Equal(21, 数式("[(1＋2)×{3＋4}]"))
        Assert.Equal(9, 数式("｛1＋2｝×3"))
        Assert.Equal(-1, 数式("2×-3＋5"))
    End Sub

    <Fact>
    Public Sub RootPowerPiAndImplicitProduct()
        Assert.Equal(5, 数式("√(9＋16)"))
        ' A number before √, π or a bracket multiplies, so 3√4=3×2=6.
        Assert.Equal(6, 数式("3√4"))
        Assert.Equal(2 * Math.PI, 数式("2π"))
        Assert.Equal(9, 数式("3(1＋2)"))
        Assert.Equal(21, 数式("(1＋2)(3＋4)"))
        Assert.Equal(0.25, 数式("2^(-2)"))
    End Sub

    <Fact>
    Public Sub NumbersGroupedFullWidthAndSpaced()
        ' Commas group digits and full-width digits and points read as ASCII. Spaces, line breaks
        ' and _(本) are ignored, so 3.5×2=7.
        Assert.Equal(2469, 数式("1,234.5×2"))
        Assert.Equal(12.5, 数式("１０＋２．５"))
        Assert.Equal(7, 数式(" 3.5_(本)" & vbCrLf & "× 2"))
    End Sub

    <Fact>
    Public Sub AnglesInDegreesAndSexagesimal()
        Assert.Equal(0.5, Math.Round(数式("sin(30°)"), 12))
        ' Degrees, minutes and seconds add up as 30+15/60+20/3600 decimal degrees, which is the
        ' form the trig functions take.
        Assert.Equal(30 + 15 / 60 + 20 / 3600, 数式("30°15'20"""), 12)
        Assert.Equal(Math.Cos((30 + 15 / 60 + 20 / 3600) * Math.PI / 180), 数式("cos(30°15'20"")"), 12)
        ' Empty minutes and seconds count as zero, so this is tan 45°=1.
        Assert.Equal(1, 数式("tan(45°'"")"), 12)
        ' ^(-1) after a trig name gives the inverse, returned in degrees.
        Assert.Equal(30, 数式("sin^(-1)(0.5)"), 12)
        Assert.Equal(60, 数式("cos^(-1)(0.5)"), 12)
        Assert.Equal(45, 数式("tan^(-1)(1)"), 12)
    End Sub

    <Fact>
    Public Sub UnreadableFormulaReportsAndGivesNaN()
        WithForm1(Sub(F)
                      F.Text1.Text = "Ａ×2"
                      F.Check11.Checked = True
                      Assert.Equal("計算式が正しくありません。", Answered(AddressOf F.Command2.PerformClick).Single())
                      ' Each malformed formula (unclosed bracket, trailing operator, stray closer,
                      ' doubled operator) raises one message and gives NaN.
                      For Each Siki As String In {"(1＋2", "1＋", "1]", "2××3"}
                          Dim Kotae As Double
                          Assert.Single(Answered(Sub() Kotae = 数式(Siki)))
                          Assert.True(Double.IsNaN(Kotae), Siki)
                      Next
                  End Sub)
    End Sub

    <Fact>
    Public Sub DrawingTextCodes()
        Assert.Equal("m\S2^;", 作図文字("m^(2)"))
        ' _(本) becomes \S^本;, and ^((1+2)) loses its outer brackets; an unclosed ^( is left as
        ' written.
        Assert.Equal("3.5\S^本;×\S(1+2)^;", 作図文字("3.5_(本)×^((1+2))"))
        Assert.Equal("2^(3", 作図文字("2^(3"))
    End Sub
End Class
