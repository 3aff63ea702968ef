Module EventRaiser
    ''' <summary>Raises an event of a control or component through its protected On... method.</summary>
    Sub Raise(target As Object, onEvent As String, args As EventArgs)
        target.GetType().GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {args})
    End Sub
End Module
