Imports System.IO

''' <summary>
''' The property file import, user components, reboiler specs, the Excel import,
''' saved projects and the property database location.
''' </summary>
Public Class DatabaseTests

    ' The folders the build makes beside the program, made beside the test host that runs it here.
    Public Sub New()
        ' xUnit makes a new instance for each test, so this runs before every test.
        ' CreateDirectory does nothing when a folder already exists, and Path.Combine accepts the
        ' forward slashes.
        For Each folder As String In New String() {"UserDB/Components", "UserDB/Specs", "Saved_Cases"}
            Directory.CreateDirectory(Path.Combine(Application.StartupPath, folder))
        Next
    End Sub

    <Fact>
    Public Sub PropertyFileFillsTheImportLists()
        ' The importer is opened through the main window's button, as a user would open it, and
        ' its instance is then taken from Forms.
        Forms.Mainform.Show()
        Forms.Mainform.MaindatabseButton.PerformClick()
        Dim importer As xml_importer = Forms.xml_importer

        ' ImportFile is called directly, which skips OpenFileDialog and its wait for a user.
        importer.ImportFile(Sample("properties.xml"))

        Assert.Equal(New Object() {"Water", "Benzene", "Toluene"}, importer.ComponentListBox.Items.Cast(Of Object)().ToArray())
        Assert.Equal("kg/m3", importer.DenLUnitLabel.Text)
        Assert.Equal("J/kg.K", importer.cpunitLabel.Text)
        Assert.True(importer.SIRadioButton.Checked)
        ' Selecting row 1 runs ComponentListBox_SelectedIndexChanged, which selects row 1 in every
        ' property list. Each SelectedItem is therefore Benzene's value.
        importer.ComponentListBox.SelectedIndex = 1
        Assert.Equal("78.11", importer.MolWtListBox.SelectedItem)
        Assert.Equal("80.1", importer.BpListBox.SelectedItem)
        ' The trailing zero in "0.210" shows that the values are kept and compared as the text in
        ' the file, not as numbers.
        Assert.Equal("0.210", importer.AcListBox.SelectedItem)
    End Sub

    <Fact>
    Public Sub FileThatIsNotAPropertyFileIsRefused()
        Dim importer As xml_importer = Forms.xml_importer
        ' A good import comes first, so there are three rows for the refused file to leave in
        ' place.
        importer.ImportFile(Sample("properties.xml"))
        Dim notProperties As String = Path.Combine(Path.GetTempPath(), "not-properties.xml")
        ' The file has a component name but not the layout of a property file.
        File.WriteAllText(notProperties, "<Components><Component>Water</Component></Components>")

        ' The refusal box is answered with OK, and the texts returned are the messages that were
        ' shown.
        Dim seen = Answering(DialogResult.OK, Sub() importer.ImportFile(notProperties))

        Assert.Contains(seen, Function(text) text.StartsWith("Invalid Property File!"))
        ' Three rows remain, not zero: ImportFile put the earlier items back because the reader
        ' added no component. VPListBox is the last list in PropertyLists, so this checks that the
        ' restoration reached the end.
        Assert.Equal(3, importer.ComponentListBox.Items.Count)
        Assert.Equal(3, importer.VPListBox.Items.Count)
    End Sub

    <Fact>
    Public Sub UserComponentIsSavedListedViewedAndRemoved()
        Forms.Mainform.AddRemoveComponentsToolStripMenuItem.PerformClick()
        Dim editor As userdb = Forms.userdb
        editor.ComponentTextBox.Text = "TestFluid"
        editor.UnitsComboBox.SelectedItem = "SI"
        editor.userdataspecificheatTextBox.Text = "4180"
        editor.userdatafaulingfactoTextBox.Text = "0.0002"
        editor.userdataenthalpyofliquidoutlettempTextBox.Text = "2676"
        Answering(DialogResult.OK, Sub() editor.AddButton.PerformClick())
        ' Clearing the boxes after saving means the values checked after View can only have come
        ' from the file.
        editor.ComponentTextBox.Text = ""
        editor.userdataspecificheatTextBox.Text = ""
        editor.userdatafaulingfactoTextBox.Text = ""

        Forms.Mainform.ViewToolStripMenuItem.PerformClick()
        Dim list As UserDBListcomponent = Forms.UserDBListcomponent
        ' The list shows file names with their extension, as mydbfiles adds them.
        Assert.Contains("TestFluid.usrdb", list.ComponentsListBox.Items.Cast(Of String)())
        list.ComponentsListBox.SelectedItem = "TestFluid.usrdb"
        list.ViewButton.PerformClick()
        Assert.Equal("TestFluid", editor.ComponentTextBox.Text)
        Assert.Equal("4180", editor.userdataspecificheatTextBox.Text)
        ' This label was never typed in the test; its text reaches the file from the window and
        ' comes back through View's control order.
        Assert.Equal("J/kg'C", editor.userdataspecificheatunitlbl.Text)
        Assert.Equal("0.0002", editor.userdatafaulingfactoTextBox.Text)
        Assert.Equal("2676", editor.userdataenthalpyofliquidoutlettempTextBox.Text)

        ' A slash makes the file name a path through a subfolder, so this add is expected to end
        ' in one error message.
        editor.ComponentTextBox.Text = "Water/Steam"
        Dim refused = Answering(DialogResult.OK, Sub() editor.AddButton.PerformClick())
        Assert.StartsWith("An error has occurred", Assert.Single(refused))

        ' Yes answers the removal's confirmation. The selection made earlier still names
        ' TestFluid.usrdb.
        Answering(DialogResult.Yes, Sub() list.RemoveButton.PerformClick())
        Assert.False(File.Exists(Path.Combine(Application.StartupPath, "UserDB", "Components", "TestFluid.usrdb")))
        Assert.DoesNotContain("TestFluid.usrdb", list.ComponentsListBox.Items.Cast(Of String)())
        ' Clearing the selection reaches View's guard, which reports and exits before any file is
        ' read.
        list.ComponentsListBox.SelectedIndex = -1
        Dim seen = Answering(DialogResult.OK, Sub() list.ViewButton.PerformClick())
        Assert.Contains("Please select a component to view", seen)
    End Sub

    <Fact>
    Public Sub ReboilerSpecsAreAddedAndDeleted()
        Forms.Mainform.ViewReboilerSpecsToolStripMenuItem.PerformClick()
        Dim specs As UserdatabaseReboilerspecs = Forms.UserdatabaseReboilerspecs
        specs.UnitsComboBox.SelectedItem = "SI"
        specs.identifierTextBox.Text = "SpecTest"
        specs.BDiameterTextBox.Text = "420"
        Answering(DialogResult.OK, Sub() specs.userdatareboilerspecsaddButton.PerformClick())
        Assert.Contains("SpecTest.usrdb", specs.ListBox1.Items.Cast(Of String)())

        ' The box is emptied so that the 420 seen after View can only come from the saved spec.
        specs.BDiameterTextBox.Text = ""
        specs.ListBox1.SelectedItem = "SpecTest.usrdb"
        specs.userdatareboilerspecsviewButton.PerformClick()
        Assert.Equal("420", specs.BDiameterTextBox.Text)

        Answering(DialogResult.Yes, Sub() specs.userdatareboilerspecsdeleteButton.PerformClick())
        Assert.DoesNotContain("SpecTest.usrdb", specs.ListBox1.Items.Cast(Of String)())

        ' As with the component name, the slash in the identifier is expected to produce a single
        ' message that is not the success text.
        specs.identifierTextBox.Text = "E-101/A"
        Dim refused = Answering(DialogResult.OK, Sub() specs.userdatareboilerspecsaddButton.PerformClick())
        Assert.DoesNotContain("has been added", Assert.Single(refused))
    End Sub

    <Fact>
    Public Sub ExcelImportReadsTheReferencedCells()
        ' The stored cell references are expected beside the program, the same path the test later
        ' blocks with a folder.
        File.Copy(Sample("cellref.dat"), Path.Combine(Application.StartupPath, "cellref.dat"), True)
        ' The workbook is named without a folder, so the current directory is set to the samples'
        ' folder where it lies.
        Environment.CurrentDirectory = Path.GetDirectoryName(Sample("reboiler.xlsx"))
        Forms.Mainform.Show()
        Forms.Mainform.MainimportexcelspreadsheetButton.PerformClick()
        Dim import As excelimport = Forms.excelimport
        Answering(DialogResult.OK, Sub() Press(import.impportloadcellsrefButton))
        Assert.Equal("reboiler.xlsx", import.FileTextBox.Text)

        ' An empty result means every referenced cell was read without a message.
        Assert.Empty(Answering(DialogResult.OK, Sub() Press(import.importvaluesButton)))

        Assert.Equal("O-Dichlorobenzene", import.simportednameimportedvalueTextBox.Text)
        Assert.Equal("0", import.simportedinlettempTextBox.Text)
        Assert.Equal("41", import.InportedcriticalpressureimportedvalueTextBox.Text)
        Assert.Equal("Oil", import.TubeNameImportedValueTextBox.Text)
        Assert.Equal("0.89", import.tubeimportspecificgravityimportedvalueTextBox.Text)

        ' "B0" matches the address pattern in Worksheet.Range, but row 0 is below 1, so Range
        ' throws. The box keeps its old text, and one summary message is expected.
        import.SimportedinlettempcellrefTextBox.Text = "B0"
        import.simportedinlettempTextBox.Text = "kept"
        Dim seen = Answering(DialogResult.OK, Sub() Press(import.importvaluesButton))
        Assert.Equal("kept", import.simportedinlettempTextBox.Text)
        Assert.StartsWith("Some values could not be imported", Assert.Single(seen))

        ' Saving and then loading returns "B0" as it was written, so a reference is stored without
        ' being checked.
        Answering(DialogResult.OK, Sub() Press(import.importsaecellrefButton))
        import.SimportedinlettempcellrefTextBox.Text = ""
        Answering(DialogResult.OK, Sub() Press(import.impportloadcellsrefButton))
        Assert.Equal("B0", import.SimportedinlettempcellrefTextBox.Text)

        ' A folder in the file's place, which cannot be written as a file.
        Dim cellref As String = Path.Combine(Application.StartupPath, "cellref.dat")
        File.Delete(cellref)
        Directory.CreateDirectory(cellref)
        ' Finally removes the folder even if the helper throws, so later tests can copy
        ' cellref.dat there again.
        Try
            seen = Answering(DialogResult.OK, Sub() Press(import.importsaecellrefButton))
        Finally
            Directory.Delete(cellref)
        End Try
        Assert.StartsWith("An error has occurred", Assert.Single(seen))
    End Sub

    <Fact>
    Public Sub SavedProjectsAreListedAndSavingIsADemoLimit()
        Dim saved As String = Path.Combine(Application.StartupPath, "Saved_Cases", "Old project.krd")
        ' An empty file is enough, because only its name is checked in the list.
        File.WriteAllText(saved, "")
        Forms.Mainform.MainsaveButton.PerformClick()
        Assert.Contains("Old project.krd", Forms.SaveForm.projectsListBox.Items.Cast(Of String)())
        Dim seen = Answering(DialogResult.OK, Sub() Forms.SaveForm.SaveButton.PerformClick())
        Assert.Contains("This feature is disabled in this demo version", seen)

        Forms.Mainform.MainloadButton.PerformClick()
        Forms.LoadForm.Loadfile1RadioButton.Checked = True
        Forms.LoadForm.projectsListBox.SelectedItem = "Old project.krd"
        ' Yes confirms the deletion, and the file must then be gone from Saved_Cases.
        Answering(DialogResult.Yes, Sub() Forms.LoadForm.DeleteProjectButton.PerformClick())
        Assert.False(File.Exists(saved))
    End Sub

End Class
