Imports System.Drawing.Printing

''' <summary>
''' Printing the summary, the case list, the database location, the
''' reference tables, the calculation settings, and About, help and exit.
''' </summary>
Public Class OtherJobsTests

    <Fact>
    Public Sub SummaryPrintsPageByPageToTheEnd()
        StartExample("Demo Example 1 - SI Units")
        PressResults()
        Forms.Calc2.SummaryButton.PerformClick()
        Dim document As PrintDocument = Forms.Summary.PrintDocument1
        Dim pages As Integer = 0
        ' Starts True so that if no page is printed at all, the Assert.False below fails as well.
        Dim lastAskedForMore As Boolean = True
        ' Handlers run in the order they were added, so e.HasMorePages read here is the value any
        ' earlier handler set for this page; each call counts one page.
        AddHandler document.PrintPage, Sub(sender, e)
                                           pages += 1
                                           lastAskedForMore = e.HasMorePages
                                       End Sub
        ' PreviewPrintController renders the pages in memory, so Print runs through every page
        ' without a printer or a print dialog.
        document.PrintController = New PreviewPrintController()

        document.Print()

        Assert.True(pages > 1)
        ' The last PrintPage call must report no more pages, so paging stops on its own rather
        ' than because of an error.
        Assert.False(lastAskedForMore)
    End Sub

    <Fact>
    Public Sub CaseListCollectsCasesAndDeletesOne()
        Dim grid As DataGridView = EmptyCaseList()
        ' Add Case runs on the grid that EmptyCaseList cleared, and any message it shows is closed
        ' with OK.
        Answering(DialogResult.OK, Sub() Forms.Calc2.AddCaseButton.PerformClick())

        ' Two columns: the description column plus the one case just added.
        Assert.Equal(2, grid.ColumnCount)
        Assert.Equal("0.000725 m2'K/W", grid.Rows(76).Cells(1).Value)
        ' Picking "Case1" in ComboBox2 asks for confirmation, and Yes lets the delete go ahead,
        ' leaving only the description column.
        Answering(DialogResult.Yes, Sub() Forms.CasesForm.ComboBox2.SelectedItem = "Case1")
        Assert.Equal(1, grid.ColumnCount)

        ' New Case hides both the calculation window and the data window.
        Forms.Mainform.NewCaseToolStripMenuItem.PerformClick()
        Assert.False(Forms.Calc2.Visible)
        Assert.False(Forms.Data1.Visible)
        Forms.Mainform.CaseListCheckBox.Checked = False
    End Sub

    ''' <summary>Example 1's results with the case list ticked and emptied, as Add Case needs them.</summary>
    Private Function EmptyCaseList() As DataGridView
        StartExample("Demo Example 1 - SI Units")
        PressResults()
        ' Unticking first makes the next assignment a real change, so the CheckedChanged handlers
        ' run even if the box was already ticked.
        Forms.Mainform.CaseListCheckBox.Checked = False
        Forms.Mainform.CaseListCheckBox.Checked = True
        Forms.CasesForm.Show()
        ' The forms are shared default instances, so Clear removes cases left over from earlier
        ' tests.
        Forms.CasesForm.ClearButton.PerformClick()
        Return Forms.CasesForm.DataGridView1
    End Function

    <Fact>
    Public Sub CaseListCopiesItsTableToTheClipboard()
        EmptyCaseList()
        Answering(DialogResult.OK, Sub() Forms.Calc2.AddCaseButton.PerformClick())

        Answering(DialogResult.OK, Sub() Forms.CasesForm.CopyButton.PerformClick())

        Dim copied As String() = Clipboard.GetText().Split({Environment.NewLine}, StringSplitOptions.None)
        Assert.Equal("Description" & vbTab & "Case 1", copied(0))
        ' The description cell keeps its own trailing spaces, and the tab separates it from the
        ' Case 1 value.
        Assert.Equal("Dirt Factor:  " & vbTab & "0.000725 m2'K/W", copied(77))
    End Sub

    <Fact>
    Public Sub AddCaseInFullColumnModeAddsTheCase()
        Dim grid As DataGridView = EmptyCaseList()
        ' In full column mode, Add Case still adds a column headed "Case 1".
        Forms.CasesForm.ComboBox1.SelectedItem = "Select Full Column"

        Dim seen = Answering(DialogResult.OK, Sub() Forms.Calc2.AddCaseButton.PerformClick())

        ' Exactly one message box is shown, and the cases window stays open afterwards.
        Assert.Equal(1, seen.Count)
        Assert.Equal("Case 1", grid.Columns(1).HeaderText)
        Assert.True(Forms.CasesForm.Visible)
    End Sub

    <Fact>
    Public Sub SummaryIsCopiedToTheClipboardAndSaved()
        StartExample("Demo Example 1 - SI Units")
        PressResults()
        Forms.Calc2.SummaryButton.PerformClick()

        Answering(DialogResult.OK, Sub() Forms.Summary.CopyButton.PerformClick())

        ' The summary shows the dirt factor with a single space after the colon, unlike the case
        ' list's label.
        Assert.Contains("Dirt Factor: 0.000725 m2'K/W", Clipboard.GetText())
        ' A click in the report, through the box's own mouse handlers, then Copy again.
        Dim box As RichTextBox = Forms.Summary.SummaryRichTextBox
        ' A single left click at (40, 60) in the box's client coordinates, with no wheel movement.
        Dim click As New MouseEventArgs(MouseButtons.Left, 1, 40, 60, 0)
        For Each name As String In {"OnMouseDown", "OnMouseUp"}
            ' OnMouseDown and OnMouseUp are Protected on Control, so they are invoked by
            ' reflection; virtual dispatch reaches the RichTextBox's overrides and raises its
            ' mouse events.
            GetType(Control).GetMethod(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(box, {click})
        Next
        Answering(DialogResult.OK, Sub() Forms.Summary.CopyButton.PerformClick())
        ' After the click, Copy must still put the whole report on the clipboard.
        Assert.Contains("Dirt Factor: 0.000725 m2'K/W", Clipboard.GetText())

        ' Save into a chosen folder; a project number that is not a plain file name is refused.
        Forms.Summary.FolderBrowserDialog1.SelectedPath = IO.Path.GetTempPath()
        Forms.Mainform.ProjectnoTextBox.Text = "P-7"
        Answering(DialogResult.OK, Sub() Forms.Summary.summarysavesummeryButton.PerformClick())
        ' The saved file is named after the project number plus "_Design Summary.doc" and is
        ' placed in the folder chosen in FolderBrowserDialog1.
        Assert.Contains("Dirt Factor", IO.File.ReadAllText(IO.Path.Combine(IO.Path.GetTempPath(), "P-7_Design Summary.doc")))
        Forms.Mainform.ProjectnoTextBox.Text = "P/7"
        Dim seen = Answering(DialogResult.OK, Sub() Forms.Summary.summarysavesummeryButton.PerformClick())
        ' Saving with "P/7" shows exactly one message, and it is an error.
        Assert.StartsWith("An error has occurred", Assert.Single(seen))
    End Sub

    <Fact>
    Public Sub DatabaseLocationIsWrittenAndViewStartsIt()
        Forms.Mainform.Show()
        Forms.Mainform.SetLocationToolStripMenuItem.PerformClick()
        Forms.Paths.RadioButton2.Checked = True

        Dim locationFile As String = IO.Path.Combine(Application.StartupPath, "dblocation.txt")
        Dim location As String = IO.File.ReadAllLines(locationFile)(0)
        ' The first line of dblocation.txt, beside the program, must equal the path shown in the
        ' Paths window after RadioButton2 is chosen.
        Assert.Equal(Forms.Paths.PathTextBox.Text, location)
        Dim seen = Answering(DialogResult.OK, Sub() Forms.Mainform.ViewToolStripMenuItem1.PerformClick())
        ' The test only requires that one of the messages View shows is an error.
        Assert.Contains(seen, Function(text) text.StartsWith("An error has occurred"))

        ' A folder in the file's place, which cannot be written as a file.
        IO.File.Delete(locationFile)
        ' A directory with the file's name makes any write to that path fail.
        IO.Directory.CreateDirectory(locationFile)
        Try
            Dim refused = Answering(DialogResult.OK, Sub() Forms.Paths.Button2.PerformClick())
            Assert.StartsWith("An error has occurred", Assert.Single(refused))
        Finally
            ' Deleting the folder lets later runs write dblocation.txt again.
            IO.Directory.Delete(locationFile)
        End Try
    End Sub

    <Fact>
    Public Sub ReferenceTablesOpenWithTheirData()
        Forms.Mainform.Show()
        Forms.Mainform.BWGToolStripMenuItem.PerformClick()
        Forms.BWGForm.BWGComboBox.SelectedIndex = 0
        ' Choosing the first gauge fills in the thickness label.
        Assert.NotEqual("", Forms.BWGForm.ThicknessLabel.Text)

        Forms.Mainform.OverallHeatTransferCoefficientsToolStripMenuItem.PerformClick()
        Assert.True(Forms.UForm.DataGridView1.RowCount > 1)
        Forms.Mainform.FilmHeatTransferCoefficientsToolStripMenuItem.PerformClick()
        Assert.True(Forms.hForm.DataGridView1.RowCount > 1)

        Forms.Mainform.MaterialsThermalConductivitiesToolStripMenuItem.PerformClick()
        ' The materials window is not taken from Forms, so the newest open instance is the one the
        ' menu item just opened.
        Dim materials = Application.OpenForms.OfType(Of MaterialThermalConductivity)().Last()
        materials.ListBox1.SelectedIndex = 1
        ' Selecting row 1 in ListBox1 moves ListBox4 to the same index, so the lists stay aligned.
        Assert.Equal(1, materials.ListBox4.SelectedIndex)
    End Sub

    <Fact>
    Public Sub CalculationSettingsRestoreTheDefaults()
        StartExample("Demo Example 1 - SI Units")
        Forms.Mainform.SettingsButton.PerformClick()
        Dim settings As DefaultCalculationSettings = Forms.DefaultCalculationSettings
        ' The iteration limit defaults to 50.
        Assert.Equal("50", settings.maximumnumberofiterationsTextBox.Text)

        settings.maximumnumberofiterationsTextBox.Text = "7"
        ' Restore asks for confirmation, and Yes brings the default back over the typed 7.
        Answering(DialogResult.Yes, Sub() settings.RestoreButton.PerformClick())

        Assert.Equal("50", settings.maximumnumberofiterationsTextBox.Text)
    End Sub

    <Fact>
    Public Sub AboutHelpAndExitAnswer()
        Forms.Mainform.Show()
        Forms.Mainform.MainabouButton.PerformClick()
        Assert.True(Forms.Aboutver.Visible)
        Dim seen = Answering(DialogResult.OK, Sub() Forms.Aboutver.AcknowledgemementaboutButton.PerformClick())
        ' The acknowledgement text mentions the Process Heat Transfer reference.
        Assert.Contains(seen, Function(text) text.Contains("Process Heat Transfer"))

        seen = Answering(DialogResult.OK, Sub() Forms.Mainform.MainhelpButton.PerformClick())
        Assert.Contains(seen, Function(text) text.StartsWith("An error has occurred"))

        ' Answering No to the exit question leaves the main window open.
        seen = Answering(DialogResult.No, Sub() Forms.Mainform.MainexitsoftwareButton.PerformClick())
        Assert.Contains("Are you sure you want to Exit?", seen)
        Assert.True(Forms.Mainform.Visible)
    End Sub

End Class
