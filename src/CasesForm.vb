Public Class CasesForm


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Close()
    End Sub
    Private Sub ClearButton_Click(sender As Object, e As EventArgs) Handles ClearButton.Click
        ' Any failing step is skipped and the remaining steps still run.
        On Error Resume Next
        'Remove all coulmns from the data grid view
        DataGridView1.Columns.Clear

        'Remove all rows from the data grid view
        DataGridView1.Rows.Clear

        'Recreate the columns and rows to their default values
        creategridcasevaribles(DataGridView1)

        'This makes the grid bigger and better
        dataGridView1.AutoResizeColumns()

        'Makes the current selection mode "Full Row" which indicates that you cant select any other cell of the table 
        'besides the full row to which your cursor belongs to
        dataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        'It turns off sorting

        For Each dc In dataGridView1.Columns
            ' Full column selection is refused while any column sorts automatically, so sorting is
            ' switched off for every recreated column.
            dc.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
    End Sub
    Private Sub CasesForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            'Create the columns and rows with their default values
            creategridcasevaribles(DataGridView1)
        Catch ex As Exception
            ' A failure is reported and the form still opens.
            MsgBox("An Error has occurred: " & ex.Message, vbCritical, "Critical Error")
        End Try
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        On Error Resume Next
        Dim UserDecisionChange As String
        UserDecisionChange = ComboBox1.Text

        ' These strings must match the items in ComboBox1 exactly.
        If UserDecisionChange = "Select Full Row" Then
            DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        End If
        If UserDecisionChange = "Select Full Column" Then
            DataGridView1.SelectionMode = DataGridViewSelectionMode.FullColumnSelect
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        On Error Resume Next
        Dim UserAnswerremove As String
        UserAnswerremove = MsgBox("Are you sure you want to delete " & ComboBox2.Text & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete Case")
        If UserAnswerremove = vbYes Then
            'If clicks yes then we remove the column & the item from the combo box
            DataGridView1.Columns.Remove(ComboBox2.Text)
            ' Columns.Remove finds the column by its Name, so each combo item must equal a column
            ' name.
            ComboBox2.Items.Remove(ComboBox2.Text)
        End If

    End Sub

    Private Sub CopyButton_Click(sender As Object, e As EventArgs) Handles CopyButton.Click
        Try
            'Clear the Clipboard
            Clipboard.Clear()

            'Copy Datagrid View and copy it to the clipboard.
            CopyDataGridViewToClipboard(DataGridView1)
        Catch ex As Exception
            MsgBox("An Error has occurred: " & ex.Message, vbCritical, "Copy error")
        End Try
    End Sub
    ''' <summary>
    ''' Builds one header line and one line per row, tab-separated, each ending in a newline:
    ''' headers "Case 1" and "Case 2" give "Case 1&lt;TAB&gt;Case 2" and a line break.
    ''' </summary>
    Private Sub CopyDataGridViewToClipboard(ByRef dgv As DataGridView)
        ' A failing step goes to CopyButton_Click, which reports it instead of the copied message.
        On Error GoTo 0
        ' Add the grid's contents to the clipboard.
        Dim result As String = ""
        ' Columns are walked in display order and hidden ones are skipped, so a reordered grid
        ' copies as the user sees it.
        Dim visibleColumns = From c As DataGridViewColumn In dgv.Columns Where c.Visible Order By c.DisplayIndex

        'Getting the header value of the data gridview column and storing it in result
        For Each col As DataGridViewColumn In visibleColumns
            result &= col.HeaderText & vbTab
        Next
        'Clean last vbTab at the end by taking a substring of the result variable
        result = result.Substring(0, result.Length - 1)

        ' End the header line.
        result &= Environment.NewLine

        ' result contains the column header text and a newline character.

        ' Get each row's cell values.
        For Each dbr As DataGridViewRow In dgv.Rows
            For Each col As DataGridViewColumn In visibleColumns
                'Populate the result variable with data from the datagridview (dgv)
                If dbr.Cells(col.Index).Value IsNot Nothing Then
                    result &= dbr.Cells(col.Index).Value.ToString
                End If
                ' The tab is added even for an empty cell, so every line keeps the same number of
                ' fields as the header.
                result &= vbTab
            Next

            'Again take a substring of result and clean it from the trailing tab
            result = result.Substring(0, result.Length - 1)

            ' Add a line break.
            result &= Environment.NewLine
        Next

        ' Put the string on the clipboard.
        Dim dao As New DataObject
        dao.SetText(result)
        ' Passing True keeps the text on the clipboard after this program exits.
        Clipboard.SetDataObject(dao, True)
        'copies the above text in a data object the the windows clipboard where it can be pasted just like Ctrl-C/Ctrl-V
        MsgBox("Copied to Clipboard! you can paste the data in any document.", vbInformation, "Case list copied")
        'Alerts the user that its data has been copied to the user's clipboard.


    End Sub


End Class
