<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Plays the forms as a player would: raises a control's own events, lets the message loop run,
''' and answers the dialogs that the code opens.
''' </summary>
Module UI
    ''' <summary>
    ''' The score file as the code names it; under Mono it is a file of that name in the current
    ''' folder.
    ''' </summary>
    Public Const ScoreFile As String = "c:\temp\sat3.rs"

    Sub Raise(ByVal c As Control, ByVal name As String, Optional ByVal e As EventArgs = Nothing)
        GetType(Control).GetMethod("On" & name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Closes a board and stops its timer, which the form's Dispose leaves running.
    ''' </summary>
    Sub Done(ByVal f As frmjewel)
        f.Timer1.Enabled = False
        f.Dispose()
    End Sub

    Function Field(ByVal o As Object, ByVal name As String) As FieldInfo
        Return o.GetType.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic)
    End Function

    Sub WaitFor(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 10)
        Dim limit As Date = Now.AddSeconds(seconds)
        Do Until done() OrElse Now > limit
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        Assert.True(done())
    End Sub

    ''' <summary>
    ''' Runs body while each form that opens meanwhile is handed to answer once; a message box is
    ''' confirmed with OK and counted.
    ''' </summary>
    Function Answering(ByVal answer As Action(Of Form), ByVal body As Action) As Integer
        Dim seen As New List(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim boxes As Integer
        Dim t As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                   If f.Visible AndAlso Not seen.Contains(f) Then
                                       seen.Add(f)
                                       If f.GetType.Name = "MessageBoxForm" Then
                                           boxes += 1
                                           f.DialogResult = DialogResult.OK
                                       Else
                                           answer(f)
                                       End If
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            body()
        Finally
            t.Dispose()
        End Try
        Return boxes
    End Function
End Module
