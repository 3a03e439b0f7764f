Partial Public Class BaseInfoSelect
    Inherits System.Windows.Forms.Form

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call CancelSelect()
    End Sub

    ''' <summary>
    ''' The chosen record is passed back only through SetSelectedItem.
    ''' </summary>
    Private Sub BtnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call SetSelectedItem()
    End Sub

    Private Sub Meisai_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
