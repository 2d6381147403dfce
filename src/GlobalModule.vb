' Holds application-wide state (unit flags, unit label strings, current result values, head
' images) and the helpers that manage a case comparison grid. creategridcasevaribles resets a
' DataGridView to one Description column with 87 labelled rows. AddCasetoGrid then appends one
' column per case and fills those rows by index from the current text of the Data1 input form and
' the Calc2 results form. So the grid must be built first, and both forms must hold the values to
' record. CreateNewCase closes whichever of a fixed set of forms is currently visible.
Option Strict Off

Module GlobalModule

    ''' <summary>
    ''' Starts False. Nothing here reads it, so its effect depends on the code that checks it.
    ''' </summary>
    Public DebugValues As Boolean = False
    ''' <summary>
    ''' Set independently of USUnits. Nothing here keeps the two flags opposite, so callers must set
    ''' both consistently.
    ''' </summary>
    Public SIUnits As Boolean
    Public USUnits As Boolean
    ''' <summary>
    ''' CurrentDuty, CurrentArea and CurrentUo are plain Doubles that start at 0. Nothing in this
    ''' module assigns them.
    ''' </summary>
    Public CurrentDuty As Double
    Public CurrentArea As Double
    Public CurrentUo As Double
    ''' <summary>
    ''' Starts at 0. It is not read or written anywhere in this module.
    ''' </summary>
    Public LRDat As Integer = 0
    ''' <summary>
    ''' FrontEnd and RearEnd start as Nothing, so any code that draws them must handle the case
    ''' where no image has been set.
    ''' </summary>
    Public FrontEnd As Image = Nothing
    Public RearEnd As Image = Nothing
    ''' <summary>
    ''' Has no As clause, so with Option Strict Off it is typed Object and holds a boxed Boolean.
    ''' Comparisons on it rely on late binding.
    ''' </summary>
    Public FileisLoading = False
    Public SenderisTubeDefined As Boolean = False

    ''' <summary>
    ''' Declared as a Function with no return type and no assignment, so it returns Nothing as
    ''' Object. Checking Visible first means only forms currently on screen are closed. Forms not
    ''' listed here, such as CasesForm, stay open, and no field in this module is reset.
    ''' </summary>
    Public Function CreateNewCase()

        If Aboutver.Visible = True Then
            Aboutver.Close()
        End If
        If Calc2.Visible = True Then
            Calc2.Close()
        End If
        If Data1.Visible = True Then
            Data1.Close()
        End If
        If errorForm.Visible = True Then
            errorForm.Close()
        End If
        If excelimport.Visible = True Then
            excelimport.Close()
        End If
        If MaterialThermalConductivity.Visible = True Then
            MaterialThermalConductivity.Close()
        End If
        If measurementunits.Visible = True Then
            measurementunits.Close()
        End If
        If Paths.Visible = True Then
            Paths.Close()
        End If
        If Summary.Visible = True Then
            Summary.Close()
        End If
        If UserdatabaseReboilerspecs.Visible = True Then
            UserdatabaseReboilerspecs.Close()
        End If
        If xml_importer.Visible = True Then
            xml_importer.Close()
        End If

    End Function

    ''' <summary>
    ''' Precondition: the grid already has rows 0 to 86, as built by creategridcasevaribles. Any
    ''' missing row makes the Rows(i) indexing throw. The row indices here must stay in step with
    ''' the label order in creategridcasevaribles. Each cell copies control text exactly as
    ''' displayed, usually joined with its unit label by a space.
    ''' </summary>
    Public Function AddCasetoGrid(ByVal n As DataGridView)

        ' Column 0 is the Description column, so the count before adding equals the new column's
        ' index. For example, Description plus Case1 gives a count of 2, so the new column is
        ' "Case2" at index 2, and every Cells(NumOfCases) below targets it.
        Dim NumOfCases As Integer = n.ColumnCount
        ' The column name has no space ("Case2"), while the header text has one ("Case 2"). The
        ' name is what gets added to CasesForm.ComboBox2 at the end.
        Dim nwtxt = "Case" + CStr(NumOfCases)

        n.Columns.Add(nwtxt, "Case " + CStr(NumOfCases))

        ' Rows 0 to 4 hold fixed or selected equipment descriptors. Row 5 holds the shell side
        ' component name, sitting on the "+++SHELL SIDE +++" label row.
        n.Rows(0).Cells(NumOfCases).Value = "Kettle Type"
        n.Rows(1).Cells(NumOfCases).Value = "Horizontal"
        n.Rows(2).Cells(NumOfCases).Value = Data1.FrontendstationaryheadComboBox.Text
        n.Rows(3).Cells(NumOfCases).Value = "TEMA - K Type"
        n.Rows(4).Cells(NumOfCases).Value = Data1.rearendstationaryheadComboBox.Text
        n.Rows(5).Cells(NumOfCases).Value = Data1.ComponentTextBox.Text
        n.Rows(6).Cells(NumOfCases).Value = Data1.STemperatureinTextBox.Text & " " & Data1.Stemperatureinunit.Text & " / " &
            Data1.STemperatureoutTextBox.Text & " " & Data1.Stemperatureinunit.Text
        n.Rows(7).Cells(NumOfCases).Value = Data1.SvapourmassflowrateTextBox.Text & " " & Data1.SvapourmassflowrateLabel.Text

        ' Boiling point and latent heat are recorded only when the latent heat radio button is
        ' checked. Otherwise the cells get "-", so a column never leaves those rows blank.
        If (Data1.SenterlatentheatdataRadioButton.Checked = True) Then
            n.Rows(8).Cells(NumOfCases).Value = Data1.SboilingpointextBox.Text & " " & Data1.SboilingpointLabel.Text
            n.Rows(9).Cells(NumOfCases).Value = Data1.SlatentheatTextBox.Text & " " & Data1.slatentheatunitLabel.Text
        Else
            n.Rows(8).Cells(NumOfCases).Value = "-"
            n.Rows(9).Cells(NumOfCases).Value = "-"
        End If

        ' Same pattern for the two enthalpy rows, driven by the enthalpy radio button. It is
        ' checked independently of the latent heat branch, so the two groups are filled or dashed
        ' separately.
        If (Data1.SenterenthalpydataRadioButton.Checked = True) Then
            n.Rows(10).Cells(NumOfCases).Value = Data1.SenthalpyuofliquidatTextBox.Text & " " & Data1.SenthalpyofliquidatLabel.Text
            n.Rows(11).Cells(NumOfCases).Value = Data1.SenthalpyofvapouratTextBox.Text & " " & Data1.SenthalpyofvapouratLabel.Text
        Else
            n.Rows(10).Cells(NumOfCases).Value = "-"
            n.Rows(11).Cells(NumOfCases).Value = "-"
        End If

        n.Rows(12).Cells(NumOfCases).Value = Data1.SspecificheatcapacityTextBox.Text & " " & Data1.SspecifheatcapacityunitLabel.Text
        n.Rows(13).Cells(NumOfCases).Value = Data1.SthermalconductivityTextBox.Text & " " & Data1.SthermalconductivityunitLabel.Text
        n.Rows(14).Cells(NumOfCases).Value = Data1.SviscocityTextBox.Text & " " & Data1.SviscocityunitLabel.Text
        n.Rows(15).Cells(NumOfCases).Value = Data1.SliquiddensityTextBox.Text & " " & Data1.SliquiddensityunitLabel.Text
        n.Rows(16).Cells(NumOfCases).Value = Data1.MolWtTextBox.Text

        ' Rows 17 to 20 (Tw, Tsat, vapour pressure, saturation pressure) are copied only when the
        ' additional info box is ticked. They are stored as bare text with no unit.
        If (Data1.AdditionalInfoCheckBox.Checked = True) Then
            n.Rows(17).Cells(NumOfCases).Value = Data1.TwTextBox.Text
            n.Rows(18).Cells(NumOfCases).Value = Data1.TsatTextBox.Text
            n.Rows(19).Cells(NumOfCases).Value = Data1.VapPressureTextBox.Text
            n.Rows(20).Cells(NumOfCases).Value = Data1.PsatTextBox.Text
        Else
            n.Rows(17).Cells(NumOfCases).Value = "-"
            n.Rows(18).Cells(NumOfCases).Value = "-"
            n.Rows(19).Cells(NumOfCases).Value = "-"
            n.Rows(20).Cells(NumOfCases).Value = "-"
        End If

        n.Rows(21).Cells(NumOfCases).Value = Data1.SvapourdensityTextBox.Text & " " & Data1.SliquiddensityunitLabel.Text
        n.Rows(22).Cells(NumOfCases).Value = Data1.SprandtlnumberTextBox.Text
        n.Rows(23).Cells(NumOfCases).Value = Data1.SfoulingfactorTextBox.Text & " " & Data1.SfoulingfactorunitLabel.Text
        n.Rows(24).Cells(NumOfCases).Value = Data1.SsurfacetensionTextBox.Text & " " & Data1.SsurfacetensionunitLabel.Text
        n.Rows(25).Cells(NumOfCases).Value = Data1.ShellsidecriticalpressureTextBox.Text & " " & Data1.ShellsidecriticalpressureunitLabel.Text
        n.Rows(26).Cells(NumOfCases).Value = Data1.SystemOperatingpressureShellsideTextBox.Text & " " & Data1.systemoperatingpressureshellsideunitLabel.Text
        ' Row 27 is the "+++TUBE SIDE+++" label row and receives the tube side component name, in
        ' the same way row 5 does for the shell side.
        n.Rows(27).Cells(NumOfCases).Value = Data1.TubesidecomponentTextBox.Text
        n.Rows(28).Cells(NumOfCases).Value = Data1.Tubesidephysicalestatedata3ComboBox.Text
        n.Rows(29).Cells(NumOfCases).Value = Data1.TubesidetemperatureinTextBox.Text & " " & Data1.TubesidetemperatureinunitLabel.Text & " / " &
            Data1.TubesidetemperatureoutTextBox.Text & " " & Data1.tubesidetemperatureoutunitLabel.Text
        n.Rows(30).Cells(NumOfCases).Value = Data1.TubesidemassflowrateTextBox.Text & " " & Data1.TubesidemassflowrateunitLabel.Text
        n.Rows(31).Cells(NumOfCases).Value = Data1.TubeSideLatentHeatTextBox.Text & " " & Data1.TubesideenthalpyatmeaentemperatureunitLabel.Text
        n.Rows(32).Cells(NumOfCases).Value = Data1.TubesideenthalpyatmeantemperatureTextBox.Text & " " & Data1.TubesideenthalpyatmeaentemperatureunitLabel.Text
        n.Rows(33).Cells(NumOfCases).Value = Data1.TubesidespecificheatcapacityTextBox.Text & " " & Data1.SspecifheatcapacityunitLabel.Text
        n.Rows(34).Cells(NumOfCases).Value = Data1.TubesidethermalconductivityTextBox.Text & " " & Data1.SthermalconductivityunitLabel.Text
        n.Rows(35).Cells(NumOfCases).Value = Data1.TubesideviscocityTextBox.Text & " " & Data1.SviscocityunitLabel.Text
        n.Rows(36).Cells(NumOfCases).Value = Data1.TubesidedensityTextBox.Text & " " & Data1.SliquiddensityunitLabel.Text
        n.Rows(37).Cells(NumOfCases).Value = Data1.TubesidePrandtlnumberTextBox.Text
        n.Rows(38).Cells(NumOfCases).Value = Data1.TubesideFoulingfactorTextBox.Text & " " & Data1.SfoulingfactorunitLabel.Text
        n.Rows(39).Cells(NumOfCases).Value = Data1.TubesidespecificgravityTextBox.Text
        n.Rows(40).Cells(NumOfCases).Value = Data1.MaxtubesidePressureDropTextBox.Text & " " & Data1.MaximumtubesidepressuredropunitLabel.Text
        ' "Passes" is appended with no separating space, so a text box value of 2 shows as
        ' "2Passes".
        n.Rows(41).Cells(NumOfCases).Value = Data1.NooftubespassesTextBox.Text & "Passes"
        n.Rows(42).Cells(NumOfCases).Value = Data1.BundlediameterTextBox.Text & " " & Data1.BundlediameterunitLabel.Text
        n.Rows(43).Cells(NumOfCases).Value = Data1.TubeoutsidediameterTextBox.Text & " " & Data1.TubeoutsidediameterunitLabel.Text
        n.Rows(44).Cells(NumOfCases).Value = Data1.TubeinsidediameterTextBox.Text & " " & Data1.TubeinsidediameterLabel.Text
        n.Rows(45).Cells(NumOfCases).Value = Data1.TubepitchTextBox.Text & " " & Data1.TubepitchunitLabel.Text
        n.Rows(46).Cells(NumOfCases).Value = Data1.TubegaugeTextBox.Text
        n.Rows(47).Cells(NumOfCases).Value = Data1.TubelengthTextBox.Text & " " & Data1.TubelengthunitLabel.Text
        n.Rows(48).Cells(NumOfCases).Value = Data1.TubethicknessTextBox.Text & " " & Data1.TubethicknessunitLabel.Text
        n.Rows(49).Cells(NumOfCases).Value = Data1.TubematerialofconstructionTextBox.Text
        n.Rows(50).Cells(NumOfCases).Value = Data1.ThermalconductivityoftubematerialTextBox.Text & " " & Data1.ThermalconductivityoftubematerialunitLabel.Text

        ' Row 51 is set by two separate Ifs. If neither arrangement radio button is checked, the
        ' cell keeps its earlier value, which is empty for a new column.
        If (Data1.TubearrangementsquareRadioButton.Checked = True) Then
            n.Rows(51).Cells(NumOfCases).Value = "Square Pitch"
        End If

        If (Data1.TubearrangementtriangularRadioButton.Checked = True) Then
            n.Rows(51).Cells(NumOfCases).Value = " Triangular Pitch"
        End If

        ' From here on, values come from Calc2's result labels, not from inputs. The column
        ' therefore records whatever the results form currently displays, whether or not it
        ' matches the Data1 inputs above.
        n.Rows(52).Cells(NumOfCases).Value = Calc2.NumberoftubesLabel1.Text & " Tubes"
        n.Rows(53).Cells(NumOfCases).Value = Calc2.NumberoftubesperpassLabel1.Text & " Tubes"
        n.Rows(54).Cells(NumOfCases).Value = Calc2.CalculatedtubelengthLabel1.Text & " " & Calc2.calculatedtubelengthLabel2.Text

        ' When the duty was amended, the percentage is appended. For example, duty "1500", unit
        ' "kW" and amend box "10" give "1500 kW/10% Amended". Otherwise the cell holds only "1500
        ' kW".
        If (Data1.AmendDutyCheckBox.Checked = True) Then
            n.Rows(55).Cells(NumOfCases).Value = Calc2.DutyLabel1.Text & " " & Calc2.DutyUnitLabel.Text & "/" & Data1.AmenddutyTextBox.Text & "% Amended"
        Else
            n.Rows(55).Cells(NumOfCases).Value = Calc2.DutyLabel1.Text & " " & Calc2.DutyUnitLabel.Text
        End If

        n.Rows(56).Cells(NumOfCases).Value = Calc2.AreaLabel1.Text & " " & Calc2.AreaLabel2.Text
        n.Rows(57).Cells(NumOfCases).Value = Calc2.AreaofonetubeLabel1.Text & " " & Calc2.AreaofonetubeLabel2.Text
        n.Rows(58).Cells(NumOfCases).Value = Calc2.TubecrosssectionalareaLabel1.Text & " " & Calc2.TubecrosssectionalareaLabel2.Text
        n.Rows(59).Cells(NumOfCases).Value = Calc2.AreaperpassLabel1.Text & " " & Calc2.AreaperpassLabel2.Text
        n.Rows(60).Cells(NumOfCases).Value = Calc2.LMTDLabel1.Text & " " & Calc2.LMTDLabel2.Text
        n.Rows(61).Cells(NumOfCases).Value = Calc2.TubesidevolumetricflowLabel1.Text & " " & Calc2.TubesidevolumetricflowLabel2.Text
        n.Rows(62).Cells(NumOfCases).Value = Calc2.TubesidevelocityLabel1.Text & " " & Calc2.TubesidevelocityLabel2.Text
        n.Rows(63).Cells(NumOfCases).Value = Calc2.TubesidemassfluxLabel1.Text & " " & Calc2.TubesidemassfluxLabel2.Text
        n.Rows(64).Cells(NumOfCases).Value = Calc2.TubesidereynoldsnumberLabel1.Text
        n.Rows(65).Cells(NumOfCases).Value = Calc2.TubesideheattranssfercoefficinetLabel1.Text & " " & Calc2.TubesideheattransfercoeffficientLabel2.Text
        n.Rows(66).Cells(NumOfCases).Value = Calc2.HeattransfercoefficientLabel2.Text & " " & Calc2.HeattransfercoefficientLabel3.Text
        n.Rows(67).Cells(NumOfCases).Value = Calc2.HeatfluxLabel1.Text & " " & Calc2.HeatfluxLabel2.Text
        n.Rows(68).Cells(NumOfCases).Value = Calc2.MaximumcriticalheatfluxLabel1.Text & " " & Calc2.MaximumcriticalheatfluxLabel2.Text
        n.Rows(69).Cells(NumOfCases).Value = Calc2.MaximumallowablevelocityshellsideLabel1.Text & " " & Calc2.MaximumallowablevelocityshellsideLabel2.Text
        n.Rows(70).Cells(NumOfCases).Value = Calc2.CleanLabel1.Text & " " & Calc2.CleanLabel2.Text
        n.Rows(71).Cells(NumOfCases).Value = Calc2.FouledLabel1.Text & " " & Calc2.FouledLabel2.Text
        n.Rows(72).Cells(NumOfCases).Value = Calc2.AssumedLabel1.Text & " " & Calc2.AssumedLabel2.Text
        ' Rows 74 and 75 (over design, over surface) are copied as label text with no unit
        ' appended.
        n.Rows(73).Cells(NumOfCases).Value = Calc2.RequiredULabel.Text & " " & Calc2.RequiredUUnitLabel.Text
        n.Rows(74).Cells(NumOfCases).Value = Calc2.OverdesignLabel.Text
        n.Rows(75).Cells(NumOfCases).Value = Calc2.OversurfaceLabel.Text
        n.Rows(76).Cells(NumOfCases).Value = Calc2.DirtfactorLabel1.Text & " " & Calc2.DirtfactorLabel2.Text
        n.Rows(77).Cells(NumOfCases).Value = Calc2.CalculatedLabel1.Text & " " & Calc2.CalculatedLabel2.Text
        n.Rows(78).Cells(NumOfCases).Value = Calc2.MaximumLabel1.Text & " " & Calc2.CalculatedLabel2.Text
        ' Rows 79 to 85 take single labels from Calc2. Any unit text must already be part of those
        ' labels.
        n.Rows(79).Cells(NumOfCases).Value = Calc2.DsLabel.Text
        n.Rows(80).Cells(NumOfCases).Value = Calc2.DBLabel.Text
        n.Rows(81).Cells(NumOfCases).Value = Calc2.FbtextLabel.Text
        n.Rows(82).Cells(NumOfCases).Value = Calc2.HtLabel.Text
        n.Rows(83).Cells(NumOfCases).Value = Calc2.VapVelLabel.Text
        n.Rows(84).Cells(NumOfCases).Value = Calc2.LSALabel.Text
        n.Rows(85).Cells(NumOfCases).Value = Calc2.NVNLabel.Text
        ' Row 86 is the last row built by creategridcasevaribles ("Tube to Tube Clearance"). It is
        ' filled from Data1's clearance text box and its unit label.
        n.Rows(86).Cells(NumOfCases).Value = Data1.CLTextBox.Text & " " & Data1.CLUnitLabel.Text

        ' Adds one combo entry per call, using the column name, so repeated calls for the same
        ' case number would add duplicate entries.
        CasesForm.ComboBox2.Items.Add(nwtxt)

    End Function

    ''' <summary>
    ''' Also returns Nothing as Object. Clearing rows and columns discards every existing case
    ''' column and all its values, so this is the reset step before AddCasetoGrid. The row order
    ''' below is the contract that AddCasetoGrid's hard-coded indices depend on. Inserting or
    ''' removing a label shifts every later index, and both methods must be changed together.
    ''' </summary>
    Public Function creategridcasevaribles(ByVal n As DataGridView)


        ' Rows are cleared before columns. Both are emptied before the single Description column
        ' is added back.
        n.Rows.Clear()
        n.Columns.Clear()

        ' Column "Col1" becomes index 0. AddCasetoGrid's use of ColumnCount as the new column
        ' index relies on this being the only column present at that point.
        n.Columns.Add("Col1", "Description")

        ' Each Add passes a one-element string array, which fills only the Description cell. Rows
        ' are appended in order, so this first row is index 0.
        n.Rows.Add(New String() {"Type:"})
        n.Rows.Add(New String() {"Orientation:  "})
        n.Rows.Add(New String() {"Front End Stationary Head:  "})
        n.Rows.Add(New String() {"Shell Type:  "})
        n.Rows.Add(New String() {"Rear End Stationary Head: "})
        ' Section header rows ("+++SHELL SIDE +++", "+++TUBE SIDE+++") at indices 5 and 27 still
        ' receive values in AddCasetoGrid. Those values are the component names.
        n.Rows.Add(New String() {"+++SHELL SIDE +++"})
        n.Rows.Add(New String() {"Temperature: IN / OUT:  "})
        n.Rows.Add(New String() {"Mass Flow rate: "})
        n.Rows.Add(New String() {"Boiling Point:  "})
        n.Rows.Add(New String() {"Latent Heat:  "})
        n.Rows.Add(New String() {"Enthalpy of liquid @ inlet: "})
        n.Rows.Add(New String() {"Enthalpy of vapor @ outlet: "})
        n.Rows.Add(New String() {"Specific Heat Capacity: "})
        n.Rows.Add(New String() {"Thermal Conductivity:  "})
        n.Rows.Add(New String() {"Viscosity:  "})
        n.Rows.Add(New String() {"Liquid Density: "})
        n.Rows.Add(New String() {"Molecular Weight: "})
        ' Indices 17 to 20 are the optional rows that AddCasetoGrid fills with "-" when additional
        ' info is off.
        n.Rows.Add(New String() {"Tube Wall Temperature (Tw): "})
        n.Rows.Add(New String() {"Saturation Temperature (Tsat): "})
        n.Rows.Add(New String() {"Vapour Pressure @ Tw: "})
        n.Rows.Add(New String() {"Saturation Pressure @ Tsat: "})
        n.Rows.Add(New String() {"Vapor Density:  "})
        n.Rows.Add(New String() {"Prandtl Number: "})
        n.Rows.Add(New String() {"Fouling Factor: "})
        n.Rows.Add(New String() {"Surface Tension:  "})
        n.Rows.Add(New String() {"Critical Pressure: "})
        n.Rows.Add(New String() {"Operating Pressure:  "})
        n.Rows.Add(New String() {"+++TUBE SIDE+++ "})
        n.Rows.Add(New String() {"Physical State:  "})
        n.Rows.Add(New String() {"Temperature: IN / OUT:  "})
        n.Rows.Add(New String() {"Mass Flow rate:  "})
        n.Rows.Add(New String() {"Latent Heat:  "})
        n.Rows.Add(New String() {"Enthalpy:  "})
        n.Rows.Add(New String() {"Specific Heat Capacity:  "})
        n.Rows.Add(New String() {"Thermal Conductivity:  "})
        n.Rows.Add(New String() {"Viscosity:  "})
        n.Rows.Add(New String() {"Density:  "})
        n.Rows.Add(New String() {"Prandtl Number:  "})
        n.Rows.Add(New String() {"Fouling Factor:  "})
        n.Rows.Add(New String() {"Specific Gravity:  "})
        n.Rows.Add(New String() {"Maximum Pressure Drop:  "})
        n.Rows.Add(New String() {"Number of Tube Passes:  "})
        n.Rows.Add(New String() {"Bundle Diameter:  "})
        n.Rows.Add(New String() {"Tube Outside Diameter: "})
        n.Rows.Add(New String() {"Tube Inside Diameter:  "})
        n.Rows.Add(New String() {"Tube Pitch:  "})
        n.Rows.Add(New String() {"BWG:  "})
        n.Rows.Add(New String() {"Tube Length:  "})
        n.Rows.Add(New String() {"Tube Thickness:  "})
        n.Rows.Add(New String() {"Tube Material of Construction:  "})
        n.Rows.Add(New String() {"Thermal Conductivity of Tube Material:  "})
        ' Index 51 is the tube arrangement row. It can stay empty for a case when neither
        ' arrangement option is selected.
        n.Rows.Add(New String() {"Tube Arrangement: "})
        n.Rows.Add(New String() {"Number of Tubes:  "})
        n.Rows.Add(New String() {"Number of Tubes per Pass:  "})
        n.Rows.Add(New String() {"Tube Length: "})
        n.Rows.Add(New String() {"Heat Duty: "})
        n.Rows.Add(New String() {"Area:  "})
        n.Rows.Add(New String() {"Area of one Tube:  "})
        n.Rows.Add(New String() {"Tube Cross Sectional Area:  "})
        n.Rows.Add(New String() {"Area per Pass:  "})
        n.Rows.Add(New String() {"Log Mean Temperature Difference:  "})
        n.Rows.Add(New String() {"Tube side Volumetric Flow:  "})
        n.Rows.Add(New String() {"Tube side Velocity:  "})
        n.Rows.Add(New String() {"Tube side Mass Flux:  "})
        n.Rows.Add(New String() {"Tube Side Reynolds' Number:  "})
        n.Rows.Add(New String() {"Tube side Heat Transfer Coefficient:  "})
        n.Rows.Add(New String() {"Ht. Transfer Coefficient (Nucleate, Pool Boiling):  "})
        n.Rows.Add(New String() {"Heat Flux:  "})
        n.Rows.Add(New String() {"Maximum Critical Heat Flux:  "})
        n.Rows.Add(New String() {"Maximum Allowable Velocity:  "})
        n.Rows.Add(New String() {"Overall Ht. Transfer Coefficient - Clean:  "})
        n.Rows.Add(New String() {"Overall Ht. Transfer Coefficient - Fouled:  "})
        n.Rows.Add(New String() {"Overall Ht. Transfer Coefficient - Assumed:  "})
        n.Rows.Add(New String() {"Overall Ht. Transfer Coefficient - Required:  "})
        n.Rows.Add(New String() {"Over design"})
        n.Rows.Add(New String() {"Over surface"})
        n.Rows.Add(New String() {"Dirt Factor:  "})
        n.Rows.Add(New String() {"Tube Side Pressure Drop - Calculated:  "})
        n.Rows.Add(New String() {"Tube Side Pressure Drop - Maximum:  "})
        n.Rows.Add(New String() {"Ds (Shell Diameter): "})
        n.Rows.Add(New String() {"Db (Bundle Diameter) "})
        n.Rows.Add(New String() {"Fb:  "})
        n.Rows.Add(New String() {"H:  "})
        n.Rows.Add(New String() {"Vapor Velocity: "})
        n.Rows.Add(New String() {"LSA (Liquid Surface Area):"})
        n.Rows.Add(New String() {"NVN (No. of Vapor Nozzles): "})
        ' The last row, index 86, making 87 rows in all. This matches the highest index written by
        ' AddCasetoGrid.
        n.Rows.Add(New String() {"Tube to Tube Clearance"})

    End Function

    ''' <summary>
    ''' The unit fields below are module-wide strings that start as Nothing and are not assigned in
    ''' this module. Any code that concatenates them into labels gets an empty result until they are
    ''' set elsewhere.
    ''' </summary>
    Public ActivateTubeAdjustment As Boolean
    Public ThermalConductivityUnit As String
    Public MassFlowUnit As String
    Public MassFluxUnit As String
    Public OverallDesignCoefficientUnit As String
    Public TubePitchUnit As String
    Public ODUnit As String
    Public IDUnit As String
    Public Heightunit As String
    Public LengthUnit As String
    Public TemperatureUnit As String
    ''' <summary>
    ''' Starts False, independent of TemperatureUnit. The two are not kept in agreement here.
    ''' </summary>
    Public DegreesC As Boolean
    Public DensityUnit As String
    Public SpecificHeatUnit As String
    Public ViscosityUnit As String
    Public PressureUnit As String
    Public LatentUnit As String
    Public FoulingFactorUnit As String
    Public HeatTransferCoefficientUnit As String
    Public AreaUnit As String
    Public VelocityUnit As String
    Public HeatDutyUnit As String
    Public SurfaceTensionUnit As String
    Public Thicknessunit As String
    Public Specificenthalpyunit As String
    Public Pressuredropunit As String
    Public VolumetricFlowUnit As String
    Public Heatfluxunit As String

End Module
