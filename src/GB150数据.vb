''' <summary>
''' Browses a materials table held in an Access database, with the material type chosen by radio
''' button and the steel grade by combo box. On load the form opens the database into accdb, which
''' every handler queries, and then checks the plate radio button, which fires that button's
''' handler. Each radio handler acts only when its button becomes checked. It refills the combo with
''' grades of one type code ('gb', 'gg' or 'dj') and shows all rows of that type in the grid.
''' Picking a grade reloads the grid with that grade's rows for whichever type is checked.
''' </summary>
Public Class GB150数据


    Private Sub GB150数据_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        accdb = New DB.OptAccess(Application.StartupPath & "\data\db.mdb", "瀱?.樑蒎鱒4貌7讱辁")
        ' This must come after accdb is assigned, because the CheckedChanged handler it triggers
        ' queries through accdb.
        RadioButton21BanCai.Checked = True
    End Sub

    Private Sub ComboBox21CaiLiao_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox21CaiLiao.SelectedIndexChanged
        Dim sql As String
        Try
            ' Doubling single quotes stops a grade that contains an apostrophe from ending the SQL
            ' literal early.
            Dim gangHao As String = Convert.ToString(ComboBox21CaiLiao.SelectedItem).Replace("'", "''")

            ' The type defaults to 'gb'. The next two checks override it, so the type follows the
            ' checked radio button.
            sql = "SELECT * FROM GB150材料表 WHERE 钢号 LIKE '" & gangHao & "'  AND 类型 LIKE 'gb';"
            If RadioButton21GuanCai.Checked = True Then sql = "SELECT *  FROM GB150材料表 WHERE 钢号 LIKE '" & gangHao & "'  AND 类型 LIKE 'gg';"

            If RadioButton21DuanJian.Checked = True Then sql = "SELECT * FROM GB150材料表 WHERE 钢号 LIKE '" & gangHao & "'  AND 类型 LIKE 'dj';"


            Dim dt As DataTable = accdb.GetDataTable(sql)
            ' Columns are removed from the highest index down so that no removal shifts an index
            ' still to be removed. Removing 28 first would move column 33 to 32. The table must
            ' have at least 34 columns, or RemoveAt throws into the Catch below.
            dt.Columns.RemoveAt(33)
            dt.Columns.RemoveAt(32)
            dt.Columns.RemoveAt(31)
            dt.Columns.RemoveAt(30)
            dt.Columns.RemoveAt(29)
            dt.Columns.RemoveAt(28)

            DataGridView.DataSource = dt
        Catch ex As Exception
            ' Any failure, such as a query error or too few columns, is shown in a message box,
            ' and the grid keeps its previous data.
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub RadioButton21BanCai_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton21BanCai.CheckedChanged
        Dim sqlw As String
        Try
            ' CheckedChanged fires on both the button being checked and unchecked, so this guard
            ' lets only the newly checked button reload the data.
            If RadioButton21BanCai.Checked = True Then
                ' The combo takes grades only from rows where 厚度级别 = 1, while the grid below shows
                ' the type's rows at every level.
                Dim dtw As DataTable = accdb.GetDataTable("SELECT 钢号 FROM GB150材料表 WHERE 厚度级别 = 1 AND 类型 LIKE 'gb';")
                ' Clearing first keeps grades from a previously chosen type from piling up in the
                ' list.
                ComboBox21CaiLiao.Items.Clear()
                For i As Integer = 0 To dtw.Rows.Count - 1
                    ComboBox21CaiLiao.Items.Add(dtw.Rows(i)(0))
                Next

                sqlw = "SELECT * FROM GB150材料表 WHERE  类型 LIKE 'gb';"
                Dim dtGrid As DataTable = accdb.GetDataTable(sqlw)
                dtGrid.Columns.RemoveAt(33)
                dtGrid.Columns.RemoveAt(32)
                dtGrid.Columns.RemoveAt(31)
                dtGrid.Columns.RemoveAt(30)
                dtGrid.Columns.RemoveAt(29)
                dtGrid.Columns.RemoveAt(28)

                DataGridView.DataSource = dtGrid
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' This works the same way as the plate handler, but for type code 'gg'.
    ''' </summary>
    Private Sub RadioButton21GuanCai_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton21GuanCai.CheckedChanged
        Dim sqlw As String
        Try
            If RadioButton21GuanCai.Checked = True Then
                Dim dtw As DataTable = accdb.GetDataTable("SELECT 钢号 FROM GB150材料表 WHERE 厚度级别 = 1 AND 类型 LIKE 'gg';")
                ComboBox21CaiLiao.Items.Clear()
                For i As Integer = 0 To dtw.Rows.Count - 1
                    ComboBox21CaiLiao.Items.Add(dtw.Rows(i)(0))
                Next

                sqlw = "SELECT * FROM GB150材料表 WHERE  类型 LIKE 'gg';"
                Dim dtGrid As DataTable = accdb.GetDataTable(sqlw)
                dtGrid.Columns.RemoveAt(33)
                dtGrid.Columns.RemoveAt(32)
                dtGrid.Columns.RemoveAt(31)
                dtGrid.Columns.RemoveAt(30)
                dtGrid.Columns.RemoveAt(29)
                dtGrid.Columns.RemoveAt(28)

                DataGridView.DataSource = dtGrid
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' This works the same way as the plate handler, but for type code 'dj'.
    ''' </summary>
    Private Sub RadioButton21DuanJian_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton21DuanJian.CheckedChanged
        Dim sqlw As String
        Try
            If RadioButton21DuanJian.Checked = True Then
                Dim dtw As DataTable = accdb.GetDataTable("SELECT 钢号 FROM GB150材料表 WHERE 厚度级别 = 1 AND 类型 LIKE 'dj';")
                ComboBox21CaiLiao.Items.Clear()
                For i As Integer = 0 To dtw.Rows.Count - 1
                    ComboBox21CaiLiao.Items.Add(dtw.Rows(i)(0))
                Next

                sqlw = "SELECT * FROM GB150材料表 WHERE  类型 LIKE 'dj';"
                Dim dtGrid As DataTable = accdb.GetDataTable(sqlw)
                dtGrid.Columns.RemoveAt(33)
                dtGrid.Columns.RemoveAt(32)
                dtGrid.Columns.RemoveAt(31)
                dtGrid.Columns.RemoveAt(30)
                dtGrid.Columns.RemoveAt(29)
                dtGrid.Columns.RemoveAt(28)

                DataGridView.DataSource = dtGrid
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

End Class
