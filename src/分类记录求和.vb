''' <summary>
''' Keeps eight separate running totals on one form: each numbered entry box feeds the list box with
''' the same number, and the total box with that number shows the sum of that list. Pressing Enter
''' in an entry box adds its text to the list only if IsNumeric accepts it, and then ListboxQiuHe
''' recomputes the whole sum from the list's items. The delete and clear buttons for a column change
''' only that column's list, then either recompute through ListboxQiuHe or blank the total directly.
''' The left and right arrow keys move focus between neighbouring entry boxes in order from 1 to 8,
''' so values can be keyed column by column without the mouse. The list items are the stored state,
''' and totals are rebuilt from them rather than kept as running numbers.
''' </summary>
Public Class 分类记录求和

    '求和函数
    Public Sub ListboxQiuHe(ByVal ListBox As System.Windows.Forms.ListBox, ByVal TextBox As System.Windows.Forms.TextBox)
        ' Works for any list and total box pair, which is why every column's handlers share it.
        ' The caller must pass the matching pair, because a mismatched pair would write one
        ' column's sum into another column's box. The items are expected to be strings that CDbl
        ' can convert.
        Try
            ' An empty list brings up the message and blanks the total box, as the clear buttons
            ' do, so no total of deleted items is left showing.
            If ListBox.Items.Count = 0 Then
                MsgBox("没有项目可求和！")
                TextBox.Text = ""
            Else
                ' sum starts at 0, the default for a Double, and adds the items in list order.
                Dim sum As Double
                For i As Integer = 0 To ListBox.Items.Count - 1
                    ' Each item is read as IsNumeric read it when it was added, thousands
                    ' separators included, so "1,234" counts as 1234.
                    sum = sum + CDbl(ListBox.Items(i))
                    ' The box is rewritten on every pass, so it holds the full sum once the loop
                    ' ends. Str always uses a period as the decimal separator and puts a leading
                    ' space before a non-negative value, so items "2" and "3.5" show " 2" and then
                    ' " 5.5".
                    TextBox.Text = Str(sum)
                Next
            End If
        Catch ex As Exception
            ' A conversion failure stops the loop part way. The total box then keeps the sum of
            ' the items before the failing one, or its earlier text if the first item fails, and
            ' the full exception text is shown.
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Enter commits the value in entry box 1 to list 1 and refreshes total 1, and Right jumps to
    ''' entry box 2. Left has an empty case, since box 1 is the first in the chain.
    ''' </summary>
    Private Sub TextBoxZhiliang1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxZhiliang1.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                ' Only text that IsNumeric accepts is stored. It is stored as the typed string,
                ' not as a number, and ListboxQiuHe converts it each time it sums.
                If IsNumeric(TextBoxZhiliang1.Text) = True Then
                    ListBox1.Items.Add(TextBoxZhiliang1.Text)
                Else
                    ' Rejected text stays in the box, and the select-all and re-sum below still
                    ' run, so the total is recomputed unchanged. With an empty list, this message
                    ' is followed by the no-items message.
                    MsgBox("请检查数据正确性！")
                End If
                ' Selecting the whole text lets the next value be typed straight over the last one
                ' without clearing it first.
                TextBoxZhiliang1.SelectAll()
                ListboxQiuHe(ListBox1, TextBoxZhongLiang1)
            Case Keys.Left
            Case Keys.Right
                ' Focus moves without selecting box 2's text, whereas the other arrow cases call
                ' SelectAll after Focus.
                TextBoxZhiliang2.Focus()
            Case Else
        End Select
    End Sub

    Private Sub ButtonDel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDel1.Click
        ' SelectedIndex is -1 when no row is selected, so this guard keeps RemoveAt from being
        ' given an out-of-range index.
        If ListBox1.SelectedIndex <> -1 Then
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
            ' The total is rebuilt from the remaining items, not by subtracting the removed one,
            ' so the box matches the list.
            ListboxQiuHe(ListBox1, TextBoxZhongLiang1)
        Else
            ' With nothing selected, the message asks the user to select the item to delete, and
            ' the list and the total stay as they are.
            MsgBox("选中删除项！")
        End If
    End Sub

    ''' <summary>
    ''' Does the same as ButtonDel1_Click for column 2. Each delete handler pairs ListBoxN with
    ''' TextBoxZhongLiangN, and the two numbers must match.
    ''' </summary>
    Private Sub ButtonDel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDel2.Click
        If ListBox2.SelectedIndex <> -1 Then
            ListBox2.Items.RemoveAt(ListBox2.SelectedIndex)
            ' Deleting the last remaining item makes ListboxQiuHe show its no-items message and
            ' blank the total.
            ListboxQiuHe(ListBox2, TextBoxZhongLiang2)
        Else
            MsgBox("选中删除项！")
        End If
    End Sub

    Private Sub ButtonDel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDel3.Click
        If ListBox3.SelectedIndex <> -1 Then
            ListBox3.Items.RemoveAt(ListBox3.SelectedIndex)
            ListboxQiuHe(ListBox3, TextBoxZhongLiang3)
        Else
            MsgBox("选中删除项！")
        End If
    End Sub

    Private Sub ButtonDel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDel4.Click
        If ListBox4.SelectedIndex <> -1 Then
            ListBox4.Items.RemoveAt(ListBox4.SelectedIndex)
            ListboxQiuHe(ListBox4, TextBoxZhongLiang4)
        Else
            MsgBox("选中删除项！")
        End If
    End Sub

    Private Sub ButtonDel5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDel5.Click
        If ListBox5.SelectedIndex <> -1 Then
            ListBox5.Items.RemoveAt(ListBox5.SelectedIndex)
            ListboxQiuHe(ListBox5, TextBoxZhongLiang5)
        Else
            MsgBox("选中删除项！")
        End If
    End Sub

    Private Sub ButtonDel6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDel6.Click
        If ListBox6.SelectedIndex <> -1 Then
            ListBox6.Items.RemoveAt(ListBox6.SelectedIndex)
            ListboxQiuHe(ListBox6, TextBoxZhongLiang6)
        Else
            MsgBox("选中删除项！")
        End If
    End Sub

    Private Sub ButtonDel7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDel7.Click
        If ListBox7.SelectedIndex <> -1 Then
            ListBox7.Items.RemoveAt(ListBox7.SelectedIndex)
            ListboxQiuHe(ListBox7, TextBoxZhongLiang7)
        Else
            MsgBox("选中删除项！")
        End If
    End Sub

    Private Sub ButtonDel8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDel8.Click
        If ListBox8.SelectedIndex <> -1 Then
            ListBox8.Items.RemoveAt(ListBox8.SelectedIndex)
            ListboxQiuHe(ListBox8, TextBoxZhongLiang8)
        Else
            MsgBox("选中删除项！")
        End If
    End Sub

    ''' <summary>
    ''' Empties column 1 entirely. The entry box is left untouched, so its last value can be added
    ''' again by pressing Enter.
    ''' </summary>
    Private Sub ButtonClear1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear1.Click
        ' Clearing blanks the total directly, without ListboxQiuHe's message.
        ListBox1.Items.Clear()
        TextBoxZhongLiang1.Text = ""
    End Sub

    ''' <summary>
    ''' Clear buttons 2 to 8 repeat ButtonClear1_Click for their own list and total box.
    ''' </summary>
    Private Sub ButtonClear2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear2.Click
        ListBox2.Items.Clear()
        TextBoxZhongLiang2.Text = ""
    End Sub

    Private Sub ButtonClear3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear3.Click
        ListBox3.Items.Clear()
        TextBoxZhongLiang3.Text = ""
    End Sub

    Private Sub ButtonClear4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear4.Click
        ListBox4.Items.Clear()
        TextBoxZhongLiang4.Text = ""
    End Sub

    Private Sub ButtonClear5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear5.Click
        ListBox5.Items.Clear()
        TextBoxZhongLiang5.Text = ""
    End Sub

    Private Sub ButtonClear6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear6.Click
        ListBox6.Items.Clear()
        TextBoxZhongLiang6.Text = ""
    End Sub

    Private Sub ButtonClear7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear7.Click
        ListBox7.Items.Clear()
        TextBoxZhongLiang7.Text = ""
    End Sub

    Private Sub ButtonClear8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClear8.Click
        ListBox8.Items.Clear()
        TextBoxZhongLiang8.Text = ""
    End Sub

    ''' <summary>
    ''' Boxes 2 to 7 follow one shape. Enter commits to their own list and total, while Left and
    ''' Right move to the previous and next entry box and select its text, so typing replaces it.
    ''' </summary>
    Private Sub TextBoxZhiliang2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxZhiliang2.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                If IsNumeric(TextBoxZhiliang2.Text) = True Then
                    ListBox2.Items.Add(TextBoxZhiliang2.Text)
                Else
                    MsgBox("请检查数据正确性！")
                End If
                TextBoxZhiliang2.SelectAll()
                ' The refresh runs whether or not the value was accepted, just as it does for
                ' column 1.
                ListboxQiuHe(ListBox2, TextBoxZhongLiang2)
            Case Keys.Left
                TextBoxZhiliang1.Focus()
                TextBoxZhiliang1.SelectAll()
            Case Keys.Right
                TextBoxZhiliang3.Focus()
                TextBoxZhiliang3.SelectAll()
            Case Else
        End Select
    End Sub

    Private Sub TextBoxZhiliang3_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxZhiliang3.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                If IsNumeric(TextBoxZhiliang3.Text) = True Then
                    ListBox3.Items.Add(TextBoxZhiliang3.Text)
                Else
                    MsgBox("请检查数据正确性！")
                End If
                TextBoxZhiliang3.SelectAll()
                ListboxQiuHe(ListBox3, TextBoxZhongLiang3)
            Case Keys.Left
                TextBoxZhiliang2.Focus()
                TextBoxZhiliang2.SelectAll()
            Case Keys.Right
                TextBoxZhiliang4.Focus()
                TextBoxZhiliang4.SelectAll()
            Case Else
        End Select
    End Sub

    Private Sub TextBoxZhiliang4_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxZhiliang4.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                If IsNumeric(TextBoxZhiliang4.Text) = True Then
                    ListBox4.Items.Add(TextBoxZhiliang4.Text)
                Else
                    MsgBox("请检查数据正确性！")
                End If
                TextBoxZhiliang4.SelectAll()
                ListboxQiuHe(ListBox4, TextBoxZhongLiang4)
            Case Keys.Left
                TextBoxZhiliang3.Focus()
                TextBoxZhiliang3.SelectAll()
            Case Keys.Right
                TextBoxZhiliang5.Focus()
                TextBoxZhiliang5.SelectAll()
            Case Else
        End Select
    End Sub

    Private Sub TextBoxZhiliang5_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxZhiliang5.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                If IsNumeric(TextBoxZhiliang5.Text) = True Then
                    ListBox5.Items.Add(TextBoxZhiliang5.Text)
                Else
                    MsgBox("请检查数据正确性！")
                End If
                TextBoxZhiliang5.SelectAll()
                ListboxQiuHe(ListBox5, TextBoxZhongLiang5)
            Case Keys.Left
                TextBoxZhiliang4.Focus()
                TextBoxZhiliang4.SelectAll()
            Case Keys.Right
                TextBoxZhiliang6.Focus()
                TextBoxZhiliang6.SelectAll()
            Case Else
        End Select
    End Sub

    Private Sub TextBoxZhiliang6_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxZhiliang6.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                If IsNumeric(TextBoxZhiliang6.Text) = True Then
                    ListBox6.Items.Add(TextBoxZhiliang6.Text)
                Else
                    MsgBox("请检查数据正确性！")
                End If
                TextBoxZhiliang6.SelectAll()
                ListboxQiuHe(ListBox6, TextBoxZhongLiang6)
            Case Keys.Left
                TextBoxZhiliang5.Focus()
                TextBoxZhiliang5.SelectAll()
            Case Keys.Right
                TextBoxZhiliang7.Focus()
                TextBoxZhiliang7.SelectAll()
            Case Else
        End Select
    End Sub


    ''' <summary>
    ''' Right from box 7 reaches box 8, the last box in the chain.
    ''' </summary>
    Private Sub TextBoxZhiliang7_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxZhiliang7.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                If IsNumeric(TextBoxZhiliang7.Text) = True Then
                    ListBox7.Items.Add(TextBoxZhiliang7.Text)
                Else
                    MsgBox("请检查数据正确性！")
                End If
                TextBoxZhiliang7.SelectAll()
                ListboxQiuHe(ListBox7, TextBoxZhongLiang7)
            Case Keys.Left
                TextBoxZhiliang6.Focus()
                TextBoxZhiliang6.SelectAll()
            Case Keys.Right
                TextBoxZhiliang8.Focus()
                TextBoxZhiliang8.SelectAll()
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Box 8 ends the chain, so it has no Right case. A Right press falls into Case Else and gets
    ''' no handling here.
    ''' </summary>
    Private Sub TextBoxZhiliang8_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxZhiliang8.KeyDown
        Select Case e.KeyValue
            Case Keys.Enter
                If IsNumeric(TextBoxZhiliang8.Text) = True Then
                    ListBox8.Items.Add(TextBoxZhiliang8.Text)
                Else
                    MsgBox("请检查数据正确性！")
                End If
                TextBoxZhiliang8.SelectAll()
                ListboxQiuHe(ListBox8, TextBoxZhongLiang8)
            Case Keys.Left
                TextBoxZhiliang7.Focus()
                TextBoxZhiliang7.SelectAll()
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' On load, each of the eight entry boxes is passed to TextBoxToolTip with the same hint. The
    ''' hint says that Enter enters the data and that the left and right arrows switch items, which
    ''' matches the KeyDown handlers above.
    ''' </summary>
    Private Sub 分类记录求和_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TextBoxToolTip(TextBoxZhiliang1, "按回车输入数据，按左←右→键可直接换项")
        TextBoxToolTip(TextBoxZhiliang2, "按回车输入数据，按左←右→键可直接换项")
        TextBoxToolTip(TextBoxZhiliang3, "按回车输入数据，按左←右→键可直接换项")
        TextBoxToolTip(TextBoxZhiliang4, "按回车输入数据，按左←右→键可直接换项")
        TextBoxToolTip(TextBoxZhiliang5, "按回车输入数据，按左←右→键可直接换项")
        TextBoxToolTip(TextBoxZhiliang6, "按回车输入数据，按左←右→键可直接换项")
        TextBoxToolTip(TextBoxZhiliang7, "按回车输入数据，按左←右→键可直接换项")
        TextBoxToolTip(TextBoxZhiliang8, "按回车输入数据，按左←右→键可直接换项")
    End Sub
End Class
