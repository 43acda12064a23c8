' Stand-in for Microsoft Excel's interop assembly (Microsoft.Office.Interop.Excel): Excel can't run
' here and nothing in the program calls it yet. Workbooks hold their cells in memory only.
Namespace Microsoft.Office.Interop.Excel
    Public Class Application
        Public Property Visible As Boolean
        Public ReadOnly Property Workbooks As New Workbooks

        Public Sub Quit()
        End Sub
    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Workbooks
        ''' <summary>
        ''' Filename is ignored and an empty workbook is returned, whereas Excel opens the named
        ''' file.
        ''' </summary>
        Public Function Open(ByVal Filename As String) As Workbook
            Return New Workbook
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly SheetsByName As New Dictionary(Of String, Worksheet)

        Public ReadOnly Property Sheets(ByVal Index As Object) As Object
            Get
                ' An unknown sheet name makes a new sheet here, whereas Excel raises an error.
                If Not SheetsByName.ContainsKey(CStr(Index)) Then SheetsByName(CStr(Index)) = New Worksheet
                Return SheetsByName(CStr(Index))
            End Get
        End Property

        Public Sub Save()
        End Sub

        Public Sub Close(Optional ByVal SaveChanges As Object = Nothing)
        End Sub
    End Class

    Public Class Worksheet
        Public ReadOnly Property Cells As New Range
    End Class

    Public Class Range
        Private ReadOnly Values As New Dictionary(Of String, Range)
        Public Property Value As Object

        Default Public Property Item(ByVal RowIndex As Object, ByVal ColumnIndex As Object) As Object
            Get
                Dim Key As String = RowIndex & "," & ColumnIndex
                If Not Values.ContainsKey(Key) Then Values(Key) = New Range
                Return Values(Key)
            End Get
            Set(ByVal value As Object)
                CType(Item(RowIndex, ColumnIndex), Range).Value = value
            End Set
        End Property
    End Class
End Namespace
