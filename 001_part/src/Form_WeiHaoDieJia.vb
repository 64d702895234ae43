' Builds and edits a list of entries, each made of the checked items of CheckedListBox1 joined
' together, then ":" and the two combo box values joined by "-", for example "137:2-5". ListBox1
' holds the entries. Selecting an entry restores its checks and range into the controls, and
' ListBox1_SelectedIndexChanged also refreshes the position counter, so the add, delete, clear and
' load handlers call it after changing the list. The list is saved and reloaded through
' Module_save.
Imports System.Text

Public Class Form_WeiHaoDieJia

    Private Sub Button_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_add.Click
        Dim strNumber As String = get_weis()
        If strNumber <> "" Then
            ListBox1.Items.Add(strNumber)
            ' With nothing selected, setting index 0 raises SelectedIndexChanged by itself.
            ' Otherwise the index does not change, so the handler is called directly to update the
            ' total in the counter.
            If ListBox1.SelectedIndex < 0 Then ListBox1.SelectedIndex = 0 Else ListBox1_SelectedIndexChanged(sender, e)
        Else
            MessageBox.Show("您选择的尾号不能为空！！！", "系统提示", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        End If
    End Sub

    Private Function get_weis() As String
        Dim strBuilder As New StringBuilder
        Dim item As Object
        For Each item In CheckedListBox1.CheckedItems
            strBuilder.Append(item.ToString.Trim)
        Next
        ' The range is appended only when at least one item is checked, so an empty result means
        ' nothing was checked and the callers reject it.
        If strBuilder.ToString.Trim <> "" Then strBuilder.Append(":" + ComboBox_min.Text.Trim + "-" + ComboBox_max.Text.Trim)
        Return strBuilder.ToString

    End Function

    Private Sub Button_change_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_change.Click
        Dim strNumber As String = get_weis()
        If strNumber <> "" Then
            ' With no entry selected, a valid change is silently ignored.
            If ListBox1.SelectedIndex >= 0 Then _
                ListBox1.Items(ListBox1.SelectedIndex) = strNumber
        Else
            MessageBox.Show("您选择的尾号不能为空！！！", "系统提示", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        End If
    End Sub

    Private Sub Button_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_delete.Click
        ListBox1.Items.Remove(ListBox1.SelectedItem)
        ' The first remaining entry is shown, with the counter.
        If ListBox1.Items.Count > 0 Then ListBox1.SelectedIndex = 0
        ListBox1_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub Button_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_clear.Click
        ListBox1.Items.Clear()
        ' With the list empty, the handler sets the counter to 0/0.
        ListBox1_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub Button_selectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_selectAll.Click
        For i As Short = 0 To CheckedListBox1.Items.Count - 1
            CheckedListBox1.SetItemChecked(i, True)
        Next
    End Sub

    Public Sub Button_AllClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_AllClear.Click
        For i As Short = 0 To CheckedListBox1.Items.Count - 1
            CheckedListBox1.SetItemChecked(i, False)
        Next
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        If ListBox1.Items.Count <= 0 Then
            Label_msg.Text = "当前序号/总数：0/0"
        Else
            If ListBox1.SelectedIndex < 0 Then Exit Sub
            ' Everything is unchecked first so that checks from the entry shown before do not
            ' remain.
            Button_AllClear_Click(CheckedListBox1, e)
            Dim str() As String = ListBox1.SelectedItem.ToString.Split(":")
            For Each c As Char In str(0)
                ' Each character is converted to an integer index, so "137" checks the items at
                ' indices 1, 3 and 7. This relies on every item being a single digit placed at the
                ' index equal to its value.
                CheckedListBox1.SetItemChecked(c.ToString, True)
            Next
            ' The part after ":" is split again, giving the minimum in str(0) and the maximum in
            ' str(1).
            str = str(1).Split("-")
            ComboBox_min.Text = str(0)
            ComboBox_max.Text = str(1)
            Label_msg.Text = "当前序号/总数：" + (ListBox1.SelectedIndex + 1).ToString + "/" + ListBox1.Items.Count.ToString
        End If
    End Sub

    Private Sub CheckedListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckedListBox1.SelectedIndexChanged
        '单击一下可使选择状态改变
        CheckedListBox1.SetItemChecked(CheckedListBox1.SelectedIndex, Not CheckedListBox1.GetItemChecked(CheckedListBox1.SelectedIndex))
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Module_save.save_zhushui(ListBox1, "尾号叠加投注")
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Module_save.load_zhushui(ListBox1, "尾号叠加投注")
        ' Selecting the first loaded entry shows it. The direct call that follows also covers an
        ' empty load, which shows 0/0.
        If ListBox1.Items.Count > 0 Then ListBox1.SelectedIndex = 0
        ListBox1_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub Form_WeiHaoDieJia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
