Imports System.Threading

''' <summary>
''' Test helper: runs the program's form code on one UI thread with a message loop, as the program
''' does, and answers the message boxes that the code under test opens.
''' </summary>
Public Module Ui
    Private marshal As Control
    Private ReadOnly answers As New Queue(Of DialogResult)
    ''' <summary>The text of every message box answered so far, oldest first.</summary>
    Public ReadOnly Shown As New List(Of String)

    Private Sub Start()
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                marshal = New Control()
                                marshal.CreateControl()
                                Dim watch As New Windows.Forms.Timer With {.Interval = 100, .Enabled = True}
                                AddHandler watch.Tick, AddressOf AnswerBoxes
                                ready.Set()
                                Do
                                    Application.Run()
                                Loop
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
    End Sub

    ''' <summary>Runs the code on the UI thread and hands back its exception, if any.</summary>
    Public Sub Run(ByVal code As Action)
        If marshal Is Nothing Then Start()
        Dim failure As Exception = Nothing
        marshal.Invoke(New MethodInvoker(Sub()
                                             Try
                                                 code()
                                             Catch ex As Exception
                                                 failure = ex
                                             End Try
                                         End Sub))
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub

    Public Function Run(Of T)(ByVal code As Func(Of T)) As T
        Dim result As T
        Run(Sub() result = code())
        Return result
    End Function

    ''' <summary>The next message boxes are answered with these results, in order; then with OK.</summary>
    Public Sub Answer(ByVal ParamArray results() As DialogResult)
        SyncLock answers
            For Each r In results
                answers.Enqueue(r)
            Next
        End SyncLock
    End Sub

    Private Sub AnswerBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                Shown.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
                SyncLock answers
                    f.DialogResult = If(answers.Count > 0, answers.Dequeue(), DialogResult.OK)
                End SyncLock
            ElseIf f.Modal AndAlso f.Visible Then
                Shown.Add(f.Text)
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>The text of the tool tip that is showing, found among the tool tip's windows.</summary>
    Public Function ToolTipShown(ByVal tip As ToolTip) As String
        For Each field In GetType(ToolTip).GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            Dim window = TryCast(field.GetValue(tip), Control)
            If window IsNot Nothing AndAlso window.Visible Then Return window.Text
        Next
        Return Nothing
    End Function
End Module

''' <summary>Test helper: where the program's folders and the stand-ins' files are.</summary>
Public Module Paths
    ''' <summary>The tests' own "ORDER FORM" folder, where the forms under test keep their files.</summary>
    Public ReadOnly TestFolder As String = Application.StartupPath
    Public ReadOnly Information As String = IO.Path.Combine(TestFolder, "Information")
    ''' <summary>The "ORDER FORM" folder that the build fills with both programs.</summary>
    Public ReadOnly ProgramFolder As String = IO.Path.GetFullPath(IO.Path.Combine(TestFolder, "..", "..", "ORDER FORM"))

    ''' <summary>The folder that the web stand-in serves for a host, inside with-stubs.</summary>
    Public Function Served(ByVal host As String) As String
        Return IO.Path.Combine(Environment.GetEnvironmentVariable("STUBS_WWW"), host, "Update_ORDERFORM")
    End Function
End Module
