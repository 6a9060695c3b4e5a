' The program tells of a failure with a modal message box: a timer on the calling thread closes each one.
Module MessageBoxes
    ' Runs action and returns how many message boxes it showed.
    Function Closed(ByVal action As Action) As Integer
        Dim count As Integer
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToArray()
                                        box.Close()
                                        count += 1
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Stop()
        End Try
        Return count
    End Function
End Module
