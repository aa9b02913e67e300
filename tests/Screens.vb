''' <summary>
''' Answers the modal windows that a step of the program opens (under Mono each is an open Form):
''' a message box is read and answered with reply when it asks Yes/No, else OK; a file chooser is
''' given fileName and confirmed; any other window (a report preview) is kept in Windows for the
''' test to look at, and closed.
''' </summary>
Public Class Screens
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Windows As New List(Of Form)

    Public Shared Function Run(stepThatBlocks As Action, Optional fileName As String = Nothing, Optional reply As DialogResult = DialogResult.Yes) As Screens
        Dim seen As New Screens()
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each window In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.Visible).ToList()
                    seen.Answer(window, fileName, reply)
                Next
            End Sub
        timer.Start()
        Try
            stepThatBlocks()
        Finally
            timer.Dispose()
        End Try
        Return seen
    End Function

    Private Sub Answer(window As Form, fileName As String, reply As DialogResult)
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        If window.GetType().Name = "MessageBoxForm" Then
            Messages.Add(CStr(window.GetType().GetField("msgbox_text", flags).GetValue(window)))
            Dim buttons = CType(window.GetType().GetField("msgbox_buttons", flags).GetValue(window), MessageBoxButtons)
            window.DialogResult = If(buttons = MessageBoxButtons.YesNo OrElse buttons = MessageBoxButtons.YesNoCancel, reply, DialogResult.OK)
            Return
        End If
        Dim nameBox = AllControls(window).OfType(Of ComboBox)().FirstOrDefault(Function(c) c.Name = "" AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
        Dim confirm = AllControls(window).OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Contains("Save") OrElse b.Text.Contains("Open"))
        If fileName IsNot Nothing AndAlso confirm IsNot Nothing AndAlso nameBox IsNot Nothing Then
            nameBox.Text = fileName
            confirm.PerformClick()
            Return
        End If
        Windows.Add(window)
        window.Close()
    End Sub

    ''' <summary>Types value into a cell of a grid (ticks a check box cell), as a user does.</summary>
    Public Shared Sub Enter(grid As DataGridView, row As Integer, column As Integer, value As Object)
        grid.CurrentCell = grid.Rows(row).Cells(column)
        grid.BeginEdit(True)
        If grid.EditingControl IsNot Nothing Then
            grid.EditingControl.Text = CStr(value)
        Else
            CType(grid.CurrentCell, IDataGridViewEditingCell).EditingCellFormattedValue = value
        End If
        grid.EndEdit()
    End Sub

    ''' <summary>Gives a control the focus as a click does (here no window manager activates the form).</summary>
    Public Shared Sub Focus(control As Control)
        GetType(Control).GetMethod("OnGotFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Clicks a node of a tree, as a user does.</summary>
    Public Shared Sub Click(node As TreeNode)
        node.TreeView.SelectedNode = node
        GetType(TreeView).GetMethod("OnNodeMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(node.TreeView, {New TreeNodeMouseClickEventArgs(node, MouseButtons.Left, 1, 0, 0)})
    End Sub

    ''' <summary>Lets the program run until done holds (a picture loading, say), for 5 s at most.</summary>
    Public Shared Sub Wait(done As Func(Of Boolean))
        Dim limit = Now.AddSeconds(5)
        While Not done() AndAlso Now < limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    Private Shared Iterator Function AllControls(parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            Yield child
            For Each grandChild In AllControls(child)
                Yield grandChild
            Next
        Next
    End Function
End Class
