<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs an action that may show message boxes, closes each box as the user would, and returns
''' their texts in order.
''' </summary>
Public Module MsgBoxes
    Public Function Caught(ByVal action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If box.GetType().Name = "MessageBoxForm" Then
                        seen.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                        box.Close()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return seen
    End Function
End Module

''' <summary>
''' Raises what a user's key press, hover or cell click raises, through the control's own
''' protected On… method.
''' </summary>
Public Module UserInput
    ''' <summary>A form opened as its menu opens it.</summary>
    Public Function Opened(Of T As {Form, New})() As T
        Dim form As New T
        form.Show()
        Return form
    End Function

    Public Sub Raise(ByVal control As Object, ByVal method As String, ByVal args As EventArgs)
        control.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(control, {args})
    End Sub
End Module
