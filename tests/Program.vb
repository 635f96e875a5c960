' What the tests share: the program's own default form instances, as its code reaches them, and a
' way to close the modal message boxes that its warning paths show.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Program

    Public ReadOnly Property Forms As WindowsApp1.My.MyProject.MyForms
        Get
            Return WindowsApp1.My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Property Settings As WindowsApp1.My.MySettings
        Get
            Return WindowsApp1.My.MySettings.Default
        End Get
    End Property

    ''' <summary>
    ''' Runs the action; a timer on the same thread closes each modal message box it opens.
    ''' Returns how many were closed.
    ''' </summary>
    Function Warnings(action As Action) As Integer
        Dim closed As Integer = 0
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                   f.Close()
                                   closed += 1
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Dispose()
        End Try
        Return closed
    End Function

End Module
