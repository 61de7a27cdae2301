Imports System.Collections.Concurrent
Imports System.Runtime.ExceptionServices
Imports LT_CALC3_REG

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's forms live on one thread, as they do in the running program: each test body runs
''' there, and a timer on that thread answers the modal boxes the body raises.
''' </summary>
Friend Module Ui
    Private ReadOnly Jobs As New BlockingCollection(Of Action)

    Sub New()
        Dim Worker As New Threading.Thread(Sub()
                                               For Each Job As Action In Jobs.GetConsumingEnumerable()
                                                   Job()
                                               Next
                                           End Sub) With {.IsBackground = True}
        Worker.SetApartmentState(Threading.ApartmentState.STA)
        Worker.Start()
    End Sub

    Public Sub Run(ByVal Body As Action)
        Dim Failure As ExceptionDispatchInfo = Nothing
        Dim Done As New Threading.ManualResetEventSlim
        Jobs.Add(Sub()
                     Try
                         Body()
                     Catch ex As Exception
                         Failure = ExceptionDispatchInfo.Capture(ex)
                     End Try
                     Done.Set()
                 End Sub)
        Done.Wait()
        If Failure IsNot Nothing Then Failure.Throw()
    End Sub

    ''' <summary>
    ''' Runs Body, answering every message box it shows with Answer; returns the boxes' texts.
    ''' A file dialog is given FileName and confirmed.
    ''' </summary>
    Public Function Answered(ByVal Body As Action, Optional ByVal Answer As DialogResult = DialogResult.OK, Optional ByVal FileDialog As FileDialog = Nothing, Optional ByVal FileName As String = Nothing) As List(Of String)
        Dim Texts As New List(Of String)
        Dim Clock As New Timer With {.Interval = 50}
        AddHandler Clock.Tick, Sub()
                                   For Each Box As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                       If Not (Box.Modal AndAlso Box.Visible) Then Continue For
                                       Dim Text = Box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                                       If Text IsNot Nothing Then
                                           Texts.Add(CStr(Text.GetValue(Box)))
                                           Box.DialogResult = Answer
                                       ElseIf FileDialog IsNot Nothing Then
                                           Field(Of ComboBox)(FileDialog, "fileNameComboBox").Text = FileName
                                           Field(Of Button)(FileDialog, "openSaveButton").PerformClick()
                                       End If
                                   Next
                               End Sub
        Clock.Start()
        Try
            Body()
        Finally
            Clock.Dispose()
        End Try
        Return Texts
    End Function

    Private Function Field(Of T)(ByVal Owner As Object, ByVal Name As String) As T
        Return CType(GetType(FileDialog).GetField(Name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Owner), T)
    End Function

    ''' <summary>
    ''' Opens the program's main window as the program shows it, runs Body on it and closes it.
    ''' </summary>
    Public Sub WithForm1(ByVal Body As Action(Of Form1))
        Run(Sub()
                Dim Main As Form1 = Global.LT_CALC3_REG.My.MyProject.Forms.Form1
                Answered(AddressOf Main.Show)
                Try
                    Body(Main)
                Finally
                    Main.Close()
                End Try
            End Sub)
    End Sub
End Module
