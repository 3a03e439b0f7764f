<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' 测试用: 画面的打开, 对话框的应答, 临时工作簿
Module TestHelper
    ''' <summary>
    ''' 程序的启动画面(已执行 CommonInfoSet), 显示指定的页
    ''' </summary>
    Public Function ShownLoadForm(ByVal stockPage As Boolean) As LoadForm
        ' The default instance is shared by all tests, which run one at a time because of the
        ' assembly attribute, so its page is whatever the previous test left.
        Dim form As LoadForm = Global.StandardBookTool.My.MyProject.Forms.LoadForm
        form.Show()
        ' Panel1 shows on the stock page; because BtnMainRight toggles, one click is made only
        ' when the page differs.
        If form.Panel1.Visible <> stockPage Then form.BtnMainRight.PerformClick()
        Return form
    End Function

    ''' <summary>
    ''' 下一个新出现的模态画面交给 answer 处理
    ''' </summary>
    Public Sub AnswerNextDialog(ByVal answer As Action(Of Form))
        Dim before As Integer = ModalForms().Count
        ' A Windows Forms timer ticks on the UI thread, also inside the nested loop of ShowDialog,
        ' so it can act while the click that opened the dialog is still blocked.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   ' Nothing happens until more modal forms are open than at the
                                   ' start. The timer is disposed before answer runs, so answer
                                   ' runs once, even if it opens another modal form.
                                   If ModalForms().Count <= before Then Return
                                   timer.Dispose()
                                   ' The last modal form in OpenForms is taken as the new one.
                                   answer(ModalForms().Last())
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' 下一个消息框出现时关闭它; 返回的函数告诉它是否出现过
    ''' </summary>
    Public Function CloseNextMessage() As Func(Of Boolean)
        Dim said As Boolean = False
        AnswerNextDialog(Sub(message)
                             said = True
                             message.Close()
                         End Sub)
        ' The flag is captured, so the returned function tells, once the click has returned,
        ' whether the box appeared.
        Return Function() said
    End Function

    Private Function ModalForms() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
    End Function

    Public Function FindControl(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
        ' Searches all descendants and takes the first match; with no match the index throws.
        Return CType(parent.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' 调用控件的 Protected 事件方法(OnDragEnter 等)
    ''' </summary>
    Public Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        ' The method is looked up on Control and invoked on target, so the form's override, if it
        ' has one, runs and the event reaches its handlers.
        GetType(Control).GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

    ''' <summary>
    ''' 临时文件夹中做成工作簿, 第一个工作表写入 rows
    ''' </summary>
    Public Function NewWorkbook(ByVal ParamArray rows()() As Object) As String
        ' A GUID in N format gives a unique file name in the temp folder.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xlsx")
        Using book As New XLWorkbook
            Dim sheet As IXLWorksheet = book.AddWorksheet("Sheet1")
            For r As Integer = 0 To rows.Length - 1
                For c As Integer = 0 To rows(r).Length - 1
                    ' Item c of row r goes to cell (r + 1, c + 1) because cells are 1-based;
                    ' FromObject keeps numbers as numbers and strings as text.
                    sheet.Cell(r + 1, c + 1).Value = XLCellValue.FromObject(rows(r)(c))
                Next
            Next
            book.SaveAs(path)
        End Using
        Return path
    End Function

    ''' <summary>
    ''' 第一个工作表各行的文字(列 1 到 columns)
    ''' </summary>
    Public Function ReadRows(ByVal path As String, ByVal columns As Integer) As List(Of String())
        Using book As New XLWorkbook(path)
            ' RowsUsed skips empty rows. Each row becomes the text of columns 1 to columns, with
            ' blank cells giving empty strings, and ToList reads everything before the workbook is
            ' disposed.
            Return book.Worksheet(1).RowsUsed().Select(Function(row) Enumerable.Range(1, columns).Select(Function(c) row.Cell(c).GetString()).ToArray()).ToList()
        End Using
    End Function
End Module
