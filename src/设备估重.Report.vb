' Builds a plain-text weight-estimate report for one piece of equipment and shows it in the 文本预览
' preview form. The handler checks that the name and tag boxes are filled. It then sets the
' preview's save-file name and window title, and appends a header to its RichTextBox1 made from
' the first seven columns of row 0 of dt设备基本信息. Row 0 of that table also holds a count for each
' component kind, and each count decides how many rows of the matching component table are
' printed, in a fixed order from shell sections down to other additions. The total mass is copied
' as ready-made text from TextBoxqiuhe, and nothing is calculated here.
Partial Public Class 设备估重
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each component block writes every column of a row as its caption, a full-width colon, two
    ''' spaces and the value, one per line. An optional note line and a row of asterisks follow.
    ''' Text is only ever appended to RichTextBox1 and never cleared here, so anything the preview
    ''' box already holds stays in front of this report.
    ''' </summary>
    Private Sub ButtonJiSuanZhongZhong_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJiSuanZhongZhong.Click
        ' Any failure below lands in the Catch at the end, for example a count in dt设备基本信息 larger
        ' than the number of rows in its component table.
        Try
            ' i walks component rows and j walks columns, and both are reused by every block.
            Dim i, j As Integer
            ' Both checks run before the preview opens, so a blank name or tag stops the handler
            ' with nothing shown. Only the empty string is rejected, so a box holding just spaces
            ' passes.
            If TextBoxSheBeiMingCheng.Text = "" Then
                MsgBox("请输入设备名称，将作为文件名一部分。")
                Exit Sub
            End If

            ' These two boxes feed only the preview window title. The suggested file name instead
            ' comes from the 设备名称 and 设备位号 cells of row 0, followed by the TextBoxqiuhe text in
            ' parentheses with a kg suffix.
            If TextBoxSheBeiWeiHao.Text = "" Then
                MsgBox("请输入设备位号，将作为文件名一部分。")
                Exit Sub
            End If

            文本预览.Show()
            文本预览.SaveFileDialog1.FileName = dt设备基本信息.Rows(0)("设备名称") & dt设备基本信息.Rows(0)("设备位号") & "(" & TextBoxqiuhe.Text & "kg)"
            文本预览.Text = TextBoxSheBeiMingCheng.Text & TextBoxSheBeiWeiHao.Text & "估重计算结果预览"


            文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "**********************************************************************"
            文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf

            ' Prints exactly columns 0 to 6 of row 0 as the report header. The table needs at
            ' least seven columns, and the count columns read below are not printed by this loop
            ' unless they fall within those seven.
            For j = 0 To 6
                文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & dt设备基本信息.Columns(j).Caption & "：  " & dt设备基本信息.Rows(0)(j)
                文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf

            Next
            文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "///单位约定：本计算书各值中长度单位为毫米mm，密度单位为千克每立方米kg/m³，质量单位千克kg。///"
            文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
            文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "**********************************************************************"
            文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf

            ' The 筒体 cell of row 0 holds how many shell rows to print and is compared numerically
            ' through late binding, so zero or a negative value skips the block. Example: a value
            ' of 2 prints dt筒体 rows 0 and 1, each followed by a separator.
            If dt设备基本信息.Rows(0)("筒体") > 0 Then
                ' The bound is count minus one because rows are zero-based, and dt筒体 must hold at
                ' least that many rows or Rows(i) throws.
                For i = 0 To dt设备基本信息.Rows(0)("筒体") - 1
                    ' Every column of the component table is printed, unlike the header, which
                    ' stops at seven.
                    For j = 0 To dt筒体.Columns.Count - 1
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & dt筒体.Columns(j).Caption & "：  " & dt筒体.Rows(i)(j)
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                    Next
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "**********************************************************************"
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                Next
            End If

            ' Elliptical heads follow the same count-then-rows pattern, but each printed row also
            ' gets a fixed note line before its separator.
            If dt设备基本信息.Rows(0)("椭圆封头") > 0 Then
                For i = 0 To dt设备基本信息.Rows(0)("椭圆封头") - 1
                    For j = 0 To dt椭圆封头.Columns.Count - 1
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & dt椭圆封头.Columns(j).Caption & "：  " & dt椭圆封头.Rows(i)(j)
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                    Next
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "注：椭圆封头质量与《JB/T4746-2002 钢制压力容器用封头及标准释义》数据一致。"
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "**********************************************************************"
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                Next
            End If

            ' Spherical-head rows carry a note that their mass is the mid-surface area of the cap
            ' times the thickness.
            If dt设备基本信息.Rows(0)("球形封头") > 0 Then
                For i = 0 To dt设备基本信息.Rows(0)("球形封头") - 1
                    For j = 0 To dt球形封头.Columns.Count - 1
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & dt球形封头.Columns(j).Caption & "：  " & dt球形封头.Rows(i)(j)
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                    Next
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "注：球形封头按球冠的中面面积乘以厚度来估算。"
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "**********************************************************************"
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                Next
            End If


            ' Flat-head rows carry a note that they are estimated with the cylinder formula.
            If dt设备基本信息.Rows(0)("平封头") > 0 Then
                For i = 0 To dt设备基本信息.Rows(0)("平封头") - 1
                    For j = 0 To dt平封头.Columns.Count - 1
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & dt平封头.Columns(j).Caption & "：  " & dt平封头.Rows(i)(j)
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                    Next
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "注：平封头按圆柱体公式估算。"
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "**********************************************************************"
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                Next
            End If

            ' Cone-section rows carry a note that corner details are ignored and the mass is the
            ' mid-surface frustum side area times the thickness.
            If dt设备基本信息.Rows(0)("锥段") > 0 Then
                For i = 0 To dt设备基本信息.Rows(0)("锥段") - 1
                    For j = 0 To dt锥段.Columns.Count - 1
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & dt锥段.Columns(j).Caption & "：  " & dt锥段.Rows(i)(j)
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                    Next
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "注：忽略转角细节。锥段部分按中面面积（圆台侧面积）乘以厚度估算。"
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "**********************************************************************"
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                Next
            End If


            ' Tube-sheet rows get no note line, only the separator.
            If dt设备基本信息.Rows(0)("管板") > 0 Then
                For i = 0 To dt设备基本信息.Rows(0)("管板") - 1
                    For j = 0 To dt管板.Columns.Count - 1
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & dt管板.Columns(j).Caption & "：  " & dt管板.Rows(i)(j)
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                    Next
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "**********************************************************************"
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                Next
            End If

            ' Heat-exchange tube rows are likewise printed without a note.
            If dt设备基本信息.Rows(0)("换热管") > 0 Then
                For i = 0 To dt设备基本信息.Rows(0)("换热管") - 1
                    For j = 0 To dt换热管.Columns.Count - 1
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & dt换热管.Columns(j).Caption & "：  " & dt换热管.Rows(i)(j)
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                    Next
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "**********************************************************************"
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                Next
            End If

            ' Baffle rows carry a note that each baffle is treated as a solid round plate without
            ' holes.
            If dt设备基本信息.Rows(0)("折流板") > 0 Then
                For i = 0 To dt设备基本信息.Rows(0)("折流板") - 1
                    For j = 0 To dt折流板.Columns.Count - 1
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & dt折流板.Columns(j).Caption & "：  " & dt折流板.Rows(i)(j)
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                    Next
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "注：简化为整块无孔圆平板估算"
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "**********************************************************************"
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                Next
            End If

            ' Skirt rows carry a note that the skirt shell mass is multiplied by an empirical
            ' factor in the range 1.5 to 2.5.
            If dt设备基本信息.Rows(0)("裙座") > 0 Then
                For i = 0 To dt设备基本信息.Rows(0)("裙座") - 1
                    For j = 0 To dt裙座.Columns.Count - 1
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & dt裙座.Columns(j).Caption & "：  " & dt裙座.Rows(i)(j)
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                    Next
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "注：简化为裙座筒体的质量乘以一个放大系数估算，放大系数按经验定，可取1.5-2.5."
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "**********************************************************************"
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                Next
            End If

            ' Equipment-flange rows carry a note that the mass may be taken from a standard flange
            ' table or typed in.
            If dt设备基本信息.Rows(0)("设备法兰") > 0 Then
                For i = 0 To dt设备基本信息.Rows(0)("设备法兰") - 1
                    For j = 0 To dt设备法兰.Columns.Count - 1
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & dt设备法兰.Columns(j).Caption & "：  " & dt设备法兰.Rows(i)(j)
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                    Next
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "注：设备法兰可按《JB/T4703-2000长颈对焊法兰》法兰质量选取，也可自己输入。"
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "**********************************************************************"
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                Next
            End If

            ' Saddle-support rows carry a similar note about picking the value from a standard
            ' table or entering it directly.
            If dt设备基本信息.Rows(0)("鞍式支座") > 0 Then
                For i = 0 To dt设备基本信息.Rows(0)("鞍式支座") - 1
                    For j = 0 To dt鞍式支座.Columns.Count - 1
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & dt鞍式支座.Columns(j).Caption & "：  " & dt鞍式支座.Rows(i)(j)
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                    Next
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "注：鞍式支座可按《JB/T4712-2007容器支座》选取，也可自己输入。"
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "**********************************************************************"
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                Next
            End If

            ' Leg-support rows use the same note pattern as the saddle supports.
            If dt设备基本信息.Rows(0)("腿式支座") > 0 Then
                For i = 0 To dt设备基本信息.Rows(0)("腿式支座") - 1
                    For j = 0 To dt腿式支座.Columns.Count - 1
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & dt腿式支座.Columns(j).Caption & "：  " & dt腿式支座.Rows(i)(j)
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                    Next
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "注：腿式支座可按《JB/T4712-2007容器支座》选取，也可自己输入。"
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "**********************************************************************"
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                Next
            End If

            ' This is the last block, so user-entered extra masses come directly before the
            ' closing total line.
            If dt设备基本信息.Rows(0)("其它附加量") > 0 Then
                For i = 0 To dt设备基本信息.Rows(0)("其它附加量") - 1
                    For j = 0 To dt其它附加量.Columns.Count - 1
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & dt其它附加量.Columns(j).Caption & "：  " & dt其它附加量.Rows(i)(j)
                        文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                    Next
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "注：此为用户直接输入的一些附加质量。"
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "**********************************************************************"
                    文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf
                Next
            End If

            文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & "本设备总质量为：" & TextBoxqiuhe.Text
            文本预览.RichTextBox1.Text = 文本预览.RichTextBox1.Text & vbLf

        Catch ex As Exception
            ' Shows the full exception text, including the stack trace, and does not rethrow.
            ' After a failure the preview stays open with whatever was appended up to that point,
            ' and the total line is not written.
            MsgBox(ex.ToString)
        End Try
    End Sub


End Class
