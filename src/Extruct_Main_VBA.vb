''' <summary>
''' Reads values out of the AutoCAD drawing into Form1: a data slot's 取込 (GetAcadData), the
''' dimension formula (Extract_Dim_Cal), and the data column's decimal display (丸め).
''' </summary>
Module Extruct_Main_VBA
    ''' <summary>
    ''' Milliseconds to wait after SendCommand.
    ''' </summary>
    Public Ti As Integer = 1000
    ''' <summary>
    ''' The DXF type names Select_SelectionSet filters on; "" for none.
    ''' </summary>
    Public FilterName As String = ""

    ''' <summary>
    ''' True only when both GetAcad and GetActiveDocument return an object; every public routine
    ''' here exits early on False.
    ''' </summary>
    Private Function Setsuzoku() As Boolean
        If GetAcad() Is Nothing Then Return False
        Return GetActiveDocument() IsNot Nothing
    End Function

    ' Selects on screen with the filter Name; Nothing when nothing was selected.
    Private Function Sentaku(ByVal Name As String) As Object
        Dim SeleSet As Object = Nothing
        ' FilterName applies only during Select_SelectionSet and is reset to "" afterwards, so
        ' later selections are unfiltered.
        FilterName = Name
        Dim Ari As Boolean = Select_SelectionSet(SeleSet)
        FilterName = ""
        If Ari Then Return SeleSet
        MsgBox("オブジェクトが選択されていません。")
        Return Nothing
    End Function

    Public Sub GetAcadData()
        If Not Setsuzoku() Then Exit Sub
        Dim No As Integer = 0
        ' Finds the checked _Option17_ button, stopping at 9 when none before it is checked;
        ' _Option17_3 checked gives No 3, slot Text14(3).
        Do Until CType(Form1.Frame7.Controls("_Option17_" & No), RadioButton).Checked OrElse No = 9
            No += 1
        Loop
        ' Lengths follow the unit setting that Form2 shows in Label10, areas its square.
        Dim Tani As Double = 1
        ' Lengths are scaled by Tani and areas by its square; with mm→m, an area of 2000000
        ' becomes 2.
        If Form1.Label10.Text = "mm  →　ｍ" Then Tani = 0.001
        If Form1.Label10.Text = "ｍ  →　mm" Then Tani = 1000
        Dim Atai As Double = 0
        Dim SeleSet As Object
        If Form1.Option15.Checked Then
            SeleSet = Sentaku("TEXT,MTEXT")
            If SeleSet Is Nothing Then Exit Sub
            For Each Ent As Object In SeleSet
                ' Non-numeric texts are skipped and numbers summed; "12" and "3.5" give 15.5.
                If IsNumeric(Ent.TextString) Then Atai += CDbl(Ent.TextString)
            Next
            SeleSet.Delete()
        ElseIf Form1.Option14.Checked Then
            SeleSet = Sentaku("LINE,LWPOLYLINE,ARC,CIRCLE")
            If SeleSet Is Nothing Then Exit Sub
            For Each Ent As Object In SeleSet
                ' Arcs use ArcLength and circles Circumference; lines and lightweight polylines
                ' use Length.
                Select Case Ent.ObjectName
                    Case "AcDbArc" : Atai += Ent.ArcLength * Tani
                    Case "AcDbCircle" : Atai += Ent.Circumference * Tani
                    Case Else : Atai += Ent.Length * Tani
                End Select
            Next
            SeleSet.Delete()
        ElseIf Form1.Option13.Checked Then
            Dim Ent As Object = Nothing
            ' OrElse keeps ObjectName from being read when Select_Single reports no pick.
            If Not Select_Single(Ent, "ポリラインまたは円を選択") OrElse (Ent.ObjectName <> "AcDbPolyline" AndAlso Ent.ObjectName <> "AcDbCircle") Then
                MsgBox("ポリラインまたは円が選択されていません。")
                Exit Sub
            End If
            Atai = Ent.Area * Tani * Tani
        Else
            Try
                ' The second pick is based on the first point; a cancelled pick raises an
                ' exception, caught below.
                Dim Pt1 As Object = GetAutoVBA.Adoc.Utility.GetPoint(, "1点目を指示")
                Atai = GetLengthPt(Pt1, GetAutoVBA.Adoc.Utility.GetPoint(Pt1, "2点目を指示")) * Tani
            Catch ex As Exception
                MsgBox("点が指示されていません。")
                Exit Sub
            End Try
        End If
        ' The result replaces whatever slot No held.
        Form1.Text14(No).Text = CStr(Atai)
    End Sub

    Public Sub Extract_Dim_Cal()
        If Not Setsuzoku() Then Exit Sub
        Dim SeleSet As Object = Sentaku("DIMENSION")
        If SeleSet Is Nothing Then Exit Sub
        ' Full-width plus is the default; each checked option overrides it, later checks winning.
        Dim Enzan As String = "＋"
        If Form1.Opt_Mai.Checked Then Enzan = "－"
        If Form1.Opt_Kake.Checked Then Enzan = "×"
        If Form1.Opt_Waru.Checked Then Enzan = "÷"
        Dim Siki As String = ""
        For Each DimObj As Object In SeleSet
            Dim Atai As Double = DimObj.Measurement
            ' With Chk_Dim_Mea unchecked, a numeric override text replaces the measured value.
            If Form1.Chk_Dim_Mea.CheckState = CheckState.Unchecked AndAlso IsNumeric(DimObj.TextOverride) Then Atai = CDbl(DimObj.TextOverride)
            If Siki <> "" Then Siki &= Enzan
            ' Each value is rounded away from zero to Cbo_Ext_seido places and joined by the
            ' operator; 100 and 250.5 at 0 places give "100＋251".
            Siki &= CStr(Math.Round(Atai, CInt(Val(Form1.Cbo_Ext_seido.Text)), MidpointRounding.AwayFromZero))
        Next
        SeleSet.Delete()
        ' Check4 takes precedence over Check5, as with the keypad buttons.
        If Form1.Check4.CheckState = CheckState.Checked Then
            Form1.Text13.SelectedText = Siki
            Form1.Text13.Focus()
        ElseIf Form1.Check5.CheckState = CheckState.Checked Then
            Form1.Text1.SelectedText = Siki
            Form1.Text1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Rewrites every numeric data box with Combo7's decimals, grouped when カンマ is checked.
    ''' </summary>
    Public Sub 丸め()
        Dim Keta As String = Marume2(Val(Form1.Combo7.Text))
        ' The "#,##" prefix adds thousands grouping to Marume2's pattern.
        If Form1.Check11.CheckState = CheckState.Checked Then Keta = "#,##" & Keta
        For Each Box As TextBox In Form1.Text14
            ' Empty or non-numeric boxes are left unchanged.
            If IsNumeric(Box.Text) Then Box.Text = Format(CDbl(Box.Text), Keta)
        Next
    End Sub
End Module
