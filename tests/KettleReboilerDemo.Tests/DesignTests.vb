''' <summary>
''' The main window, a demo example through Data1 to Calc2's results and the summary.
''' </summary>
Public Class DesignTests

    <Fact>
    Public Sub MainWindowStartsWithExampleOne()
        ' The main window is set to Nothing so that the Show below works on a fresh window, and
        ' the checks see its first-run state rather than one left by an earlier test.
        Forms.Mainform = Nothing
        Forms.Mainform.Show()

        Assert.Equal("Demo Example 1 - SI Units", Forms.Mainform.ExampleComboBox.Text)
        Assert.Equal("O-Dichlorobenzene / Oil Reboiler", Forms.Mainform.ProjectnameTextBox.Text)
        Assert.Equal("v3.0.0.0", Forms.Mainform.versionLabel.Text)
    End Sub

    <Fact>
    Public Sub PickingAnExampleFillsTheHeaderAndSetsItsUnits()
        Forms.Mainform.Show()
        ' Setting the combo's text alone loads the example. It fills the header, Data1's fields
        ' and the global unit flags before any Start.
        Forms.Mainform.ExampleComboBox.Text = "Demo Example 3 - US Units"

        Assert.Equal("Gasoline / Oil Reboiler", Forms.Mainform.ProjectnameTextBox.Text)
        Assert.Equal("20", Forms.Data1.TubelengthTextBox.Text)
        ' These are the same session flags that measurementunits sets and that its radio buttons
        ' show.
        Assert.True(USUnits)
        Assert.False(SIUnits)
    End Sub

    <Fact>
    Public Sub StartOpensTheDesignDataOfTheExampleInItsUnits()
        StartExample("Demo Example 3 - US Units")

        Assert.True(Forms.Data1.Visible)
        Assert.Equal("20", Forms.Data1.TubelengthTextBox.Text)
        Assert.Equal("'F", Forms.Data1.Stemperatureinunit.Text)
        Assert.Equal("lb/hr", Forms.Data1.TubesidemassflowrateunitLabel.Text)
    End Sub

    <Fact>
    Public Sub ExampleStartedAfterOneInOtherUnitsWorksOutItsOwnValues()
        StartExample("Demo Example 2 - SI Units")
        ' Example 2 in SI comes first, so the next checks show that example 3's values are worked
        ' out afresh rather than carried over in SI.
        Assert.Equal("9.47E-01", Forms.Data1.TubesidespecificgravityTextBox.Text)

        StartExample("Demo Example 3 - US Units")

        ' Specific gravity is written in scientific form with two decimals, and the Prandtl
        ' numbers with two fixed decimals.
        Assert.Equal("8.90E-01", Forms.Data1.TubesidespecificgravityTextBox.Text)
        Assert.Equal("263.85", Forms.Data1.TubesidePrandtlnumberTextBox.Text)
        Assert.Equal("14.41", Forms.Data1.SprandtlnumberTextBox.Text)
    End Sub

    <Fact>
    Public Sub NextAndBackWalkAllNineTabs()
        StartExample("Demo Example 1 - SI Units")
        Dim data As Data1 = Forms.Data1
        data.TabControl1.SelectedIndex = 0

        ' Eight Next clicks move from TabP1 to TabP9. A ninth click does not move and shows a
        ' message instead.
        For page As Integer = 1 To 8
            data.NextButton.PerformClick()
            Assert.Equal("TabP" & (page + 1), data.TabControl1.SelectedTab.Name)
        Next
        Dim seen = Answering(DialogResult.OK, Sub() data.NextButton.PerformClick())
        Assert.Contains("Please click on the Results Button", seen)
        ' Back walks from index 8 to index 0, one tab per click.
        For page As Integer = 7 To 0 Step -1
            data.BackButton.PerformClick()
            Assert.Equal(page, data.TabControl1.SelectedIndex)
        Next
    End Sub

    <Fact>
    Public Sub PickingAHeadTypeShowsItsDescriptionAndPicture()
        StartExample("Demo Example 1 - SI Units")
        Dim data As Data1 = Forms.Data1

        data.rearendstationaryheadComboBox.SelectedItem = "TEMA - S type"
        Assert.Equal("FLOATING HEAD WITH BACKING DEVICE", data.RearEndLabel.Text)
        Assert.True(data.SPictureBox.Visible)
        Assert.False(data.UPictureBox.Visible)

        data.FrontendstationaryheadComboBox.SelectedItem = "TEMA - A type"
        Assert.Equal("CHANNEL AND REMOVABLE COVER", data.FrontLabel.Text)
        ' Assert.Same requires the very image object held in FrontEnd, not an equal copy.
        Assert.Same(data.APictureBox.Image, FrontEnd)
    End Sub

    <Fact>
    Public Sub DataHelpersFollowTheirOptions()
        StartExample("Demo Example 1 - SI Units")
        Dim data As Data1 = Forms.Data1

        ' Choosing condensing vapour switches the tube side to latent heat and enables its box.
        data.Tubesidephysicalestatedata3ComboBox.SelectedItem = "Condensing vapour"
        Assert.True(data.TubeSideLatentHeatRadioButton.Checked)
        Assert.True(data.TubeSideLatentHeatTextBox.Enabled)
        ' The two radio buttons exclude each other, so checking enthalpy clears latent heat.
        data.TubeSideEnthalpyRadioButton.Checked = True
        Assert.False(data.TubeSideLatentHeatRadioButton.Checked)
        Assert.True(data.TubesideenthalpyatmeantemperatureTextBox.Enabled)

        data.SenterenthalpydataRadioButton.Checked = True
        Assert.False(data.SenterlatentheatdataRadioButton.Checked)
        Assert.False(data.SlatentheatTextBox.Enabled)

        ' The CL box follows the pitch as soon as it is typed; for a pitch of 40 the expected
        ' value is 10.
        data.TubepitchTextBox.Text = "40"
        Assert.Equal("10", data.CLTextBox.Text)

        data.IterationsettingresetButton.PerformClick()
        Assert.Equal("100", data.WeirHtTextBox.Text)
        Assert.Equal("250", data.freeboardfbrecommendrangeTextBox.Text)
    End Sub

    <Fact>
    Public Sub TypicalUTableLoads()
        StartExample("Demo Example 1 - SI Units")
        Forms.Data1.TabControl1.SelectedTab = Forms.Data1.TabP5
        Forms.Data1.Data5LoadButton.PerformClick()

        ' Row 3 is the fourth row of the loaded table, and the range in column 2 is kept as text.
        Assert.Equal("Steam", Forms.Data1.DataGridView1.Rows(3).Cells(0).Value)
        Assert.Equal("1000 - 1500", Forms.Data1.DataGridView1.Rows(3).Cells(2).Value)
    End Sub

    <Fact>
    Public Sub ResultsShowTheExampleStoredAnswers()
        Forms.Mainform.Show()
        ' Example 2 is chosen before example 1 is started, so the 35 tubes below must come from
        ' the started example.
        Forms.Mainform.ExampleComboBox.Text = "Demo Example 2 - SI Units"
        StartExample("Demo Example 1 - SI Units")
        PressResults()

        Assert.True(Forms.Calc2.Visible)
        ' The Or makes this one assertion, which fails if either calculate box is checked.
        Assert.False(Forms.Data1.TubesidemassflowratecalculateCheckBox.Checked Or Forms.Data1.SvapourmassflowCheckBox.Checked)
        Assert.Equal("35", Forms.Calc2.NumberoftubesLabel1.Text)
        Assert.Contains("No Errors or warnings detected!", Forms.errorForm.ErrorsListBox.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub AMissingRequiredFieldIsListedInsteadOfResults()
        StartExample("Demo Example 1 - SI Units")
        ' Calc2 is closed first so that its hidden state reflects this run and not the previous
        ' one.
        Forms.Calc2.Close()
        Forms.Data1.TubelengthTextBox.Text = ""
        PressResults()

        Assert.Contains("Enter Tube length - Data7 tab", Forms.errorForm.ErrorsListBox.Items.Cast(Of String)())
        Assert.False(Forms.Calc2.Visible)
    End Sub

    <Fact>
    Public Sub SelectingAnIterationShowsItsSizes()
        StartExample("Demo Example 1 - SI Units")
        PressResults()
        Dim calc As Calc2 = Forms.Calc2

        ' Moving the current cell to row 1 selects the second iteration, whose shell and height
        ' sizes fill the labels.
        calc.DataGridView1.CurrentCell = calc.DataGridView1.Rows(1).Cells(1)

        Assert.Equal("838 mm", calc.DsLabel.Text)
        Assert.Equal("519.5 mm", calc.HtLabel.Text)
    End Sub

    <Fact>
    Public Sub DirtFactorShowsAFoulingResistanceUnit()
        StartExample("Demo Example 1 - SI Units")
        PressResults()

        ' The value and its unit are in separate labels, joined here with a space. The apostrophe
        ' stands for the degree sign, as in 'F.
        Assert.Equal("0.000725 m2'K/W", Forms.Calc2.DirtfactorLabel1.Text & " " & Forms.Calc2.DirtfactorLabel2.Text)
    End Sub

    <Fact>
    Public Sub SummaryWritesTheTubeThicknessWithItsUnit()
        StartExample("Demo Example 1 - SI Units")
        PressResults()
        Forms.Calc2.SummaryButton.PerformClick()

        Assert.Contains("Tube Thickness: 2 mm", Forms.Summary.SummaryRichTextBox.Text)
    End Sub

    <Fact>
    Public Sub SummaryWritesTheNumberOfTubes()
        StartExample("Demo Example 1 - SI Units")
        PressResults()
        Forms.Calc2.SummaryButton.PerformClick()

        Assert.Contains("Number of Tubes: 35 Tubes", Forms.Summary.SummaryRichTextBox.Text)
    End Sub

    <Fact>
    Public Sub CalcRefreshRebuildsTheSummary()
        StartExample("Demo Example 1 - SI Units")
        PressResults()
        Forms.Calc2.SummaryButton.PerformClick()
        ' The project name changes after the summary is built, so the new name can only appear
        ' through a rebuild.
        Forms.Mainform.ProjectnameTextBox.Text = "Refreshed project"

        ' Calculate is pressed while Summary is open, and the summary is expected to stay visible
        ' with the new name.
        Forms.Calc2.CalculateButton.PerformClick()

        Assert.True(Forms.Summary.Visible)
        Assert.Contains("Refreshed project", Forms.Summary.SummaryRichTextBox.Text)
    End Sub

End Class
