''' <summary>
''' Stand-ins for two runtime members that fail off Windows, compiled into the program only when
''' it is not built on Windows. GetObject(, Class) finds no running object here, so it makes the
''' ProgId class, as GetObject("", Class) does; the AutoCAD stand-in keeps its drawing itself.
''' </summary>
Module ComStandIn
    Public Function GetObject(Optional ByVal PathName As String = "", Optional ByVal [Class] As String = "") As Object
        Return Interaction.GetObject(PathName, [Class])
    End Function
End Module

''' <summary>
''' The stand-ins' objects are not COM objects, so there is nothing to release.
''' </summary>
Module Marshal
    Public Function ReleaseComObject(ByVal o As Object) As Integer
        Return 0
    End Function
End Module
