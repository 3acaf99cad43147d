Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the forms as a user would: answers modal dialogs and waits for background work.
''' </summary>
Friend Module Ui
    ''' <summary>
    ''' Runs the action, presses the accept button of the modal dialog it opens, and gives the
    ''' dialog's title and, for a message box, its text.
    ''' </summary>
    Friend Function Answer(ByVal action As Action) As String
        Dim shown As String = Nothing
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open.Modal AndAlso open.AcceptButton IsNot Nothing Then
                                           timer.Stop()
                                           shown = open.Text & "|" & CStr(open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(open))
                                           open.AcceptButton.PerformClick()
                                           Return
                                       End If
                                   Next
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return shown
    End Function

    Friend Sub WaitFor(ByVal done As Func(Of Boolean))
        Dim limit As Date = Date.Now.AddSeconds(30)
        Do Until done() OrElse Date.Now > limit
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    Friend Sub UseFormsContext()
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
    End Sub
End Module
