Imports System.Reflection

' The tests share one process's forms, message loop and environment: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Events

    ''' <summary>Raises an event the way the control does, through its protected On... method.</summary>
    Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
    End Sub
End Module
