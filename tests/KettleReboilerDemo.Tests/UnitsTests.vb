''' <summary>
''' The session's units window and menu items, the default units file and the
''' unit converter.
''' </summary>
Public Class UnitsTests

    <Fact>
    Public Sub UnitsWindowChoiceGivesDataItsUnitLabels()
        StartExample("Demo Example 1 - SI Units")
        Forms.Mainform.MainunitsButton.PerformClick()
        Dim units As measurementunits = Forms.measurementunits
        Assert.True(units.Visible)
        ' Example 1 uses SI units, so the units window opens with SI already selected.
        Assert.True(units.SIRadioButton.Checked)

        units.USRadioButton.Checked = True
        units.ApplyButton.PerformClick()
        ' Applying US units relabels Data1's fields straight away: mass flow, temperature and
        ' density.
        Assert.Equal("lb/hr", Forms.Data1.TubesidemassflowrateunitLabel.Text)
        Assert.Equal("'F", Forms.Data1.Stemperatureinunit.Text)
        Assert.Equal("lb/ft3", Forms.Data1.Label29.Text)

        Forms.Mainform.MainunitsButton.PerformClick()
        units.SIRadioButton.Checked = True
        units.TempUnitsComboBox.SelectedItem = "'K"
        units.ApplyButton.PerformClick()
        ' Start Software after applying 'K shows Kelvin both in the temperature label and in the
        ' specific heat unit.
        Forms.Mainform.StartSoftwareToolStripMenuItem.PerformClick()
        Assert.Equal("'K", Forms.Data1.Stemperatureinunit.Text)
        Assert.Equal("J/kg'K", Forms.Data1.SspecifheatcapacityunitLabel.Text)

        ' Puts 'C back, so the shared units window no longer carries Kelvin into other tests.
        units.TempUnitsComboBox.SelectedItem = "'C"
        units.ApplyButton.PerformClick()
    End Sub

    <Fact>
    Public Sub StartSoftwareWithNoUnitsOpensTheUnitsWindow()
        Forms.Mainform.Show()
        ' With both flags cleared, Start Software refuses to start and opens the units window
        ' instead.
        SIUnits = False
        USUnits = False

        Dim seen = Answering(DialogResult.OK, Sub() Forms.Mainform.StartSoftwareToolStripMenuItem.PerformClick())

        Assert.Contains("Please set units of measurement first!", seen)
        Assert.True(Forms.measurementunits.Visible)
        Forms.measurementunits.SIRadioButton.Checked = True
        ' Applying SI sets a units flag again for the tests that follow.
        Forms.measurementunits.ApplyButton.PerformClick()
    End Sub

    <Fact>
    Public Sub UnitsMenuItemsSetTheSessionFlags()
        Forms.Mainform.Show()
        Answering(DialogResult.OK, Sub() Forms.Mainform.USUnitsToolStripMenuItem.PerformClick())
        ' The US menu item sets USUnits and clears SIUnits, and the units window then opens with
        ' US selected.
        Assert.True(USUnits And Not SIUnits)
        Forms.Mainform.MainunitsButton.PerformClick()
        Assert.True(Forms.measurementunits.USRadioButton.Checked)
        Forms.measurementunits.Hide()

        Answering(DialogResult.OK, Sub() Forms.Mainform.SiUnitsToolStripMenuItem.PerformClick())
        Assert.True(SIUnits And Not USUnits)
        Forms.Mainform.MainunitsButton.PerformClick()
        Assert.True(Forms.measurementunits.SIRadioButton.Checked)
    End Sub

    <Fact>
    Public Sub DefaultUnitsAreWrittenToSettingsFile()
        Forms.Mainform.Show()
        Dim settingsFile As String = IO.Path.Combine(Application.StartupPath, "Settings.dat")

        Answering(DialogResult.OK, Sub() Forms.Mainform.EnglishUSUnitsToolStripMenuItem.PerformClick())
        ' Trim removes any whitespace around the written name before the comparison.
        Assert.Equal("US Units", IO.File.ReadAllText(settingsFile).Trim())
        Answering(DialogResult.OK, Sub() Forms.Mainform.SIUnitsToolStripMenuItem1.PerformClick())
        Assert.Equal("SI Units", IO.File.ReadAllText(settingsFile).Trim())
    End Sub

    ''' <summary>
    ''' The quantity is chosen before the units and the value is set last; the result is read right
    ''' away, so the converter must recompute when the value changes, with no button press.
    ''' </summary>
    Private Function Converted(ByVal quantity As String, ByVal value As String, ByVal fromUnit As String, ByVal toUnit As String) As String
        Dim converter As UnitConverter = Forms.UnitConverter
        converter.QuantityComboBox.SelectedItem = quantity
        converter.FromComboBox.SelectedItem = fromUnit
        converter.ToComboBox.SelectedItem = toUnit
        converter.ValueTextBox.Text = value
        Return converter.ResultTextBox.Text
    End Function

    <Fact>
    Public Sub ConverterConvertsBetweenTheUnitsOfAQuantity()
        Forms.Mainform.Show()
        Forms.Mainform.UnitsConverterButton.PerformClick()
        Assert.True(Forms.UnitConverter.Visible)
        Forms.UnitConverter.FixedRadioButton.Checked = True
        Forms.UnitConverter.DecimalComboBox.SelectedItem = "4"

        ' 1 bara is 100 kPaa; 1 barg adds 1.01325 bar of atmosphere, giving 2.01325 bar, or
        ' 201.325 kPaa.
        Assert.Equal("100.0000", Converted("Pressure", "1", "bara", "kPaa"))
        Assert.Equal("14.5038", Converted("Pressure", "1", "bara", "psia"))
        Assert.Equal("201.3250", Converted("Pressure", "1", "barg", "kPaa"))
        ' 100 'C times 9/5 plus 32 gives 212 'F, and 1 kg/s times 3600 gives 3,600 kg/h.
        Assert.Equal("212.0000", Converted("Temperature", "100", "'C", "'F"))
        Assert.Equal("3,600.0000", Converted("Mass flow", "1", "kg/s", "kg/h"))
        Assert.Equal("0.5778", Converted("Thermal conductivity", "1", "W/m.K", "Btu/ft.h.F"))
        ' A value that is not a number leaves the result empty.
        Assert.Equal("", Converted("Thermal conductivity", "one", "W/m.K", "Btu/ft.h.F"))
    End Sub

    <Fact>
    Public Sub ConverterWritesTheResultInTheChosenFormat()
        Forms.Mainform.UnitsConverterToolStripMenuItem.PerformClick()
        Dim converter As UnitConverter = Forms.UnitConverter

        converter.MixedRadioButton.Checked = True
        ' In Mixed mode, 0.001 comes out in E notation with two decimals, while 1000 is shown in
        ' fixed notation.
        Assert.Equal("1.00E-03", Converted("Length", "1", "mm", "m"))
        Assert.Equal("1,000.0000", Converted("Length", "1", "m", "mm"))
        ' Changing only the format redraws the last result, 1000, without entering the value
        ' again.
        converter.ScientificRadioButton.Checked = True
        Assert.Equal("1.00E+03", converter.ResultTextBox.Text)
        converter.FixedRadioButton.Checked = True
        ' With one decimal chosen, the fixed result drops to 1,000.0.
        converter.DecimalComboBox.SelectedItem = "1"
        Assert.Equal("1,000.0", converter.ResultTextBox.Text)
    End Sub

End Class
