' Drives Word and Excel through COM automation and reads Excel sheets through OleDb. The Word
' routines share module fields: WordNew must run first to create the visible application, then
' NewDocWithModel or OpenDoc sets the current document used by ReplaceBookMark. The Excel cell
' routines each start their own hidden Excel, act on one cell and quit. The OleDb routines read a
' whole sheet, then return it as a table or load one column into a combo box.
Imports System.Data.OleDb
Imports System.Data
Imports System.Windows.Forms
Module ModuleWordAndExcel
    ''' <summary>
    ''' Set by WordNew and read by NewDocWithModel, OpenDoc and InsertText, so it is Nothing until
    ''' WordNew runs.
    ''' </summary>
    Dim oWordApplic As Word.ApplicationClass
    Dim oDocument As Word.Document
    Dim oRange As Word.Range
    Dim oShape As Word.Shape
    Dim oSelection As Word.Selection
    ''' <summary>
    ''' These Excel fields live only for one FillCellInExcel or ReadCellInExcel call, and each call
    ''' overwrites them and then clears them.
    ''' </summary>
    Dim exapp As Excel.Application
    Dim exbook As Excel.Workbook
    Dim exsheet As Excel.Worksheet
    '新建word应用程序
    Public Sub WordNew()
        oWordApplic = New Word.ApplicationClass()
        oWordApplic.Visible = True
    End Sub
    '新建以模板为基础的文档
    Public Sub NewDocWithModel(ByVal FileName As String)
        Dim Nothings As Object = System.Reflection.Missing.Value
        Dim isTrue As Boolean = True
        ' The arguments are template, new-template flag, document type and visibility; Missing
        ' keeps Word's defaults and True makes the new document visible.
        oDocument = oWordApplic.Documents.Add(FileName, Nothings, Nothings, isTrue)
        oDocument.Activate()
    End Sub
    '打开原有文档
    Public Sub OpenDoc(ByVal FileName As String)
        Dim NothingObj As Object = System.Reflection.Missing.Value
        Dim boolTrue As Boolean = True
        ' Only the file name and the fourth argument, AddToRecentFiles, are set, and Missing
        ' leaves every other Open option at Word's default.
        oDocument = oWordApplic.Documents.Open(FileName, NothingObj, NothingObj, boolTrue, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value)
        oDocument.Activate()
    End Sub
    '将书签BookMarkName处的内容替换为text
    Public Sub ReplaceBookMark(ByVal BookMarkName As String, ByVal text As String)
        ' Needs a document from NewDocWithModel or OpenDoc, and Word raises an error if no
        ' bookmark has this name.
        oDocument.Bookmarks.Item(BookMarkName).Range.Text = text
    End Sub
    '向当前word应用程序中添加文本"text"
    Public Sub InsertText(ByVal text As String)
        ' Types at the caret of the active document, which is the one last activated by
        ' NewDocWithModel or OpenDoc.
        oWordApplic.Selection.TypeText(text)
    End Sub
    '释放COM组件
    Public Sub ClearWord()
        ' Only the module's references are dropped and no Quit is called, so the visible Word
        ' window stays open.
        oWordApplic = Nothing
        oDocument = Nothing
        oShape = Nothing
        oSelection = Nothing
    End Sub
    '通过VS.Net2003的OleDb组件将Excel的sheet表格转换成DataTable
    Public Function ExcelSheetToDataTable(ByVal ExcelFileName As String, ByVal SheetName As String) As DataTable
        ' With Excel 8.0 the Jet provider treats each sheet as a table and, by default, the first
        ' row as column names.
        Dim ole_conn As New OleDb.OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0; data source=" & ExcelFileName & "; Extended Properties=Excel 8.0;")
        ' A closing bracket in the sheet name is doubled so it cannot end the quoted table name;
        ' for example, sheet a]b gives select * from [a]]b$].
        Dim olecomm As New OleDb.OleDbDataAdapter("select * from [" & Replace(SheetName, "]", "]]") & "$]", ole_conn)
        Dim myDataSet As New System.Data.DataSet
        Dim myDataTable As New System.Data.DataTable
        Try
            olecomm.Fill(myDataSet)
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' If Fill failed, the DataSet holds no table, so the empty table is returned.
            Return myDataTable
        Finally
            If ole_conn.State = ConnectionState.Open Then
                ole_conn.Close()
                ole_conn = Nothing
                olecomm.Dispose()
                myDataSet.Dispose()
            End If
        End Try
        myDataTable = myDataSet.Tables(0)
        Return myDataTable

    End Function
    '通过VS.Net2003的OleDb组件从Excel指定SheetName和ColName中取信息初始化Combox
    Public Sub ComboxIniFromExcel(ByVal Combox As ComboBox, ByVal ExcelFileName As String, ByVal SheetName As String, ByVal ColName As String)
        Dim ole_conn As New OleDb.OleDbConnection("provider=Microsoft.Jet.OLEDB.4.0; data source=" & ExcelFileName & "; Extended Properties=Excel 8.0;")
        Dim olecomm As New OleDb.OleDbDataAdapter("select * from [" & Replace(SheetName, "]", "]]") & "$]", ole_conn)
        Dim myDataSet As New System.Data.DataSet
        Dim myDataTable As New System.Data.DataTable
        Try
            olecomm.Fill(myDataSet)
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' With no table read, the combo box is left as it was.
            Exit Sub
        Finally
            If ole_conn.State = ConnectionState.Open Then
                ole_conn.Close()
                ole_conn = Nothing
                olecomm.Dispose()
                myDataSet.Dispose()
            End If
        End Try
        myDataTable = myDataSet.Tables(0)
        Combox.Items.Clear()
        ' A ColName that is not a column makes the row lookup throw, and this loop is outside the
        ' Try, so that error reaches the caller.
        For i = 0 To myDataTable.Rows.Count - 1
            Combox.Items.Add(myDataTable.Rows(i).Item(ColName))
        Next i
    End Sub
    '将CellValue的值赋给指定Excel表格中的指定单元格
    Public Sub FillCellInExcel(ByVal FileName As String, ByVal SheetName As String, ByVal RowNum As Integer, ByVal ColNum As Integer, ByVal CellValue As String)
        Try
            exapp = New Excel.ApplicationClass()
            exapp.Visible = False
            exbook = exapp.Workbooks.Open(FileName)
            exsheet = CType(exbook.Sheets(SheetName), Excel.Worksheet)
            ' Row and column numbers are 1-based, so RowNum 2 and ColNum 3 address cell C2.
            exsheet.Cells(RowNum, ColNum) = (CellValue)
            exbook.Save()
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            ' Excel is closed after a failure too, so a workbook or sheet that fails to open does
            ' not leave the hidden Excel running.
            exsheet = Nothing
            ' False skips saving again, since Save already wrote the change, and after a failure
            ' the unsaved workbook is discarded.
            If exbook IsNot Nothing Then exbook.Close(False)
            exbook = Nothing
            If exapp IsNot Nothing Then exapp.Quit()
            exapp = Nothing
        End Try

    End Sub
    '读取Excel指定sheet，指定单元格中的内容，返回值为string
    Public Function ReadCellInExcel(ByVal FileName As String, ByVal SheetName As String, ByVal RowNum As Integer, ByVal ColNum As Integer) As String
        Try
            exapp = New Excel.ApplicationClass()
            exapp.Visible = False
            exbook = exapp.Workbooks.Open(FileName)
            exsheet = CType(exbook.Sheets(SheetName), Excel.Worksheet)
            ' The cell's value is converted to String on return; an empty cell gives Nothing and a
            ' number such as 3.5 comes back as its text.
            ReadCellInExcel = exsheet.Cells(RowNum, ColNum).value
        Finally
            ' Excel is closed whether or not the read succeeded; a failure still reaches the caller.
            exsheet = Nothing
            If exbook IsNot Nothing Then exbook.Close()
            exbook = Nothing
            If exapp IsNot Nothing Then exapp.Quit()
            exapp = Nothing
        End Try
    End Function
End Module
