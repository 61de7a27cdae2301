Imports LT_CALC3_REG

''' <summary>
''' The CAD imports on the AutoCAD stand-in's drawing, with a process named acad running as GetAcad
''' looks for one.
''' </summary>
Public Class CadTests
    ''' <summary>
    ''' Each record gives an entity type, a handle and its geometry, and the PICK lines each test
    ''' appends are answered in order. The tests rely on these values: polyline perimeter
    ''' 2×(2000+1500)=7000 and area 3,000,000; arc length 1000×π/2=500π; circle 1000π; dimension 10
    ''' at √2×1000≈1414.21.
    ''' </summary>
    Private Shared ReadOnly Drawing() As String = {
        "LINE 1 0,0 3000,0",
        "LWPOLYLINE 2 0,0 2000,0 2000,1500 0,1500 CLOSED",
        "ARC 3 0,0 1000 0 90",
        "CIRCLE 4 5000,0 500",
        "TEXT 5 0,-500 1,250.5",
        "MTEXT 6 0,-800 300",
        "TEXT 7 0,-900 幅",
        "DIMENSION 8 0,0 3000,0",
        "DIMENSION 9 0,0 0,1500 1,600",
        "DIMENSION 10 0,0 1000,1000"}

    Private Shared Sub WithAcad(ByVal Picks() As String, ByVal Body As Action(Of Form1))
        ' A fresh folder per call keeps the drawing files and copied executables of different
        ' tests apart.
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        IO.Directory.CreateDirectory(Folder)
        IO.File.WriteAllLines(IO.Path.Combine(Folder, "drawing.txt"), Drawing.Concat(Picks))
        Environment.SetEnvironmentVariable("LTCALC_ACAD_DRAWING", IO.Path.Combine(Folder, "drawing.txt"))
        ' Copied under the name acad, sleep gives a process by that name, and 60 seconds outlasts
        ' the body.
        IO.File.Copy("/bin/sleep", IO.Path.Combine(Folder, "acad"))
        Using Acad As Process = Process.Start(IO.Path.Combine(Folder, "acad"), "60")
            Try
                WithForm1(Body)
            Finally
                ' Waiting for exit makes sure no acad process lingers into
                ' NoAcadProcessIsReported.
                Acad.Kill()
                Acad.WaitForExit()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ImportsTextSumAndLineLengths()
        WithAcad({"PICK SELECT 5 6 7 1", "PICK SELECT 1 2 3 4 5"},
                 Sub(F)
                     ' Selection 5 6 7 1 sums the numeric texts 1,250.5 and 300 to 1550.5; 幅 and
                     ' the line add nothing.
                     F.Command12.PerformClick()
                     Assert.Equal("1550.5", F.Text14(2).Text)
                     F.Option14.Checked = True
                     F.Command6.PerformClick()
                     Assert.Equal(3000 + 7000 + 500 * Math.PI + 1000 * Math.PI, CDbl(F.Text14(0).Text), 9)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ImportsAreaInSquareMetresAndDistance()
        WithAcad({"PICK ENTITY 2", "PICK POINT 0,0", "PICK POINT 3000,4000"},
                 Sub(F)
                     ' With mm → ｍ the 3,000,000 mm² area becomes 3. Back in mm, the 3-4-5
                     ' distance between the picked points is 5000.
                     F.Label10.Text = "mm  →　ｍ"
                     F.Option13.Checked = True
                     F.Command19.PerformClick()
                     Assert.Equal(3, CDbl(F.Text14(9).Text), 12)
                     F.Label10.Text = "mm  →　mm"
                     F.Option16.Checked = True
                     F.Command11.PerformClick()
                     Assert.Equal("5000", F.Text14(1).Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub DimensionFormulaJoinsValuesAtTheCaret()
        WithAcad({"PICK SELECT 8 9 10 1", "PICK SELECT 9"},
                 Sub(F)
                     ' Caret 2 is the end of Ａ＋. Opt_Kake joins the values with ×, and precision 2
                     ' gives 1414.21. Dimension 9 yields 1600 from its text, not its measured
                     ' 1500.
                     F.Text13.Text = "Ａ＋"
                     F.Text13.SelectionStart = 2
                     F.Opt_Kake.Checked = True
                     F.Cbo_Ext_seido.Text = "2"
                     F.Cmd_Get_CAD.PerformClick()
                     Assert.Equal("Ａ＋3000×1600×1414.21", F.Text13.Text)
                     ' Chk_Dim_Mea makes dimension 9 give its measured 1500, placed right after
                     ' the previous insertion.
                     F.Chk_Dim_Mea.Checked = True
                     F.Cmd_Get_CAD.PerformClick()
                     Assert.Equal("Ａ＋3000×1600×1414.211500", F.Text13.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub NothingSelectedOrCancelledKeepsTheSlot()
        ' An all-line selection, a cancel and an empty selection each raise one message and leave
        ' slot 3 at 7.
        WithAcad({"PICK SELECT 1", "PICK CANCEL", "PICK SELECT"},
                 Sub(F)
                     F.Text14(3).Text = "7"
                     Assert.Single(Answered(AddressOf F.Command13.PerformClick))
                     F.Option16.Checked = True
                     Assert.Single(Answered(AddressOf F.Command13.PerformClick))
                     Assert.Equal("7", F.Text14(3).Text)
                     Assert.Single(Answered(AddressOf F.Cmd_Get_CAD.PerformClick))
                 End Sub)
    End Sub

    <Fact>
    Public Sub NoAcadProcessIsReported()
        ' No acad process runs here, so the import reports that AutoCAD is not running.
        WithForm1(Sub(F)
                      F.Text14(4).Text = "8"
                      Assert.Equal("AutoCAD(R版)が起動していません。", Answered(AddressOf F.Command14.PerformClick).Single())
                      Assert.Equal("8", F.Text14(4).Text)
                  End Sub)
    End Sub

    <Fact>
    Public Sub RoundingRewritesNumericDataBoxes()
        ' Non-numeric abc is skipped. With Check11 and precision 0, 1234.5 becomes 1,235, so
        ' halves round up rather than to even.
        WithForm1(Sub(F)
                      F.Text14(0).Text = "1234.5"
                      F.Text14(1).Text = "abc"
                      F.Combo7.Text = "2"
                      Answered(AddressOf F.Command25.PerformClick)
                      Assert.Equal("1234.50", F.Text14(0).Text)
                      Assert.Equal("abc", F.Text14(1).Text)
                      F.Check11.Checked = True
                      F.Combo7.Text = "0"
                      Answered(AddressOf F.Command25.PerformClick)
                      Assert.Equal("1,235", F.Text14(0).Text)
                  End Sub)
    End Sub
End Class
