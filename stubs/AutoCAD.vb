''' <summary>
''' A plain stand-in for AutoCAD, which cannot be had here: it holds the drawing read from the
''' text file that the setting LTCALC_ACAD_DRAWING names, and plays back the user's picks in the
''' order that file gives them. Only the members the program calls. The file's lines:
'''   LINE h x,y x,y | LWPOLYLINE h x,y x,y ... [CLOSED] | ARC h x,y radius startdeg enddeg
'''   CIRCLE h x,y radius | TEXT h x,y text | MTEXT h x,y text | DIMENSION h x,y x,y [override]
'''   PICK POINT x,y | PICK ENTITY h | PICK SELECT h h ... | PICK CANCEL
''' h is the entity's handle; # starts a comment.
''' </summary>
<Runtime.InteropServices.ProgId("AutoCAD.Application")>
Public Class AcadApplication
    Private Shared Drawing As AcadDocument

    Public Property Visible As Boolean

    Public ReadOnly Property Version As String
        Get
            ' This stub always reports "24.0". AutoCAD reports the version of the running
            ' application.
            Return "24.0"
        End Get
    End Property

    ' The drawing is read again when the setting names another file.
    Public ReadOnly Property ActiveDocument As AcadDocument
        Get
            Dim Path As String = Environment.GetEnvironmentVariable("LTCALC_ACAD_DRAWING")
            If Drawing Is Nothing OrElse Drawing.FullName <> Path Then Drawing = New AcadDocument(Path)
            Return Drawing
        End Get
    End Property
End Class

Public Class AcadDocument
    Public ReadOnly FullName As String
    Public ReadOnly Utility As New AcadUtility
    Public ReadOnly SelectionSets As New AcadSelectionSets
    Friend ReadOnly Entities As New Dictionary(Of String, AcadEntity)
    Friend ReadOnly Picks As New Queue(Of String())

    Friend Sub New(ByVal Path As String)
        FullName = Path
        For Each Line As String In IO.File.ReadAllLines(Path)
            Dim Words() As String = Line.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
            If Words.Length = 0 OrElse Words(0).StartsWith("#") Then Continue For
            If Words(0) = "PICK" Then
                Picks.Enqueue(Words.Skip(1).ToArray())
            Else
                Entities(Words(1)) = New AcadEntity(Words)
            End If
        Next
        Utility.Document = Me
        SelectionSets.Document = Me
    End Sub

    Public ReadOnly Property Name As String
        Get
            Return IO.Path.GetFileName(FullName)
        End Get
    End Property

    ' The next pick, which must be of the kind asked for; anything else is a cancelled pick.
    Friend Function NextPick(ByVal Kind As String) As String()
        Dim Pick() As String = If(Picks.Count = 0, {"CANCEL"}, Picks.Dequeue())
        If Pick(0) <> Kind Then Throw New OperationCanceledException("The pick was cancelled.")
        Return Pick.Skip(1).ToArray()
    End Function
End Class

Public Class AcadUtility
    Friend Document As AcadDocument

    ''' <summary>
    ''' Point and Prompt are ignored in this stub. AutoCAD shows the prompt on the command line and
    ''' draws a rubber-band line from the given base point.
    ''' </summary>
    Public Function GetPoint(Optional ByVal Point As Object = Nothing, Optional ByVal Prompt As String = "") As Double()
        Return AcadEntity.ToPoint(Document.NextPick("POINT")(0))
    End Function

    Public Sub GetEntity(ByRef PickedObject As Object, ByRef PickedPoint As Object, Optional ByVal Prompt As String = "")
        ' This stub never sets PickedPoint. AutoCAD returns the point where the entity was picked.
        PickedObject = Document.Entities(Document.NextPick("ENTITY")(0))
    End Sub
End Class

Public Class AcadSelectionSets
    Friend Document As AcadDocument
    Friend ReadOnly Sets As New Dictionary(Of String, AcadSelectionSet)

    Public Function Add(ByVal Name As String) As AcadSelectionSet
        If Sets.ContainsKey(Name) Then Throw New ArgumentException("The selection set exists: " & Name)
        Sets(Name) = New AcadSelectionSet(Me, Name)
        Return Sets(Name)
    End Function

    Default Public ReadOnly Property Item(ByVal Name As String) As AcadSelectionSet
        Get
            Return Sets(Name)
        End Get
    End Property
End Class

Public Class AcadSelectionSet
    Implements IEnumerable
    Private ReadOnly Owner As AcadSelectionSets
    Private ReadOnly Name As String
    Private ReadOnly Selected As New List(Of AcadEntity)

    Friend Sub New(ByVal Owner As AcadSelectionSets, ByVal Name As String)
        Me.Owner = Owner
        Me.Name = Name
    End Sub

    ' FilterData(0) holds the DXF type names to keep, separated by commas.
    Public Sub SelectOnScreen(Optional ByVal FilterType As Object = Nothing, Optional ByVal FilterData As Object = Nothing)
        For Each Handle As String In Owner.Document.NextPick("SELECT")
            Dim Ent As AcadEntity = Owner.Document.Entities(Handle)
            ' This stub ignores FilterType and matches only FilterData(0) against the entity type.
            ' AutoCAD pairs each FilterType group code with the FilterData value at the same
            ' index.
            If FilterData Is Nothing OrElse CStr(FilterData(0)).Split(","c).Contains(Ent.DxfName) Then Selected.Add(Ent)
        Next
    End Sub

    Public ReadOnly Property Count As Integer
        Get
            Return Selected.Count
        End Get
    End Property

    Public Function Item(ByVal Index As Integer) As AcadEntity
        Return Selected(Index)
    End Function

    Public Sub Delete()
        Owner.Sets.Remove(Name)
    End Sub

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return Selected.GetEnumerator()
    End Function
End Class

Public Class AcadEntity
    Private Shared ReadOnly ObjectNames As New Dictionary(Of String, String) From {{"LINE", "AcDbLine"}, {"LWPOLYLINE", "AcDbPolyline"},
        {"ARC", "AcDbArc"}, {"CIRCLE", "AcDbCircle"}, {"TEXT", "AcDbText"}, {"MTEXT", "AcDbMText"}, {"DIMENSION", "AcDbAlignedDimension"}}
    Friend ReadOnly DxfName As String
    Private ReadOnly Points As New List(Of Double())
    Private ReadOnly Radius, StartAngle, EndAngle As Double
    Private ReadOnly Closed As Boolean
    Private ReadOnly Words As String = ""

    Friend Sub New(ByVal Line() As String)
        DxfName = Line(0)
        Dim Count As Integer = 1
        If DxfName = "LINE" OrElse DxfName = "DIMENSION" Then Count = 2
        If DxfName = "LWPOLYLINE" Then Count = Line.Count(Function(Word) Word.Contains(","))
        For i As Integer = 2 To Count + 1
            Points.Add(ToPoint(Line(i)))
        Next
        Dim Rest() As String = Line.Skip(Count + 2).ToArray()
        Select Case DxfName
            Case "ARC", "CIRCLE"
                Radius = Val(Rest(0))
                If DxfName = "ARC" Then StartAngle = Val(Rest(1)) : EndAngle = Val(Rest(2))
            Case "LWPOLYLINE"
                Closed = Rest.Contains("CLOSED")
            Case Else
                Words = String.Join(" ", Rest)
        End Select
    End Sub

    Friend Shared Function ToPoint(ByVal Text As String) As Double()
        Dim XY() As String = Text.Split(","c)
        Return {Val(XY(0)), Val(XY(1)), 0}
    End Function

    Private Shared Function Distance(ByVal P1() As Double, ByVal P2() As Double) As Double
        Return Math.Sqrt((P2(0) - P1(0)) ^ 2 + (P2(1) - P1(1)) ^ 2)
    End Function

    Public ReadOnly Property ObjectName As String
        Get
            Return ObjectNames(DxfName)
        End Get
    End Property

    Public ReadOnly Property Length As Double
        Get
            Dim Sum As Double = 0
            For i As Integer = 1 To Points.Count - 1
                Sum += Distance(Points(i - 1), Points(i))
            Next
            If Closed Then Sum += Distance(Points(Points.Count - 1), Points(0))
            Return Sum
        End Get
    End Property

    Public ReadOnly Property ArcLength As Double
        Get
            Return Radius * ((EndAngle - StartAngle + 360) Mod 360) * Math.PI / 180
        End Get
    End Property

    Public ReadOnly Property Circumference As Double
        Get
            Return 2 * Math.PI * Radius
        End Get
    End Property

    Public ReadOnly Property Area As Double
        Get
            If DxfName = "CIRCLE" Then Return Math.PI * Radius ^ 2
            Dim Sum As Double = 0
            For i As Integer = 0 To Points.Count - 1
                Dim P2() As Double = Points((i + 1) Mod Points.Count)
                Sum += Points(i)(0) * P2(1) - P2(0) * Points(i)(1)
            Next
            Return Math.Abs(Sum) / 2
        End Get
    End Property

    Public ReadOnly Property TextString As String
        Get
            Return Words
        End Get
    End Property

    Public ReadOnly Property Measurement As Double
        Get
            Return Distance(Points(0), Points(1))
        End Get
    End Property

    Public ReadOnly Property TextOverride As String
        Get
            Return Words
        End Get
    End Property
End Class
