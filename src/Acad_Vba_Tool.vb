' Wraps the CAD host's ActiveX object model, reached through GetAutoVBA.Adoc, in helpers that add
' entities to model space and then apply optional layer, color, lineweight and linetype settings.
' A second group builds 4×4 transforms from TranslateCoordinates (coordinate system codes 0 = WCS,
' 1 = UCS, 4 = OCS) and compares them with the identity from MyGetWcsMatrix to decide whether
' points or entities must be moved between the world and the current UCS. Where the object model
' is not used, commands are sent as text through SendCommand and followed by Thread.Sleep(Ti), and
' the outcome is found afterward: Gcad21_Pline3DPlot reads the last entity, DXFout_S_VBA polls for
' its output file and GetTextHist_VBA polls the clipboard. The module-level GetDXFVBA and TextHist
' carry those last two results back to callers.
Imports System.Threading
Imports System.Reflection
Imports System.IO

Module Acad_Vba_Tool
    ''' <summary>
    ''' Status of the last DXFout_S_VBA call: set to 1 once the export file could be opened, and
    ''' left at 0 on the no-selection, unknown-option and gave-up paths.
    ''' </summary>
    Public GetDXFVBA As Integer
    '---------------------------------------------------------------------
    Public TextHist As String
    '---------------------------------------------------------------------
    Function ChgUCS(ByVal PT() As Double)
        ' Translates a point from WCS (code 0) to the current UCS (code 1). The False flag treats
        ' it as a point rather than a direction, so the UCS origin offset is applied.
        ChgUCS = CType(GetAutoVBA.Adoc.Utility.TranslateCoordinates(PT, 0, 1, False), Double())
    End Function
    '-----------------------------------------------------------
    Function ChgWCS(ByVal UcsPT() As Double)
        ' Reverse of ChgUCS, UCS (1) to WCS (0); TxtPtCal uses it to bring its result back to
        ' world coordinates.
        ChgWCS = CType(GetAutoVBA.Adoc.Utility.TranslateCoordinates(UcsPT, 1, 0, False), Double())
    End Function
    '-----------------------------------------------------------
    Function ChgUCS_from_Ocs(PT() As Double, Normal As Object)
        ' Code 4 is OCS, whose plane is defined by the entity normal passed as the extra argument;
        ' the result is in the current UCS.
        ChgUCS_from_Ocs = CType(GetAutoVBA.Adoc.Utility.TranslateCoordinates(PT, 4, 1, False, Normal), Double())
    End Function
    '-----------------------------------------------------------
    Function ChgWCS_from_Ocs(PT() As Double, Normal As Object)
        ' Same OCS source as ChgUCS_from_Ocs, but the result is in WCS (code 0).
        ChgWCS_from_Ocs = CType(GetAutoVBA.Adoc.Utility.TranslateCoordinates(PT, 4, 0, False, Normal), Double())
    End Function
    '-----------------------------------------------------------
    Function EqMatrix_4to4(ByVal Matrix1, ByVal Matrix2)
        Dim i As Integer
        Dim j As Integer
        Dim Rel As Boolean

        ' Starts True and becomes False at the first differing element. The comparison is exact,
        ' so matrices that differ only by rounding noise count as different. Callers compare
        ' against the identity from MyGetWcsMatrix to test whether a UCS or OCS matches the world.
        Rel = True
        For j = 0 To 3
            For i = 0 To 3
                If Matrix1(i, j) <> Matrix2(i, j) Then
                    Rel = False
                    Exit For
                End If
            Next
        Next
        EqMatrix_4to4 = Rel

    End Function
    '-----------------------------------------------------------
    Function LwPlinePlot(LwPt, Lay, Linecolor, LinW, LType, Lscal, Close, Optional Kaiho = 0)
        Dim LWp
        Dim DxfObj
        Dim DxfAMatrix(,) As Double
        Dim DxfBMatrix(,) As Double
        Dim temp(,) As Double

        Dim linw1 As Double

        ' LinW is text: "ByLayer" maps to -1 and "ByBlock" to -2, and any other text is read with
        ' Val and scaled by 100, so "0.25" becomes 25 and "0.5" becomes 50. Text that Val cannot
        ' read gives 0, which the later check treats as leave the lineweight unchanged.
        If LinW = "ByLayer" Then
            linw1 = -1
        ElseIf LinW = "ByBlock" Then
            linw1 = -2
        Else
            linw1 = Val(LinW) * 100
        End If

        ' LwPt is passed straight to AddLightWeightPolyline, which takes a flat array of X,Y
        ' pairs. The polyline always goes into model space.
        LWp = GetAutoVBA.Adoc.ModelSpace.AddLightWeightPolyline(LwPt)

        ' World identity, used only as the reference for the OCS test below.
        temp = MyGetWcsMatrix()

        DxfAMatrix = Nothing
        DxfBMatrix = Nothing

        DxfObj = LWp.Normal

        ' MyGetOcsMatrix gives the rotation into the polyline's OCS. It equals the identity only
        ' when the normal is world Z, and in that case no transform is applied.
        DxfAMatrix = MyGetOcsMatrix(DxfObj)

        If EqMatrix_4to4(temp, DxfAMatrix) = False Then
            ' For any other normal, the polyline is transformed by the OCS-to-WCS rotation from
            ' MyGetInvOcsMatrix, which has no translation part.
            DxfBMatrix = MyGetInvOcsMatrix(DxfObj)
            ' When ProcName is "bricscad", the same sixteen values are passed in a newly built 4×4
            ' array literal instead of the DxfBMatrix variable. The numbers are identical.
            If GetAutoVBA.ProcName = "bricscad" Then
                LWp.TransformBy(New Double(,) {{DxfBMatrix(0, 0), DxfBMatrix(0, 1), DxfBMatrix(0, 2), DxfBMatrix(0, 3)},
                                            {DxfBMatrix(1, 0), DxfBMatrix(1, 1), DxfBMatrix(1, 2), DxfBMatrix(1, 3)},
                                            {DxfBMatrix(2, 0), DxfBMatrix(2, 1), DxfBMatrix(2, 2), DxfBMatrix(2, 3)},
                                            {DxfBMatrix(3, 0), DxfBMatrix(3, 1), DxfBMatrix(3, 2), DxfBMatrix(3, 3)}})
            Else
                LWp.TransformBy(DxfBMatrix)
            End If

        End If
        ' Each optional property is written only when given. An empty layer or linetype, color 0
        ' and lineweight 0 keep what the host assigned on creation, so the 0 that SetColorIndex
        ' returns for "BYBLOCK" leaves the color unchanged. LinetypeScale is always written, and
        ' Closed is only ever set to True, never cleared.
        If Lay <> "" Then LWp.Layer = Lay
        If Linecolor <> 0 Then LWp.Color = Linecolor
        If linw1 <> 0 Then LWp.LineWeight = linw1
        If LType <> "" Then LWp.Linetype = LType
        LWp.LinetypeScale = Lscal
        If Close = True Then LWp.Closed = True

        ' Kaiho = 0 discards the reference and returns Nothing; any other value returns the new
        ' entity to the caller. The same convention ends every entity helper below.
        If Kaiho = 0 Then LWp = Nothing
        LwPlinePlot = LWp
    End Function
    '-----------------------------------------------------------
    Function LwPlinePlot_Group(LwPt, Lay, Linecolor, LinW, LType, Lscal, Close, Optional Kaiho = 0)
        ' A one-element array, because AppendItems takes an array of objects. The Kaiho result is
        ' this array, not the polyline itself.
        Dim LWp(0)
        Dim linw1 As Double
        If LinW = "ByLayer" Then
            linw1 = -1
        ElseIf LinW = "ByBlock" Then
            linw1 = -2
        Else
            linw1 = Val(LinW) * 100
        End If

        ' Unlike LwPlinePlot, no OCS correction is applied before the properties are set.
        LWp(0) = GetAutoVBA.Adoc.ModelSpace.AddLightWeightPolyline(LwPt)

        If Lay <> "" Then LWp(0).Layer = Lay
        If Linecolor <> 0 Then LWp(0).Color = Linecolor
        If linw1 <> 0 Then LWp(0).LineWeight = linw1
        If LType <> "" Then LWp(0).Linetype = LType
        LWp(0).LinetypeScale = Lscal
        If Close = True Then LWp(0).Closed = True

        ' A group "456" left from an earlier call is appended to, as Add refuses a name in use.
        Dim Grp
        Try
            Grp = GetAutoVBA.Adoc.Groups.Item("456")
        Catch ex As Exception
            Grp = GetAutoVBA.Adoc.Groups.Add("456")
        End Try
        ' The polyline is appended whether the group was found or just created, so each call adds
        ' one more member to "456".
        Grp.AppendItems(LWp)

        If Kaiho = 0 Then LWp = Nothing
        LwPlinePlot_Group = LWp
    End Function
    '-----------------------------------------------------------
    Function AcadSpline(SpPt, Lay, Linecolor, LinW, LType, Lscal, Close, Optional Kaiho = 0)
        Dim spl
        Dim StartTan(2) As Double
        Dim EndTan(2) As Double
        Dim linw1 As Double
        If LinW = "ByLayer" Then
            linw1 = -1
        ElseIf LinW = "ByBlock" Then
            linw1 = -2
        Else
            linw1 = Val(LinW) * 100
        End If
        ' SpPt is a flat X,Y,Z array of fit points, and both end tangents passed to AddSpline are
        ' the zero vector.
        StartTan(0) = 0
        StartTan(1) = 0
        StartTan(2) = 0
        EndTan(0) = 0
        EndTan(1) = 0
        EndTan(2) = 0
        spl = GetAutoVBA.Adoc.ModelSpace.AddSpline(SpPt, StartTan, EndTan)
        If Lay <> "" Then spl.Layer = Lay
        If Linecolor <> 0 Then spl.Color = Linecolor
        If linw1 <> 0 Then spl.LineWeight = linw1
        If LType <> "" Then spl.Linetype = LType
        spl.LinetypeScale = Lscal
        If Close = True Then spl.Closed = True
        If Kaiho = 0 Then spl = Nothing
        AcadSpline = spl
    End Function

    '-----------------------------------------------------------
    Function AcadLine(SX, SY, EX, EY, Lay, Linecolor, LinW, LType, Lscal, Optional Kaiho = 0)
        Dim Line
        Dim startPt(2) As Double
        Dim EndPt(2) As Double
        Dim linw1 As Double

        If LinW = "ByLayer" Then
            linw1 = -1
        ElseIf LinW = "ByBlock" Then
            linw1 = -2
        Else
            linw1 = Val(LinW) * 100
        End If
        ' Only X and Y are filled. Index 2 keeps its default of 0, so the line lies at Z = 0 in
        ' world coordinates.
        startPt(0) = SX
        startPt(1) = SY
        EndPt(0) = EX
        EndPt(1) = EY
        Line = GetAutoVBA.Adoc.ModelSpace.AddLine(startPt, EndPt)
        If Lay <> "" Then Line.Layer = Lay
        If Linecolor <> 0 Then Line.Color = Linecolor
        If linw1 <> 0 Then Line.LineWeight = linw1
        If LType <> "" Then Line.Linetype = LType
        Line.LinetypeScale = Lscal
        If Kaiho = 0 Then Line = Nothing
        AcadLine = Line

    End Function
    '-----------------------------------------------------------
    Function AcadCircle(Pt, R, Lay, Linecolor, LinW, LType, Lscal, Optional Kaiho = 0)
        Dim Cir
        Dim linw1 As Double

        If LinW = "ByLayer" Then
            linw1 = -1
        ElseIf LinW = "ByBlock" Then
            linw1 = -2
        Else
            linw1 = Val(LinW) * 100
        End If

        ' Pt is the center and R the radius. Update is called after the properties are set so that
        ' the circle is redrawn with them.
        Cir = GetAutoVBA.Adoc.ModelSpace.AddCircle(Pt, R)
        If Lay <> "" Then Cir.Layer = Lay
        If Linecolor <> 0 Then Cir.Color = Linecolor
        If linw1 <> 0 Then Cir.LineWeight = linw1
        If LType <> "" Then Cir.Linetype = LType
        Cir.LinetypeScale = Lscal
        Cir.Update()
        If Kaiho = 0 Then Cir = Nothing
        AcadCircle = Cir
    End Function
    '-----------------------------------------------------------
    Function AcadArc(CX, CY, Rad, SAng, EAng, Lay, Linecolor, LinW, LType, Lscal, Optional Kaiho = 0)
        Dim Arc
        Dim p(2) As Double
        ' linw1 is a Single here, and there is no "ByBlock" branch. Val("ByBlock") gives 0, so
        ' that input leaves the lineweight unchanged.
        Dim linw1 As Single
        If LinW = "ByLayer" Then
            linw1 = -1
        Else
            linw1 = Val(LinW) * 100
        End If
        ' The center's Z stays 0. SAng and EAng go straight to AddArc, which measures them in
        ' radians.
        p(0) = CX
        p(1) = CY
        Arc = GetAutoVBA.Adoc.ModelSpace.AddArc(p, Rad, SAng, EAng)
        If Lay <> "" Then Arc.Layer = Lay
        If Linecolor <> 0 Then Arc.Color = Linecolor

        If linw1 <> 0 Then Arc.LineWeight = linw1

        If LType <> "" Then Arc.Linetype = LType
        Arc.LinetypeScale = Lscal
        If Kaiho = 0 Then Arc = Nothing
        AcadArc = Arc

    End Function
    '-----------------------------------------------------------
    Function AcadMText(TPt, Text, height, rot, Lay, Linecolor, Alg, scl, Optional TxtStyleName = "", Optional Kaiho = 0)


        Dim Txt As String : Txt = Text
        Dim MText
        Dim MHeight As Double
        Dim S()
        Dim I As Integer
        Dim Len As Double
        Dim MWid As Double : MWid = 0
        ' Both \X and \P count as line breaks, but only for measuring; Text itself is passed to
        ' AddMText unchanged.
        S = Split(Txt.Replace("\X", "\P"), "\P")
        ' Each piece counts 0.7 per character, and MWid keeps the longest. For "AB\PABCD" the
        ' pieces have 2 and 4 characters, giving 1.4 and 2.8, so MWid is 2.8.
        For I = 0 To UBound(S)
            'アルテはMtextの\Pが認識されないため下記処理
            Len = S(I).length * 0.7
            If MWid < Len Then MWid = Len
        Next I
        ' The box width is MWid × height × scl. With MWid 2.8, height 2.5 and scl 1, the width
        ' passed to AddMText is 7. The text height is set separately just after.
        MHeight = MWid * height * scl
        MText = GetAutoVBA.Adoc.ModelSpace.AddMText(TPt, MHeight, Text)

        MText.height = height
        MText.Rotation = rot
        If Lay <> "" Then MText.Layer = Lay
        If Linecolor <> 0 Then MText.Color = Linecolor

        ' The attachment before any change is kept so that the insertion point is rewritten only
        ' when Alg actually changed it.
        Dim stf As Object = MText.AttachmentPoint
        ' The codes TL to BR map to attachment points 1 to 9 in row order: top, middle, bottom,
        ' each split into left, center and right. Any other code keeps the host default.
        Select Case Alg
            Case "TL"
                MText.AttachmentPoint = 1
            Case "TC"
                MText.AttachmentPoint = 2
            Case "TR"
                MText.AttachmentPoint = 3
            Case "ML"
                MText.AttachmentPoint = 4
            Case "MC"
                MText.AttachmentPoint = 5
            Case "MR"
                MText.AttachmentPoint = 6
            Case "BL"
                MText.AttachmentPoint = 7
            Case "BC"
                MText.AttachmentPoint = 8
            Case "BR"
                MText.AttachmentPoint = 9
        End Select
        If TxtStyleName <> "" Then
            MText.StyleName = TxtStyleName
        End If

        ' When the attachment changed, TPt is written back as the insertion point so that it stays
        ' the anchor under the new setting.
        If stf <> MText.AttachmentPoint Then
            MText.InsertionPoint = TPt
        End If
        If Kaiho = 0 Then MText = Nothing
        AcadMText = MText
    End Function
    '-----------------------------------------------------------
    Function TextPlot(TPt, Text, height, rot, Lay, Linecolor, Alg, Optional Ascal = 1, Optional TxtStyleName = "", Optional Kaiho = 0)
        Dim Txt
        Dim height1 As Double
        Dim stf
        ' Height is divided by Ascal, so height 5 with Ascal 2 gives text 2.5 high.
        height1 = height / Ascal
        Txt = GetAutoVBA.Adoc.ModelSpace.AddText(Text, TPt, height1)
        ' rot goes to Rotation unchanged, so it must already be in radians. TextPlot_MoveMatrix
        ' converts from degrees instead.
        Txt.Rotation = rot
        If Lay <> "" Then Txt.Layer = Lay
        If Linecolor <> 0 Then Txt.Color = Linecolor
        ' The alignment before the change; new text starts at 0, left.
        stf = Txt.Alignment
        ' "L", "C" and "R" give 0 to 2, and TL to BR give 6 to 14, so codes 3 to 5 are never set
        ' here. An unknown code keeps left alignment.
        Select Case Alg
            Case "L"
                Txt.Alignment = 0
            Case "C"
                Txt.Alignment = 1
            Case "R"
                Txt.Alignment = 2
            Case "TL"
                Txt.Alignment = 6
            Case "TC"
                Txt.Alignment = 7
            Case "TR"
                Txt.Alignment = 8
            Case "ML"
                Txt.Alignment = 9
            Case "MC"
                Txt.Alignment = 10
            Case "MR"
                Txt.Alignment = 11
            Case "BL"
                Txt.Alignment = 12
            Case "BC"
                Txt.Alignment = 13
            Case "BR"
                Txt.Alignment = 14
        End Select
        If TxtStyleName <> "" Then Txt.StyleName = TxtStyleName
        ' With any alignment other than left, the host positions text by TextAlignmentPoint rather
        ' than InsertionPoint. Moving the text from that point to TPt puts the chosen anchor on
        ' TPt.
        If stf <> Txt.Alignment Then
            Dim TxtPt() As Double
            TxtPt = Txt.TextAlignmentPoint
            Txt.Move(TxtPt, TPt)
        End If
        If Kaiho = 0 Then Txt = Nothing
        TextPlot = Txt
    End Function
    '-----------------------------------------------------------
    Function TextPlot_MoveMatrix(TPt, Text, height, rot, Lay, Linecolor, Alg, Optional Ascal = 1, Optional Kaiho = 0)
        Dim Txt
        Dim stf
        Dim height1 As Double
        height1 = height / Ascal
        Txt = GetAutoVBA.Adoc.ModelSpace.AddText(Text, TPt, height1)
        ' rot is in degrees here, so 90 becomes π/2.
        Txt.Rotation = (rot * Math.PI) / 180 'XY平面=0なので方向修正無し
        If Lay <> "" Then Txt.Layer = Lay
        If Linecolor <> 0 Then Txt.Color = Linecolor
        stf = Txt.Alignment

        ' Same alignment codes as TextPlot. This variant has no text style parameter.
        Select Case Alg
            Case "L"
                Txt.Alignment = 0
            Case "C"
                Txt.Alignment = 1
            Case "R"
                Txt.Alignment = 2
            Case "TL"
                Txt.Alignment = 6
            Case "TC"
                Txt.Alignment = 7
            Case "TR"
                Txt.Alignment = 8
            Case "ML"
                Txt.Alignment = 9
            Case "MC"
                Txt.Alignment = 10
            Case "MR"
                Txt.Alignment = 11
            Case "BL"
                Txt.Alignment = 12
            Case "BC"
                Txt.Alignment = 13
            Case "BR"
                Txt.Alignment = 14
        End Select

        If stf <> Txt.Alignment Then
            Dim TxtPt() As Double
            TxtPt = Txt.TextAlignmentPoint
            Txt.Move(TxtPt, TPt)

        End If
        If Kaiho = 0 Then Txt = Nothing
        TextPlot_MoveMatrix = Txt
    End Function
    '-----------------------------------------------------------
    Function AcadDBPoint(Pt, Lay, Linecolor, Optional Kaiho = 0)
        Dim DbP
        ' Pt is a three-item WCS array. Only layer and color are optional here; this helper sets
        ' no lineweight or linetype.
        DbP = GetAutoVBA.Adoc.ModelSpace.AddPoint(Pt)
        If Lay <> "" Then DbP.Layer = Lay
        If Linecolor <> 0 Then DbP.Color = Linecolor
        If Kaiho = 0 Then DbP = Nothing
        AcadDBPoint = DbP
    End Function
    '-----------------------------------------------------------
    Function Pline3DPlot(Pt3D, Lay, Linecolor, LinW, LType, Lscal, Close, Optional Kaiho = 0)
        Dim Poly3D
        Dim linw1 As Double
        If LinW = "ByLayer" Then
            linw1 = -1
        ElseIf LinW = "ByBlock" Then
            linw1 = -2
        Else
            linw1 = Val(LinW) * 100
        End If
        ' Pt3D is a flat X,Y,Z array. Gcad21_Pline3DPlot builds the same kind of entity through a
        ' command instead of Add3DPoly.
        Poly3D = GetAutoVBA.Adoc.ModelSpace.Add3DPoly(Pt3D)
        If Lay <> "" Then Poly3D.Layer = Lay
        If Linecolor <> 0 Then Poly3D.Color = Linecolor
        If linw1 <> 0 Then Poly3D.LineWeight = linw1
        If LType <> "" Then Poly3D.Linetype = LType
        Poly3D.LinetypeScale = Lscal
        If Close = True Then Poly3D.Closed = True
        If Kaiho = 0 Then Poly3D = Nothing
        Pline3DPlot = Poly3D
    End Function
    '-----------------------------------------------------------
    Function AcadTable(GetPt, Data, RowCnt, ColCnt, RowH, ColW, TxtH, Lay, Linecolor, LinW, LType, Lscal, StyleName, Scl, Arfout, TitleAlgBool, Optional Kaiho = 0)
        Dim StDic
        Dim Acaddic
        Dim BaseP(2) As Double
        Dim Tbl
        Dim RCnt As Integer
        Dim CCnt As Integer
        Dim TableStyleName As String
        Dim linw1 As Double

        ' Only the first three items of GetPt are copied, so a longer array is accepted.
        BaseP(0) = GetPt(0)
        BaseP(1) = GetPt(1)
        BaseP(2) = GetPt(2)

        ' Defaults to the requested name, so a StyleName that the loop does not find is still
        ' assigned later. Only the empty case clears it.
        TableStyleName = StyleName

        '--------------------------------------------------
        StDic = Nothing
        ' Table styles are held in the document dictionary named "Acad_TableStyle", and the loop
        ' compares each style's Name.
        Acaddic = GetAutoVBA.Adoc.Dictionaries("Acad_TableStyle")
        If StyleName <> "" Then
            For Each StDic In Acaddic
                If StDic.Name = StyleName Then
                    TableStyleName = (StDic.name)
                    Exit For
                End If
            Next
        Else
            ' With no StyleName, the current style named by CTABLESTYLE is looked up, but
            ' TableStyleName is emptied so that no StyleName is assigned to the table afterward.
            StDic = Acaddic.Item(GetAutoVBA.Adoc.GetVariable("CTABLESTYLE").ToString())
            TableStyleName = ""
        End If

        ' ActiveSpace 1 is model space. In either space only the first row height and column width
        ' are passed, and every row and column is sized in the loop below.
        If GetAutoVBA.Adoc.ActiveSpace = 1 Then
            Tbl = GetAutoVBA.Adoc.ModelSpace.AddTable(BaseP, RowCnt, ColCnt, RowH(0), ColW(0))
        Else
            Tbl = GetAutoVBA.Adoc.PaperSpace.AddTable(BaseP, RowCnt, ColCnt, RowH(0), ColW(0))
        End If

        If TableStyleName <> "" Then Tbl.StyleName = TableStyleName

        If LinW = "ByLayer" Then
            linw1 = -1
        ElseIf LinW = "ByBlock" Then
            linw1 = -2
        Else
            linw1 = Val(LinW) * 100
        End If

        If Lay <> "" Then Tbl.Layer = Lay
        If Linecolor <> 0 Then Tbl.Color = Linecolor
        If linw1 <> 0 Then Tbl.LineWeight = linw1
        If LType <> "" Then Tbl.Linetype = LType
        Tbl.LinetypeScale = Lscal
        ' Regeneration stays suppressed while the table is set up and filled, and is switched back
        ' on only after the fill loop.
        Tbl.RegenerateTableSuppressed = True
        Tbl.Update()
        ' Title and header rows are suppressed, so row 0 is an ordinary data row, and
        ' GenerateLayout then recomputes the layout.
        Tbl.TitleSuppressed = True
        Tbl.HeaderSuppressed = True
        Tbl.GenerateLayout()

        ' The horizontal cell margin is Scl × Arfout, so Scl 2 and Arfout 0.5 give 1.
        Tbl.HorzCellMargin = (1 * Scl) * Arfout

        ' If cell (0,0) belongs to a merged range, the whole table is unmerged before any text is
        ' written.
        If Tbl.IsMergedCell(0, 0, 1, 1, 1, 1) Then Tbl.UnmergeCells(0, RowCnt - 1, 0, ColCnt - 1)

        ' Columns form the outer loop, so SetRowHeight runs once per cell and each row height is
        ' set ColCnt times with the same RowH value. Data is indexed as (row, column); RowH needs
        ' RowCnt items and ColW needs ColCnt items.
        For CCnt = 0 To ColCnt - 1
            For RCnt = 0 To RowCnt - 1
                Tbl.SetText(RCnt, CCnt, Data(RCnt, CCnt))
                Tbl.SetRowHeight(RCnt, RowH(RCnt))


                Tbl.SetCellTextHeight(RCnt, CCnt, TxtH)
                ' When TitleAlgBool is True, row 0 gets alignment 5 whatever its content. Other
                ' cells get 6 for numeric text and 5 otherwise, so numbers line up on the right.
                If (TitleAlgBool = True) AndAlso (RCnt = 0) Then
                    Tbl.SetCellAlignment(RCnt, CCnt, 5)
                    ' The margin calls are skipped when ProcName is "gcad"; otherwise margins 8
                    ' and 2 of the title cells are set to zero.
                    If GetAutoVBA.ProcName <> "gcad" Then
                        Tbl.SetMargin(RCnt, CCnt, 8, 0)
                        Tbl.SetMargin(RCnt, CCnt, 2, 0)
                    End If

                ElseIf IsNumeric(Data(RCnt, CCnt)) Then
                    Tbl.SetCellAlignment(RCnt, CCnt, 6)
                Else
                    Tbl.SetCellAlignment(RCnt, CCnt, 5)
                End If

            Next RCnt
            ' Each column's width is set after all of its cells are filled.
            Tbl.SetColumnWidth(CCnt, ColW(CCnt))
        Next CCnt
        Tbl.RegenerateTableSuppressed = False
        If Kaiho = 0 Then Tbl = Nothing
        AcadTable = Tbl
    End Function
    '-----------------------------------------------------------
    Sub AcadGroupAdd(GroupName As String, ByRef AddObj() As Object)
        ' An existing group with the same name is deleted first, so that Groups.Add does not fail
        ' on a duplicate name. Only the first match is removed.
        Dim Groups = GetAutoVBA.Adoc.Groups
        For Each Grop In Groups
            If Grop.Name = GroupName Then
                Grop.Delete()
                Exit For
            End If
        Next
        ' The new group is created empty through the object model, and the -Group command below
        ' adds the members.
        Dim Ngrop = GetAutoVBA.Adoc.Groups.Add(GroupName)
        Dim wCommand As String = ""
        Dim I As Integer
        ' For GroupName G1 and two objects, the text becomes (command "-Group" "A" "G1" (handent
        ' "2B") (handent "2C") ""), with each object looked up by its Handle.
        wCommand = "(command "
        wCommand &= """-Group"" "
        wCommand &= """A"" "
        wCommand &= """" & GroupName & """ "
        ' An empty AddObj, whose UBound is -1, adds no handles to the command.
        For I = 0 To UBound(AddObj)

            wCommand &= "(handent """ & AddObj(I).Handle & """)" & " "
        Next
        ' The empty answer ends the object selection, and the last parenthesis closes (command.
        wCommand &= """"") "
        GetAutoVBA.Adoc.SendCommand(wCommand)
        ' SendCommand can return before the command has finished, so the thread pauses for Ti
        ' milliseconds before the caller continues.
        Thread.Sleep(Ti)

    End Sub
    '-----------------------------------------------------------
    ' ---- カラーインデックス設定用関数COLORINDEX
    '-----------------------------------------------------------
    Function SetColorIndex(ByVal CN As String) As Integer
        ' Names are matched upper-cased, so "red" and "Red" both give 1. ByLayer is 256 and
        ' ByBlock is 0. Anything else is read with Val, so "12" gives 12 and an unknown name such
        ' as "orange" gives 0.
        CN = UCase(CN)
        Select Case CN
            Case "BYLAYER"
                Return (256)
            Case "BYBLOCK"
                Return (0)
            Case "RED"
                Return (1)
            Case "YELLOW"
                Return (2)
            Case "GREEN"
                Return (3)
            Case "CYAN"
                Return (4)
            Case "BLUE"
                Return (5)
            Case "MAGENTA"
                Return (6)
            Case "WHITE"
                Return (7)
            Case Else
                Return (Val(CN))
        End Select

    End Function
    '-----------------------------------------------------------
    Function myCrossPuroduct(ByVal V1, ByVal V2)
        '　外積　　Ａ×Ｂ
        '　　wkx=ay*bz-az*by
        '　　wky=az*bx-ax*bz
        '　　wkz=ax*by-ay*bx
        Dim ax As Double
        Dim ay As Double
        Dim az As Double
        Dim bx As Double
        Dim by As Double
        Dim bz As Double
        Dim wp(2) As Double
        ' For V1 = (1,0,0) and V2 = (0,1,0), the result is (0,0,1). Only items 0 to 2 of each
        ' input are read.
        ax = V1(0) : ay = V1(1) : az = V1(2)
        bx = V2(0) : by = V2(1) : bz = V2(2)
        wp(0) = ay * bz - az * by
        wp(1) = az * bx - ax * bz
        wp(2) = ax * by - ay * bx
        myCrossPuroduct = wp
    End Function
    '-----------------------------------------------------------
    Function MyGetUcsMatrix() As Double(,)
        Dim ucsorg() As Double
        ' UCSORG is the UCS origin in world coordinates, and it becomes the translation column.
        ucsorg = GetAutoVBA.Adoc.GetVariable("UCSORG")

        Dim XAxis() As Double, YAxis() As Double
        Dim XDir(2) As Double
        Dim YDir(2) As Double
        Dim ZDir(2) As Double
        XDir(0) = 1 : XDir(1) = 0 : XDir(2) = 0
        YDir(0) = 0 : YDir(1) = 1 : YDir(2) = 0
        ZDir(0) = 0 : ZDir(1) = 0 : ZDir(2) = 1
        ' Each world unit axis is translated to UCS as a displacement (True), so the origin does
        ' not affect it, and the translated X, Y and Z become rows 0 to 2. When the UCS is the
        ' world, the rotation part is the identity.
        XAxis = GetAutoVBA.Adoc.Utility.TranslateCoordinates(XDir, 0, 1, True)
        YAxis = GetAutoVBA.Adoc.Utility.TranslateCoordinates(YDir, 0, 1, True)

        Dim ZAxis() As Double
        ZAxis = GetAutoVBA.Adoc.Utility.TranslateCoordinates(ZDir, 0, 1, True)

        Dim mat(3, 3) As Double
        mat(0, 0) = XAxis(0) : mat(0, 1) = XAxis(1) : mat(0, 2) = XAxis(2) : mat(0, 3) = ucsorg(0)
        mat(1, 0) = YAxis(0) : mat(1, 1) = YAxis(1) : mat(1, 2) = YAxis(2) : mat(1, 3) = ucsorg(1)
        mat(2, 0) = ZAxis(0) : mat(2, 1) = ZAxis(1) : mat(2, 2) = ZAxis(2) : mat(2, 3) = ucsorg(2)
        mat(3, 0) = 0 : mat(3, 1) = 0 : mat(3, 2) = 0 : mat(3, 3) = 1
        MyGetUcsMatrix = mat

    End Function
    '-----------------------------------------------------------
    Function MyGetInvUcsMatrix() As Double(,)
        Dim ucsorg() As Double
        ucsorg = GetAutoVBA.Adoc.GetVariable("UCSORG")

        Dim XAxis() As Double, YAxis() As Double
        Dim XDir(2) As Double
        Dim YDir(2) As Double
        Dim ZDir(2) As Double
        XDir(0) = 1 : XDir(1) = 0 : XDir(2) = 0
        YDir(0) = 0 : YDir(1) = 1 : YDir(2) = 0
        ZDir(0) = 0 : ZDir(1) = 0 : ZDir(2) = 1
        ' Same construction as MyGetUcsMatrix, but translating from UCS to WCS, with the negated
        ' UCS origin as the translation column.
        XAxis = GetAutoVBA.Adoc.Utility.TranslateCoordinates(XDir, 1, 0, True)
        YAxis = GetAutoVBA.Adoc.Utility.TranslateCoordinates(YDir, 1, 0, True)

        Dim ZAxis() As Double
        ZAxis = GetAutoVBA.Adoc.Utility.TranslateCoordinates(ZDir, 1, 0, True)

        Dim mat(3, 3) As Double
        mat(0, 0) = XAxis(0) : mat(0, 1) = XAxis(1) : mat(0, 2) = XAxis(2) : mat(0, 3) = -ucsorg(0)
        mat(1, 0) = YAxis(0) : mat(1, 1) = YAxis(1) : mat(1, 2) = YAxis(2) : mat(1, 3) = -ucsorg(1)
        mat(2, 0) = ZAxis(0) : mat(2, 1) = ZAxis(1) : mat(2, 2) = ZAxis(2) : mat(2, 3) = -ucsorg(2)
        mat(3, 0) = 0 : mat(3, 1) = 0 : mat(3, 2) = 0 : mat(3, 3) = 1
        MyGetInvUcsMatrix = mat

    End Function
    '-----------------------------------------------------------
    Function MyGetWcsMatrix() As Double(,)
        ' The identity 4×4 matrix. Comparing a UCS or OCS matrix with it through EqMatrix_4to4
        ' tells whether that system is the world.
        Dim matX(3, 3) As Double
        matX(0, 0) = 1 : matX(0, 1) = 0 : matX(0, 2) = 0 : matX(0, 3) = 0
        matX(1, 0) = 0 : matX(1, 1) = 1 : matX(1, 2) = 0 : matX(1, 3) = 0
        matX(2, 0) = 0 : matX(2, 1) = 0 : matX(2, 2) = 1 : matX(2, 3) = 0
        matX(3, 0) = 0 : matX(3, 1) = 0 : matX(3, 2) = 0 : matX(3, 3) = 1
        MyGetWcsMatrix = matX
    End Function

    '-----------------------------------------------------------
    Function MyGetOcsMatrix(Normal) As Object
        Dim matX(3, 3) As Double
        Dim XAxis() As Double, YAxis() As Double
        Dim XDir(2) As Double
        Dim YDir(2) As Double
        Dim ZDir(2) As Double
        XDir(0) = 1 : XDir(1) = 0 : XDir(2) = 0
        YDir(0) = 0 : YDir(1) = 1 : YDir(2) = 0
        ZDir(0) = 0 : ZDir(1) = 0 : ZDir(2) = 1
        ' Rows are the world axes expressed in the OCS of Normal (code 4) as displacements, with
        ' no translation. For a normal of (0,0,1) the result is the identity.
        XAxis = GetAutoVBA.Adoc.Utility.TranslateCoordinates(XDir, 0, 4, True, Normal)
        YAxis = GetAutoVBA.Adoc.Utility.TranslateCoordinates(YDir, 0, 4, True, Normal)
        Dim ZAxis() As Double
        ZAxis = GetAutoVBA.Adoc.Utility.TranslateCoordinates(ZDir, 0, 4, True, Normal)

        matX(0, 0) = XAxis(0) : matX(0, 1) = XAxis(1) : matX(0, 2) = XAxis(2) : matX(0, 3) = 0
        matX(1, 0) = YAxis(0) : matX(1, 1) = YAxis(1) : matX(1, 2) = YAxis(2) : matX(1, 3) = 0
        matX(2, 0) = ZAxis(0) : matX(2, 1) = ZAxis(1) : matX(2, 2) = ZAxis(2) : matX(2, 3) = 0
        matX(3, 0) = 0 : matX(3, 1) = 0 : matX(3, 2) = 0 : matX(3, 3) = 1


        MyGetOcsMatrix = matX
    End Function
    '-----------------------------------------------------------
    Function MyGetInvOcsMatrix(Normal) As Object
        Dim matX(3, 3) As Double
        Dim XAxis() As Double, YAxis() As Double
        Dim XDir(2) As Double
        Dim YDir(2) As Double
        Dim ZDir(2) As Double
        XDir(0) = 1 : XDir(1) = 0 : XDir(2) = 0
        YDir(0) = 0 : YDir(1) = 1 : YDir(2) = 0
        ZDir(0) = 0 : ZDir(1) = 0 : ZDir(2) = 1
        ' The reverse direction, OCS to WCS. LwPlinePlot and TxtObj_Change_UcsDirection apply it
        ' to entities whose normal is not world Z.
        XAxis = GetAutoVBA.Adoc.Utility.TranslateCoordinates(XDir, 4, 0, True, Normal)
        YAxis = GetAutoVBA.Adoc.Utility.TranslateCoordinates(YDir, 4, 0, True, Normal)
        Dim ZAxis() As Double
        ZAxis = GetAutoVBA.Adoc.Utility.TranslateCoordinates(ZDir, 4, 0, True, Normal)

        matX(0, 0) = XAxis(0) : matX(0, 1) = XAxis(1) : matX(0, 2) = XAxis(2) : matX(0, 3) = 0
        matX(1, 0) = YAxis(0) : matX(1, 1) = YAxis(1) : matX(1, 2) = YAxis(2) : matX(1, 3) = 0
        matX(2, 0) = ZAxis(0) : matX(2, 1) = ZAxis(1) : matX(2, 2) = ZAxis(2) : matX(2, 3) = 0
        matX(3, 0) = 0 : matX(3, 1) = 0 : matX(3, 2) = 0 : matX(3, 3) = 1


        MyGetInvOcsMatrix = matX
    End Function
    '-----------------------------------------------------------
    Function TxtPtCal(ByVal x1, ByVal y1, ByVal z1, ByVal x2, ByVal y2, ByVal z2, ByVal tx0, ByVal ty0, ByVal tz0, ByVal TxtH, ByVal Gap, ByRef TAng, Optional XOff = 0, Optional UcsMatrix = Nothing, Optional WcsMatrix = Nothing)

        Dim wdx As Double
        Dim wdy As Double
        Dim wdz As Double
        Dim hs As Double
        Dim P1(2) As Double  '始点
        Dim P2(2) As Double  '終点
        Dim TextX As Double
        Dim TextY As Double

        ' hs is the distance of the text from the line, text height plus gap; for example 2.5 +
        ' 0.5 = 3.
        hs = TxtH + Gap
        wdx = x2 - x1
        wdy = y2 - y1
        wdz = z2 - z1


        Dim Wp(2) As Double
        Dim Wp1(2) As Double
        Dim Wp2(2) As Double
        Dim TxtPt(2) As Double
        TxtPt(0) = tx0 : TxtPt(1) = ty0 : TxtPt(2) = tz0

        P1(0) = x1 : P1(1) = y1 : P1(2) = z1
        P2(0) = x2 : P2(1) = y2 : P2(2) = z2

        ' When both matrices are given and the UCS is not the world, the two line points and the
        ' text base are taken into UCS, so the angle is measured in the UCS plane.
        If UcsMatrix IsNot Nothing And WcsMatrix IsNot Nothing Then
            If EqMatrix_4to4(WcsMatrix, UcsMatrix) = False Then
                Wp1 = ChgUCS(P1)
                Wp2 = ChgUCS(P2)
                Wp = ChgUCS(TxtPt)
                wdx = Wp2(0) - Wp1(0)
                wdy = Wp2(1) - Wp1(1)
            Else
                ' Otherwise the text base is used as given, in world coordinates.
                Wp = TxtPt.Clone
            End If
        Else
            Wp = TxtPt.Clone
        End If

        ' The angle is folded so that it always points toward +X, or +Y when vertical, and text
        ' along the line never reads right to left. Horizontal gives 0 and vertical gives π/2 in
        ' either direction.
        If (wdx = 0) And (wdy = 0) Then TAng = 0
        If (wdx > 0) And (wdy = 0) Then TAng = 0
        If (wdx = 0) And (wdy > 0) Then TAng = Math.PI / 2
        If (wdx < 0) And (wdy = 0) Then TAng = 0
        If (wdx = 0) And (wdy < 0) Then TAng = Math.PI / 2

        ' For a line from (0,0) to (10,10), TAng is atan(10/10) = π/4, and from (10,10) to (0,0)
        ' the third case also gives π/4. From (0,10) to (10,0) the fourth case gives π/2 − π/4 +
        ' 3π/2 = 7π/4, the same direction as −π/4.
        If (wdx > 0) And (wdy > 0) Then TAng = Math.Atan(Math.Abs(wdy) / Math.Abs(wdx))
        ' When dx is negative and dy positive, the result is 2π − atan(|dy|/|dx|). From (10,0) to
        ' (0,10) this gives 7π/4, the direction of the reversed segment.
        If (wdx < 0) And (wdy > 0) Then TAng = Math.PI / 2 - Math.Atan(Math.Abs(wdy) / Math.Abs(wdx)) + Math.PI / 2 + Math.PI
        If (wdx < 0) And (wdy < 0) Then TAng = Math.Atan(Math.Abs(wdy) / Math.Abs(wdx))
        If (wdx > 0) And (wdy < 0) Then TAng = Math.PI / 2 - Math.Atan(Math.Abs(wdy) / Math.Abs(wdx)) + Math.PI * 3 / 2

        ' Zahyo rotates the offset vector (XOff, hs) by TAng. With XOff 0, hs 3 and TAng π/4, the
        ' text point moves by about (−2.12, 2.12), perpendicular to the line on its left side.
        TextX = Wp(0) + Zahyo(XOff, hs, TAng, 1)
        TextY = Wp(1) + Zahyo(XOff, hs, TAng, 2)
        TxtPt(0) = TextX
        TxtPt(1) = TextY
        ' Z is taken from the base point unchanged.
        TxtPt(2) = Wp(2)

        ' The result goes back to WCS only when it was computed in UCS, so the returned point is
        ' in world coordinates in every case.
        If UcsMatrix IsNot Nothing And WcsMatrix IsNot Nothing Then
            If EqMatrix_4to4(WcsMatrix, UcsMatrix) = False Then
                TxtPt = ChgWCS(TxtPt)
            End If
        End If
        TxtPtCal = TxtPt
    End Function

    '-----------------------------------------------------------
    Function Atn360(ByVal x0 As Double, ByVal y0 As Double, ByVal X1 As Double, ByVal Y1 As Double)
        Dim wx As Double, wy As Double
        wx = X1 - x0
        wy = Y1 - y0
        ' Returns the angle from (x0,y0) to (X1,Y1), in the range 0 to 2π, counter-clockwise from
        ' +X. A zero-length vector gives 0.
        If (wx = 0) And (wy = 0) Then Return (0)
        If (wx > 0) And (wy = 0) Then Return (0)
        If (wx = 0) And (wy > 0) Then Return (Math.PI / 2)
        If (wx < 0) And (wy = 0) Then Return (Math.PI)
        If (wx = 0) And (wy < 0) Then Return (Math.PI * 3 / 2)

        If (wx > 0) And (wy > 0) Then Return (Math.Atan(Math.Abs(wy) / Math.Abs(wx)))
        If (wx < 0) And (wy > 0) Then Return (Math.PI / 2 - Math.Atan(Math.Abs(wy) / Math.Abs(wx)) + Math.PI / 2)
        ' The third quadrant adds π, so from (0,0) to (−1,−1) the result is π/4 + π = 5π/4.
        If (wx < 0) And (wy < 0) Then Return (Math.Atan(Math.Abs(wy) / Math.Abs(wx)) + Math.PI)
        If (wx > 0) And (wy < 0) Then Return (Math.PI / 2 - Math.Atan(Math.Abs(wy) / Math.Abs(wx)) + Math.PI * 3 / 2)
        ' Reached only when none of the comparisons above holds, which happens when a coordinate
        ' difference is NaN.
        Return (Double.NaN)

    End Function

    '-----------------------------------------------------------
    Function Zahyo(ByVal X1 As Double, ByVal Y1 As Double, ByVal rote As Double, ByVal XY As Integer)
        '.........................................
        '    　　|X'| = |cosθ －sinθ| |X1|  
        '    　　|Y'|   |sinθ  cosθ| |Y1|
        '         　　　---------------------
        If XY = 1 Then
            ' XY = 1 returns the rotated X component and any other value returns the rotated Y
            ' component. Zahyo(3, 0, π/2, 1) is about 0, and Zahyo(3, 0, π/2, 2) is 3.
            Zahyo = X1 * System.Math.Cos(rote) - Y1 * System.Math.Sin(rote)
        Else
            Zahyo = X1 * System.Math.Sin(rote) + Y1 * System.Math.Cos(rote)
        End If
    End Function
    'XY平面に作図  MYUCS->WCS->MYUCS
    '-----------------------------------------------------------
    Sub TxtObj_Change_UcsDirection(ByRef TxtObj, Pt, TxtX, TxtY, WcsMatrix, UcsMatrix)
        Dim Normal
        Dim InserP
        Dim DxfAMatrix(,) As Double
        Dim DxfBMatrix(,) As Double
        Dim ACADMoveP(2) As Double

        ' Step one: if the text's normal is not world Z, its OCS rotation is undone so that the
        ' text lies in the world XY plane.
        Normal = TxtObj.Normal
        DxfAMatrix = MyGetOcsMatrix(Normal)

        If EqMatrix_4to4(WcsMatrix, DxfAMatrix) = False Then
            DxfBMatrix = MyGetInvOcsMatrix(Normal)
            If GetAutoVBA.ProcName = "bricscad" Then
                TxtObj.TransformBy(New Double(,) {{DxfBMatrix(0, 0), DxfBMatrix(0, 1), DxfBMatrix(0, 2), DxfBMatrix(0, 3)},
                                            {DxfBMatrix(1, 0), DxfBMatrix(1, 1), DxfBMatrix(1, 2), DxfBMatrix(1, 3)},
                                            {DxfBMatrix(2, 0), DxfBMatrix(2, 1), DxfBMatrix(2, 2), DxfBMatrix(2, 3)},
                                            {DxfBMatrix(3, 0), DxfBMatrix(3, 1), DxfBMatrix(3, 2), DxfBMatrix(3, 3)}})
            Else
                TxtObj.TransformBy(DxfBMatrix)
            End If

        End If

        ' Step two: the text is shifted by (TxtX, TxtY) within that plane, relative to its current
        ' insertion point.
        InserP = TxtObj.InsertionPoint
        ACADMoveP(0) = InserP(0) + TxtX
        ACADMoveP(1) = InserP(1) + TxtY
        TxtObj.Move(InserP, ACADMoveP)

        ' Step three: the UCS axes, with Pt as their origin, carry the flat text to Pt. The origin
        ' column is written into the caller's array, so UcsMatrix still holds Pt after the call.
        UcsMatrix(0, 3) = Pt(0)
        UcsMatrix(1, 3) = Pt(1)
        UcsMatrix(2, 3) = Pt(2)

        ' As in LwPlinePlot, when ProcName is "bricscad" the values are passed in a newly built
        ' array.
        If GetAutoVBA.ProcName = "bricscad" Then
            TxtObj.TransformBy(New Double(,) {{UcsMatrix(0, 0), UcsMatrix(0, 1), UcsMatrix(0, 2), UcsMatrix(0, 3)},
                                            {UcsMatrix(1, 0), UcsMatrix(1, 1), UcsMatrix(1, 2), UcsMatrix(1, 3)},
                                            {UcsMatrix(2, 0), UcsMatrix(2, 1), UcsMatrix(2, 2), UcsMatrix(2, 3)},
                                            {UcsMatrix(3, 0), UcsMatrix(3, 1), UcsMatrix(3, 2), UcsMatrix(3, 3)}})
        Else
            TxtObj.TransformBy(UcsMatrix)

        End If

    End Sub

    '-----------------------------------------------------------
    Sub TableObj_Change_UcsDirection(ByRef TblObj, Pt, TxtX, TxtY, WcsMatrix, UcsMatrix)

        ' Only the translation column is replaced by Pt, and the caller's array keeps the new
        ' origin. Unlike TxtObj_Change_UcsDirection, there is no OCS step here.
        UcsMatrix(0, 3) = Pt(0)
        UcsMatrix(1, 3) = Pt(1)
        UcsMatrix(2, 3) = Pt(2)

        If GetAutoVBA.ProcName = "bricscad" Then
            TblObj.TransformBy(New Double(,) {{UcsMatrix(0, 0), UcsMatrix(0, 1), UcsMatrix(0, 2), UcsMatrix(0, 3)},
                                            {UcsMatrix(1, 0), UcsMatrix(1, 1), UcsMatrix(1, 2), UcsMatrix(1, 3)},
                                            {UcsMatrix(2, 0), UcsMatrix(2, 1), UcsMatrix(2, 2), UcsMatrix(2, 3)},
                                            {UcsMatrix(3, 0), UcsMatrix(3, 1), UcsMatrix(3, 2), UcsMatrix(3, 3)}})
        Else
            TblObj.TransformBy(UcsMatrix)

        End If

    End Sub
    '-----------------------------------------------------------
    Sub TableObj_Change_InvUcsDirection(ByRef TblObj, Pt, TxtX, TxtY, WcsMatrix, InvUcsMatrix)

        ' Same as TableObj_Change_UcsDirection but with the UCS-to-WCS matrix. Its translation
        ' column, the negated UCS origin from MyGetInvUcsMatrix, is overwritten with Pt.
        InvUcsMatrix(0, 3) = Pt(0)
        InvUcsMatrix(1, 3) = Pt(1)
        InvUcsMatrix(2, 3) = Pt(2)

        If GetAutoVBA.ProcName = "bricscad" Then
            TblObj.TransformBy(New Double(,) {{InvUcsMatrix(0, 0), InvUcsMatrix(0, 1), InvUcsMatrix(0, 2), InvUcsMatrix(0, 3)},
                                            {InvUcsMatrix(1, 0), InvUcsMatrix(1, 1), InvUcsMatrix(1, 2), InvUcsMatrix(1, 3)},
                                            {InvUcsMatrix(2, 0), InvUcsMatrix(2, 1), InvUcsMatrix(2, 2), InvUcsMatrix(2, 3)},
                                            {InvUcsMatrix(3, 0), InvUcsMatrix(3, 1), InvUcsMatrix(3, 2), InvUcsMatrix(3, 3)}})
        Else
            TblObj.TransformBy(InvUcsMatrix)

        End If

    End Sub
    '-----------------------------------------------------------
    Function Layer_Check(ByRef LayerName)
        ' Linear scan of the document's layers that returns True at the first name equal to
        ' LayerName.
        Dim Flg As Boolean = False
        For Each Lay In GetAutoVBA.Adoc.Layers
            If Lay.Name = LayerName Then
                Flg = True
                Exit For
            End If
        Next
        Layer_Check = Flg
    End Function
    '-----------------------------------------------------------
    Function Color_Check(ByRef ColIndex)
        ' The valid range is 0 to 256 inclusive, matching ByBlock 0 and ByLayer 256 from
        ' SetColorIndex, so −1 and 257 give False.
        Dim Flg As Boolean = True
        If ColIndex < 0 Then
            Flg = False
        ElseIf ColIndex > 256 Then
            Flg = False
        End If
        Color_Check = Flg
    End Function
    '-----------------------------------------------------------
    Function LineType_Check(ByRef LtypName)
        Dim Flg As Boolean = False
        ' Same scan as Layer_Check, over the document's linetypes.
        For Each Ty In GetAutoVBA.Adoc.Linetypes
            If Ty.Name = LtypName Then
                Flg = True
                Exit For
            End If
        Next
        LineType_Check = Flg
    End Function
    '-----------------------------------------------------------
    Function TextStyle_Check(ByRef TextStyleName) As Object
        Dim Flg As Boolean = False
        ' Same scan over text styles. The Boolean is returned through the Object return type.
        For Each Txt In GetAutoVBA.Adoc.TextStyles
            If Txt.Name = TextStyleName Then
                Flg = True
                Exit For
            End If
        Next
        TextStyle_Check = Flg
    End Function
    '-----------------------------------------------------------
    Function TableStyle_Check(ByRef TableStyleName) As Object
        Dim Flg As Boolean = False
        Dim Cll As Object
        ' Uses the same dictionary as AcadTable. Unlike the other checks, a missing name also
        ' shows an error message box before False is returned.
        Cll = GetAutoVBA.Adoc.Dictionaries("Acad_TableStyle")
        For Each Tbl In Cll
            If Tbl.Name = TableStyleName Then
                Flg = True
                Exit For
            End If
        Next
        If Flg = False Then
            MessageBox.Show("表スタイル:" & TableStyleName & "がありません。", "表スタイル確認", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        TableStyle_Check = Flg
    End Function
    '---------------------------------------------------------------------------------------------------
    Function Get_Ang_VBA()
        Try
            Dim PtA() As Double
            Dim PtB() As Double
            Dim PtB1() As Double

            Dim WcsMatrix(,) As Double
            Dim UcsMatrix(,) As Double

            ' Both matrices are built before picking, so the UCS test below reflects the UCS in
            ' effect at the start.
            WcsMatrix = MyGetWcsMatrix()
            UcsMatrix = MyGetUcsMatrix()

            Try
                ' If GetPoint throws because no point was given, the function returns NaN without
                ' the outer error message.
                PtA = GetAutoVBA.Adoc.Utility.GetPoint(, "始点を指定:")
            Catch ex As Exception
                Return (Double.NaN)
            End Try

            Thread.Sleep(Ti)
            ' The first point comes back in WCS. When the UCS is not the world, it is converted to
            ' UCS before serving as the base point of the second pick.
            If EqMatrix_4to4(WcsMatrix, UcsMatrix) = False Then
                PtB1 = ChgUCS(PtA)
            Else
                PtB1 = PtA.Clone
            End If

            Try
                PtB = GetAutoVBA.Adoc.Utility.GetPoint(PtB1, "終点を指定:")
            Catch ex As Exception
                Return (Double.NaN)
            End Try
            Thread.Sleep(Ti)

            ' The angle is computed by Atn360 from the WCS X and Y of both picks, so it is
            ' measured in the world plane even when a UCS is active.
            Return (Atn360(PtA(0), PtA(1), PtB(0), PtB(1)))
        Catch ex As Exception
            Beep()
            MsgBox("予期せぬエラーが発生しました、「角度の取得」を中断します。" & vbCr & "ご迷惑をおかけして申し訳ございません" _
                    , vbQuestion, "エラーが発生しました")
            Return (Double.NaN)

        End Try
    End Function
    '---------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' gcad2021はランタイムエラーが発生するため下記を作成
    ''' </summary>
    Function Gcad21_Pline3DPlot(ByVal LastSeleSet, ByVal Pt3D, ByVal Lay, ByVal Linecolor, ByVal LinW, ByVal LType, ByVal Lscal,
                                ByVal Close, ByRef Poly3DErr, Optional Kaiho = 0)
        Dim Poly3D

        Dim linw1 As Double
        Dim SCmd As String
        Dim strX As String, strY As String, strz As String
        Dim Marume As String

        ' A Format pattern with 8 decimals. Together with the rounding below, 1.234567891 is
        ' written as 1.23456789.
        Marume = Marume2(8)
        ' Starts False and is set True only when no new 3D polyline is found after the command.
        Poly3DErr = False
        Dim EntCount As Integer
        Dim First As String
        Dim WcsMatrix(,) As Double
        Dim UcsMatrix(,) As Double

        WcsMatrix = MyGetWcsMatrix()
        UcsMatrix = MyGetUcsMatrix()

        Dim StartPt(2) As Double
        Dim WStartPt(2) As Double

        StartPt(0) = Pt3D(0)
        StartPt(1) = Pt3D(1)
        StartPt(2) = Pt3D(2)
        ' Command-line input is read in UCS, so the first point is converted when the UCS is not
        ' the world.
        If EqMatrix_4to4(WcsMatrix, UcsMatrix) = False Then
            WStartPt = ChgUCS(StartPt)
        Else
            WStartPt = StartPt.Clone
        End If
        Dim X4 = Math.Round(WStartPt(0), 8, MidpointRounding.AwayFromZero)
        Dim Y4 = Math.Round(WStartPt(1), 8, MidpointRounding.AwayFromZero)
        Dim z4 = Math.Round(WStartPt(2), 8, MidpointRounding.AwayFromZero)

        strX = Format(X4, Marume)
        strY = Format(Y4, Marume)
        strz = Format(z4, Marume)

        If LinW = "ByLayer" Then
            linw1 = -1
        ElseIf LinW = "ByBlock" Then
            linw1 = -2
        Else
            linw1 = Val(LinW) * 100
        End If

        'GCADの場合下記のステートメントでエラーになることがあるため下記追加をしたが215で新たに問題が　　　　
        '   Document does not exist
        Try
            ' Select(4) fills the set with the last entity in the drawing, and its handle is kept
            ' so that the new entity can be told apart after the command. Any failure here leaves
            ' First empty.
            LastSeleSet.clear()
            LastSeleSet.Select(4)
            If LastSeleSet.count = 0 Then
                First = ""
            Else
                First = LastSeleSet.item(0).Handle
            End If
        Catch ex As Exception
            First = ""
        End Try

        ' Only the first vertex goes through the command, followed by two returns. The remaining
        ' vertices are appended through the object model below.
        SCmd = "_3DPOLY "
        SCmd = SCmd & strX & "," & strY & "," & strz
        SCmd &= (vbCr & vbCr)
        GetAutoVBA.Adoc.SendCommand(SCmd)

        Thread.Sleep(Ti)

        ' The set is refilled after the pause so that it reflects the drawing after the command.
        LastSeleSet.clear()
        LastSeleSet.Select(4)
        ' The command counts as successful only if the last entity is now a 3D polyline whose
        ' handle differs from the one recorded before.
        If LastSeleSet.count > 0 AndAlso LastSeleSet.item(0).ObjectName = "AcDb3dPolyline" AndAlso LastSeleSet.item(0).Handle <> First Then
            Poly3D = LastSeleSet.Item(0)
            ' Pt3D is a flat X,Y,Z array, read in triples starting at index 3. With 9 values, the
            ' vertices come from items 3 to 5 and 6 to 8. They are passed to AppendVertex as
            ' given, without UCS conversion.
            For EntCount = 3 To UBound(Pt3D) Step 3
                Dim TempPt(2) As Double
                TempPt(0) = Pt3D(EntCount)
                TempPt(1) = Pt3D(EntCount + 1)
                TempPt(2) = Pt3D(EntCount + 2)
                Poly3D.AppendVertex(TempPt)
            Next
        Else
            ' When no new polyline is found, the function returns Nothing with Poly3DErr True
            ' before any property is set.
            Poly3D = Nothing
            Poly3DErr = True
            Return (Poly3D)
        End If

        If Lay <> "" Then Poly3D.Layer = Lay
        If Linecolor <> 0 Then Poly3D.Color = Linecolor
        If linw1 <> 0 Then Poly3D.LineWeight = linw1
        If LType <> "" Then Poly3D.Linetype = LType
        Poly3D.LinetypeScale = Lscal
        If Close = True Then Poly3D.Closed = True
        ' Update redraws the polyline after the appended vertices and property changes.
        Poly3D.Update()

        If Kaiho = 0 Then Poly3D = Nothing
        Gcad21_Pline3DPlot = Poly3D

    End Function
    '---------------------------------------------------------------------------------------------------
    Sub Gcad_Send_ESC()
        ' Chr(27) is the escape character; Send_Esc_VBA below sends Chr(3) instead.
        GetAutoVBA.Adoc.SendCommand(Chr(27) & vbNullChar & vbNullChar)
    End Sub
    '---------------------------------------------------------------------------------------------------
    Function DXFout_S_VBA(ByVal Ver As String, ByVal Opt As String, ByVal fig As Integer) As Integer

        ' The status starts at 0 and becomes 1 only after a command has been sent. The waiting
        ' loop at the end may set it back to 0.
        GetDXFVBA = 0
        ' The export always goes to MK_Autofile.dxf next to the running assembly. Any earlier copy
        ' is deleted first so that the wait below can only find the new file.
        Dim fn As String = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location) & "\MK_Autofile.dxf"
        System.IO.File.Delete(fn)

        Dim SeleSet = Nothing

        Try
            ' Opt chooses which objects DXFOUT writes. "True" selects on screen and then answers
            ' the object prompt with p, "Single" sends the handle of one picked entity, "Last"
            ' sends L, "before" sends P without a new selection, "False" sends All, and "NON"
            ' skips the object prompt.
            Select Case Opt
                Case "True"
                    ' Both FilterName branches run the same code; the filter itself is applied
                    ' inside Select_SelectionSet.
                    If FilterName <> "" Then
                        If Select_SelectionSet(SeleSet) = True Then
                            ' The replies run in order: EXPERT 2 and FILEDIA 0 keep prompts on the
                            ' command line, then DXFOUT gets the file name, v and Ver for the
                            ' version, o and the selection, an empty reply to end the selection,
                            ' and fig as the last answer.
                            Dim Cmd = "expert" & vbCr & "2" & vbCr & "filedia" & vbCr & "0" & vbCr & _
                                   "dxfout" & vbCr & _
                                    fn & vbCr & _
                                    "v" & vbCr & _
                                    Ver & vbCr & _
                                    "o" & vbCr & "p" & vbCr & _
                                     vbCr & CStr(fig) & vbCr
                            send_Com_VBA(Cmd)
                            Thread.Sleep(Ti)
                            ' EXPERT and FILEDIA are set to 0 and 1, not to the values they had
                            ' before the export.
                            Dim StrCmd = "expert" & vbCr & "0" & vbCr & "filedia" & vbCr & "1" & vbCr
                            send_Com_VBA(StrCmd)
                            GetDXFVBA = 1
                        Else
                            Beep()
                            MsgBox("オブジェクトが選択してありません？ ", vbQuestion + vbSystemModal, "選択の確認")
                            GetDXFVBA = 0
                            Return (0)
                        End If
                    Else
                        If Select_SelectionSet(SeleSet) = True Then
                            Dim Cmd = "expert" & vbCr & "2" & vbCr & "filedia" & vbCr & "0" & vbCr & _
                                   "dxfout" & vbCr & _
                                    fn & vbCr & _
                                    "v" & vbCr & _
                                    Ver & vbCr & _
                                    "o" & vbCr & "p" & vbCr & _
                                     vbCr & CStr(fig) & vbCr
                            send_Com_VBA(Cmd)
                            Thread.Sleep(Ti)
                            Dim StrCmd = "expert" & vbCr & "0" & vbCr & "filedia" & vbCr & "1" & vbCr
                            send_Com_VBA(StrCmd)
                            GetDXFVBA = 1
                        Else
                            Beep()
                            MsgBox("オブジェクトが選択してありません？ ", vbQuestion + vbSystemModal, "選択の確認")
                            GetDXFVBA = 0
                            Return (0)
                        End If
                    End If
                Case "Single"
                    ' TmpObj is replaced by the entity that GetEntity returns, and its Handle is
                    ' sent through handent so that DXFOUT selects exactly that entity.
                    Dim TmpObj As Object = New Object
                    If Select_Single(TmpObj, "オブジェクトを選択") Then
                        Dim Cmd = "expert" & vbCr & "2" & vbCr & "filedia" & vbCr & "0" & vbCr & _
                                "dxfout" & vbCr & _
                                fn & vbCr & _
                                "v" & vbCr & _
                                Ver & vbCr & _
                                "o" & vbCr & "(handent """ & TmpObj.Handle & """)" & vbCr & _
                                vbCr & CStr(fig) & vbCr
                        send_Com_VBA(Cmd)
                        Thread.Sleep(Ti)
                        Dim StrCmd = "expert" & vbCr & "0" & vbCr & "filedia" & vbCr & "1" & vbCr
                        send_Com_VBA(StrCmd)
                        GetDXFVBA = 1
                    Else
                        Beep()
                        MsgBox("オブジェクトが選択してありません？ ", vbQuestion + vbSystemModal, "選択の確認")
                        GetDXFVBA = 0
                        Return (0)


                    End If
                Case "Last"
                    Dim Cmd = "expert" & vbCr & "2" & vbCr & "filedia" & vbCr & "0" & vbCr & _
                            "dxfout" & vbCr & _
                            fn & vbCr & _
                            "v" & vbCr & _
                            Ver & vbCr & _
                            "o" & vbCr & "L" & vbCr & _
                             vbCr & CStr(fig) & vbCr
                    send_Com_VBA(Cmd)
                    Thread.Sleep(Ti)
                    Dim StrCmd = "expert" & vbCr & "0" & vbCr & "filedia" & vbCr & "1" & vbCr
                    send_Com_VBA(StrCmd)
                    GetDXFVBA = 1
                Case "before"
                    Dim Cmd = "expert" & vbCr & "2" & vbCr & "filedia" & vbCr & "0" & vbCr & _
                          "dxfout" & vbCr & _
                           fn & vbCr & _
                           "v" & vbCr & _
                           Ver & vbCr & _
                           "o" & vbCr & "P" & vbCr & _
                            vbCr & CStr(fig) & vbCr
                    send_Com_VBA(Cmd)
                    Thread.Sleep(Ti)
                    Dim StrCmd = "expert" & vbCr & "0" & vbCr & "filedia" & vbCr & "1" & vbCr
                    send_Com_VBA(StrCmd)
                    GetDXFVBA = 1
                Case "False"
                    Dim Cmd = "expert" & vbCr & "2" & vbCr & "filedia" & vbCr & "0" & vbCr & _
                                "dxfout" & vbCr & _
                                 fn & vbCr & _
                                 "v" & vbCr & _
                                 Ver & vbCr & _
                                 "o" & vbCr & "All" & vbCr & _
                                  vbCr & CStr(fig) & vbCr
                    send_Com_VBA(Cmd)
                    Thread.Sleep(Ti)
                    Dim StrCmd = "expert" & vbCr & "0" & vbCr & "filedia" & vbCr & "1" & vbCr
                    send_Com_VBA(StrCmd)
                    GetDXFVBA = 1
                Case "NON"
                    Dim Cmd = "expert" & vbCr & "2" & vbCr & "filedia" & vbCr & "0" & vbCr & _
                           "dxfout" & vbCr & _
                           fn & vbCr & _
                           "v" & vbCr & _
                           Ver & vbCr & _
                           CStr(fig) & vbCr
                    send_Com_VBA(Cmd)
                    Thread.Sleep(Ti)
                    Dim StrCmd = "expert" & vbCr & "0" & vbCr & "filedia" & vbCr & "1" & vbCr
                    send_Com_VBA(StrCmd)
                    GetDXFVBA = 1
                ' An unknown Opt only shows a message. GetDXFVBA stays 0, so the file wait below
                ' is skipped.
                Case Else
                    Beep()
                    MsgBox("オプションの選択が適当でありません？ ", vbQuestion + vbSystemModal, "コードの確認")
            End Select

        Catch ex As Exception
            Beep()
            MsgBox("予期せぬエラーが発生しました、データの取得を中断します。" & vbCr & _
                   "ご迷惑をおかけして申し訳ございません。" _
                   , vbQuestion, "エラーが発生しました")
            Return (0)

        Finally

            ' The selection set from the "True" case is deleted on every exit path, including the
            ' early returns, so its fixed name can be added again on the next call.
            If SeleSet IsNot Nothing Then
                SeleSet.delete()
                SeleSet = Nothing
            End If
        End Try

        ' Waits for the export by trying to open the file; the open fails while the file is
        ' missing or locked.
        If GetDXFVBA = 1 Then
            Dim R As StreamReader = Nothing
            Dim TimeW As Integer = 1000
            Dim Tolerance = 15000
            ' Makes up to 121 tries. Each failed open sleeps for TimeW, then grows TimeW by 1000
            ' and, at label A, by 10000 more, so the waits are 1, 12, 23 and 34 seconds and so on.
            ' A successful open sets 1 and leaves through Exit For.
            For i As Integer = 0 To 120
                Try
                    R = New StreamReader(fn)
                    R.Close()
                    R = Nothing
                    GetDXFVBA = 1
                Catch ex As Exception
                    Thread.Sleep(TimeW)
                    TimeW += 1000
                    GetDXFVBA = 0
                    GoTo A
                End Try
                Exit For
A:
                TimeW += 10000
                ' Tolerance starts at 15000 and rises by 15000 after each prompt. With these step
                ' sizes the first prompt comes after the second failed open (TimeW 23000 against
                ' 15000). Answering No stops with GetDXFVBA left at 0.
                If TimeW > Tolerance Then
                    If MessageBox.Show("図形の取得に予想以上に時間がかかっています。続行しますか?", "予期せぬエラー", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.No Then Exit For
                    Tolerance += 15000
                End If
                ' After the 121st failed try, a final message is shown and GetDXFVBA stays 0.
                If i = 120 Then
                    MessageBox.Show("図形を取得できませんでした。", "予期せぬエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    GetDXFVBA = 0
                End If
            Next
            If R IsNot Nothing Then R.Close()
        End If
        ' This path returns True, which is −1 as an Integer. Whether the file arrived is reported
        ' only through GetDXFVBA.
        Return (True)
    End Function
    '---------------------------------------------------------------------------------------------------
    Function Select_SelectionSet(ByRef SeleSet) As Integer
        Try
            ' The set name is fixed, so Add fails if a set with this name still exists. That set
            ' is then deleted and False is returned, so this call counts as no selection and the
            ' next call can succeed.
            SeleSet = GetAutoVBA.Adoc.SelectionSets.Add("MK_VBA_Selection_Set009")
        Catch ex As Exception
            GetAutoVBA.Adoc.SelectionSets("MK_VBA_Selection_Set009").Delete()
            Return False
        End Try

        Try
            Dim FilterType(0) As Int16
            Dim FilterData(0) As Object
            ' With FilterName empty, any entity can be picked; otherwise filter code 0, the entity
            ' type, limits the pick to that type name.
            If FilterName = "" Then
                SeleSet.SelectOnScreen()
            Else
                FilterType(0) = 0  'オブジェクトタイプ
                FilterData(0) = FilterName
                SeleSet.SelectOnScreen(FilterType, FilterData)
            End If


            If SeleSet IsNot Nothing Then
                ' An empty pick deletes the set, clears SeleSet so the caller does not delete it
                ' again, and reports False, which DXFout_S_VBA turns into the "nothing selected"
                ' message.
                If SeleSet.count = 0 Then
                    SeleSet.Delete()
                    SeleSet = Nothing
                    Return False
                End If
            End If

            Return (True)
        Catch ex As Exception
            ' Any other failure during the pick reports False. A set that was created stays in
            ' SeleSet for the caller to delete.
            Return False
        End Try

    End Function
    '---------------------------------------------------------------------------------------------------
    Function Select_Single(ByRef EntObj, ByVal Msg) As Object
        Dim ActPt(2) As Double
        Try
            ' GetEntity fills EntObj with the picked entity. It throws when nothing is picked, and
            ' that becomes False.
            GetAutoVBA.Adoc.Utility.GetEntity(EntObj, ActPt, Msg)
            Return (True)
        Catch ex As Exception
            Return (False)
        End Try
    End Function
    '---------------------------------------------------------------------------------------------------
    Sub send_Com_VBA(ByRef strText As String)
        ' The text is passed as-is, and each vbCr in it acts as one Enter on the command line.
        GetAutoVBA.Adoc.SendCommand(strText)
    End Sub
    '---------------------------------------------------------------------------------------------------
    Sub Send_Esc_VBA()
        ' Chr(3) is Ctrl+C, followed by two null characters.
        GetAutoVBA.Adoc.SendCommand(Chr(3) & vbNullChar & vbNullChar)
    End Sub
    '---------------------------------------------------------------------------------------------------
    Function Marume2(m As Integer) As String
        ' Builds a Format pattern with m decimals: m = 0 gives "0" and m = 3 gives "0.000". A
        ' negative m gives "0." because the loop does not run.
        If m = 0 Then
            Marume2 = "0"
        Else
            Dim SYousi As String
            Dim i As Integer
            SYousi = "0."
            For i = 1 To m
                SYousi = SYousi & "0"
            Next i
            Marume2 = SYousi
        End If
    End Function
    Function NEqual(v1 As Double, v2 As Double) As Boolean
        ' Prints the difference to the debug output on every call.
        Debug.Print(Math.Abs(v1 - v2))
        ' Values count as equal when they differ by less than 1e-9, so 1.0 and 1.0000000005 are
        ' equal while 1.0 and 1.000000002 are not.
        If Math.Abs(v1 - v2) < 0.000000001 Then
            Return True
        Else
            Return False
        End If
    End Function
    '--------------------------------------------------
    Function AcadBlockReference(IPt, BlockName, Lay,
                             Xscale, YScal, ZScale, Rote, Optional Kaiho = 0)
        Dim BRef

        ' Inserts into model space, with Rote passed to InsertBlock as the rotation in radians.
        ' Only the layer is optional afterward.
        BRef = GetAutoVBA.Adoc.ModelSpace.InsertBlock(IPt, BlockName, Xscale, YScal, ZScale, Rote)

        If Lay <> "" Then BRef.Layer = Lay
        If Kaiho = 0 Then BRef = Nothing
        AcadBlockReference = BRef

    End Function
    '--------------------------------------------------
    Function GetLengthPt(ByVal Pt1, ByVal Pt2)
        Dim dx As Double = Pt2(0) - Pt1(0)
        Dim dy As Double = Pt2(1) - Pt1(1)
        Dim dz As Double = Pt2(2) - Pt1(2)
        GetLengthPt = System.Math.Sqrt(System.Math.Pow(dx, 2) + System.Math.Pow(dy, 2) +
                              System.Math.Pow(dz, 2))
    End Function
    '--------------------------------------------------
    Sub GetTextHist_VBA()
        ' The clipboard is cleared first, so any text found afterward comes from COPYHIST.
        Clipboard.Clear()
        Dim I As Integer
        Dim JFLG As Integer
        Dim SCmd As String = "COPYHIST "
        send_Com_VBA(SCmd)
        ' Polls up to three times, 100 ms apart. JFLG is reset to 0 each round and set to 1 only
        ' when a round ends without text, so after the loop it is 1 only if all three polls found
        ' nothing.
        For I = 0 To 2
            JFLG = 0
            Threading.Thread.Sleep(100)
            If Clipboard.ContainsText() Then
                TextHist = Clipboard.GetText()
                ' Line breaks are removed and the last 14 characters are dropped, so TextHist
                ' holds the history as a single line.
                TextHist = TextHist.Replace(vbCr, "").Replace(vbLf, "")
                TextHist = Microsoft.VisualBasic.Left(TextHist, TextHist.Length - 14)
                Clipboard.Clear()
                Exit For
            End If
            JFLG = 1
        Next
        If JFLG = 1 Then
            TextHist = "*キャンセル*"
            Exit Sub
        End If
    End Sub
End Module
