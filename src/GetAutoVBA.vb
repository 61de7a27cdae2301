' Finds a running CAD program among the processes, attaches to it over late-bound COM, and hands
' out its active drawing. com_Acad fills the shared fields for process name, ProgID, edition and
' file major version. GetAcad uses them to reject a missing program or an LT/Lite edition, then
' sets ACADApp. GetActiveDocument reads Adoc from ACADApp, and GetDWGName and ACAD_Activate read
' Adoc, so they must be called in that order. The functions return True or a name on success, or
' Nothing after showing a warning box; ACAD_Kaiho releases both COM objects.
Imports Microsoft.VisualBasic.Interaction
Imports System.Runtime.InteropServices
Module GetAutoVBA
    ''' <summary>
    ''' Late-bound application object; GetAcad sets it to Nothing on every failure path, so callers
    ''' can test it after a Nothing return.
    ''' </summary>
    Public ACADApp
    Public Adoc
    Public AppName As String = ""
    Public ProcName As String = ""
    Public GRADE As String
    Public FileMajorVer As Integer

    ''' <summary>
    ''' Scans processes in the order GetProcesses returns them and stops at the first one of the
    ''' five known names. With no match, the fields stay at the empty or zero values set below, and
    ''' GetAcad reads the empty AppName as no program running.
    ''' </summary>
    Public Sub com_Acad()

        Dim procList As System.Diagnostics.Process()
        Dim p As System.Diagnostics.Process

        Dim strings() As String

        ' Fields are reset first, so values from an earlier call cannot survive a scan that finds
        ' nothing.
        procList = System.Diagnostics.Process.GetProcesses()
        AppName = ""
        ProcName = ""
        GRADE = ""
        FileMajorVer = 0
        For Each p In procList
            Select Case p.ProcessName
                Case "acad"
                    ProcName = "acad"
                    AppName = "AutoCAD.Application"
                    GRADE = "REGULAR"
                    ' If reading MainModule throws, the exception leaves this Sub; GetAcad's outer
                    ' Try then shows the not-running message.
                    FileMajorVer = p.MainModule.FileVersionInfo.FileMajorPart

                    Exit Sub
                Case "aclt"
                    ProcName = "aclt"
                    AppName = "AutoCADLT"
                    GRADE = "LT"
                    FileMajorVer = p.MainModule.FileVersionInfo.FileMajorPart
                    Exit Sub
                Case "acadlt"
                    ProcName = "acadlt"
                    AppName = "AutoCADLT"
                    GRADE = "LT"
                    FileMajorVer = p.MainModule.FileVersionInfo.FileMajorPart
                    Exit Sub
                Case "gcad"
                    ProcName = "gcad"
                    AppName = "Gcad.Application"
                    ' The edition is read from the third space-separated word of the window title;
                    ' an edition word starting with "LT" is cut to "LT" so the check in GetAcad
                    ' rejects it. Two spaces added to the title make a title of fewer than three
                    ' words, such as the empty one during startup, give an empty edition word.
                    strings = Split(p.MainWindowTitle & "  ", " ")
                    If strings(2).Length <= 3 Then
                        GRADE = Left(strings(2), 3)
                    Else
                        GRADE = strings(2)
                    End If
                    If Left(GRADE, 2) = "LT" Then
                        GRADE = Left(GRADE, 2)
                    End If
                    FileMajorVer = p.MainModule.FileVersionInfo.FileMajorPart
                    Exit Sub
                Case "bricscad"
                    ProcName = "bricscad"
                    AppName = "BricscadApp.AcadApplication"
                    ' The edition is the second title word; words starting with "Lite" or "Pro"
                    ' are cut to exactly "Lite" or "Pro". A title of one word or none gives an empty
                    ' edition word through the added space.
                    strings = Split(p.MainWindowTitle & " ", " ")
                    If strings(1).Length <= 4 Then
                        GRADE = Left(strings(1), 4)
                    Else
                        GRADE = strings(1)
                    End If
                    If Left(GRADE, 4) = "Lite" Then
                        GRADE = Left(GRADE, 4)
                    ElseIf Left(GRADE, 3) = "Pro" Then
                        GRADE = Left(GRADE, 3)
                    End If
                    FileMajorVer = p.MainModule.FileVersionInfo.FileMajorPart
                    Exit Sub
                Case Else

            End Select
        Next
    End Sub
    ''' <summary>
    ''' Returns True after attaching, or Nothing after showing a message.
    ''' </summary>
    Public Function GetAcad()
        Dim Ver

        Try
            com_Acad()

            If AppName = "" Then
                MessageBox.Show("AutoCAD(R版)が起動していません。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                ACADApp = Nothing
                Return Nothing
            End If

            ' "LT" comes from the LT processes or the gcad title, and "Lite" from the bricscad
            ' title.
            If GRADE = "LT" Or GRADE = "Lite" Then
                MessageBox.Show("LTまたはLiteには対応していません。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                ACADApp = Nothing
                Return Nothing
            End If

            ACADApp = Nothing
            ' The version-independent ProgID is tried first. If that fails, the file major version
            ' is appended, e.g. 24 gives AppName & ".24". A second failure falls to the outer
            ' Catch.
            Try
                ACADApp = GetObject(, AppName)
            Catch ex As Exception
                ACADApp = GetObject(, AppName & "." & FileMajorVer.ToString)
            End Try
            ACADApp.Visible = True
            ' Val keeps only the leading number, so a version text such as "18.1s" gives 18.1,
            ' which is below 18.2 and is rejected. Only the "acad" process is checked.
            Ver = Val(ACADApp.Version)
            If ProcName = "acad" Then
                If Ver < 18.2 Then
                    MessageBox.Show("AutocadのVersionが対応していません｡", "警告", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                    ACADApp = Nothing
                    Return Nothing
                End If
            End If
            Return True
        Catch ex As Exception
            MessageBox.Show("AutoCAD(R版)が起動していません。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            ACADApp = Nothing
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Needs ACADApp from GetAcad; if it is Nothing, the late-bound call throws and the message is
    ''' shown. On failure Adoc keeps its previous value.
    ''' </summary>
    Public Function GetActiveDocument()
        Try
            Adoc = ACADApp.ActiveDocument
        Catch ex As Exception
            MessageBox.Show("図面が開かれていません。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Return Nothing
        End Try

        Return True
    End Function
    Public Function GetDWGName()
        Dim a As String
        Try
            a = Adoc.name
        Catch ex As Exception
            MessageBox.Show("コマンド実行中または、図面が開かれていません。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Return Nothing
        End Try

        ' An empty name is treated the same as no open drawing.
        If a = "" Then
            MessageBox.Show("図面が開かれていません。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Return Nothing
        Else
            Return a
        End If
    End Function

    Public Sub ACAD_Activate()
        ' Activates the window whose title matches the application caption, so Adoc must already
        ' be set.
        AppActivate(Adoc.Application.Caption)
    End Sub

    ''' <summary>
    ''' Releases the document before the application. AppName is not cleared here; com_Acad resets
    ''' it.
    ''' </summary>
    Public Sub ACAD_Kaiho(GCBool As Boolean)
        If Not Adoc Is Nothing Then Marshal.ReleaseComObject(Adoc) : Adoc = Nothing
        If Not ACADApp Is Nothing Then Marshal.ReleaseComObject(ACADApp) : ACADApp = Nothing

        ProcName = ""
        GRADE = ""
        FileMajorVer = 0

        If GCBool = False Then Exit Sub
        ' Only when GCBool is True: forces a collection and waits for finalizers so that the COM
        ' wrappers are let go now.
        System.GC.Collect()
        System.GC.WaitForPendingFinalizers()
    End Sub
End Module
