' A form that looks up rows of a database file in the application's data folder and shows them in
' a grid, filtered by the pressure picked in a combo box. Loading the form stores a new OptAccess
' in the module-level ModuleAccess.accdb. The combo handler then reads that shared object through
' GetDataTable, so Load must run before any selection is handled. Three radio buttons choose which
' of three tables is queried. Six link labels share one PictureBox, each showing its own resource
' image while the pointer is over it and hiding it on leave.
Imports DB

Public Class JBT4703数据

    ''' <summary>
    ''' Runs once when the form loads and replaces whatever ModuleAccess.accdb held before, so every
    ''' form using that module member works against this database afterward.
    ''' </summary>
    Private Sub JBT4703数据_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ModuleAccess.accdb = New OptAccess(Application.StartupPath + "\data\db.mdb", "瀱?.樑蒎鱒4貌7讱辁")
    End Sub

    ''' <summary>
    ''' Builds the grid from scratch on each combo change. The radio buttons are read only at this
    ''' moment, so the grid shows the table that was checked when the pressure was last picked.
    ''' </summary>
    Private Sub ComboBoxSheBeiFaLan_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSheBeiFaLan.SelectedIndexChanged
        Try
            ' The three If blocks are independent, not ElseIf. If several radio buttons were
            ' checked at once, each block would run in turn and the last one to set DataSource
            ' would win. If none is checked, nothing runs and no message appears.
            If RadioButton1.Checked = True Then
                With Me.ComboBoxSheBeiFaLan
                    ' The item is matched against six exact strings, including the "MPa" suffix.
                    ' For example, "1.6MPa" selects the rows with PN = 1.6 from Table1, sorted by
                    ' DN.
                    Select Case .SelectedItem
                        Case Is = "0.6MPa"
                            Dim dt06 As DataTable = accdb.GetDataTable("SELECT * FROM JB_T_4703_2000Table1 WHERE PN = 0.6 ORDER BY DN;")
                            DataGridView.DataSource = dt06
                        Case Is = "1.0MPa"
                            Dim dt1 As DataTable = accdb.GetDataTable("SELECT * FROM JB_T_4703_2000Table1 WHERE PN = 1.0 ORDER BY DN;")
                            DataGridView.DataSource = dt1
                        Case Is = "1.6MPa"
                            Dim dt16 As DataTable = accdb.GetDataTable("SELECT * FROM JB_T_4703_2000Table1 WHERE PN = 1.6 ORDER BY DN;")
                            DataGridView.DataSource = dt16
                        Case Is = "2.5MPa"
                            Dim dt25 As DataTable = accdb.GetDataTable("SELECT * FROM JB_T_4703_2000Table1 WHERE PN = 2.5 ORDER BY DN;")
                            DataGridView.DataSource = dt25
                        Case Is = "4.0MPa"
                            Dim dt4 As DataTable = accdb.GetDataTable("SELECT * FROM JB_T_4703_2000Table1 WHERE PN = 4.0 ORDER BY DN;")
                            DataGridView.DataSource = dt4
                        Case Is = "6.4MPa"
                            Dim dt64 As DataTable = accdb.GetDataTable("SELECT * FROM JB_T_4703_2000Table1 WHERE PN = 6.4 ORDER BY DN;")
                            DataGridView.DataSource = dt64
                        ' Any other item text lands here. The grid keeps its previous DataSource,
                        ' and focus still moves to it below.
                        Case Else
                            MsgBox("出错!")
                    End Select
                End With
                ' Moves focus to the grid after every handled selection, including the error case.
                DataGridView.Focus()
            End If

            ' Table2 uses different column names from Table1 and Table3. The filter and sort
            ' columns here must match the stored names exactly, including the full-width
            ' parentheses.
            If RadioButton2.Checked = True Then
                With Me.ComboBoxSheBeiFaLan
                    Select Case .SelectedItem
                        Case Is = "0.6MPa"
                            ' With "0.6MPa" picked, the query returns the Table2 rows whose
                            ' 公称压力（MPa） is 0.6, ordered by 公称直径（mm）.
                            Dim dt06 As DataTable = accdb.GetDataTable("SELECT * FROM JB_T_4703_2000Table2 WHERE 公称压力（MPa） = 0.6 ORDER BY 公称直径（mm）;")
                            DataGridView.DataSource = dt06
                        Case Is = "1.0MPa"
                            Dim dt1 As DataTable = accdb.GetDataTable("SELECT * FROM JB_T_4703_2000Table2 WHERE 公称压力（MPa） = 1.0 ORDER BY 公称直径（mm）;")
                            DataGridView.DataSource = dt1
                        Case Is = "1.6MPa"
                            Dim dt16 As DataTable = accdb.GetDataTable("SELECT * FROM JB_T_4703_2000Table2 WHERE 公称压力（MPa） = 1.6 ORDER BY 公称直径（mm）;")
                            DataGridView.DataSource = dt16
                        Case Is = "2.5MPa"
                            Dim dt25 As DataTable = accdb.GetDataTable("SELECT * FROM JB_T_4703_2000Table2 WHERE 公称压力（MPa） = 2.5 ORDER BY 公称直径（mm）;")
                            DataGridView.DataSource = dt25
                        Case Is = "4.0MPa"
                            Dim dt4 As DataTable = accdb.GetDataTable("SELECT * FROM JB_T_4703_2000Table2 WHERE 公称压力（MPa） = 4.0 ORDER BY 公称直径（mm）;")
                            DataGridView.DataSource = dt4
                        Case Is = "6.4MPa"
                            Dim dt64 As DataTable = accdb.GetDataTable("SELECT * FROM JB_T_4703_2000Table2 WHERE 公称压力（MPa） = 6.4 ORDER BY 公称直径（mm）;")
                            DataGridView.DataSource = dt64
                        Case Else
                            MsgBox("出错!")
                    End Select
                End With
                DataGridView.Focus()
            End If

            ' This block has the same PN/DN column layout and the same six pressure cases as the
            ' Table1 block; only the table name differs.
            If RadioButton3.Checked = True Then
                With Me.ComboBoxSheBeiFaLan
                    Select Case .SelectedItem
                        Case Is = "0.6MPa"
                            Dim dt06 As DataTable = accdb.GetDataTable("SELECT * FROM JB_T_4703_2000Table3 WHERE PN = 0.6 ORDER BY DN;")
                            DataGridView.DataSource = dt06
                        Case Is = "1.0MPa"
                            Dim dt1 As DataTable = accdb.GetDataTable("SELECT * FROM JB_T_4703_2000Table3 WHERE PN = 1.0 ORDER BY DN;")
                            DataGridView.DataSource = dt1
                        Case Is = "1.6MPa"
                            Dim dt16 As DataTable = accdb.GetDataTable("SELECT * FROM JB_T_4703_2000Table3 WHERE PN = 1.6 ORDER BY DN;")
                            DataGridView.DataSource = dt16
                        Case Is = "2.5MPa"
                            Dim dt25 As DataTable = accdb.GetDataTable("SELECT * FROM JB_T_4703_2000Table3 WHERE PN = 2.5 ORDER BY DN;")
                            DataGridView.DataSource = dt25
                        Case Is = "4.0MPa"
                            Dim dt4 As DataTable = accdb.GetDataTable("SELECT * FROM JB_T_4703_2000Table3 WHERE PN = 4.0 ORDER BY DN;")
                            DataGridView.DataSource = dt4
                        Case Is = "6.4MPa"
                            Dim dt64 As DataTable = accdb.GetDataTable("SELECT * FROM JB_T_4703_2000Table3 WHERE PN = 6.4 ORDER BY DN;")
                            DataGridView.DataSource = dt64
                        Case Else
                            MsgBox("出错!")
                    End Select
                End With
                DataGridView.Focus()
            End If

        Catch ex As Exception
            ' Any failure in the queries, such as an unreadable file or a missing column, is
            ' caught here. The full exception text is shown and the grid is left as it was.
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' MouseMove fires repeatedly while the pointer moves over the label, so the image is
    ''' reassigned on every move. All six labels write to the same PictureBox, and whichever label
    ''' fired last decides what it shows.
    ''' </summary>
    Private Sub LinkLabel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LinkLabel1.MouseMove
        PictureBox1.Visible = True
        PictureBox1.Image = My.Resources.JBT4703图1
    End Sub

    ''' <summary>
    ''' Only hides the box; the last image stays assigned until another label's MouseMove replaces
    ''' it.
    ''' </summary>
    Private Sub LinkLabel1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel1.MouseLeave
        PictureBox1.Visible = False
    End Sub

    ''' <summary>
    ''' Same pattern as the first label, but loads the second figure resource.
    ''' </summary>
    Private Sub LinkLabel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LinkLabel2.MouseMove
        PictureBox1.Visible = True
        PictureBox1.Image = My.Resources.JBT4703图2
    End Sub

    Private Sub LinkLabel2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel2.MouseLeave
        PictureBox1.Visible = False
    End Sub

    ''' <summary>
    ''' Same pattern, third figure resource.
    ''' </summary>
    Private Sub LinkLabel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LinkLabel3.MouseMove
        PictureBox1.Visible = True
        PictureBox1.Image = My.Resources.JBT4703图3
    End Sub

    Private Sub LinkLabel3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel3.MouseLeave
        PictureBox1.Visible = False
    End Sub

    ''' <summary>
    ''' Same pattern, fourth figure resource.
    ''' </summary>
    Private Sub LinkLabel4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LinkLabel4.MouseMove
        PictureBox1.Visible = True
        PictureBox1.Image = My.Resources.JBT4703图4
    End Sub

    Private Sub LinkLabel4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel4.MouseLeave
        PictureBox1.Visible = False
    End Sub

    ''' <summary>
    ''' Same pattern, fifth figure resource.
    ''' </summary>
    Private Sub LinkLabel5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LinkLabel5.MouseMove
        PictureBox1.Visible = True
        PictureBox1.Image = My.Resources.JBT4703图5
    End Sub

    Private Sub LinkLabel5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel5.MouseLeave
        PictureBox1.Visible = False
    End Sub

    ''' <summary>
    ''' Same pattern, sixth figure resource. Each label's MouseMove pairs with a MouseLeave that
    ''' hides the shared box.
    ''' </summary>
    Private Sub LinkLabel6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LinkLabel6.MouseMove
        PictureBox1.Visible = True
        PictureBox1.Image = My.Resources.JBT4703图6
    End Sub

    Private Sub LinkLabel6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel6.MouseLeave
        PictureBox1.Visible = False
    End Sub
End Class
