''' <summary>
''' Counts program launches in syscount.txt in the Program Files folder and reports whether use may
''' go on. The first call copies data\license.txt there and then overwrites it with "1". Later calls
''' read the count, add one, write it back and return False once it passes 100. Any exception is
''' shown in a message box, and the function then returns False.
''' </summary>
Module ModuleRegister
    '限定软件使用次数，防止无厂家信息的侵权使用

    Public Function CheckUseCount() As Boolean
        Dim toUseCount As String
        Dim Quote As Boolean
        Quote = True
        Try

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles + "\syscount.txt") = False Then
                My.Computer.FileSystem.CopyFile(Application.StartupPath + "\data\license.txt", My.Computer.FileSystem.SpecialDirectories.ProgramFiles + "\syscount.txt")
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.ProgramFiles + "\syscount.txt", "1", False)
            Else
                toUseCount = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.ProgramFiles + "\syscount.txt")
                ' Str puts a leading space before a positive number, which Trim removes; for
                ' example "100" becomes "101", and 101 > 100 gives False.
                toUseCount = Trim(Str((Int(toUseCount) + 1)))
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.ProgramFiles + "\syscount.txt", toUseCount, False)
                If Int(toUseCount) > 100 Then
                    Quote = False
                End If
            End If
            Return Quote
        Catch ex As Exception

            MsgBox(ex.ToString)

        End Try

    End Function
End Module
