Partial Public Class BaseInfoSelect
    Inherits System.Windows.Forms.Form

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' Cancel closes the form without writing to any of the target text boxes, so they keep
        ' their previous values.
        Call CancelSelect()
    End Sub

    ''' <summary>
    ''' The chosen record is passed back only through SetSelectedItem.
    ''' </summary>
    Private Sub BtnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConfirm.Click
        Call SetSelectedItem()
    End Sub

    Private Sub Meisai_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' 会员表的各会员(最后一行的电话, QQ, 余额)列入 Meisai
    ''' </summary>
    Private Sub BaseInfoSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The workbook is opened from StrFileMemberInfoFullPath and disposed by Using once the
        ' list is filled; only the first worksheet is read.
        Using book As New XLWorkbook(StrFileMemberInfoFullPath)
            For Each info As MemberType In GetLastMemberInfo(book.Worksheet(1)).Values
                ' The column order here (name, tel, QQ, balance) must match the SubItems indices 1
                ' to 3 read in SetSelectedItem.
                Meisai.Items.Add(New ListViewItem(New String() {info.Name, info.Tel, info.QQ, info.RemainMoney.ToString()}))
            Next
        End Using
    End Sub

    ''' <summary>
    ''' 选中的会员写入调用画面的文本框, 关闭画面
    ''' </summary>
    Private Sub SetSelectedItem()
        ' With no row selected, SelectedItems(0) would throw, so the user is prompted and the form
        ' stays open.
        If Meisai.SelectedItems.Count = 0 Then
            MsgBox("请选择会员。")
            Exit Sub
        End If
        With Meisai.SelectedItems(0)
            ' .Text holds the first column, the member name.
            TxtSelectSetObj.Text = .Text
            TxtTelObj.Text = .SubItems(1).Text
            TxtQQObj.Text = .SubItems(2).Text
            TxtRemainMoney.Text = .SubItems(3).Text
        End With
        Me.Close()
    End Sub

    Private Sub CancelSelect()
        Me.Close()
    End Sub
End Class
