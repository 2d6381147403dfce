''' <summary>
''' Loads five fixed heat-exchanger cases into the input forms and fills the results form with the
''' figures each case is meant to produce, without running any calculation, and it also keeps a
''' trial period in the registry. Each demoexampleN writes strings and check states into Mainform
''' and Data1. The matching GetExampleNAnswers writes labels, a message, iteration rows and warnings
''' into Calc2, and reads only two Data1 checkboxes to decide whether the unknown-flow labels show.
''' Because of that read, an example's inputs should be loaded before its answers, and the two
''' halves of a pair must be kept in step by hand. dDateGood checks encrypted first-run and last-run
''' dates stored in the settings, and shows the Dmo form when the check fails; acv replaces the
''' stored first-run date with the one carried by an entered code.
''' </summary>
Module DemoModule
    ''' <summary>
    ''' As a Module field it is shared by the whole program and stays False until other code assigns
    ''' it. The demo strings below are fixed text: they always use a dot for decimals and a comma
    ''' for thousands, whatever these flags hold.
    ''' </summary>
    Public DecimalPointIsDot As Boolean
    ''' <summary>
    ''' This is a separate field from the one above, so nothing here stops both from being True, or
    ''' both False, at the same time.
    ''' </summary>
    Public DecimalPointIsComma As Boolean

    ''' <summary>
    ''' First example. Nothing is recomputed, so every input here must agree by hand with the
    ''' figures in GetExample1Answers. Its callers dispose Data1 first, so Data1 controls not
    ''' assigned here start from their designer values. The function name is never assigned, so
    ''' the function returns Nothing and is called only for its effect on the forms.
    ''' </summary>
    Function demoexample1() As Object

        'Mainform
        Mainform.companyTextBox.Text = "Company Name"
        ' The Mainform header fields are free text. Each answer function writes fixed strings, so
        ' no figure on Calc2 depends on what is typed here.
        Mainform.ProjectnoTextBox.Text = "Project Number"
        Mainform.EngineerTextBox.Text = "Engineer name"
        Mainform.ItemtagTextBox.Text = "Item tag"
        Mainform.RevisionnumberTextBox.Text = "Rev-02"
        Mainform.ProjectnameTextBox.Text = "O-Dichlorobenzene / Oil Reboiler"
        Mainform.ItemdescriptionTextBox.Text = "O-Dichlorobenzene / Oil Reboiler"
        'data1 form
        Data1.FrontendstationaryheadComboBox.Text = "TEMA - B type"
        Data1.rearendstationaryheadComboBox.Text = "TEMA - U type"

        ' The pressures are plain numbers in the form's unit set. Example 4 gives 551.1, 87.02 and
        ' 43.51 for the same three fields, which are 38, 6 and 3 multiplied by about 14.5038.
        Data1.ShellsidecriticalpressureTextBox.Text = "41"
        Data1.SystemOperatingpressureShellsideTextBox.Text = "8"
        ' GetExample1Answers echoes this 10 as MaximumLabel1 and shows "1.00E+06 Pa" beside it,
        ' which is 10 × 100000. If this input changes, both strings there must change too.
        Data1.MaxtubesidePressureDropTextBox.Text = "10"
        Data1.TubesidecomponentTextBox.Text = "Oil"
        Data1.Tubesidephysicalestatedata3ComboBox.Text = "Liquid"
        ' Oil is cooled from 300 to 150 on the tube side, while the shell side heats from 0 and
        ' boils at 180. The answers' LMTD of 134.44 belongs to these four temperatures.
        Data1.TubesidetemperatureinTextBox.Text = "300"
        Data1.TubesidetemperatureoutTextBox.Text = "150"
        ' Worked check against the answers: 4610 / 3600 / 890 = 1.439e-3, which GetExample1Answers
        ' shows as volumetric flow "1.44E-03" m3/s. So this flow is per hour and 890 is the
        ' density.
        Data1.TubesidemassflowrateTextBox.Text = "4610"
        ' Specific heat, conductivity and viscosity together give the Prandtl number shown in the
        ' answers: 3223.8 × 0.0017 / 0.12 = 45.67.
        Data1.TubesidespecificheatcapacityTextBox.Text = "3223.8"
        Data1.TubesidethermalconductivityTextBox.Text = "0.12"
        Data1.TubesideviscocityTextBox.Text = "0.0017"
        Data1.TubesidedensityTextBox.Text = "890"
        Data1.TubesidePrandtlnumbeCheckBox.Checked = True
        Data1.TubesideFoulingfactorTextBox.Text = "0.00035"
        Data1.TubesidespecificgravityCheckBox.Checked = True
        Data1.TubesideIgnoreviscCheckBox.Checked = True

        ' The text 8.90E-01 is the density of 890 divided by 1000, written in the same scientific
        ' format the answers use.
        Data1.TubesidespecificgravityTextBox.Text = "8.90E-01"


        ' The shell fluid enters at 0 and leaves at its boiling point of 180. demoexample5 repeats
        ' this shell block line for line, except for a larger vapour flow.
        Data1.ComponentTextBox.Text = "O-Dichlorobenzene"
        Data1.STemperatureinTextBox.Text = "0"
        Data1.STemperatureoutTextBox.Text = "180"
        ' Shell vapour flow is given here, not solved for. Neither unknown-flow checkbox is set in
        ' this example, so the unknown-flow labels in GetExample1Answers get empty text.
        Data1.SvapourmassflowrateTextBox.Text = "4520"
        Data1.MolWtTextBox.Text = "147.01"
        Data1.SboilingpointextBox.Text = "180"
        ' Latent heat is what the shell side uses here, because SenterlatentheatdataRadioButton is
        ' set True a few lines below and the enthalpy option is set False.
        Data1.SlatentheatTextBox.Text = "268"
        Data1.SspecificheatcapacityTextBox.Text = "1250"
        Data1.SthermalconductivityTextBox.Text = "0.11"
        Data1.SfoulingfactorTextBox.Text = "0.00035"
        Data1.SviscocityTextBox.Text = "0.00045"
        Data1.SliquiddensityTextBox.Text = "1170"
        Data1.SvapourdensityTextBox.Text = "1.19"
        Data1.SChecktoCalculateprandtlnumberCheckBox.Checked = True
        Data1.SsurfacetensionTextBox.Text = "0.037"
        ' When radio buttons share a container and auto-check, setting one True clears the others.
        ' So in such a group the button set True last is the one that stays checked, and setting a
        ' button False never checks another.
        Data1.SenterlatentheatdataRadioButton.Checked = True
        Data1.SenterenthalpydataRadioButton.Checked = False
        ' Both tube-side heat-data options are set False, which leaves neither of them checked.
        ' That fits the tube fluid being a plain liquid here, and a user clicking an auto-check
        ' group could not reach this state.
        Data1.TubeSideLatentHeatRadioButton.Checked = False
        Data1.TubeSideEnthalpyRadioButton.Checked = False

        ' GetExample1Answers shows this assumed coefficient as "250.00". Its message figure of
        ' 7.316% is (268.29 − 250) / 250, taking the fouled coefficient 268.29.
        Data1.UoassTextBox.Text = "250"
        ' The answers show 35 tubes and 9 per pass. With 4 passes, 35 / 4 = 8.75, which becomes 9
        ' there, and 4 × 9 = 36 covers all 35 tubes.
        Data1.NooftubespassesTextBox.Text = "4"
        ' Bundle diameter 420 plus the clearance of 100 gives 520, the first value in the third
        ' column of example 1's iteration grid.
        Data1.BundlediameterTextBox.Text = "420"
        ' Diameters are in mm and the length is in m. Worked check: π/4 × 0.028² = 6.16E-04 m² is
        ' the tube cross-section shown in the answers, and π × 0.030 × 6 = 0.5655 is the
        ' "5.65E-01" area of one tube.
        Data1.TubeoutsidediameterTextBox.Text = "30"

        Data1.TubeinsidediameterTextBox.Text = "28"
        Data1.TubepitchTextBox.Text = "45"
        ' Gauge takes free text here. The other examples put 12, 22 or 20 in this box.
        Data1.TubegaugeTextBox.Text = "-"
        Data1.TubelengthTextBox.Text = "6"
        Data1.TubethicknessTextBox.Text = "2"
        Data1.TubematerialofconstructionTextBox.Text = "Carbon Steel"
        Data1.ThermalconductivityoftubematerialTextBox.Text = "55"
        ' Square arrangement and the number-of-tubes checkbox are set the same way in all five
        ' examples.
        Data1.TubearrangementsquareRadioButton.Checked = True
        Data1.numberoftubesCheckBox.Checked = True

        ' Example 1 chooses SmostinskisCorrelationRadioButton,
        ' PalenSmallModifiedZuberCorrelationRadioButton and TkernRadioButton as its True options.
        ' Because False assignments never check anything, the order only matters between buttons
        ' set True in the same group.
        Data1.SmostinskisCorrelationRadioButton.Checked = True
        Data1.SborishanskiCorrelationRadioButton.Checked = False
        Data1.ForsterZuberRadioButton.Checked = False
        Data1.CooperCorrelationRadioButton.Checked = False
        Data1.ShellEnterHTCRadioButton.Checked = False
        Data1.PalenSmallModifiedZuberCorrelationRadioButton.Checked = True
        Data1.ZuberRadioButton.Checked = False
        Data1.MostinskiRadioButton.Checked = False
        Data1.TGnielinskRadioButton.Checked = False
        Data1.TkernRadioButton.Checked = True
        Data1.TenternusseltnumberRadioButton.Checked = False
        Data1.EnterHeatTransferCoefficientRadioButton.Checked = False
        ' AmendDutyCheckBox is checked in every example.
        Data1.AmendDutyCheckBox.Checked = True
        ' The iteration limit equals the row count the answers add: 50 rows in GetExample1Answers,
        ' numbered 1 to 50.
        Data1.maximumnumberofiterationsTextBox.Text = "50"
        ' This 2 is the step by which the second grid column falls on each row in the answers:
        ' 840, 838, 836, and so on.
        Data1.reduceshelldiameterfactorTextBox.Text = "2"
        ' This 0.5 is the step of the third grid column: 520, 519.5, 519, and so on.
        Data1.reduceheighttoliquidlevelhfactorTextBox.Text = "0.5"
        Data1.clearencebetweentubebundletoliquidlevelTextBox.Text = "100"
        ' The fourth grid column is the second minus the third, for example 840 − 520 = 320. It
        ' first drops below this 250 at row 48, where 746 − 496.5 = 249.5, and that is why the
        ' warnings in GetExample1Answers start at iteration 48.
        Data1.freeboardfbrecommendrangeTextBox.Text = "250"
        Data1.UwithinTextBox.Text = "30"
        ' Every example uses 15 here. Each answer message ends with "Over Design is below 15%",
        ' and the overdesign figures shown (9.79, 6.58, 3.67, 6.55 and 1.46) are all below it.
        Data1.OverdesignTextBox.Text = "15"
        ' Installed is False in examples 1 and 5 and True in examples 2, 3 and 4.
        Data1.InstalledCheckBox.Checked = False
        Data1.TubepitchCheckBox.Checked = True

    End Function
    ''' <summary>
    ''' Second example: steam condenses in the tubes and the tube mass flow is solved for.
    ''' SvapourmassflowCheckBox is not set here, so it keeps its designer state, and
    ''' GetExample2Answers reads it.
    ''' </summary>
    Function demoexample2() As Object

        'Mainform
        Mainform.companyTextBox.Text = "Company Name"
        ' The item tag and revision differ from example 1. Like the other header text, they appear
        ' on no Calc2 figure.
        Mainform.ProjectnoTextBox.Text = "Project Number"
        Mainform.EngineerTextBox.Text = "Engineer name"
        Mainform.ItemtagTextBox.Text = "HECX-01"
        Mainform.RevisionnumberTextBox.Text = "Rev-XYZ"
        Mainform.ProjectnameTextBox.Text = "Organic liquid / Steam Kettle Reboiler"
        Mainform.ItemdescriptionTextBox.Text = "Thermal Analysis"
        'data1 form

        Data1.FrontendstationaryheadComboBox.Text = "TEMA - A type"
        Data1.rearendstationaryheadComboBox.Text = "TEMA - U type"

        ' The maximum tube-side drop of 3 shows up in GetExample2Answers as MaximumLabel1 "3" and
        ' as "3.00E+05 Pa", which is 3 × 100000.
        Data1.ShellsidecriticalpressureTextBox.Text = "38"
        Data1.SystemOperatingpressureShellsideTextBox.Text = "6"
        Data1.MaxtubesidePressureDropTextBox.Text = "3"
        Data1.TubesidecomponentTextBox.Text = "Steam"
        ' Inlet and outlet are both 115.2, so the tube side has no sensible temperature change.
        ' The heat given up comes from the enthalpy figure set below.
        Data1.Tubesidephysicalestatedata3ComboBox.Text = "Condensing vapour"
        Data1.TubesidetemperatureinTextBox.Text = "115.2"
        Data1.TubesidetemperatureoutTextBox.Text = "115.2"
        ' With this box True, GetExample2Answers makes the unknown-flow labels visible and shows
        ' "0.43" kg/s as the tube-side mass flow.
        Data1.TubesidemassflowratecalculateCheckBox.Checked = True
        ' Emptying the box leaves no figure beside the calculate option that could disagree with
        ' the flow the answers report.
        Data1.TubesidemassflowrateTextBox.Text = ""
        ' Prandtl check: 4240 × 0.0002427 / 0.684 = 1.504, shown as "1.5" in the answers. Examples
        ' 4 and 5 show the same 1.5.
        Data1.TubesidespecificheatcapacityTextBox.Text = "4240"
        Data1.TubesidethermalconductivityTextBox.Text = "0.684"
        Data1.TubesideviscocityTextBox.Text = "0.0002427"
        Data1.TubesidedensityTextBox.Text = "946.97"
        Data1.TubesidePrandtlnumbeCheckBox.Checked = True
        Data1.TubesideFoulingfactorTextBox.Text = "0.0002"
        Data1.TubesidespecificgravityCheckBox.Checked = True
        Data1.TubesideIgnoreviscCheckBox.Checked = True
        ' This option and the 2215.95 below are the tube-side heat data for this example. Examples
        ' 4 and 5 set the same option with their own figure.
        Data1.TubeSideEnthalpyRadioButton.Checked = True
        Data1.TubesideenthalpyatmeantemperatureTextBox.Text = "2215.95"

        Data1.SenterlatentheatdataRadioButton.Checked = True
        Data1.SenterenthalpydataRadioButton.Checked = False
        ' Setting TubeSideLatentHeatRadioButton False after the enthalpy option was set True
        ' cannot undo that True, whatever group the two share.
        Data1.TubeSideLatentHeatRadioButton.Checked = False

        Data1.ComponentTextBox.Text = "Organic liquid"
        ' The organic liquid heats from 15 to 56.1 and boils at 56.1, so its outlet temperature
        ' equals its boiling point, as in example 1.
        Data1.STemperatureinTextBox.Text = "15"
        Data1.STemperatureoutTextBox.Text = "56.1"
        Data1.SvapourmassflowrateTextBox.Text = "8000"
        Data1.MolWtTextBox.Text = "281.174"
        Data1.SboilingpointextBox.Text = "56.1"
        Data1.SlatentheatTextBox.Text = "326"
        Data1.SspecificheatcapacityTextBox.Text = "2510"
        Data1.SthermalconductivityTextBox.Text = "0.0136"
        Data1.SfoulingfactorTextBox.Text = "0.0001"
        Data1.SviscocityTextBox.Text = "0.0001"
        Data1.SliquiddensityTextBox.Text = "550"
        Data1.SvapourdensityTextBox.Text = "12.55"
        Data1.SChecktoCalculateprandtlnumberCheckBox.Checked = True
        Data1.SsurfacetensionTextBox.Text = "0.0097"

        ' Shown as "1,200.00" in the answers. Their 5.271% is (1263.25 − 1200) / 1200.
        Data1.UoassTextBox.Text = "1200"
        ' The answers show 68 tubes in 2 passes, which is 34 per pass.
        Data1.NooftubespassesTextBox.Text = "2"
        Data1.BundlediameterTextBox.Text = "420"

        ' Worked check: π/4 × 0.0195² = 2.99E-04 m² is the cross-section, π × 0.0254 × 2 = 0.1596
        ' is the "1.60E-01" area of one tube, and 34 × 2.99E-04 = 1.02E-02 is about the "1.00E-02"
        ' area per pass.
        Data1.TubeoutsidediameterTextBox.Text = "25.4"
        Data1.TubeinsidediameterTextBox.Text = "19.5"
        Data1.TubepitchTextBox.Text = "39"
        Data1.TubegaugeTextBox.Text = "12"
        Data1.TubelengthTextBox.Text = "2"
        Data1.TubethicknessTextBox.Text = "2.7686"
        Data1.TubematerialofconstructionTextBox.Text = "Carbon Steel"
        Data1.ThermalconductivityoftubematerialTextBox.Text = "45"
        Data1.TubearrangementsquareRadioButton.Checked = True
        Data1.numberoftubesCheckBox.Checked = True

        Data1.SmostinskisCorrelationRadioButton.Checked = False
        ' Shell boiling uses SborishanskiCorrelationRadioButton here. Examples 1, 3 and 5 set
        ' SmostinskisCorrelationRadioButton instead.
        Data1.SborishanskiCorrelationRadioButton.Checked = True
        Data1.ForsterZuberRadioButton.Checked = False
        Data1.CooperCorrelationRadioButton.Checked = False
        Data1.ShellEnterHTCRadioButton.Checked = False
        Data1.PalenSmallModifiedZuberCorrelationRadioButton.Checked = True
        Data1.ZuberRadioButton.Checked = False
        Data1.MostinskiRadioButton.Checked = False
        Data1.TGnielinskRadioButton.Checked = False
        Data1.TkernRadioButton.Checked = True
        Data1.TenternusseltnumberRadioButton.Checked = False
        ' TkernRadioButton was set True just above. If it shares a container with this button,
        ' this later True assignment is what leaves it unchecked.
        Data1.EnterHeatTransferCoefficientRadioButton.Checked = True
        ' The entered coefficient goes straight into GetExample2Answers as a tube-side coefficient
        ' of "8,000.00".
        Data1.TubeHeatTransferCoeTextBox.Text = "8000"
        Data1.AmendDutyCheckBox.Checked = True
        ' GetExample2Answers adds exactly 70 iteration rows to match this limit.
        Data1.maximumnumberofiterationsTextBox.Text = "70"
        Data1.reduceshelldiameterfactorTextBox.Text = "2"
        Data1.reduceheighttoliquidlevelhfactorTextBox.Text = "0.5"
        ' The clearance is 80 here, so the third grid column starts at 420 + 80 = 500 instead of
        ' example 1's 520.
        Data1.clearencebetweentubebundletoliquidlevelTextBox.Text = "80"
        Data1.freeboardfbrecommendrangeTextBox.Text = "250"
        Data1.UwithinTextBox.Text = "30"
        Data1.OverdesignTextBox.Text = "15"
        Data1.InstalledCheckBox.Checked = True
        Data1.TubepitchCheckBox.Checked = True

    End Function
    ''' <summary>
    ''' Third example, given in the unit set whose answers are labelled Btu/hr, ft2, lb/hr and ft.
    ''' Its shell side uses liquid and vapour enthalpies instead of a latent heat. The function name
    ''' is never assigned, so it returns Nothing and is called only for its effect on the forms.
    ''' </summary>
    Function demoexample3() As Object

        'Mainform
        Mainform.companyTextBox.Text = "Company Name"
        ' The header fields and the head types are independent property sets, so writing them in a
        ' different order from the other examples changes nothing.
        Mainform.ProjectnoTextBox.Text = "Project Number"
        Mainform.EngineerTextBox.Text = "Engineer name"
        Mainform.ItemtagTextBox.Text = "Item tag"
        Mainform.RevisionnumberTextBox.Text = "Rev-02"

        ' This is the only example with a T type rear head. The other four use U type.
        Data1.FrontendstationaryheadComboBox.Text = "TEMA - A type"
        Data1.rearendstationaryheadComboBox.Text = "TEMA - T type"

        Mainform.ProjectnameTextBox.Text = "Gasoline / Oil Reboiler"
        Mainform.ItemdescriptionTextBox.Text = "Gasoline / Oil Reboiler"
        'data1 form
        Data1.ShellsidecriticalpressureTextBox.Text = "290"
        Data1.SystemOperatingpressureShellsideTextBox.Text = "200"
        Data1.MaxtubesidePressureDropTextBox.Text = "10"
        Data1.TubesidecomponentTextBox.Text = "Oil"
        Data1.Tubesidephysicalestatedata3ComboBox.Text = "Liquid"
        ' Worked checks against GetExample3Answers: 0.77 × 41.12 / 0.12 = 263.85 is the Prandtl
        ' number, and 34700 / 55.56 = 624.55 is the volumetric flow in ft3/hr.
        Data1.TubesidetemperatureinTextBox.Text = "575"
        Data1.TubesidetemperatureoutTextBox.Text = "475"
        Data1.TubesidemassflowrateTextBox.Text = "34700"
        Data1.TubesidespecificheatcapacityTextBox.Text = "0.77"
        Data1.TubesidethermalconductivityTextBox.Text = "0.12"
        Data1.TubesideviscocityTextBox.Text = "41.12"
        Data1.TubesidedensityTextBox.Text = "55.56"
        Data1.TubesidePrandtlnumbeCheckBox.Checked = True
        Data1.TubesideFoulingfactorTextBox.Text = "0.002"
        Data1.TubesidespecificgravityCheckBox.Checked = True
        Data1.TubesideIgnoreviscCheckBox.Checked = True

        ' All three heat-data options start False. The shell enthalpy option is then set True
        ' further down, so the shell side is the only one with a heat-data choice.
        Data1.SenterlatentheatdataRadioButton.Checked = False
        Data1.TubeSideLatentHeatRadioButton.Checked = False
        Data1.TubeSideEnthalpyRadioButton.Checked = False

        Data1.ComponentTextBox.Text = "Gasoline"
        ' The shell inlet and outlet are both 400, so the shell side only changes phase. Its heat
        ' per unit mass comes from the liquid and vapour enthalpies, which differ by 385 − 290 =
        ' 95.
        Data1.STemperatureinTextBox.Text = "400"
        Data1.STemperatureoutTextBox.Text = "400"
        ' This is checked so the shell vapour flow is solved for. SvapourmassflowrateTextBox and
        ' SboilingpointextBox are not set in this example and keep their designer text.
        ' TubesidemassflowratecalculateCheckBox is not set either, and GetExample3Answers
        ' reads it too.
        Data1.SvapourmassflowCheckBox.Checked = True
        Data1.MolWtTextBox.Text = "114.23"
        ' This is set True after SenterlatentheatdataRadioButton was set False, so with auto-check
        ' it is the shell option that ends up checked.
        Data1.SenterenthalpydataRadioButton.Checked = True
        Data1.SenthalpyuofliquidatTextBox.Text = "290"
        Data1.SenthalpyofvapouratTextBox.Text = "385"
        Data1.SspecificheatcapacityTextBox.Text = "0.77"
        Data1.SthermalconductivityTextBox.Text = "0.078"
        Data1.SfoulingfactorTextBox.Text = "0.0005"
        Data1.SviscocityTextBox.Text = "1.46"
        Data1.SliquiddensityTextBox.Text = "44.4"
        Data1.SvapourdensityTextBox.Text = "2.51"
        Data1.SChecktoCalculateprandtlnumberCheckBox.Checked = True
        Data1.SsurfacetensionTextBox.Text = "0.00012"

        ' Shown as "70.00" in the answers. Their 3.457% is (72.42 − 70) / 70.
        Data1.UoassTextBox.Text = "70"
        ' Six passes with 52 tubes gives 9 per pass in the answers, since 52 / 6 = 8.67.
        Data1.NooftubespassesTextBox.Text = "6"
        ' The bundle diameter of 15.25 plus the clearance of 4 below gives the 19.25 that starts
        ' the third grid column.
        Data1.BundlediameterTextBox.Text = "15.25"

        ' Diameters are in inches and the length is in feet. Worked check: π/4 × (1.194/12)² =
        ' 7.78E-03 ft² is the cross-section, and π × (1.25/12) × 20 = 6.54 ft² is the area of one
        ' tube.
        Data1.TubeoutsidediameterTextBox.Text = "1.25"
        Data1.TubeinsidediameterTextBox.Text = "1.194"
        Data1.TubepitchTextBox.Text = "2.5"
        Data1.TubegaugeTextBox.Text = "22"
        Data1.TubelengthTextBox.Text = "20"
        Data1.TubethicknessTextBox.Text = "0.028"
        Data1.TubematerialofconstructionTextBox.Text = "Carbon Steel"
        Data1.ThermalconductivityoftubematerialTextBox.Text = "19"
        Data1.TubearrangementsquareRadioButton.Checked = True
        Data1.numberoftubesCheckBox.Checked = True

        Data1.SmostinskisCorrelationRadioButton.Checked = True
        Data1.SborishanskiCorrelationRadioButton.Checked = False
        Data1.ForsterZuberRadioButton.Checked = False
        Data1.CooperCorrelationRadioButton.Checked = False
        Data1.ShellEnterHTCRadioButton.Checked = False
        Data1.PalenSmallModifiedZuberCorrelationRadioButton.Checked = True
        Data1.ZuberRadioButton.Checked = False
        Data1.MostinskiRadioButton.Checked = False
        Data1.TGnielinskRadioButton.Checked = False
        Data1.TkernRadioButton.Checked = True
        Data1.TenternusseltnumberRadioButton.Checked = False
        Data1.EnterHeatTransferCoefficientRadioButton.Checked = False
        Data1.AmendDutyCheckBox.Checked = True
        ' GetExample3Answers adds exactly 60 rows to match this limit.
        Data1.maximumnumberofiterationsTextBox.Text = "60"
        ' The grid's second column falls by this 0.08 per row (32.42, 32.34, …) and the third
        ' column by the 0.02 below (19.25, 19.23, …).
        Data1.reduceshelldiameterfactorTextBox.Text = "0.08"
        Data1.reduceheighttoliquidlevelhfactorTextBox.Text = "0.02"
        Data1.clearencebetweentubebundletoliquidlevelTextBox.Text = "4"
        ' Against this freeboard of 10, the fourth grid column first drops below it at row 54,
        ' where 28.18 − 18.19 = 9.99. So the warnings run from iteration 54 to 60.
        Data1.freeboardfbrecommendrangeTextBox.Text = "10"
        Data1.UwithinTextBox.Text = "30"
        Data1.OverdesignTextBox.Text = "15"
        Data1.InstalledCheckBox.Checked = True
        Data1.TubepitchCheckBox.Checked = True
    End Function

    ''' <summary>
    ''' Fourth example, holding example 2's case restated in inches, feet, °F, psi and Btu units,
    ''' with its answers labelled in that unit set. Like the others, it returns Nothing because the
    ''' function name is never assigned.
    ''' </summary>
    Function demoexample4() As Object

        'Mainform
        Mainform.companyTextBox.Text = "Company Name"
        Mainform.ProjectnoTextBox.Text = "Project Number"
        Mainform.EngineerTextBox.Text = "Engineer name"
        Mainform.ItemtagTextBox.Text = "HEX02549"
        Mainform.RevisionnumberTextBox.Text = "Rev-01"
        Mainform.ProjectnameTextBox.Text = "Organic liquid / Steam Kettle Reboiler"
        Mainform.ItemdescriptionTextBox.Text = "Thermal Analysis"
        'data1 form

        Data1.FrontendstationaryheadComboBox.Text = "TEMA - A type"
        Data1.rearendstationaryheadComboBox.Text = "TEMA - U type"

        ' These are example 2's 38, 6 and 3 multiplied by about 14.5038. For instance, 6 × 14.5038
        ' = 87.02.
        Data1.ShellsidecriticalpressureTextBox.Text = "551.1"
        Data1.SystemOperatingpressureShellsideTextBox.Text = "87.02"
        Data1.MaxtubesidePressureDropTextBox.Text = "43.51"
        Data1.TubesidecomponentTextBox.Text = "Steam"
        Data1.Tubesidephysicalestatedata3ComboBox.Text = "Condensing vapour"
        ' 115.2 × 1.8 + 32 = 239.36, written as 239.4. It is the same isothermal condensing tube
        ' side as example 2.
        Data1.TubesidetemperatureinTextBox.Text = "239.4"
        Data1.TubesidetemperatureoutTextBox.Text = "239.4"
        ' As in example 2, this box is set and the flow box is emptied, so GetExample4Answers
        ' shows a solved tube flow of "3,417.33" lb/hr.
        Data1.TubesidemassflowratecalculateCheckBox.Checked = True
        Data1.TubesidemassflowrateTextBox.Text = ""
        ' These are example 2's tube properties converted. For example, 4240 / 4186.8 = 1.013 and
        ' 946.97 × 0.062428 = 59.12. The Prandtl number 1.013 × 0.5871 / 0.3952 = 1.505 stays at
        ' "1.5" because it has no units.
        Data1.TubesidespecificheatcapacityTextBox.Text = "1.013"
        Data1.TubesidethermalconductivityTextBox.Text = "0.3952"
        Data1.TubesideviscocityTextBox.Text = "0.5871"
        Data1.TubesidedensityTextBox.Text = "59.12"
        Data1.TubesidePrandtlnumbeCheckBox.Checked = True
        ' The fouling factor is example 2's 0.0002 × 5.678 = 0.001136. The shell value of
        ' 0.0005678 below is 0.0001 × 5.678 in the same way.
        Data1.TubesideFoulingfactorTextBox.Text = "0.001136"
        Data1.TubesidespecificgravityCheckBox.Checked = True
        Data1.TubesideIgnoreviscCheckBox.Checked = True
        Data1.TubeSideEnthalpyRadioButton.Checked = True
        ' 2215.95 / 2.326 = 952.7, example 2's enthalpy per unit mass in the other unit set. The
        ' latent heat 140.2 below is 326 / 2.326.
        Data1.TubesideenthalpyatmeantemperatureTextBox.Text = "952.7"

        Data1.SenterlatentheatdataRadioButton.Checked = True
        Data1.SenterenthalpydataRadioButton.Checked = False
        Data1.TubeSideLatentHeatRadioButton.Checked = False

        Data1.ComponentTextBox.Text = "Organic liquid"
        ' 15 × 1.8 + 32 = 59 and 56.1 × 1.8 + 32 = 132.98, written as 133. The vapour flow of
        ' 17640 is about 8000 × 2.20462.
        Data1.STemperatureinTextBox.Text = "59"
        Data1.STemperatureoutTextBox.Text = "133"
        Data1.SvapourmassflowrateTextBox.Text = "17640"
        Data1.MolWtTextBox.Text = "281.174"
        Data1.SboilingpointextBox.Text = "133"
        Data1.SlatentheatTextBox.Text = "140.2"
        Data1.SspecificheatcapacityTextBox.Text = "0.5995"
        Data1.SthermalconductivityTextBox.Text = "0.007858"
        Data1.SfoulingfactorTextBox.Text = "0.0005678"
        Data1.SviscocityTextBox.Text = "0.2419"
        Data1.SliquiddensityTextBox.Text = "34.34"
        Data1.SvapourdensityTextBox.Text = "0.7835"
        Data1.SChecktoCalculateprandtlnumberCheckBox.Checked = True
        ' 9.7 is example 2's surface tension of 0.0097 multiplied by 1000.
        Data1.SsurfacetensionTextBox.Text = "9.7"

        ' 1200 / 5.678 = 211.3, shown as "211.30" in the answers. Their 5.277% is (222.45 − 211.3)
        ' / 211.3.
        Data1.UoassTextBox.Text = "211.3"
        Data1.NooftubespassesTextBox.Text = "2"
        ' 420 / 25.4 = 16.54. Adding the clearance of 4 gives the 20.54 that starts the third grid
        ' column.
        Data1.BundlediameterTextBox.Text = "16.54"

        ' Tube sizes come from example 2 divided by 25.4: 25.4 → 1, 19.5 → 0.7677, 39 → 1.535 and
        ' 2.7686 → 0.109. The length of 6.562 is 2 / 0.3048.
        Data1.TubeoutsidediameterTextBox.Text = "1"
        Data1.TubeinsidediameterTextBox.Text = "0.7677"
        Data1.TubepitchTextBox.Text = "1.535"
        Data1.TubegaugeTextBox.Text = "12"
        Data1.TubelengthTextBox.Text = "6.562"
        Data1.TubethicknessTextBox.Text = "0.109"
        Data1.TubematerialofconstructionTextBox.Text = "Carbon Steel"
        ' 45 / 1.7307 = 26, the tube-wall conductivity of example 2 in this unit set.
        Data1.ThermalconductivityoftubematerialTextBox.Text = "26"
        Data1.TubearrangementsquareRadioButton.Checked = True
        Data1.numberoftubesCheckBox.Checked = True

        Data1.SmostinskisCorrelationRadioButton.Checked = False
        Data1.SborishanskiCorrelationRadioButton.Checked = True
        Data1.ForsterZuberRadioButton.Checked = False
        Data1.CooperCorrelationRadioButton.Checked = False
        Data1.ShellEnterHTCRadioButton.Checked = False
        Data1.PalenSmallModifiedZuberCorrelationRadioButton.Checked = True
        Data1.ZuberRadioButton.Checked = False
        Data1.MostinskiRadioButton.Checked = False
        Data1.TGnielinskRadioButton.Checked = False
        Data1.TkernRadioButton.Checked = True
        Data1.TenternusseltnumberRadioButton.Checked = False
        Data1.EnterHeatTransferCoefficientRadioButton.Checked = True
        ' 8000 / 5.678 = 1409, which GetExample4Answers shows as "1,409.00".
        Data1.TubeHeatTransferCoeTextBox.Text = "1409"
        Data1.AmendDutyCheckBox.Checked = True
        ' The limit is 80, not example 2's 70, so GetExample4Answers adds 80 rows.
        Data1.maximumnumberofiterationsTextBox.Text = "80"
        ' The same steps, clearance and freeboard are used as in example 3. The fourth grid column
        ' first falls below 10 at row 76, where 29 − 19.04 = 9.96, so the warnings cover
        ' iterations 76 to 80.
        Data1.reduceshelldiameterfactorTextBox.Text = "0.08"
        Data1.reduceheighttoliquidlevelhfactorTextBox.Text = "0.02"
        Data1.clearencebetweentubebundletoliquidlevelTextBox.Text = "4"
        Data1.freeboardfbrecommendrangeTextBox.Text = "10"
        Data1.UwithinTextBox.Text = "30"
        Data1.OverdesignTextBox.Text = "15"
        Data1.InstalledCheckBox.Checked = True
        Data1.TubepitchCheckBox.Checked = True

    End Function

    ''' <summary>
    ''' Fifth example, combining example 2's condensing-steam tube side with example 1's shell fluid
    ''' at a larger vapour flow of 10520. Like the others, it returns Nothing and is called only for
    ''' its effect on the forms.
    ''' </summary>
    Function demoexample5() As Object

        'Mainform
        Mainform.companyTextBox.Text = "Company Name"
        Mainform.ProjectnoTextBox.Text = "Project Number"
        Mainform.EngineerTextBox.Text = "Engineer name"
        Mainform.ItemtagTextBox.Text = "HECX-01"
        Mainform.RevisionnumberTextBox.Text = "Rev-XYZ"
        Mainform.ProjectnameTextBox.Text = "O-Dichlorobenzene / Steam Kettle Reboiler"
        Mainform.ItemdescriptionTextBox.Text = "Thermal Analysis"
        'data1 form

        Data1.FrontendstationaryheadComboBox.Text = "TEMA - A type"
        Data1.rearendstationaryheadComboBox.Text = "TEMA - U type"

        ' This tube-side block copies demoexample2's values line for line. Changing one without
        ' the other makes examples 2 and 5 diverge.
        Data1.ShellsidecriticalpressureTextBox.Text = "38"
        Data1.SystemOperatingpressureShellsideTextBox.Text = "6"
        Data1.MaxtubesidePressureDropTextBox.Text = "3"
        Data1.TubesidecomponentTextBox.Text = "Steam"
        Data1.Tubesidephysicalestatedata3ComboBox.Text = "Condensing vapour"
        Data1.TubesidetemperatureinTextBox.Text = "115.2"
        Data1.TubesidetemperatureoutTextBox.Text = "115.2"
        Data1.TubesidemassflowratecalculateCheckBox.Checked = True
        Data1.TubesidemassflowrateTextBox.Text = ""
        Data1.TubesidespecificheatcapacityTextBox.Text = "4240"
        Data1.TubesidethermalconductivityTextBox.Text = "0.684"
        Data1.TubesideviscocityTextBox.Text = "0.0002427"
        Data1.TubesidedensityTextBox.Text = "946.97"
        Data1.TubesidePrandtlnumbeCheckBox.Checked = True
        Data1.TubesideFoulingfactorTextBox.Text = "0.0002"
        Data1.TubesidespecificgravityCheckBox.Checked = True
        Data1.TubesideIgnoreviscCheckBox.Checked = True
        Data1.TubeSideEnthalpyRadioButton.Checked = True
        Data1.TubesideenthalpyatmeantemperatureTextBox.Text = "2215.95"

        Data1.SenterlatentheatdataRadioButton.Checked = True
        Data1.SenterenthalpydataRadioButton.Checked = False
        Data1.TubeSideLatentHeatRadioButton.Checked = False

        Data1.ComponentTextBox.Text = "O-Dichlorobenzene"
        Data1.STemperatureinTextBox.Text = "0"
        Data1.STemperatureoutTextBox.Text = "180"
        ' This is the only shell value that differs from example 1: 10520 here against 4520 there.
        Data1.SvapourmassflowrateTextBox.Text = "10520"
        Data1.MolWtTextBox.Text = "147.01"
        Data1.SboilingpointextBox.Text = "180"
        Data1.SlatentheatTextBox.Text = "268"
        Data1.SspecificheatcapacityTextBox.Text = "1250"
        Data1.SthermalconductivityTextBox.Text = "0.11"
        Data1.SfoulingfactorTextBox.Text = "0.00035"
        Data1.SviscocityTextBox.Text = "0.00045"
        Data1.SliquiddensityTextBox.Text = "1170"
        Data1.SvapourdensityTextBox.Text = "1.19"
        Data1.SChecktoCalculateprandtlnumberCheckBox.Checked = True
        Data1.SsurfacetensionTextBox.Text = "0.037"

        ' The assumed coefficient of 950 is above the fouled figure of 903.66 that the answers
        ' report. (903.66 − 950) / 950 = −4.878% is the negative gap in GetExample5Answers'
        ' message.
        Data1.UoassTextBox.Text = "950"
        ' Four passes with 12 tubes gives 3 per pass in the answers.
        Data1.NooftubespassesTextBox.Text = "4"
        Data1.BundlediameterTextBox.Text = "420"
        Data1.TubeoutsidediameterTextBox.Text = "30"

        ' Worked check: π/4 × 0.0282² = 6.25E-04 m² and π × 0.030 × 4.8 = 0.4524, the "4.52E-01"
        ' area of one tube.
        Data1.TubeinsidediameterTextBox.Text = "28.2"
        Data1.TubepitchTextBox.Text = "45"
        Data1.TubegaugeTextBox.Text = "20"
        Data1.TubelengthTextBox.Text = "4.8"
        Data1.TubethicknessTextBox.Text = "0.889"
        Data1.TubematerialofconstructionTextBox.Text = "Carbon Steel"
        Data1.ThermalconductivityoftubematerialTextBox.Text = "55"
        Data1.TubearrangementsquareRadioButton.Checked = True
        Data1.numberoftubesCheckBox.Checked = True

        ' This is the only example with PalenSmallModifiedZuberCorrelationRadioButton and
        ' TkernRadioButton both False. It sets MostinskiRadioButton and TGnielinskRadioButton True
        ' instead.
        Data1.SmostinskisCorrelationRadioButton.Checked = True
        Data1.SborishanskiCorrelationRadioButton.Checked = False
        Data1.ForsterZuberRadioButton.Checked = False
        Data1.CooperCorrelationRadioButton.Checked = False
        Data1.ShellEnterHTCRadioButton.Checked = False
        Data1.PalenSmallModifiedZuberCorrelationRadioButton.Checked = False
        Data1.ZuberRadioButton.Checked = False
        Data1.MostinskiRadioButton.Checked = True
        Data1.TGnielinskRadioButton.Checked = True
        Data1.TkernRadioButton.Checked = False
        Data1.TenternusseltnumberRadioButton.Checked = False
        Data1.EnterHeatTransferCoefficientRadioButton.Checked = False
        Data1.AmendDutyCheckBox.Checked = True
        ' GetExample5Answers adds 50 rows, matching this limit.
        Data1.maximumnumberofiterationsTextBox.Text = "50"
        Data1.reduceshelldiameterfactorTextBox.Text = "2"
        Data1.reduceheighttoliquidlevelhfactorTextBox.Text = "0.5"
        Data1.clearencebetweentubebundletoliquidlevelTextBox.Text = "100"
        Data1.freeboardfbrecommendrangeTextBox.Text = "250"
        Data1.UwithinTextBox.Text = "30"
        Data1.OverdesignTextBox.Text = "15"
        Data1.InstalledCheckBox.Checked = False
        Data1.TubepitchCheckBox.Checked = True

    End Function

    ''' <summary>
    ''' Writes example 1's expected results into Calc2 as fixed strings, with metric unit labels, a
    ''' green message, 50 iteration rows and three freeboard warnings. The function name is never
    ''' assigned, so it returns Nothing.
    ''' </summary>
    Function GetExample1Answers() As Object
        ' Visibility follows the two unknown-flow checkboxes as they currently stand on Data1.
        If ((Data1.TubesidemassflowratecalculateCheckBox.Checked = True) Or (Data1.SvapourmassflowCheckBox.Checked = True)) Then
            Calc2.UnknownmassflowLabel1.Visible = True
            Calc2.UnknownmassflowLabel2.Visible = True
            Calc2.UnkownmassflowLabel.Visible = True
        Else
            Calc2.UnknownmassflowLabel1.Visible = False
            Calc2.UnknownmassflowLabel2.Visible = False
            Calc2.UnkownmassflowLabel.Visible = False
        End If
        ' Example 5 shows the same 6.27 m/s, and both examples use the same shell fluid figures.
        Calc2.MaximumallowablevelocityshellsideLabel1.Text = "6.27"
        Calc2.MaximumallowablevelocityshellsideLabel2.Text = "m/s"
        ' Heat flux check: 650.2 / 19.35 = 33.60, the value set in HeatfluxLabel1 below.
        Calc2.DutyLabel1.Text = "650.2"
        Calc2.AreaLabel1.Text = "19.35"
        Calc2.AreaofonetubeLabel1.Text = "5.65E-01"
        Calc2.TubecrosssectionalareaLabel1.Text = "6.16E-04"
        Calc2.AreaperpassLabel1.Text = "5.27E-03"
        Calc2.LMTDLabel1.Text = "134.44"
        Calc2.TubesideheattranssfercoefficinetLabel1.Text = "393.58"
        ' 4610 / 3600 / 890 = 1.44E-03 m3/s. The velocity is the mass flux over 3600 and the
        ' density: 875177.98 / 3600 / 890 = 0.273.
        Calc2.TubesidevolumetricflowLabel1.Text = "1.44E-03"
        Calc2.TubesidevelocityLabel1.Text = "2.73E-01"
        Calc2.TubesidemassfluxLabel1.Text = "875,177.98"
        ' Reynolds check: 875177.98 / 3600 × 0.028 / 0.0017 = 4004, shown as 4.00E+03.
        Calc2.TubesidereynoldsnumberLabel1.Text = "4.00E+03"
        Calc2.TubesideprandtlnumberLabel1.Text = "45.67"
        ' Example 1 solves for no temperature or flow, so these texts are emptied. That leaves
        ' them blank whether or not the visibility test above shows them.
        Calc2.UnkowntemperatureLabel.Text = ""
        Calc2.UnknowntemperatureLabel1.Text = ""
        Calc2.UnkownmassflowLabel.Text = ""
        Calc2.UnknownmassflowLabel1.Text = ""
        Calc2.NumberoftubesLabel1.Text = "35"
        Calc2.NumberoftubesperpassLabel1.Text = "9"
        Calc2.NooftubepassesLabel.Text = "4"
        Calc2.CalculatedtubelengthLabel1.Text = "6"
        Calc2.DutyUnitLabel.Text = "kW"
        Calc2.AreaLabel2.Text = "m2"
        Calc2.AreaofonetubeLabel2.Text = "m2"
        Calc2.TubecrosssectionalareaLabel2.Text = "m2"
        Calc2.AreaperpassLabel2.Text = "m2"
        Calc2.TubesideheattransfercoeffficientLabel2.Text = "W/m2'K"
        Calc2.TubesidevolumetricflowLabel2.Text = "m3/s"
        Calc2.TubesidevelocityLabel2.Text = "m/s"
        Calc2.TubesidemassfluxLabel2.Text = "kg/hr m2"
        Calc2.calculatedtubelengthLabel2.Text = "m"
        Calc2.UnknownmassflowLabel2.Text = ""
        ' The clean, fouled, assumed and required coefficients feed the figures below. Dirt
        ' factor: 1/268.29 − 1/333.08 = 0.000725. Overdesign: (268.29 − 244.36) / 244.36 = 9.79%.
        ' Oversurface: 333.08 / 244.36 − 1 = 36.31%.
        Calc2.CleanLabel1.Text = "333.08"
        Calc2.FouledLabel1.Text = "268.29"
        Calc2.AssumedLabel1.Text = "250.00"
        Calc2.RequiredULabel.Text = "244.36"
        Calc2.DirtfactorLabel1.Text = "0.000725"
        Calc2.OverdesignLabel.Text = "9.79%"
        Calc2.OversurfaceLabel.Text = "36.31%"
        Calc2.HeattransfercoefficientLabel2.Text = "3828.38"
        ' The maximum critical heat flux of 73.27 sits well above the actual flux of 33.60 set
        ' next.
        Calc2.MaximumcriticalheatfluxLabel1.Text = "73.27"
        Calc2.HeatfluxLabel1.Text = "33.60"
        ' 531.78 Pa / 100000 = 5.32E-03, so CalculatedLabel1 and MaximumLabel1 hold the drop in
        ' bar. "1.00E+06 Pa" is the maximum of 10 × 100000.
        Calc2.tubepressuredroplabel.Text = "531.78 Pa"
        Calc2.CalculatedLabel1.Text = "5.32E-03"
        Calc2.tubesidepressuredropmaxLabel.Text = "1.00E+06 Pa"
        Calc2.MaximumLabel1.Text = "10"
        Calc2.PressuredropfrictionfactorTextBox.Text = "9.93E-03"
        ' The text is built by concatenation with vbCrLf breaks. The blank lines come from the
        ' repeated vbCrLf between the two halves.
        Calc2.MsgLabel.Text = "Calculated overall coefficient is 7.316% - within Assumed Value" + vbCrLf _
                                        + "Overall Design Coefficient (Calculated) >= Overall Design Coefficient (Required)" + vbCrLf _
                                        + "Theramlly acceptable" + vbCrLf + vbCrLf + _
                                        vbCrLf + "Tube side pressure drop is within range" + vbCrLf + "Over Design is below 15%"
        Calc2.MsgLabel.ForeColor = Color.Green

        ' Rows.Add appends, so these rows follow any rows already in the grid. In each row the
        ' fourth value is the second minus the third, for example 840 − 520 = 320.
        Calc2.DataGridView1.Rows.Add("1", "840", "520", "320", "2.45", "0.431", "2")
        Calc2.DataGridView1.Rows.Add("2", "838", "519.5", "318.5", "2.44", "0.432", "2")
        Calc2.DataGridView1.Rows.Add("3", "836", "519", "317", "2.43", "0.434", "2")
        Calc2.DataGridView1.Rows.Add("4", "834", "518.5", "315.5", "2.43", "0.435", "2")
        Calc2.DataGridView1.Rows.Add("5", "832", "518", "314", "2.42", "0.436", "2")
        Calc2.DataGridView1.Rows.Add("6", "830", "517.5", "312.5", "2.41", "0.437", "2")
        Calc2.DataGridView1.Rows.Add("7", "828", "517", "311", "2.41", "0.439", "2")
        Calc2.DataGridView1.Rows.Add("8", "826", "516.5", "309.5", "2.4", "0.44", "2")
        Calc2.DataGridView1.Rows.Add("9", "824", "516", "308", "2.39", "0.441", "2")
        Calc2.DataGridView1.Rows.Add("10", "822", "515.5", "306.5", "2.38", "0.442", "2")
        Calc2.DataGridView1.Rows.Add("11", "820", "515", "305", "2.38", "0.444", "2")
        Calc2.DataGridView1.Rows.Add("12", "818", "514.5", "303.5", "2.37", "0.445", "2")
        Calc2.DataGridView1.Rows.Add("13", "816", "514", "302", "2.36", "0.446", "2")
        Calc2.DataGridView1.Rows.Add("14", "814", "513.5", "300.5", "2.36", "0.448", "2")
        Calc2.DataGridView1.Rows.Add("15", "812", "513", "299", "2.35", "0.449", "2")
        Calc2.DataGridView1.Rows.Add("16", "810", "512.5", "297.5", "2.34", "0.45", "2")
        Calc2.DataGridView1.Rows.Add("17", "808", "512", "296", "2.34", "0.452", "2")
        Calc2.DataGridView1.Rows.Add("18", "806", "511.5", "294.5", "2.33", "0.453", "2")
        Calc2.DataGridView1.Rows.Add("19", "804", "511", "293", "2.32", "0.454", "2")
        Calc2.DataGridView1.Rows.Add("20", "802", "510.5", "291.5", "2.31", "0.456", "2")
        Calc2.DataGridView1.Rows.Add("21", "800", "510", "290", "2.31", "0.457", "2")
        Calc2.DataGridView1.Rows.Add("22", "798", "509.5", "288.5", "2.3", "0.459", "2")
        Calc2.DataGridView1.Rows.Add("23", "796", "509", "287", "2.29", "0.46", "2")
        Calc2.DataGridView1.Rows.Add("24", "794", "508.5", "285.5", "2.29", "0.462", "2")
        Calc2.DataGridView1.Rows.Add("25", "792", "508", "284", "2.28", "0.463", "2")
        Calc2.DataGridView1.Rows.Add("26", "790", "507.5", "282.5", "2.27", "0.464", "2")
        Calc2.DataGridView1.Rows.Add("27", "788", "507", "281", "2.26", "0.466", "2")
        Calc2.DataGridView1.Rows.Add("28", "786", "506.5", "279.5", "2.26", "0.467", "2")
        Calc2.DataGridView1.Rows.Add("29", "784", "506", "278", "2.25", "0.469", "2")
        Calc2.DataGridView1.Rows.Add("30", "782", "505.5", "276.5", "2.24", "0.47", "2")
        Calc2.DataGridView1.Rows.Add("31", "780", "505", "275", "2.24", "0.472", "2")
        Calc2.DataGridView1.Rows.Add("32", "778", "504.5", "273.5", "2.23", "0.473", "2")
        Calc2.DataGridView1.Rows.Add("33", "776", "504", "272", "2.22", "0.475", "2")
        Calc2.DataGridView1.Rows.Add("34", "774", "503.5", "270.5", "2.21", "0.476", "2")
        Calc2.DataGridView1.Rows.Add("35", "772", "503", "269", "2.21", "0.478", "2")
        Calc2.DataGridView1.Rows.Add("36", "770", "502.5", "267.5", "2.2", "0.48", "2")
        Calc2.DataGridView1.Rows.Add("37", "768", "502", "266", "2.19", "0.481", "2")
        Calc2.DataGridView1.Rows.Add("38", "766", "501.5", "264.5", "2.19", "0.483", "2")
        Calc2.DataGridView1.Rows.Add("39", "764", "501", "263", "2.18", "0.484", "2")
        Calc2.DataGridView1.Rows.Add("40", "762", "500.5", "261.5", "2.17", "0.486", "2")
        Calc2.DataGridView1.Rows.Add("41", "760", "500", "260", "2.16", "0.488", "2")
        Calc2.DataGridView1.Rows.Add("42", "758", "499.5", "258.5", "2.16", "0.489", "2")
        Calc2.DataGridView1.Rows.Add("43", "756", "499", "257", "2.15", "0.491", "2")
        Calc2.DataGridView1.Rows.Add("44", "754", "498.5", "255.5", "2.14", "0.493", "2")
        Calc2.DataGridView1.Rows.Add("45", "752", "498", "254", "2.13", "0.494", "2")
        Calc2.DataGridView1.Rows.Add("46", "750", "497.5", "252.5", "2.13", "0.496", "2")
        Calc2.DataGridView1.Rows.Add("47", "748", "497", "251", "2.12", "0.498", "2")
        Calc2.DataGridView1.Rows.Add("48", "746", "496.5", "249.5", "2.11", "0.5", "2")
        Calc2.DataGridView1.Rows.Add("49", "744", "496", "248", "2.1", "0.501", "2")
        Calc2.DataGridView1.Rows.Add("50", "742", "495.5", "246.5", "2.1", "0.503", "2")
        ' Rows.Item is zero-based, so index 46 selects the row labelled 47. That is the last row
        ' whose fourth value, 251, is not below 250.
        Calc2.DataGridView1.Rows.Item(46).Selected = True
        ' Items.Add appends to the list. The three warnings match rows 48 to 50, whose fourth
        ' values are 249.5, 248 and 246.5.
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 48 ,Fb is below the recommended range of 250 mm")
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 49 ,Fb is below the recommended range of 250 mm")
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 50 ,Fb is below the recommended range of 250 mm")

    End Function

    ''' <summary>
    ''' Writes example 2's expected results into Calc2 as fixed strings, including the solved
    ''' tube-side mass flow, 70 iteration rows and nine freeboard warnings. Like the other answer
    ''' functions, it returns Nothing.
    ''' </summary>
    Function GetExample2Answers() As Object
        ' demoexample2 checks TubesidemassflowratecalculateCheckBox, so after it runs this test
        ' makes the three unknown-flow labels visible.
        If ((Data1.TubesidemassflowratecalculateCheckBox.Checked = True) Or (Data1.SvapourmassflowCheckBox.Checked = True)) Then
            Calc2.UnknownmassflowLabel1.Visible = True
            Calc2.UnknownmassflowLabel2.Visible = True
            Calc2.UnkownmassflowLabel.Visible = True
        Else
            Calc2.UnknownmassflowLabel1.Visible = False
            Calc2.UnknownmassflowLabel2.Visible = False
            Calc2.UnkownmassflowLabel.Visible = False
        End If
        Calc2.MaximumallowablevelocityshellsideLabel1.Text = "1.31"
        Calc2.MaximumallowablevelocityshellsideLabel2.Text = "m/s"
        ' Heat flux check: 1001.38 / 10.72 = 93.41, matching HeatfluxLabel1.
        Calc2.DutyLabel1.Text = "1001.38"
        Calc2.AreaLabel1.Text = "10.72"
        Calc2.AreaofonetubeLabel1.Text = "1.60E-01"
        Calc2.TubecrosssectionalareaLabel1.Text = "2.99E-04"
        Calc2.AreaperpassLabel1.Text = "1.00E-02"
        Calc2.LMTDLabel1.Text = "77.85"
        ' This is the 8000 entered in demoexample2, formatted with a thousands comma and two
        ' decimals.
        Calc2.TubesideheattranssfercoefficinetLabel1.Text = "8,000.00"
        Calc2.TubesidevolumetricflowLabel1.Text = "4.55E-02"
        ' Velocity check: 154533.05 / 3600 / 946.97 = 0.0453. Reynolds check: 154533.05 / 3600 ×
        ' 0.0195 / 0.0002427 = 3449, shown as 3.45E+03.
        Calc2.TubesidevelocityLabel1.Text = "4.53E-02"
        Calc2.TubesidemassfluxLabel1.Text = "154,533.05"
        Calc2.TubesidereynoldsnumberLabel1.Text = "3.45E+03"
        Calc2.TubesideprandtlnumberLabel1.Text = "1.5"
        Calc2.UnkowntemperatureLabel.Text = ""
        Calc2.UnknowntemperatureLabel1.Text = ""
        ' The caption names which flow was solved. GetExample3Answers puts the shell-side caption
        ' here instead.
        Calc2.UnkownmassflowLabel.Text = "Tube side mass flow rate"
        Calc2.UnknownmassflowLabel1.Text = "0.43"
        Calc2.NumberoftubesLabel1.Text = "68"
        Calc2.NumberoftubesperpassLabel1.Text = "34"
        Calc2.NooftubepassesLabel.Text = "2"
        Calc2.CalculatedtubelengthLabel1.Text = "2"
        Calc2.DutyUnitLabel.Text = "kW"
        Calc2.AreaLabel2.Text = "m2"
        Calc2.AreaofonetubeLabel2.Text = "m2"
        Calc2.TubecrosssectionalareaLabel2.Text = "m2"
        Calc2.AreaperpassLabel2.Text = "m2"
        Calc2.TubesideheattransfercoeffficientLabel2.Text = "W/m2'K"
        Calc2.TubesidevolumetricflowLabel2.Text = "m3/s"
        Calc2.TubesidevelocityLabel2.Text = "m/s"
        Calc2.TubesidemassfluxLabel2.Text = "kg/hr m2"
        Calc2.calculatedtubelengthLabel2.Text = "m"
        Calc2.UnknownmassflowLabel2.Text = "kg/s"
        ' Dirt factor: 1/1263.25 − 1/2319.66 = 0.000361. Overdesign: (1263.25 − 1185.27) / 1185.27
        ' = 6.58%. Oversurface: 2319.66 / 1185.27 − 1 = 95.71%.
        Calc2.CleanLabel1.Text = "2,319.66"
        Calc2.FouledLabel1.Text = "1,263.25"
        Calc2.AssumedLabel1.Text = "1,200.00"
        Calc2.RequiredULabel.Text = "1185.27"
        Calc2.DirtfactorLabel1.Text = "0.000361"
        Calc2.OverdesignLabel.Text = "6.58%"
        Calc2.OversurfaceLabel.Text = "95.71%"
        Calc2.HeattransfercoefficientLabel2.Text = "5,163.26"
        Calc2.MaximumcriticalheatfluxLabel1.Text = "125.24"
        Calc2.HeatfluxLabel1.Text = "93.41"
        ' 7.78 Pa / 100000 = 7.78E-05 bar, set in CalculatedLabel1. The maximum is 3 × 100000 =
        ' 3.00E+05 Pa.
        Calc2.tubepressuredroplabel.Text = "7.78 Pa"
        Calc2.CalculatedLabel1.Text = "7.78E-05"
        Calc2.tubesidepressuredropmaxLabel.Text = "3.00E+05 Pa"
        Calc2.MaximumLabel1.Text = "3"
        Calc2.PressuredropfrictionfactorTextBox.Text = "4.64E-03"
        Calc2.MsgLabel.Text = "Calculated overall coefficient is 5.271% - within Assumed Value" + vbCrLf _
                                                + "Overall Design Coefficient (Calculated) >= Overall Design Coefficient (Required)" + vbCrLf _
                                                + "Theramlly acceptable" + vbCrLf + vbCrLf + _
                                                vbCrLf + "Tube side pressure drop is within range" + vbCrLf + "Over Design is below 15%"
        Calc2.MsgLabel.ForeColor = Color.Green

        ' The third column starts at 500, which is 420 plus example 2's clearance of 80. The
        ' fourth column is again the second minus the third.
        Calc2.DataGridView1.Rows.Add("1", "840", "500", "340", "0.82", "0.215", "1")
        Calc2.DataGridView1.Rows.Add("2", "838", "499.5", "338.5", "0.82", "0.215", "1")
        Calc2.DataGridView1.Rows.Add("3", "836", "499", "337", "0.82", "0.216", "1")
        Calc2.DataGridView1.Rows.Add("4", "834", "498.5", "335.5", "0.82", "0.216", "1")
        Calc2.DataGridView1.Rows.Add("5", "832", "498", "334", "0.82", "0.217", "1")
        Calc2.DataGridView1.Rows.Add("6", "830", "497.5", "332.5", "0.81", "0.218", "1")
        Calc2.DataGridView1.Rows.Add("7", "828", "497", "331", "0.81", "0.218", "1")
        Calc2.DataGridView1.Rows.Add("8", "826", "496.5", "329.5", "0.81", "0.219", "1")
        Calc2.DataGridView1.Rows.Add("9", "824", "496", "328", "0.81", "0.22", "1")
        Calc2.DataGridView1.Rows.Add("10", "822", "495.5", "326.5", "0.8", "0.22", "1")
        Calc2.DataGridView1.Rows.Add("11", "820", "495", "325", "0.8", "0.221", "1")
        Calc2.DataGridView1.Rows.Add("12", "818", "494.5", "323.5", "0.8", "0.221", "1")
        Calc2.DataGridView1.Rows.Add("13", "816", "494", "322", "0.8", "0.222", "1")
        Calc2.DataGridView1.Rows.Add("14", "814", "493.5", "320.5", "0.8", "0.223", "1")
        Calc2.DataGridView1.Rows.Add("15", "812", "493", "319", "0.79", "0.223", "1")
        Calc2.DataGridView1.Rows.Add("16", "810", "492.5", "317.5", "0.79", "0.224", "1")
        Calc2.DataGridView1.Rows.Add("17", "808", "492", "316", "0.79", "0.225", "1")
        Calc2.DataGridView1.Rows.Add("18", "806", "491.5", "314.5", "0.79", "0.225", "1")
        Calc2.DataGridView1.Rows.Add("19", "804", "491", "313", "0.78", "0.226", "1")
        Calc2.DataGridView1.Rows.Add("20", "802", "490.5", "311.5", "0.78", "0.226", "1")
        Calc2.DataGridView1.Rows.Add("21", "800", "490", "310", "0.78", "0.227", "1")
        Calc2.DataGridView1.Rows.Add("22", "798", "489.5", "308.5", "0.78", "0.228", "1")
        Calc2.DataGridView1.Rows.Add("23", "796", "489", "307", "0.77", "0.229", "1")
        Calc2.DataGridView1.Rows.Add("24", "794", "488.5", "305.5", "0.77", "0.229", "1")
        Calc2.DataGridView1.Rows.Add("25", "792", "488", "304", "0.77", "0.23", "1")
        Calc2.DataGridView1.Rows.Add("26", "790", "487.5", "302.5", "0.77", "0.231", "1")
        Calc2.DataGridView1.Rows.Add("27", "788", "487", "301", "0.77", "0.231", "1")
        Calc2.DataGridView1.Rows.Add("28", "786", "486.5", "299.5", "0.76", "0.232", "1")
        Calc2.DataGridView1.Rows.Add("29", "784", "486", "298", "0.76", "0.233", "1")
        Calc2.DataGridView1.Rows.Add("30", "782", "485.5", "296.5", "0.76", "0.233", "1")
        Calc2.DataGridView1.Rows.Add("31", "780", "485", "295", "0.76", "0.234", "1")
        Calc2.DataGridView1.Rows.Add("32", "778", "484.5", "293.5", "0.75", "0.235", "1")
        Calc2.DataGridView1.Rows.Add("33", "776", "484", "292", "0.75", "0.236", "1")
        Calc2.DataGridView1.Rows.Add("34", "774", "483.5", "290.5", "0.75", "0.236", "1")
        Calc2.DataGridView1.Rows.Add("35", "772", "483", "289", "0.75", "0.237", "1")
        Calc2.DataGridView1.Rows.Add("36", "770", "482.5", "287.5", "0.74", "0.238", "1")
        Calc2.DataGridView1.Rows.Add("37", "768", "482", "286", "0.74", "0.238", "1")
        Calc2.DataGridView1.Rows.Add("38", "766", "481.5", "284.5", "0.74", "0.239", "1")
        Calc2.DataGridView1.Rows.Add("39", "764", "481", "283", "0.74", "0.24", "1")
        Calc2.DataGridView1.Rows.Add("40", "762", "480.5", "281.5", "0.74", "0.241", "1")
        Calc2.DataGridView1.Rows.Add("41", "760", "480", "280", "0.73", "0.241", "1")
        Calc2.DataGridView1.Rows.Add("42", "758", "479.5", "278.5", "0.73", "0.242", "1")
        Calc2.DataGridView1.Rows.Add("43", "756", "479", "277", "0.73", "0.243", "1")
        Calc2.DataGridView1.Rows.Add("44", "754", "478.5", "275.5", "0.73", "0.244", "1")
        Calc2.DataGridView1.Rows.Add("45", "752", "478", "274", "0.72", "0.245", "1")
        Calc2.DataGridView1.Rows.Add("46", "750", "477.5", "272.5", "0.72", "0.245", "1")
        Calc2.DataGridView1.Rows.Add("47", "748", "477", "271", "0.72", "0.246", "1")
        Calc2.DataGridView1.Rows.Add("48", "746", "476.5", "269.5", "0.72", "0.247", "1")
        Calc2.DataGridView1.Rows.Add("49", "744", "476", "268", "0.71", "0.248", "1")
        Calc2.DataGridView1.Rows.Add("50", "742", "475.5", "266.5", "0.71", "0.249", "1")
        Calc2.DataGridView1.Rows.Add("51", "740", "475", "265", "0.71", "0.25", "1")
        Calc2.DataGridView1.Rows.Add("52", "738", "474.5", "263.5", "0.71", "0.25", "1")
        Calc2.DataGridView1.Rows.Add("53", "736", "474", "262", "0.7", "0.251", "1")
        Calc2.DataGridView1.Rows.Add("54", "734", "473.5", "260.5", "0.7", "0.252", "1")
        Calc2.DataGridView1.Rows.Add("55", "732", "473", "259", "0.7", "0.253", "1")
        Calc2.DataGridView1.Rows.Add("56", "730", "472.5", "257.5", "0.7", "0.254", "1")
        Calc2.DataGridView1.Rows.Add("57", "728", "472", "256", "0.7", "0.255", "1")
        Calc2.DataGridView1.Rows.Add("58", "726", "471.5", "254.5", "0.69", "0.256", "1")
        Calc2.DataGridView1.Rows.Add("59", "724", "471", "253", "0.69", "0.256", "1")
        Calc2.DataGridView1.Rows.Add("60", "722", "470.5", "251.5", "0.69", "0.257", "1")
        Calc2.DataGridView1.Rows.Add("61", "720", "470", "250", "0.69", "0.258", "1")
        Calc2.DataGridView1.Rows.Add("62", "718", "469.5", "248.5", "0.68", "0.259", "1")
        Calc2.DataGridView1.Rows.Add("63", "716", "469", "247", "0.68", "0.26", "1")
        Calc2.DataGridView1.Rows.Add("64", "714", "468.5", "245.5", "0.68", "0.261", "1")
        Calc2.DataGridView1.Rows.Add("65", "712", "468", "244", "0.68", "0.262", "1")
        Calc2.DataGridView1.Rows.Add("66", "710", "467.5", "242.5", "0.67", "0.263", "1")
        Calc2.DataGridView1.Rows.Add("67", "708", "467", "241", "0.67", "0.264", "1")
        Calc2.DataGridView1.Rows.Add("68", "706", "466.5", "239.5", "0.67", "0.265", "1")
        Calc2.DataGridView1.Rows.Add("69", "704", "466", "238", "0.67", "0.266", "1")
        Calc2.DataGridView1.Rows.Add("70", "702", "465.5", "236.5", "0.66", "0.267", "1")
        ' Zero-based index 59 selects the row labelled 60, whose fourth value is 251.5.
        Calc2.DataGridView1.Rows.Item(59).Selected = True
        ' The warnings start at 62 because row 61's fourth value is exactly 250 and row 62's is
        ' 248.5.
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 62 ,Fb is below the recommended range of 250 mm")
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 63 ,Fb is below the recommended range of 250 mm")
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 64 ,Fb is below the recommended range of 250 mm")
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 65 ,Fb is below the recommended range of 250 mm")
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 66 ,Fb is below the recommended range of 250 mm")
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 67 ,Fb is below the recommended range of 250 mm")
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 68 ,Fb is below the recommended range of 250 mm")
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 69 ,Fb is below the recommended range of 250 mm")
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 70 ,Fb is below the recommended range of 250 mm")
    End Function
    ''' <summary>
    ''' Writes example 3's expected results into Calc2 with Btu/hr, ft2, ft/hr and lb/hr unit
    ''' labels, 60 iteration rows and seven freeboard warnings. It returns Nothing.
    ''' </summary>
    Function GetExample3Answers() As Object
        ' demoexample3 checks SvapourmassflowCheckBox, so this test shows the unknown-flow labels,
        ' here filled with the shell-side flow.
        If ((Data1.TubesidemassflowratecalculateCheckBox.Checked = True) Or (Data1.SvapourmassflowCheckBox.Checked = True)) Then
            Calc2.UnknownmassflowLabel1.Visible = True
            Calc2.UnknownmassflowLabel2.Visible = True
            Calc2.UnkownmassflowLabel.Visible = True
        Else
            Calc2.UnknownmassflowLabel1.Visible = False
            Calc2.UnknownmassflowLabel2.Visible = False
            Calc2.UnkownmassflowLabel.Visible = False
        End If
        Calc2.MaximumallowablevelocityshellsideLabel1.Text = "2.68"
        Calc2.MaximumallowablevelocityshellsideLabel2.Text = "ft/s"
        ' Heat flux check: 2805495 / 339.59 = 8261.42, matching HeatfluxLabel1.
        Calc2.DutyLabel1.Text = "2805495"
        Calc2.AreaLabel1.Text = "339.59"
        Calc2.AreaofonetubeLabel1.Text = "6.54"
        Calc2.TubecrosssectionalareaLabel1.Text = "7.78E-03"
        Calc2.AreaperpassLabel1.Text = "6.72E-02"
        Calc2.LMTDLabel1.Text = "118.02"
        Calc2.TubesideheattranssfercoefficinetLabel1.Text = "96.57"
        ' Volumetric flow: 34700 / 55.56 = 624.55. Velocity: the mass flux over the density,
        ' 516058.10 / 55.56 = 9288.30 ft/hr.
        Calc2.TubesidevolumetricflowLabel1.Text = "624.55"
        Calc2.TubesidevelocityLabel1.Text = "9,288.30"
        Calc2.TubesidemassfluxLabel1.Text = "516,058.10"
        ' Reynolds check: 516058.10 × (1.194/12) / 41.12 = 1248.7. The Prandtl number is the
        ' 263.85 worked out from demoexample3's inputs.
        Calc2.TubesidereynoldsnumberLabel1.Text = "1,248.73"
        Calc2.TubesideprandtlnumberLabel1.Text = "263.85"
        Calc2.UnkowntemperatureLabel.Text = ""
        Calc2.UnknowntemperatureLabel1.Text = ""
        Calc2.UnkownmassflowLabel.Text = "Shell side mass flow rate"
        Calc2.UnknownmassflowLabel1.Text = "28,125.26"
        ' With 52 tubes in 6 passes, 52 / 6 = 8.67, which is shown as 9 per pass.
        Calc2.NumberoftubesLabel1.Text = "52"
        Calc2.NumberoftubesperpassLabel1.Text = "9"
        Calc2.NooftubepassesLabel.Text = "6"
        Calc2.CalculatedtubelengthLabel1.Text = "20"
        Calc2.DutyUnitLabel.Text = "Btu/hr"
        Calc2.AreaLabel2.Text = "ft2"
        Calc2.AreaofonetubeLabel2.Text = "ft2"
        Calc2.TubecrosssectionalareaLabel2.Text = "ft2"
        Calc2.AreaperpassLabel2.Text = "ft2"
        Calc2.TubesideheattransfercoeffficientLabel2.Text = "Btu/hr ft2'F"
        Calc2.TubesidevolumetricflowLabel2.Text = "ft3/hr"
        Calc2.TubesidevelocityLabel2.Text = "ft/hr"
        Calc2.TubesidemassfluxLabel2.Text = "lb/hr ft2"
        Calc2.calculatedtubelengthLabel2.Text = "ft"
        Calc2.UnknownmassflowLabel2.Text = "lb/hr"
        ' Dirt factor: 1/72.42 − 1/89.16 = 0.00259. Oversurface: 89.16 / 69.85 − 1 = 27.65%. In
        ' examples 3 and 4 the percent texts have a space before the sign.
        Calc2.CleanLabel1.Text = "89.16"
        Calc2.FouledLabel1.Text = "72.42"
        Calc2.AssumedLabel1.Text = "70.00"
        Calc2.RequiredULabel.Text = "69.85"
        Calc2.DirtfactorLabel1.Text = "0.00259"
        Calc2.OverdesignLabel.Text = "3.67 %"
        Calc2.OversurfaceLabel.Text = "27.65 %"
        Calc2.HeattransfercoefficientLabel2.Text = "4,018.61"
        Calc2.MaximumcriticalheatfluxLabel1.Text = "527,339.4"
        Calc2.HeatfluxLabel1.Text = "8,261.42"
        ' The Pa texts are emptied for this unit set. CalculatedLabel1 and MaximumLabel1 carry the
        ' drop and the limit of 10 without a unit.
        Calc2.tubepressuredroplabel.Text = ""
        Calc2.CalculatedLabel1.Text = "2.52"
        Calc2.tubesidepressuredropmaxLabel.Text = ""
        Calc2.MaximumLabel1.Text = "10"
        Calc2.PressuredropfrictionfactorTextBox.Text = "1.28E-02"
        ' 3.457% is (72.42 − 70) / 70.
        Calc2.MsgLabel.Text = "Calculated overall coefficient is 3.457% - within Assumed Value" + vbCrLf _
                                               + "Overall Design Coefficient (Calculated) >= Overall Design Coefficient (Required)" + vbCrLf _
                                              + "Theramlly acceptable" + vbCrLf + vbCrLf + _
                                               vbCrLf + "Tube side pressure drop is within range" + vbCrLf + "Over Design is below 15%"
        Calc2.MsgLabel.ForeColor = Color.Green

        ' The third column starts at 15.25 + 4 = 19.25. The second and third columns fall by 0.08
        ' and 0.02 per row, and the fourth is their difference.
        Calc2.DataGridView1.Rows.Add("1", "32.42", "19.25", "13.17", "53.07", "0.059", "1")
        Calc2.DataGridView1.Rows.Add("2", "32.34", "19.23", "13.11", "52.93", "0.059", "1")
        Calc2.DataGridView1.Rows.Add("3", "32.26", "19.21", "13.05", "52.78", "0.059", "1")
        Calc2.DataGridView1.Rows.Add("4", "32.18", "19.19", "12.99", "52.63", "0.059", "1")
        Calc2.DataGridView1.Rows.Add("5", "32.1", "19.17", "12.93", "52.48", "0.059", "1")
        Calc2.DataGridView1.Rows.Add("6", "32.02", "19.15", "12.87", "52.33", "0.059", "1")
        Calc2.DataGridView1.Rows.Add("7", "31.94", "19.13", "12.81", "52.18", "0.06", "1")
        Calc2.DataGridView1.Rows.Add("8", "31.86", "19.11", "12.75", "52.03", "0.06", "1")
        Calc2.DataGridView1.Rows.Add("9", "31.78", "19.09", "12.69", "51.88", "0.06", "1")
        Calc2.DataGridView1.Rows.Add("10", "31.7", "19.07", "12.63", "51.73", "0.06", "1")
        Calc2.DataGridView1.Rows.Add("11", "31.62", "19.05", "12.57", "51.58", "0.06", "1")
        Calc2.DataGridView1.Rows.Add("12", "31.54", "19.03", "12.51", "51.43", "0.061", "1")
        Calc2.DataGridView1.Rows.Add("13", "31.46", "19.01", "12.45", "51.28", "0.061", "1")
        Calc2.DataGridView1.Rows.Add("14", "31.38", "18.99", "12.39", "51.13", "0.061", "1")
        Calc2.DataGridView1.Rows.Add("15", "31.3", "18.97", "12.33", "50.98", "0.061", "1")
        Calc2.DataGridView1.Rows.Add("16", "31.22", "18.95", "12.27", "50.83", "0.061", "1")
        Calc2.DataGridView1.Rows.Add("17", "31.14", "18.93", "12.21", "50.68", "0.061", "1")
        Calc2.DataGridView1.Rows.Add("18", "31.06", "18.91", "12.15", "50.53", "0.062", "1")
        Calc2.DataGridView1.Rows.Add("19", "30.98", "18.89", "12.09", "50.37", "0.062", "1")
        Calc2.DataGridView1.Rows.Add("20", "30.9", "18.87", "12.03", "50.22", "0.062", "1")
        Calc2.DataGridView1.Rows.Add("21", "30.82", "18.85", "11.97", "50.07", "0.062", "1")
        Calc2.DataGridView1.Rows.Add("22", "30.74", "18.83", "11.91", "49.92", "0.062", "1")
        Calc2.DataGridView1.Rows.Add("23", "30.66", "18.81", "11.85", "49.77", "0.063", "1")
        Calc2.DataGridView1.Rows.Add("24", "30.58", "18.79", "11.79", "49.61", "0.063", "1")
        Calc2.DataGridView1.Rows.Add("25", "30.5", "18.77", "11.73", "49.46", "0.063", "1")
        Calc2.DataGridView1.Rows.Add("26", "30.42", "18.75", "11.67", "49.31", "0.063", "1")
        Calc2.DataGridView1.Rows.Add("27", "30.34", "18.73", "11.61", "49.15", "0.063", "1")
        Calc2.DataGridView1.Rows.Add("28", "30.26", "18.71", "11.55", "49", "0.064", "1")
        Calc2.DataGridView1.Rows.Add("29", "30.18", "18.69", "11.49", "48.85", "0.064", "1")
        Calc2.DataGridView1.Rows.Add("30", "30.1", "18.67", "11.43", "48.69", "0.064", "1")
        Calc2.DataGridView1.Rows.Add("31", "30.02", "18.65", "11.37", "48.54", "0.064", "1")
        Calc2.DataGridView1.Rows.Add("32", "29.94", "18.63", "11.31", "48.39", "0.064", "1")
        Calc2.DataGridView1.Rows.Add("33", "29.86", "18.61", "11.25", "48.23", "0.065", "1")
        Calc2.DataGridView1.Rows.Add("34", "29.78", "18.59", "11.19", "48.08", "0.065", "1")
        Calc2.DataGridView1.Rows.Add("35", "29.7", "18.57", "11.13", "47.92", "0.065", "1")
        Calc2.DataGridView1.Rows.Add("36", "29.62", "18.55", "11.07", "47.77", "0.065", "1")
        Calc2.DataGridView1.Rows.Add("37", "29.54", "18.53", "11.01", "47.61", "0.065", "1")
        Calc2.DataGridView1.Rows.Add("38", "29.46", "18.51", "10.95", "47.46", "0.066", "1")
        Calc2.DataGridView1.Rows.Add("39", "29.38", "18.49", "10.89", "47.3", "0.066", "1")
        Calc2.DataGridView1.Rows.Add("40", "29.3", "18.47", "10.83", "47.14", "0.066", "1")
        Calc2.DataGridView1.Rows.Add("41", "29.22", "18.45", "10.77", "46.99", "0.066", "1")
        Calc2.DataGridView1.Rows.Add("42", "29.14", "18.43", "10.71", "46.83", "0.066", "1")
        Calc2.DataGridView1.Rows.Add("43", "29.06", "18.41", "10.65", "46.67", "0.067", "1")
        Calc2.DataGridView1.Rows.Add("44", "28.98", "18.39", "10.59", "46.52", "0.067", "1")
        Calc2.DataGridView1.Rows.Add("45", "28.9", "18.37", "10.53", "46.36", "0.067", "1")
        Calc2.DataGridView1.Rows.Add("46", "28.82", "18.35", "10.47", "46.2", "0.067", "1")
        Calc2.DataGridView1.Rows.Add("47", "28.74", "18.33", "10.41", "46.05", "0.068", "1")
        Calc2.DataGridView1.Rows.Add("48", "28.66", "18.31", "10.35", "45.89", "0.068", "1")
        Calc2.DataGridView1.Rows.Add("49", "28.58", "18.29", "10.29", "45.73", "0.068", "1")
        Calc2.DataGridView1.Rows.Add("50", "28.5", "18.27", "10.23", "45.57", "0.068", "1")
        Calc2.DataGridView1.Rows.Add("51", "28.42", "18.25", "10.17", "45.41", "0.069", "1")
        Calc2.DataGridView1.Rows.Add("52", "28.34", "18.23", "10.11", "45.25", "0.069", "1")
        Calc2.DataGridView1.Rows.Add("53", "28.26", "18.21", "10.05", "45.09", "0.069", "1")
        Calc2.DataGridView1.Rows.Add("54", "28.18", "18.19", "9.99", "44.93", "0.069", "1")
        Calc2.DataGridView1.Rows.Add("55", "28.1", "18.17", "9.93", "44.77", "0.07", "1")
        Calc2.DataGridView1.Rows.Add("56", "28.02", "18.15", "9.87", "44.61", "0.07", "1")
        Calc2.DataGridView1.Rows.Add("57", "27.94", "18.13", "9.81", "44.45", "0.07", "1")
        Calc2.DataGridView1.Rows.Add("58", "27.86", "18.11", "9.75", "44.29", "0.07", "1")
        Calc2.DataGridView1.Rows.Add("59", "27.78", "18.09", "9.69", "44.13", "0.071", "1")
        Calc2.DataGridView1.Rows.Add("60", "27.7", "18.07", "9.63", "43.97", "0.071", "1")
        ' Zero-based index 51 selects the row labelled 52.
        Calc2.DataGridView1.Rows.Item(51).Selected = True
        ' The warnings begin at 54, the first row whose fourth value (9.99) is below 10.
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 54 ,Fb is below the recommended range of 10 in")
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 55 ,Fb is below the recommended range of 10 in")
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 56 ,Fb is below the recommended range of 10 in")
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 57 ,Fb is below the recommended range of 10 in")
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 58 ,Fb is below the recommended range of 10 in")
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 59 ,Fb is below the recommended range of 10 in")
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 60 ,Fb is below the recommended range of 10 in")

    End Function
    ''' <summary>
    ''' Writes example 4's expected results into Calc2 with Btu/hr and ft unit labels, 80 iteration
    ''' rows and five freeboard warnings. It returns Nothing.
    ''' </summary>
    Function GetExample4Answers() As Object
        If ((Data1.TubesidemassflowratecalculateCheckBox.Checked = True) Or (Data1.SvapourmassflowCheckBox.Checked = True)) Then
            Calc2.UnknownmassflowLabel1.Visible = True
            Calc2.UnknownmassflowLabel2.Visible = True
            Calc2.UnkownmassflowLabel.Visible = True
        Else
            Calc2.UnknownmassflowLabel1.Visible = False
            Calc2.UnknownmassflowLabel2.Visible = False
            Calc2.UnkownmassflowLabel.Visible = False
        End If
        ' 1.31 m/s from example 2 × 3.2808 = 4.30 ft/s, close to this 4.29.
        Calc2.MaximumallowablevelocityshellsideLabel1.Text = "4.29"
        Calc2.MaximumallowablevelocityshellsideLabel2.Text = "ft/s"
        ' Heat flux check: 3418475.89 / 115.43 = 29615, matching HeatfluxLabel1.
        Calc2.DutyLabel1.Text = "3418475.89"
        Calc2.AreaLabel1.Text = "115.43"
        Calc2.AreaofonetubeLabel1.Text = "1.72"
        Calc2.TubecrosssectionalareaLabel1.Text = "3.21E-03"
        Calc2.AreaperpassLabel1.Text = "1.08E-01"
        Calc2.LMTDLabel1.Text = "140.16"
        ' This is the 1409 entered in demoexample4.
        Calc2.TubesideheattranssfercoefficinetLabel1.Text = "1,409.00"
        ' 3417.33 / 59.12 = 57.80 ft3/hr and 31644.10 / 59.12 = 535.25 ft/hr. The Reynolds number
        ' of 3,448.19 below agrees with example 2's 3.45E+03, because it has no units.
        Calc2.TubesidevolumetricflowLabel1.Text = "57.80"
        Calc2.TubesidevelocityLabel1.Text = "535.25"
        Calc2.TubesidemassfluxLabel1.Text = "31,644.10"
        Calc2.TubesidereynoldsnumberLabel1.Text = "3,448.19"
        Calc2.TubesideprandtlnumberLabel1.Text = "1.5"
        Calc2.UnkowntemperatureLabel.Text = ""
        Calc2.UnknowntemperatureLabel1.Text = ""
        Calc2.UnkownmassflowLabel.Text = "Tube side mass flow rate"
        Calc2.UnknownmassflowLabel1.Text = "3,417.33"
        ' Same tube count, passes and per-pass split as example 2: 68, 2 and 34.
        Calc2.NumberoftubesLabel1.Text = "68"
        Calc2.NumberoftubesperpassLabel1.Text = "34"
        Calc2.NooftubepassesLabel.Text = "2"
        Calc2.CalculatedtubelengthLabel1.Text = "6.562"
        Calc2.DutyUnitLabel.Text = "Btu/hr"
        Calc2.AreaLabel2.Text = "ft2"
        Calc2.AreaofonetubeLabel2.Text = "ft2"
        Calc2.TubecrosssectionalareaLabel2.Text = "ft2"
        Calc2.AreaperpassLabel2.Text = "ft2"
        Calc2.TubesideheattransfercoeffficientLabel2.Text = "Btu/hr ft2'F"
        Calc2.TubesidevolumetricflowLabel2.Text = "ft3/hr"
        Calc2.TubesidevelocityLabel2.Text = "ft/hr"
        Calc2.TubesidemassfluxLabel2.Text = "lb/hr ft2"
        Calc2.calculatedtubelengthLabel2.Text = "ft"
        Calc2.UnknownmassflowLabel2.Text = "lb/hr"
        ' Dirt factor: 1/222.45 − 1/408.53 = 0.00205. Overdesign: (222.45 − 208.78) / 208.78 =
        ' 6.55%. Oversurface: 408.53 / 208.78 − 1 = 95.67%.
        Calc2.CleanLabel1.Text = "408.53"
        Calc2.FouledLabel1.Text = "222.45"
        Calc2.AssumedLabel1.Text = "211.30"
        Calc2.RequiredULabel.Text = "208.78"
        Calc2.DirtfactorLabel1.Text = "0.00205"
        Calc2.OverdesignLabel.Text = "6.55 %"
        Calc2.OversurfaceLabel.Text = "95.67 %"
        Calc2.HeattransfercoefficientLabel2.Text = "909.35"
        Calc2.MaximumcriticalheatfluxLabel1.Text = "812,241.2"
        Calc2.HeatfluxLabel1.Text = "29,615.14"
        Calc2.tubepressuredroplabel.Text = ""
        Calc2.CalculatedLabel1.Text = "0.001"
        Calc2.tubesidepressuredropmaxLabel.Text = ""
        ' This echoes demoexample4's maximum drop of 43.51 as text.
        Calc2.MaximumLabel1.Text = "43.51"
        Calc2.PressuredropfrictionfactorTextBox.Text = "4.64E-03"
        ' 5.277% is (222.45 − 211.3) / 211.3.
        Calc2.MsgLabel.Text = "Calculated overall coefficient is 5.277% - within Assumed Value" + vbCrLf _
                                                + "Overall Design Coefficient (Calculated) >= Overall Design Coefficient (Required)" + vbCrLf _
                                                + "Theramlly acceptable" + vbCrLf + vbCrLf + _
                                                vbCrLf + "Tube side pressure drop is within range" + vbCrLf + "Over Design is below 15%"
        Calc2.MsgLabel.ForeColor = Color.Green

        ' The third column starts at 16.54 + 4 = 20.54, with the same steps as example 3.
        Calc2.DataGridView1.Rows.Add("1", "35", "20.54", "14.46", "9.42", "0.664", "1")
        Calc2.DataGridView1.Rows.Add("2", "34.92", "20.52", "14.4", "9.4", "0.665", "1")
        Calc2.DataGridView1.Rows.Add("3", "34.84", "20.5", "14.34", "9.38", "0.667", "1")
        Calc2.DataGridView1.Rows.Add("4", "34.76", "20.48", "14.28", "9.35", "0.669", "1")
        Calc2.DataGridView1.Rows.Add("5", "34.68", "20.46", "14.22", "9.33", "0.671", "1")
        Calc2.DataGridView1.Rows.Add("6", "34.6", "20.44", "14.16", "9.3", "0.672", "1")
        Calc2.DataGridView1.Rows.Add("7", "34.52", "20.42", "14.1", "9.28", "0.674", "1")
        Calc2.DataGridView1.Rows.Add("8", "34.44", "20.4", "14.04", "9.25", "0.676", "1")
        Calc2.DataGridView1.Rows.Add("9", "34.36", "20.38", "13.98", "9.23", "0.678", "1")
        Calc2.DataGridView1.Rows.Add("10", "34.28", "20.36", "13.92", "9.21", "0.679", "1")
        Calc2.DataGridView1.Rows.Add("11", "34.2", "20.34", "13.86", "9.18", "0.681", "1")
        Calc2.DataGridView1.Rows.Add("12", "34.12", "20.32", "13.8", "9.16", "0.683", "1")
        Calc2.DataGridView1.Rows.Add("13", "34.04", "20.3", "13.74", "9.13", "0.685", "1")
        Calc2.DataGridView1.Rows.Add("14", "33.96", "20.28", "13.68", "9.11", "0.687", "1")
        Calc2.DataGridView1.Rows.Add("15", "33.88", "20.26", "13.62", "9.08", "0.688", "1")
        Calc2.DataGridView1.Rows.Add("16", "33.8", "20.24", "13.56", "9.06", "0.69", "1")
        Calc2.DataGridView1.Rows.Add("17", "33.72", "20.22", "13.5", "9.03", "0.692", "1")
        Calc2.DataGridView1.Rows.Add("18", "33.64", "20.2", "13.44", "9.01", "0.694", "1")
        Calc2.DataGridView1.Rows.Add("19", "33.56", "20.18", "13.38", "8.99", "0.696", "1")
        Calc2.DataGridView1.Rows.Add("20", "33.48", "20.16", "13.32", "8.96", "0.698", "1")
        Calc2.DataGridView1.Rows.Add("21", "33.4", "20.14", "13.26", "8.94", "0.7", "1")
        Calc2.DataGridView1.Rows.Add("22", "33.32", "20.12", "13.2", "8.91", "0.702", "1")
        Calc2.DataGridView1.Rows.Add("23", "33.24", "20.1", "13.14", "8.89", "0.704", "1")
        Calc2.DataGridView1.Rows.Add("24", "33.16", "20.08", "13.08", "8.86", "0.706", "1")
        Calc2.DataGridView1.Rows.Add("25", "33.08", "20.06", "13.02", "8.84", "0.708", "1")
        Calc2.DataGridView1.Rows.Add("26", "33", "20.04", "12.96", "8.81", "0.71", "1")
        Calc2.DataGridView1.Rows.Add("27", "32.92", "20.02", "12.9", "8.79", "0.712", "1")
        Calc2.DataGridView1.Rows.Add("28", "32.84", "20", "12.84", "8.76", "0.714", "1")
        Calc2.DataGridView1.Rows.Add("29", "32.76", "19.98", "12.78", "8.74", "0.716", "1")
        Calc2.DataGridView1.Rows.Add("30", "32.68", "19.96", "12.72", "8.71", "0.718", "1")
        Calc2.DataGridView1.Rows.Add("31", "32.6", "19.94", "12.66", "8.69", "0.72", "1")
        Calc2.DataGridView1.Rows.Add("32", "32.52", "19.92", "12.6", "8.66", "0.722", "1")
        Calc2.DataGridView1.Rows.Add("33", "32.44", "19.9", "12.54", "8.64", "0.724", "1")
        Calc2.DataGridView1.Rows.Add("34", "32.36", "19.88", "12.48", "8.61", "0.726", "1")
        Calc2.DataGridView1.Rows.Add("35", "32.28", "19.86", "12.42", "8.59", "0.728", "1")
        Calc2.DataGridView1.Rows.Add("36", "32.2", "19.84", "12.36", "8.56", "0.73", "1")
        Calc2.DataGridView1.Rows.Add("37", "32.12", "19.82", "12.3", "8.54", "0.732", "1")
        Calc2.DataGridView1.Rows.Add("38", "32.04", "19.8", "12.24", "8.51", "0.735", "1")
        Calc2.DataGridView1.Rows.Add("39", "31.96", "19.78", "12.18", "8.49", "0.737", "1")
        Calc2.DataGridView1.Rows.Add("40", "31.88", "19.76", "12.12", "8.46", "0.739", "1")
        Calc2.DataGridView1.Rows.Add("41", "31.8", "19.74", "12.06", "8.44", "0.741", "1")
        Calc2.DataGridView1.Rows.Add("42", "31.72", "19.72", "12", "8.41", "0.743", "1")
        Calc2.DataGridView1.Rows.Add("43", "31.64", "19.7", "11.94", "8.39", "0.746", "1")
        Calc2.DataGridView1.Rows.Add("44", "31.56", "19.68", "11.88", "8.36", "0.748", "1")
        Calc2.DataGridView1.Rows.Add("45", "31.48", "19.66", "11.82", "8.34", "0.75", "1")
        Calc2.DataGridView1.Rows.Add("46", "31.4", "19.64", "11.76", "8.31", "0.753", "1")
        Calc2.DataGridView1.Rows.Add("47", "31.32", "19.62", "11.7", "8.29", "0.755", "1")
        Calc2.DataGridView1.Rows.Add("48", "31.24", "19.6", "11.64", "8.26", "0.757", "1")
        Calc2.DataGridView1.Rows.Add("49", "31.16", "19.58", "11.58", "8.23", "0.76", "1")
        Calc2.DataGridView1.Rows.Add("50", "31.08", "19.56", "11.52", "8.21", "0.762", "1")
        Calc2.DataGridView1.Rows.Add("51", "31", "19.54", "11.46", "8.18", "0.764", "1")
        Calc2.DataGridView1.Rows.Add("52", "30.92", "19.52", "11.4", "8.16", "0.767", "1")
        Calc2.DataGridView1.Rows.Add("53", "30.84", "19.5", "11.34", "8.13", "0.769", "1")
        Calc2.DataGridView1.Rows.Add("54", "30.76", "19.48", "11.28", "8.11", "0.772", "1")
        Calc2.DataGridView1.Rows.Add("55", "30.68", "19.46", "11.22", "8.08", "0.774", "1")
        Calc2.DataGridView1.Rows.Add("56", "30.6", "19.44", "11.16", "8.05", "0.776", "1")
        Calc2.DataGridView1.Rows.Add("57", "30.52", "19.42", "11.1", "8.03", "0.779", "1")
        Calc2.DataGridView1.Rows.Add("58", "30.44", "19.4", "11.04", "8", "0.781", "1")
        Calc2.DataGridView1.Rows.Add("59", "30.36", "19.38", "10.98", "7.98", "0.784", "1")
        Calc2.DataGridView1.Rows.Add("60", "30.28", "19.36", "10.92", "7.95", "0.787", "1")
        Calc2.DataGridView1.Rows.Add("61", "30.2", "19.34", "10.86", "7.92", "0.789", "1")
        Calc2.DataGridView1.Rows.Add("62", "30.12", "19.32", "10.8", "7.9", "0.792", "1")
        Calc2.DataGridView1.Rows.Add("63", "30.04", "19.3", "10.74", "7.87", "0.794", "1")
        Calc2.DataGridView1.Rows.Add("64", "29.96", "19.28", "10.68", "7.85", "0.797", "1")
        Calc2.DataGridView1.Rows.Add("65", "29.88", "19.26", "10.62", "7.82", "0.8", "1")
        Calc2.DataGridView1.Rows.Add("66", "29.8", "19.24", "10.56", "7.79", "0.802", "1")
        Calc2.DataGridView1.Rows.Add("67", "29.72", "19.22", "10.5", "7.77", "0.805", "1")
        Calc2.DataGridView1.Rows.Add("68", "29.64", "19.2", "10.44", "7.74", "0.808", "1")
        Calc2.DataGridView1.Rows.Add("69", "29.56", "19.18", "10.38", "7.72", "0.811", "1")
        Calc2.DataGridView1.Rows.Add("70", "29.48", "19.16", "10.32", "7.69", "0.813", "1")
        Calc2.DataGridView1.Rows.Add("71", "29.4", "19.14", "10.26", "7.66", "0.816", "1")
        Calc2.DataGridView1.Rows.Add("72", "29.32", "19.12", "10.2", "7.64", "0.819", "1")
        Calc2.DataGridView1.Rows.Add("73", "29.24", "19.1", "10.14", "7.61", "0.822", "1")
        Calc2.DataGridView1.Rows.Add("74", "29.16", "19.08", "10.08", "7.58", "0.825", "1")
        Calc2.DataGridView1.Rows.Add("75", "29.08", "19.06", "10.02", "7.56", "0.828", "1")
        Calc2.DataGridView1.Rows.Add("76", "29", "19.04", "9.96", "7.53", "0.83", "1")
        Calc2.DataGridView1.Rows.Add("77", "28.92", "19.02", "9.9", "7.5", "0.833", "1")
        Calc2.DataGridView1.Rows.Add("78", "28.84", "19", "9.84", "7.48", "0.836", "1")
        Calc2.DataGridView1.Rows.Add("79", "28.76", "18.98", "9.78", "7.45", "0.839", "1")
        Calc2.DataGridView1.Rows.Add("80", "28.68", "18.96", "9.72", "7.42", "0.842", "1")
        ' Zero-based index 70 selects the row labelled 71.
        Calc2.DataGridView1.Rows.Item(70).Selected = True
        ' The warnings start at 76, where 29 − 19.04 = 9.96 first falls below 10.
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 76 ,Fb is below the recommended range of 10 in")
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 77 ,Fb is below the recommended range of 10 in")
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 78 ,Fb is below the recommended range of 10 in")
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 79 ,Fb is below the recommended range of 10 in")
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 80 ,Fb is below the recommended range of 10 in")
    End Function
    ''' <summary>
    ''' Writes example 5's expected results into Calc2 with metric unit labels, 50 iteration rows
    ''' and three freeboard warnings. It returns Nothing.
    ''' </summary>
    Function GetExample5Answers() As Object
        If ((Data1.TubesidemassflowratecalculateCheckBox.Checked = True) Or (Data1.SvapourmassflowCheckBox.Checked = True)) Then
            Calc2.UnknownmassflowLabel1.Visible = True
            Calc2.UnknownmassflowLabel2.Visible = True
            Calc2.UnkownmassflowLabel.Visible = True
        Else
            Calc2.UnknownmassflowLabel1.Visible = False
            Calc2.UnknownmassflowLabel2.Visible = False
            Calc2.UnkownmassflowLabel.Visible = False
        End If
        Calc2.MaximumallowablevelocityshellsideLabel1.Text = "6.27"
        Calc2.MaximumallowablevelocityshellsideLabel2.Text = "m/s"
        ' Heat flux check: 1512.69 / 5.09 = 297.19, matching HeatfluxLabel1.
        Calc2.DutyLabel1.Text = "1512.69"
        Calc2.AreaLabel1.Text = "5.09"
        Calc2.AreaofonetubeLabel1.Text = "4.52E-01"
        Calc2.TubecrosssectionalareaLabel1.Text = "6.25E-04"
        Calc2.AreaperpassLabel1.Text = "1.76E-03"
        Calc2.LMTDLabel1.Text = "312.85"
        ' demoexample5 enters no tube coefficient, so this figure is not an echo of an input as it
        ' is in examples 2 and 4.
        Calc2.TubesideheattranssfercoefficinetLabel1.Text = "2,306.84"
        ' 0.65 / 946.97 = 6.86E-04 m3/s. Velocity: 1331932.86 / 3600 / 946.97 = 0.391. Reynolds:
        ' 1331932.86 / 3600 × 0.0282 / 0.0002427 = 4.30E+04.
        Calc2.TubesidevolumetricflowLabel1.Text = "6.86E-04"
        Calc2.TubesidevelocityLabel1.Text = "3.91E-01"
        Calc2.TubesidemassfluxLabel1.Text = "1,331,932.86"
        Calc2.TubesidereynoldsnumberLabel1.Text = "4.30E+04"
        Calc2.TubesideprandtlnumberLabel1.Text = "1.5"
        Calc2.UnkowntemperatureLabel.Text = ""
        Calc2.UnknowntemperatureLabel1.Text = ""
        Calc2.UnkownmassflowLabel.Text = "Tube side mass flow rate"
        Calc2.UnknownmassflowLabel1.Text = "0.65"
        ' 12 tubes in 4 passes gives 3 per pass.
        Calc2.NumberoftubesLabel1.Text = "12"
        Calc2.NumberoftubesperpassLabel1.Text = "3"
        Calc2.NooftubepassesLabel.Text = "4"
        Calc2.CalculatedtubelengthLabel1.Text = "4.8"
        Calc2.DutyUnitLabel.Text = "kW"
        Calc2.AreaLabel2.Text = "m2"
        Calc2.AreaofonetubeLabel2.Text = "m2"
        Calc2.TubecrosssectionalareaLabel2.Text = "m2"
        Calc2.AreaperpassLabel2.Text = "m2"
        Calc2.TubesideheattransfercoeffficientLabel2.Text = "W/m2'K"
        Calc2.TubesidevolumetricflowLabel2.Text = "m3/s"
        Calc2.TubesidevelocityLabel2.Text = "m/s"
        Calc2.TubesidemassfluxLabel2.Text = "kg/hr m2"
        Calc2.calculatedtubelengthLabel2.Text = "m"
        Calc2.UnknownmassflowLabel2.Text = "kg/s"
        ' Dirt factor: 1/903.66 − 1/1838.74 = 0.000563. Overdesign: (903.66 − 890.68) / 890.68 =
        ' 1.46%. Oversurface: 1838.74 / 890.68 − 1 = 106.44%.
        Calc2.CleanLabel1.Text = "1,838.74"
        Calc2.FouledLabel1.Text = "903.66"
        Calc2.AssumedLabel1.Text = "950.00"
        Calc2.RequiredULabel.Text = "890.68"
        Calc2.DirtfactorLabel1.Text = "0.000563"
        Calc2.OverdesignLabel.Text = "1.46%"
        Calc2.OversurfaceLabel.Text = "106.44%"
        Calc2.HeattransfercoefficientLabel2.Text = "15,194.95"
        Calc2.MaximumcriticalheatfluxLabel1.Text = "626.19"
        Calc2.HeatfluxLabel1.Text = "297.19"
        ' 1159.26 / 100000 = 1.16E-02, and the maximum of 3 is shown as 3.00E+05 Pa.
        Calc2.tubepressuredroplabel.Text = "1,159.26 Pa"
        Calc2.CalculatedLabel1.Text = "1.16E-02"
        Calc2.tubesidepressuredropmaxLabel.Text = "3.00E+05 Pa"
        Calc2.MaximumLabel1.Text = "3"
        Calc2.PressuredropfrictionfactorTextBox.Text = "5.45E-03"
        ' This is the only example whose message reports a negative gap, (903.66 − 950) / 950 =
        ' −4.878%, and whose wording differs from the other four.
        Calc2.MsgLabel.Text = "Calculated overall coefficient is -4.878% of the Calculated value <--Check This " + vbCrLf _
                                                + "Overall Design Coefficient (Calculated) >= Overall Design Coefficient (Required) <--Acceptable" + vbCrLf + "Check Thermal Design" + vbCrLf _
                                            + vbCrLf + _
                                               vbCrLf + "Tube side pressure drop is within range" + vbCrLf + "Over Design is below 15%"
        Calc2.MsgLabel.ForeColor = Color.Green

        ' The second and third columns start and step exactly as in example 1 (840 and 520, then 2
        ' and 0.5), because both examples share those inputs.
        Calc2.DataGridView1.Rows.Add("1", "840", "520", "320", "1.96", "1.254", "2")
        Calc2.DataGridView1.Rows.Add("2", "838", "519.5", "318.5", "1.95", "1.258", "2")
        Calc2.DataGridView1.Rows.Add("3", "836", "519", "317", "1.95", "1.261", "2")
        Calc2.DataGridView1.Rows.Add("4", "834", "518.5", "315.5", "1.94", "1.265", "2")
        Calc2.DataGridView1.Rows.Add("5", "832", "518", "314", "1.94", "1.269", "2")
        Calc2.DataGridView1.Rows.Add("6", "830", "517.5", "312.5", "1.93", "1.272", "2")
        Calc2.DataGridView1.Rows.Add("7", "828", "517", "311", "1.92", "1.276", "2")
        Calc2.DataGridView1.Rows.Add("8", "826", "516.5", "309.5", "1.92", "1.28", "2")
        Calc2.DataGridView1.Rows.Add("9", "824", "516", "308", "1.91", "1.283", "2")
        Calc2.DataGridView1.Rows.Add("10", "822", "515.5", "306.5", "1.91", "1.287", "2")
        Calc2.DataGridView1.Rows.Add("11", "820", "515", "305", "1.9", "1.291", "2")
        Calc2.DataGridView1.Rows.Add("12", "818", "514.5", "303.5", "1.9", "1.295", "2")
        Calc2.DataGridView1.Rows.Add("13", "816", "514", "302", "1.89", "1.298", "2")
        Calc2.DataGridView1.Rows.Add("14", "814", "513.5", "300.5", "1.89", "1.302", "2")
        Calc2.DataGridView1.Rows.Add("15", "812", "513", "299", "1.88", "1.306", "2")
        Calc2.DataGridView1.Rows.Add("16", "810", "512.5", "297.5", "1.87", "1.31", "2")
        Calc2.DataGridView1.Rows.Add("17", "808", "512", "296", "1.87", "1.314", "2")
        Calc2.DataGridView1.Rows.Add("18", "806", "511.5", "294.5", "1.86", "1.318", "2")
        Calc2.DataGridView1.Rows.Add("19", "804", "511", "293", "1.86", "1.322", "2")
        Calc2.DataGridView1.Rows.Add("20", "802", "510.5", "291.5", "1.85", "1.326", "2")
        Calc2.DataGridView1.Rows.Add("21", "800", "510", "290", "1.85", "1.33", "2")
        Calc2.DataGridView1.Rows.Add("22", "798", "509.5", "288.5", "1.84", "1.334", "2")
        Calc2.DataGridView1.Rows.Add("23", "796", "509", "287", "1.83", "1.339", "2")
        Calc2.DataGridView1.Rows.Add("24", "794", "508.5", "285.5", "1.83", "1.343", "2")
        Calc2.DataGridView1.Rows.Add("25", "792", "508", "284", "1.82", "1.347", "2")
        Calc2.DataGridView1.Rows.Add("26", "790", "507.5", "282.5", "1.82", "1.351", "2")
        Calc2.DataGridView1.Rows.Add("27", "788", "507", "281", "1.81", "1.355", "2")
        Calc2.DataGridView1.Rows.Add("28", "786", "506.5", "279.5", "1.81", "1.36", "2")
        Calc2.DataGridView1.Rows.Add("29", "784", "506", "278", "1.8", "1.364", "2")
        Calc2.DataGridView1.Rows.Add("30", "782", "505.5", "276.5", "1.79", "1.368", "2")
        Calc2.DataGridView1.Rows.Add("31", "780", "505", "275", "1.79", "1.373", "2")
        Calc2.DataGridView1.Rows.Add("32", "778", "504.5", "273.5", "1.78", "1.377", "2")
        Calc2.DataGridView1.Rows.Add("33", "776", "504", "272", "1.78", "1.382", "2")
        Calc2.DataGridView1.Rows.Add("34", "774", "503.5", "270.5", "1.77", "1.386", "2")
        Calc2.DataGridView1.Rows.Add("35", "772", "503", "269", "1.77", "1.391", "2")
        Calc2.DataGridView1.Rows.Add("36", "770", "502.5", "267.5", "1.76", "1.395", "2")
        Calc2.DataGridView1.Rows.Add("37", "768", "502", "266", "1.75", "1.4", "2")
        Calc2.DataGridView1.Rows.Add("38", "766", "501.5", "264.5", "1.75", "1.405", "2")
        Calc2.DataGridView1.Rows.Add("39", "764", "501", "263", "1.74", "1.409", "2")
        Calc2.DataGridView1.Rows.Add("40", "762", "500.5", "261.5", "1.74", "1.414", "2")
        Calc2.DataGridView1.Rows.Add("41", "760", "500", "260", "1.73", "1.419", "2")
        Calc2.DataGridView1.Rows.Add("42", "758", "499.5", "258.5", "1.72", "1.424", "2")
        Calc2.DataGridView1.Rows.Add("43", "756", "499", "257", "1.72", "1.429", "2")
        Calc2.DataGridView1.Rows.Add("44", "754", "498.5", "255.5", "1.71", "1.433", "2")
        Calc2.DataGridView1.Rows.Add("45", "752", "498", "254", "1.71", "1.438", "2")
        Calc2.DataGridView1.Rows.Add("46", "750", "497.5", "252.5", "1.7", "1.443", "2")
        Calc2.DataGridView1.Rows.Add("47", "748", "497", "251", "1.7", "1.448", "2")
        Calc2.DataGridView1.Rows.Add("48", "746", "496.5", "249.5", "1.69", "1.454", "2")
        Calc2.DataGridView1.Rows.Add("49", "744", "496", "248", "1.68", "1.459", "2")
        Calc2.DataGridView1.Rows.Add("50", "742", "495.5", "246.5", "1.68", "1.464", "2")
        ' Zero-based index 47 selects the row labelled 48, whose fourth value is 249.5.
        Calc2.DataGridView1.Rows.Item(47).Selected = True
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 48 ,Fb is below the recommended range of 250 mm")
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 49 ,Fb is below the recommended range of 250 mm")
        Calc2.Resultsscreen2bottomListBox.Items.Add("In Iteration No. 50 ,Fb is below the recommended range of 250 mm")

    End Function

    ''' <summary>
    ''' Returns True only when the stored first-run date is not later than now, no more than NumDays
    ''' have passed since it, and now is not earlier than the stored last-run date. On any other
    ''' outcome it shows the Dmo form. A True result from a later clock also moves the stored
    ''' last-run date forward.
    ''' </summary>
    Public Function dDateGood(ByVal NumDays As Integer) As Boolean
        ' Any statement that raises an error is skipped and the next one runs. A Date whose
        ' assignment fails keeps its default value, and the function still reaches the checks
        ' below.
        On Error Resume Next
        ' Now is read once, so the value that is encrypted, compared and saved is the same instant
        ' everywhere except the NumDays test, which reads Date.Now again.
        Dim dNow As Date = Date.Now
        Dim dLastRunDate As Date
        Dim dFirstRunDate As Date
        Dim EncryptDate As String
        Dim LastRunDateString As String
        Dim FirstRunDateString As String

        'initialize dDateGood  to false
        dDateGood = False
        'Convert date to the String encrypt
        EncryptDate = encdey.Enc(dNow)
        'Read last and first run dates from the register
        LastRunDateString = GetSetting(Process.GetCurrentProcess.MainModule.FileName, "Param", "LRD", "1/1/2000")
        FirstRunDateString = GetSetting(Process.GetCurrentProcess.MainModule.FileName, "Param", "FRD", "1/1/2000")

        ' Only the last-run key is tested. When it is absent, both keys are written with the
        ' current encrypted date, which starts the NumDays period now.
        If LastRunDateString = "1/1/2000" Then
            'Store first and last run dates in the registry 
            SaveSetting(Process.GetCurrentProcess.MainModule.FileName, "Param", "LRD", EncryptDate)
            SaveSetting(Process.GetCurrentProcess.MainModule.FileName, "Param", "FRD", EncryptDate)
        End If
        'Read last and first run dates from the register
        LastRunDateString = GetSetting(Process.GetCurrentProcess.MainModule.FileName, "Param", "LRD", "1/1/2000")
        FirstRunDateString = GetSetting(Process.GetCurrentProcess.MainModule.FileName, "Param", "FRD", "1/1/2000")

        ' The decrypted values are assigned to Date variables, so whatever encdey.Dec returns is
        ' converted to a Date here.
        dLastRunDate = encdey.Dec(LastRunDateString)
        dFirstRunDate = encdey.Dec(FirstRunDateString)

        'Check if the date and time have been tampered with
        If dFirstRunDate > dNow Then
            'the datetime already stored is greater than the one in the user's system
            dDateGood = False
        ElseIf DateAdd(DateInterval.Day, NumDays, dFirstRunDate) < Date.Now Then
            ' NumDays have passed since first run, so expire
            dDateGood = False

        ElseIf dNow > dLastRunDate Then 'Not tampered with, so check last run
            SaveSetting(Process.GetCurrentProcess.MainModule.FileName, "Param", "LRD", EncryptDate)
            dDateGood = True
        ElseIf dNow = dLastRunDate Then
            dDateGood = True
        Else
            dDateGood = False
        End If
        'Show the demo form if the program is expired
        If dDateGood = False Then
            Dmo.Visible = True
            Dmo.BringToFront()
            ' The box shows the stored encrypted last-run string as text, not a decoded date.
            Dmo.SerialTextBox.Text = LastRunDateString
        End If

    End Function
    ''' <summary>
    ''' Takes an encrypted code, checks that it decodes to a date, and if so stores the code
    ''' unchanged as the first-run value that dDateGood reads. The function name is never assigned,
    ''' so it returns Nothing, and callers learn the outcome only from whether a message box
    ''' appears.
    ''' </summary>
    Public Function acv(ByVal ac As String) As String
        Try
            Dim ParseOK As Boolean = False
            Dim dDate As Date
            Dim ddv As String
            ' CDate turns the decrypted value into a Date, and assigning that Date to the String
            ' ddv converts it back to text. The TryParse below then parses that text.
            ddv = CDate(encdey.Dec(ac))
            ParseOK = Date.TryParse(ddv, dDate)
            If ParseOK Then
                ParseOK = True
                ' The code is saved as given, still encrypted, because dDateGood decrypts the
                ' first-run key itself. The last-run key is not touched here.
                SaveSetting(Process.GetCurrentProcess.MainModule.FileName, "Param", "FRD", ac)
            Else
                ParseOK = False
                MsgBox("Invalid code", MsgBoxStyle.Critical, "Error")
            End If

        Catch ex As Exception
            ' Errors raised by encdey.Dec or CDate, such as a code that does not convert to a
            ' date, end up here and are reported with the exception's message.
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try

    End Function

End Module
