' Stand-in for the download manager's agent (THUNDERAGENTLib): the manager can't run here. It only
' records the tasks it is given; CommitTasks moves the queued ones to Committed.
Namespace THUNDERAGENTLib
    Public Class Agent
        Public ReadOnly Queued As New List(Of String())
        Public ReadOnly Committed As New List(Of String())

        Public Sub AddTask(ByVal Url As String, ByVal Referer As String, ByVal Folder As String, ByVal FileName As String, ByVal Cookie As String, ByVal Comment As Integer, ByVal StartMode As Integer, ByVal OnlyFromOrigin As Integer)
            Queued.Add({Url, Referer, Folder, FileName, Cookie, CStr(Comment), CStr(StartMode), CStr(OnlyFromOrigin)})
        End Sub

        Public Sub CommitTasks()
            Committed.AddRange(Queued)
            Queued.Clear()
        End Sub
    End Class
End Namespace
