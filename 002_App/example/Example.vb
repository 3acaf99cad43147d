' Puts a Circle on a form, spins it for three seconds, then stops it.
Module Example
    Sub Main()
        Dim form As New Form()
        Dim spinner As New Circle.Circle()
        Dim stopper As New Timer With {.Interval = 3000}
        form.Controls.Add(spinner)
        AddHandler form.Shown, Sub()
                                   spinner.StartCircle()
                                   stopper.Start()
                               End Sub
        AddHandler stopper.Tick, Sub()
                                     stopper.Stop()
                                     spinner.StopCircle()
                                 End Sub
        Application.Run(form)
    End Sub
End Module
