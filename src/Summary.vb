''' <summary>
''' Builds a plain-text design report in SummaryRichTextBox from values shown on Mainform, Data1 and
''' Calc2, pastes pictures into it through the system clipboard, and then colors its title lines.
''' The report is built the same way when the form loads and when the view button is clicked, so a
''' later click picks up any values changed on those forms since. Pictures go in only after the last
''' Text assignment, because assigning Text replaces the whole content and would drop them. The
''' coloring pass runs last for the same reason. The finished content can be saved to a file, copied
''' to the clipboard, or printed page by page through PrintDocument1, whose two handlers share the
''' checkPrint position.
''' </summary>
Public Class Summary

    ''' <summary>
    ''' Rebuilds the whole report from the current contents of Mainform, Data1 and Calc2. Its steps
    ''' match Summary_Load line for line, so both give the same report for the same inputs, and a
    ''' change to one should be made in the other as well.
    ''' </summary>
    Private Sub ViewsummaryButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewsummaryButton.Click
        ' This covers the whole handler: any statement that raises an error is skipped and the
        ' next one runs. A failing control read or paste therefore leaves a gap in the report
        ' instead of stopping it.
        On Error Resume Next
        SummaryRichTextBox.Clear()

        'removes all text present in the RichTextBox
        If SummaryRichTextBox.Text = Nothing Then
            ' In VB a string compared with = to Nothing is treated as an empty string. The test
            ' above is therefore true whenever the box is empty, as it is straight after Clear,
            ' and this second Clear has nothing left to remove.
            On Error Resume Next
            SummaryRichTextBox.Clear()

            'removes all text present in the RichTextBox
            SummaryRichTextBox.Text = "Kettle Reboiler Design - Demo Version v" & My.Application.Info.Version.Major & "." & _
                My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & _
                My.Application.Info.Version.Revision & vbCrLf
            ' From here each report line is appended by reassigning the entire Text. The box holds
            ' unformatted text until the picture and color steps that follow the last assignment.
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf
            SummaryRichTextBox.Text += "SUMMARY OF RESULTS" & vbCrLf
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf

            ' Header values are read from Mainform's controls at the moment this runs. An empty
            ' box still writes its label, e.g. "Company: " with nothing after it.
            SummaryRichTextBox.Text += "Company: " & Mainform.companyTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "Project Number: " & Mainform.ProjectnoTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "Project Name: " & Mainform.ProjectnameTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "Engineer: " & Mainform.EngineerTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "Item Tag: " & Mainform.ItemtagTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "Item Description: " & Mainform.ItemdescriptionTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "Revision Number: " & Mainform.RevisionnumberTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "Date: " & Mainform.DateTimePicker1.Text & vbCrLf

            SummaryRichTextBox.Text += "==================================================================" & vbCrLf
            SummaryRichTextBox.Text += "REBOILER TYPE & CONFIGURATION" & vbCrLf
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf
            ' Type, orientation and shell type are fixed words in every report; only the front and
            ' rear head choices come from Data1.
            SummaryRichTextBox.Text += "Type: Kettle" & vbCrLf
            SummaryRichTextBox.Text += "Orientation: Horizontal" & vbCrLf
            SummaryRichTextBox.Text += "Front End Stationary Head: " & Data1.FrontendstationaryheadComboBox.Text & vbCrLf
            SummaryRichTextBox.Text += "Shell Type: TEMA - K type" & vbCrLf
            ' The doubled line break leaves a blank line, and cursorstart below is taken just
            ' after it.
            SummaryRichTextBox.Text += "Rear End Stationary Head: " & Data1.rearendstationaryheadComboBox.Text & vbCrLf & vbCrLf

            ' cursorstart marks the position just before the SHELL SIDE heading, where the front,
            ' K and rear pictures are pasted later. No text before this point changes afterwards,
            ' so the offset still points at the heading when the first paste happens.
            Dim cursorstart As Integer = SummaryRichTextBox.TextLength
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf
            SummaryRichTextBox.Text += "SHELL SIDE - " & Data1.ComponentTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf
            SummaryRichTextBox.Text += "Entering as Liquid and Leaving as Vapor" & vbCrLf
            ' The inlet and outlet temperatures are both printed with the inlet unit label,
            ' Stemperatureinunit.
            SummaryRichTextBox.Text += "Temperature: IN @: " & Data1.STemperatureinTextBox.Text & " " & Data1.Stemperatureinunit.Text & " - OUT @: " & Data1.STemperatureoutTextBox.Text & " " & Data1.Stemperatureinunit.Text & vbCrLf
            SummaryRichTextBox.Text += "Mass Flow rate: " & Data1.SvapourmassflowrateTextBox.Text & " " & Data1.SvapourmassflowrateLabel.Text & vbCrLf
            ' The two radio buttons choose which heat data block appears: boiling point with
            ' latent heat, or inlet and outlet enthalpy. They are tested separately, so with
            ' neither checked both blocks are left out.
            If Data1.SenterlatentheatdataRadioButton.Checked = True Then
                SummaryRichTextBox.Text += "Boiling Point: " & Data1.SboilingpointextBox.Text & " " & Data1.SboilingpointLabel.Text & vbCrLf
                SummaryRichTextBox.Text += "Latent Heat: " & Data1.SlatentheatTextBox.Text & " " & Data1.slatentheatunitLabel.Text & vbCrLf
            End If
            If Data1.SenterenthalpydataRadioButton.Checked = True Then
                SummaryRichTextBox.Text += "Enthalpy of liquid @ inlet: " & Data1.SenthalpyuofliquidatTextBox.Text & " " & Data1.SenthalpyofliquidatLabel.Text & vbCrLf
                SummaryRichTextBox.Text += "Enthalpy of vapor @ outlet: " & Data1.SenthalpyofvapouratTextBox.Text & " " & Data1.SenthalpyofvapouratLabel.Text & vbCrLf
            End If
            SummaryRichTextBox.Text += "Specific Heat Capacity: " & Data1.SspecificheatcapacityTextBox.Text & " " & Data1.SspecifheatcapacityunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Thermal Conductivity: " & Data1.SthermalconductivityTextBox.Text & " " & Data1.SthermalconductivityunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Viscosity: " & Data1.SviscocityTextBox.Text & " " & Data1.SviscocityunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Liquid Density: " & Data1.SliquiddensityTextBox.Text & " " & Data1.SliquiddensityunitLabel.Text & vbCrLf
            ' Vapor density is printed with the liquid density unit label.
            SummaryRichTextBox.Text += "Vapor Density: " & Data1.SvapourdensityTextBox.Text & " " & Data1.SliquiddensityunitLabel.Text & vbCrLf
            ' Only a trailing space follows the Prandtl number, since it carries no unit.
            SummaryRichTextBox.Text += "Prandtl Number: " & Data1.SprandtlnumberTextBox.Text & " " & vbCrLf
            SummaryRichTextBox.Text += "Fouling Factor: " & Data1.SfoulingfactorTextBox.Text & " " & Data1.SfoulingfactorunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Surface Tension: " & Data1.SsurfacetensionTextBox.Text & " " & Data1.SsurfacetensionunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Critical Pressure: " & Data1.ShellsidecriticalpressureTextBox.Text & " " & Data1.ShellsidecriticalpressureunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Operating Pressure: " & Data1.SystemOperatingpressureShellsideTextBox.Text & " " & Data1.systemoperatingpressureshellsideunitLabel.Text & vbCrLf

            ' These four lines appear only when AdditionalInfoCheckBox is ticked. Their units come
            ' from TemperatureUnit and PressureUnit rather than from unit labels on Data1.
            If Data1.AdditionalInfoCheckBox.Checked = True Then
                SummaryRichTextBox.Text += "Tube Wall Temperature (Tw): " & Data1.TwTextBox.Text & " " & TemperatureUnit & vbCrLf
                SummaryRichTextBox.Text += "Saturation Temperature (Tsat): " & Data1.TsatTextBox.Text & " " & TemperatureUnit & vbCrLf
                SummaryRichTextBox.Text += "Vapour Pressure @ Tw: " & Data1.VapPressureTextBox.Text & " " & PressureUnit & vbCrLf
                SummaryRichTextBox.Text += "Saturation Pressure @ Tsat: " & Data1.PsatTextBox.Text & " " & PressureUnit & vbCrLf

            End If

            ' Molecular weight is written with no unit, and this line closes the shell side
            ' section.
            SummaryRichTextBox.Text += "Molecular Weight: " & Data1.MolWtTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf
            SummaryRichTextBox.Text += "TUBE SIDE - " & Data1.TubesidecomponentTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf
            SummaryRichTextBox.Text += "Physical State: " & Data1.Tubesidephysicalestatedata3ComboBox.Text & vbCrLf
            ' Unlike the shell side line, the tube side inlet and outlet temperatures each use
            ' their own unit label.
            SummaryRichTextBox.Text += "Temperature: IN @: " & Data1.TubesidetemperatureinTextBox.Text & " " & Data1.TubesidetemperatureinunitLabel.Text & " - OUT @: " & Data1.TubesidetemperatureoutTextBox.Text & " " & Data1.tubesidetemperatureoutunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Mass Flow rate: " & Data1.TubesidemassflowrateTextBox.Text & " " & Data1.TubesidemassflowrateunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Enthalpy: " & Data1.TubesideenthalpyatmeantemperatureTextBox.Text & " " & Data1.TubesideenthalpyatmeaentemperatureunitLabel.Text & vbCrLf
            ' From here to the fouling factor, the tube side values reuse the shell side unit
            ' labels on Data1, so both sides always show the same units. Density takes the liquid
            ' density unit.
            SummaryRichTextBox.Text += "Specific Heat Capacity: " & Data1.TubesidespecificheatcapacityTextBox.Text & " " & Data1.SspecifheatcapacityunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Thermal Conductivity: " & Data1.TubesidethermalconductivityTextBox.Text & " " & Data1.SthermalconductivityunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Viscosity: " & Data1.TubesideviscocityTextBox.Text & " " & Data1.SviscocityunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Density: " & Data1.TubesidedensityTextBox.Text & " " & Data1.SliquiddensityunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Prandtl Number: " & Data1.TubesidePrandtlnumberTextBox.Text & " " & vbCrLf
            SummaryRichTextBox.Text += "Fouling Factor: " & Data1.TubesideFoulingfactorTextBox.Text & " " & Data1.SfoulingfactorunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Specific Gravity: " & Data1.TubesidespecificgravityTextBox.Text & vbCrLf
            ' No space separates the value from its unit here, so a value of 10 with unit kPa
            ' reads "10kPa".
            SummaryRichTextBox.Text += "Maximum Pressure Drop: " & Data1.MaxtubesidePressureDropTextBox.Text & Data1.MaximumtubesidepressuredropunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf
            SummaryRichTextBox.Text += "REBOILER SPECIFICATION" & vbCrLf
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf
            SummaryRichTextBox.Text += "Number of Tube Passes: " & Data1.NooftubespassesTextBox.Text & " Passes" & vbCrLf
            SummaryRichTextBox.Text += "Bundle Diameter: " & Data1.BundlediameterTextBox.Text & " " & Data1.BundlediameterunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube Outside Diameter: " & Data1.TubeoutsidediameterTextBox.Text & " " & Data1.TubeoutsidediameterunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube Inside Diameter: " & Data1.TubeinsidediameterTextBox.Text & " " & Data1.TubeinsidediameterLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube Pitch: " & Data1.TubepitchTextBox.Text & " " & Data1.TubepitchunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube to Tube Clearance: " & Data1.CLTextBox.Text & " " & Data1.CLUnitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "BWG: " & Data1.TubegaugeTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube Length: " & Data1.TubelengthTextBox.Text & " " & Data1.TubelengthunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube Thickness: " & Data1.TubethicknessTextBox.Text & " " & Data1.TubethicknessunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube Material of Construction: " & Data1.TubematerialofconstructionTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "Thermal Conductivity of Tube Material: " & Data1.ThermalconductivityoftubematerialTextBox.Text & " " & Data1.ThermalconductivityoftubematerialunitLabel.Text & vbCrLf
            ' Square and triangular are tested separately; with neither checked, no arrangement
            ' line is written.
            If Data1.TubearrangementsquareRadioButton.Checked = True Then
                SummaryRichTextBox.Text += "Tube Arrangement: Square Pitch" & vbCrLf
            End If
            If Data1.TubearrangementtriangularRadioButton.Checked = True Then
                SummaryRichTextBox.Text += "Tube Arrangement: Triangular Pitch" & vbCrLf
            End If
            ' Tube counts and the computed length are read from Calc2's result labels. They show
            ' whatever Calc2 last displayed, and nothing is recalculated here.
            SummaryRichTextBox.Text += "Number of Tubes: " & Calc2.NumberoftubesLabel1.Text & " Tubes" & vbCrLf
            SummaryRichTextBox.Text += "Number of Tubes per Pass: " & Calc2.NumberoftubesperpassLabel1.Text & " Tubes" & vbCrLf
            ' This second Tube Length line carries the value computed on Calc2. The earlier one
            ' shows the length entered on Data1.
            SummaryRichTextBox.Text += "Tube Length: " & Calc2.CalculatedtubelengthLabel1.Text & " " & Calc2.calculatedtubelengthLabel2.Text & vbCrLf
            ' The weir height line appears only when InstalledCheckBox is ticked, and no unit is
            ' appended to it.
            If Data1.InstalledCheckBox.Checked = True Then
                SummaryRichTextBox.Text += "Overflow Weir Height: " & Calc2.WeirHeightLabel.Text & vbCrLf
            End If
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf
            SummaryRichTextBox.Text += "THERMAL DESIGN" & vbCrLf
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf

            ' With the amend box ticked, the percentage from AmenddutyTextBox is shown in the
            ' label, e.g. 10 gives "Heat Duty (Amended by 10%): ". In both branches the duty value
            ' comes unchanged from Calc2's label.
            If Data1.AmendDutyCheckBox.Checked = True Then
                SummaryRichTextBox.Text += "Heat Duty (Amended by " & Data1.AmenddutyTextBox.Text & "%): " & Calc2.DutyLabel1.Text & " " & Calc2.DutyUnitLabel.Text & vbCrLf
            Else
                SummaryRichTextBox.Text += "Heat Duty: " & Calc2.DutyLabel1.Text & " " & Calc2.DutyUnitLabel.Text & vbCrLf
            End If

            SummaryRichTextBox.Text += "Area: " & Calc2.AreaLabel1.Text & " " & Calc2.AreaLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Area of one Tube: " & Calc2.AreaofonetubeLabel1.Text & " " & Calc2.AreaofonetubeLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube Cross Sectional Area: " & Calc2.TubecrosssectionalareaLabel1.Text & " " & Calc2.TubecrosssectionalareaLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Area per Pass: " & Calc2.AreaperpassLabel1.Text & " " & Calc2.AreaperpassLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Log Mean Temperature Difference: " & Calc2.LMTDLabel1.Text & " " & Calc2.LMTDLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube side Volumetric Flow: " & Calc2.TubesidevolumetricflowLabel1.Text & " " & Calc2.TubesidevolumetricflowLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube side Velocity: " & Calc2.TubesidevelocityLabel1.Text & " " & Calc2.TubesidevelocityLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube side Mass Flux: " & Calc2.TubesidemassfluxLabel1.Text & " " & Calc2.TubesidemassfluxLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube Side Reynolds' Number: " & Calc2.TubesidereynoldsnumberLabel1.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube side Heat Transfer Coefficient: " & Calc2.TubesideheattranssfercoefficinetLabel1.Text & " " & Calc2.TubesideheattransfercoeffficientLabel2.Text & vbCrLf
            ' The pool boiling coefficient is taken from Calc2's Label2 and Label3 pair, not from
            ' a Label1.
            SummaryRichTextBox.Text += "Heat Transfer Coefficient (Nucleate, Pool Boiling): " & Calc2.HeattransfercoefficientLabel2.Text & " " & Calc2.HeattransfercoefficientLabel3.Text & vbCrLf
            SummaryRichTextBox.Text += "Heat Flux: " & Calc2.HeatfluxLabel1.Text & " " & Calc2.HeatfluxLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Maximum Critical Heat Flux: " & Calc2.MaximumcriticalheatfluxLabel1.Text & " " & Calc2.MaximumcriticalheatfluxLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Maximum Allowable Velocity: " & Calc2.MaximumallowablevelocityshellsideLabel1.Text & " " & Calc2.MaximumallowablevelocityshellsideLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Overall Heat Transfer Coefficient - Clean: " & Calc2.CleanLabel1.Text & " " & Calc2.CleanLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Overall Heat Transfer Coefficient - Fouled: " & Calc2.FouledLabel1.Text & " " & Calc2.FouledLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Overall Heat Transfer Coefficient - Assumed: " & Calc2.AssumedLabel1.Text & " " & Calc2.AssumedLabel2.Text & vbCrLf
            ' The required coefficient is printed with the unit label of the assumed coefficient.
            SummaryRichTextBox.Text += "Overall Heat Transfer Coefficient - Required: " & Calc2.RequiredULabel.Text & " " & Calc2.AssumedLabel2.Text & vbCrLf
            ' Over design and over surface are written exactly as Calc2 shows them, with no unit
            ' added.
            SummaryRichTextBox.Text += "Over Design: " & Calc2.OverdesignLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Over Surface: " & Calc2.OversurfaceLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Dirt Factor: " & Calc2.DirtfactorLabel1.Text & " " & Calc2.DirtfactorLabel2.Text & " " & vbCrLf
            SummaryRichTextBox.Text += "Tube Side Pressure Drop - Calculated: " & Calc2.CalculatedLabel1.Text & " " & Calc2.CalculatedLabel2.Text & vbCrLf
            ' The maximum pressure drop takes its unit from the calculated drop's label.
            SummaryRichTextBox.Text += "Tube Side Pressure Drop - Maximum: " & Calc2.MaximumLabel1.Text & " " & Calc2.CalculatedLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf
            SummaryRichTextBox.Text += "DRAWINGS" & vbCrLf
            ' The extra line break leaves a blank line under the DRAWINGS heading.
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf & vbCrLf
            SummaryRichTextBox.Text += "Ds (Shell Diameter): " & Calc2.DsLabel.Text & vbCrLf
            ' Unlike the neighbouring drawing lines, no colon or space sits between this label and
            ' its value.
            SummaryRichTextBox.Text += "Db (Bundle Diameter)" & Calc2.DBLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Fb: " & Calc2.FbtextLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "H:  " & Calc2.HtLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Vapor Velocity: " & Calc2.VapVelLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "LSA (Liquid Surface Area): " & Calc2.LSALabel.Text & vbCrLf
            SummaryRichTextBox.Text += "NVN (No. of Vapor Nozzles): " & Calc2.NVNLabel.Text & vbCrLf

            ' A line holding one space acts as a spacer before the arrangement caption.
            SummaryRichTextBox.Text += " " & vbCrLf
            SummaryRichTextBox.Text += "Tube Arrangement Drawing " & vbCrLf
            SummaryRichTextBox.Text += "------------------------ " & vbCrLf
            ' CL, Pt and OD repeat the clearance, pitch and outside diameter from the
            ' specification section. They stand as captions for the arrangement picture pasted at
            ' the end.
            SummaryRichTextBox.Text += "CL: " & Data1.CLTextBox.Text & " " & Data1.CLUnitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Pt: " & Data1.TubepitchTextBox.Text & " " & Data1.TubepitchunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "OD: " & Data1.TubeoutsidediameterTextBox.Text & " " & Data1.TubeoutsidediameterunitLabel.Text & vbCrLf
            ' cursorend is the length of the finished text, taken before any picture is pasted.
            Dim cursorend As Integer = SummaryRichTextBox.TextLength

            ' Here, make sure we're as far to the end of the
            ' text as possible so that we're counting all of it.
            Dim cursorbeforeKfig As Integer = cursorend + 20

            ' The caret goes back to cursorstart. Each Paste inserts at the caret and leaves it
            ' after the inserted picture, so the front, K and rear pictures end up side by side,
            ' in that order, just before the SHELL SIDE heading.
            SummaryRichTextBox.SelectionStart = cursorstart


            ' image only records that a clipboard read returned a picture. The paste itself takes
            ' whatever the clipboard holds, not this variable.
            Dim image As Image = Nothing

            ' Insert Front Image
            Dim bmp As Image = GlobalModule.FrontEnd
            ' Each picture travels through the system clipboard so that Paste can insert it. This
            ' replaces whatever the user had copied before.
            Clipboard.SetImage(bmp)

            ' The clipboard is read back only to confirm it now holds an image before pasting.
            If My.Computer.Clipboard.ContainsImage Then
                image = My.Computer.Clipboard.GetImage()
            End If
            ' Paste image
            If image IsNot Nothing Then
                SummaryRichTextBox.Paste()
            End If

            '' Insert K Figure
            bmp = Data1.KPictureBox.Image
            ' The K figure is whatever image Data1's KPictureBox shows at this moment.
            Clipboard.SetImage(bmp)

            If My.Computer.Clipboard.ContainsImage Then
                image = My.Computer.Clipboard.GetImage()
            End If
            ' Paste image
            If image IsNot Nothing Then
                SummaryRichTextBox.Paste()
            End If

            '' Insert Rear Image
            bmp = GlobalModule.RearEnd
            ' The rear head picture comes from GlobalModule, as the front one does, and is pasted
            ' right after the K figure.
            Clipboard.SetImage(bmp)

            If My.Computer.Clipboard.ContainsImage Then
                image = My.Computer.Clipboard.GetImage()
            End If
            ' Paste image
            If image IsNot Nothing Then
                SummaryRichTextBox.Paste()
            End If

            ' The clipboard is emptied once the three pictures are in, so it is not left holding
            ' the last one.
            Clipboard.Clear()


            ' Change the selection start to the end of the
            ' text.
            SummaryRichTextBox.SelectionStart = cursorbeforeKfig

            ' The caret target is cursorend plus 20. The three pastes above have already
            ' lengthened the text, so this points past the last report line. For example, report
            ' text of 4000 characters gives a target of 4020, and the pictures below follow the OD
            ' caption.
            Dim bmpCalc As Image = Calc2.PictureBox1.Image
            Clipboard.SetImage(bmpCalc)

            If My.Computer.Clipboard.ContainsImage Then
                image = My.Computer.Clipboard.GetImage()
            End If
            ' Paste image
            If image IsNot Nothing Then
                ' Calc2's picture is pasted at the end of the text, ahead of the two pictures that
                ' follow.
                SummaryRichTextBox.Paste()
            End If

            Clipboard.Clear()

            ' PictureBox2 is a control on this form itself, unlike the other picture sources,
            ' which belong to Data1, Calc2 or GlobalModule.
            Dim bmpRearend As Image = PictureBox2.Image
            Clipboard.SetImage(bmpRearend)

            If My.Computer.Clipboard.ContainsImage Then
                image = My.Computer.Clipboard.GetImage()
            End If
            ' Paste image
            If image IsNot Nothing Then
                SummaryRichTextBox.Paste()
            End If

            Clipboard.Clear()

            ' Change the selection start to the end of the
            ' text.
            SummaryRichTextBox.SelectionStart = cursorbeforeKfig

            ' Insert Arrangemnet pics

            Dim bmparr As Image = Nothing
            ' The arrangement picture follows the same radio buttons as the arrangement text line.
            ' With neither checked, bmparr stays Nothing and SetImage raises an error, which On
            ' Error Resume Next skips, so no new picture reaches the clipboard.
            If Data1.TubearrangementsquareRadioButton.Checked = True Then
                bmparr = Data1.SquareArrPictureBox.Image
            End If
            If Data1.TubearrangementtriangularRadioButton.Checked = True Then
                bmparr = Data1.TriangularArrPictureBox.Image
            End If
            Clipboard.SetImage(bmparr)

            If My.Computer.Clipboard.ContainsImage Then
                image = My.Computer.Clipboard.GetImage()
            End If
            ' Paste image
            If image IsNot Nothing Then
                SummaryRichTextBox.Paste()
            End If

            Clipboard.Clear()

            ' Coloring runs after every picture is in and counts the lines of the final content.
            ' Each picture is counted as part of the line it sits on.
            Dim LineCount As Integer = SummaryRichTextBox.Lines.Count()

            For i As Integer = 0 To LineCount - 1

                ' Each line is selected from its first character for its own length, which leaves
                ' the line break unselected. The selection then gets the color ColorForLine picks.
                Dim Line As String = SummaryRichTextBox.Lines(i)
                SummaryRichTextBox.[Select](SummaryRichTextBox.GetFirstCharIndexFromLine(i), Line.Length)
                SummaryRichTextBox.SelectionColor = ColorForLine(Line)

            Next i

        End If
    End Sub
    ''' <summary>
    ''' Picks a color from a line's text: Blue for a line containing the results heading, Brown for
    ''' a line containing the title. Any other line gets the default value of Color, because color1
    ''' is assigned only in those two branches. A line holding both texts ends Brown, since that
    ''' test runs second.
    ''' </summary>
    Private Function ColorForLine(Line As String) As Color
        Dim color1 As Color
        If Line.Contains("SUMMARY OF RESULTS") Then
            color1 = Color.Blue
        End If
        If Line.Contains("Kettle Reboiler Design - Demo Version v" & My.Application.Info.Version.Major & "." & _
                My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & _
                My.Application.Info.Version.Revision) Then
            color1 = Color.Brown
        End If
        Return color1
    End Function
    ''' <summary>
    ''' Runs once as the form first loads and fills the report from the same sources, in the same
    ''' order, as ViewsummaryButton_Click. The form therefore opens with the report already shown.
    ''' </summary>
    Private Sub Summary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' As in the view handler, any statement here that raises an error is skipped and the next
        ' one runs.
        On Error Resume Next
        SummaryRichTextBox.Clear()

        'removes all text present in the RichTextBox
        If SummaryRichTextBox.Text = Nothing Then
            ' The empty-string test above is true straight after Clear, so the report is always
            ' built on load.
            On Error Resume Next
            SummaryRichTextBox.Clear()

            'removes all text present in the RichTextBox
            SummaryRichTextBox.Text = "Kettle Reboiler Design - Demo Version v" & My.Application.Info.Version.Major & "." & _
                My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & _
                My.Application.Info.Version.Revision & vbCrLf
            ' Text is again appended by reassigning it whole, so no formatting exists until the
            ' final passes.
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf
            SummaryRichTextBox.Text += "SUMMARY OF RESULTS" & vbCrLf
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf

            SummaryRichTextBox.Text += "Company: " & Mainform.companyTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "Project Number: " & Mainform.ProjectnoTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "Project Name: " & Mainform.ProjectnameTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "Engineer: " & Mainform.EngineerTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "Item Tag: " & Mainform.ItemtagTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "Item Description: " & Mainform.ItemdescriptionTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "Revision Number: " & Mainform.RevisionnumberTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "Date: " & Mainform.DateTimePicker1.Text & vbCrLf

            SummaryRichTextBox.Text += "==================================================================" & vbCrLf
            SummaryRichTextBox.Text += "REBOILER TYPE & CONFIGURATION" & vbCrLf
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf
            SummaryRichTextBox.Text += "Type: Kettle" & vbCrLf
            SummaryRichTextBox.Text += "Orientation: Horizontal" & vbCrLf
            SummaryRichTextBox.Text += "Front End Stationary Head: " & Data1.FrontendstationaryheadComboBox.Text & vbCrLf
            SummaryRichTextBox.Text += "Shell Type: TEMA - K type" & vbCrLf
            SummaryRichTextBox.Text += "Rear End Stationary Head: " & Data1.rearendstationaryheadComboBox.Text & vbCrLf & vbCrLf

            ' cursorstart again marks the spot just before the SHELL SIDE heading, where the three
            ' header pictures are pasted later.
            Dim cursorstart As Integer = SummaryRichTextBox.TextLength
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf
            SummaryRichTextBox.Text += "SHELL SIDE - " & Data1.ComponentTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf
            SummaryRichTextBox.Text += "Entering as Liquid and Leaving as Vapor" & vbCrLf
            SummaryRichTextBox.Text += "Temperature: IN @: " & Data1.STemperatureinTextBox.Text & " " & Data1.Stemperatureinunit.Text & " - OUT @: " & Data1.STemperatureoutTextBox.Text & " " & Data1.Stemperatureinunit.Text & vbCrLf
            SummaryRichTextBox.Text += "Mass Flow rate: " & Data1.SvapourmassflowrateTextBox.Text & " " & Data1.SvapourmassflowrateLabel.Text & vbCrLf
            ' Only the heat data block chosen by Data1's radio buttons is written; with neither
            ' checked, both are omitted.
            If Data1.SenterlatentheatdataRadioButton.Checked = True Then
                SummaryRichTextBox.Text += "Boiling Point: " & Data1.SboilingpointextBox.Text & " " & Data1.SboilingpointLabel.Text & vbCrLf
                SummaryRichTextBox.Text += "Latent Heat: " & Data1.SlatentheatTextBox.Text & " " & Data1.slatentheatunitLabel.Text & vbCrLf
            End If
            If Data1.SenterenthalpydataRadioButton.Checked = True Then
                SummaryRichTextBox.Text += "Enthalpy of liquid @ inlet: " & Data1.SenthalpyuofliquidatTextBox.Text & " " & Data1.SenthalpyofliquidatLabel.Text & vbCrLf
                SummaryRichTextBox.Text += "Enthalpy of vapor @ outlet: " & Data1.SenthalpyofvapouratTextBox.Text & " " & Data1.SenthalpyofvapouratLabel.Text & vbCrLf
            End If
            SummaryRichTextBox.Text += "Specific Heat Capacity: " & Data1.SspecificheatcapacityTextBox.Text & " " & Data1.SspecifheatcapacityunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Thermal Conductivity: " & Data1.SthermalconductivityTextBox.Text & " " & Data1.SthermalconductivityunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Viscosity: " & Data1.SviscocityTextBox.Text & " " & Data1.SviscocityunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Liquid Density: " & Data1.SliquiddensityTextBox.Text & " " & Data1.SliquiddensityunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Vapor Density: " & Data1.SvapourdensityTextBox.Text & " " & Data1.SliquiddensityunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Prandtl Number: " & Data1.SprandtlnumberTextBox.Text & " " & vbCrLf
            SummaryRichTextBox.Text += "Fouling Factor: " & Data1.SfoulingfactorTextBox.Text & " " & Data1.SfoulingfactorunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Surface Tension: " & Data1.SsurfacetensionTextBox.Text & " " & Data1.SsurfacetensionunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Critical Pressure: " & Data1.ShellsidecriticalpressureTextBox.Text & " " & Data1.ShellsidecriticalpressureunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Operating Pressure: " & Data1.SystemOperatingpressureShellsideTextBox.Text & " " & Data1.systemoperatingpressureshellsideunitLabel.Text & vbCrLf
            ' The wall and saturation values appear only with AdditionalInfoCheckBox ticked, in
            ' the units held by TemperatureUnit and PressureUnit.
            If Data1.AdditionalInfoCheckBox.Checked = True Then
                SummaryRichTextBox.Text += "Tube Wall Temperature (Tw): " & Data1.TwTextBox.Text & " " & TemperatureUnit & vbCrLf
                SummaryRichTextBox.Text += "Saturation Temperature (Tsat): " & Data1.TsatTextBox.Text & " " & TemperatureUnit & vbCrLf
                SummaryRichTextBox.Text += "Vapour Pressure @ Tw: " & Data1.VapPressureTextBox.Text & " " & PressureUnit & vbCrLf
                SummaryRichTextBox.Text += "Saturation Pressure @ Tsat: " & Data1.PsatTextBox.Text & " " & PressureUnit & vbCrLf

            End If

            SummaryRichTextBox.Text += "Molecular Weight: " & Data1.MolWtTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf
            SummaryRichTextBox.Text += "TUBE SIDE - " & Data1.TubesidecomponentTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf
            SummaryRichTextBox.Text += "Physical State: " & Data1.Tubesidephysicalestatedata3ComboBox.Text & vbCrLf
            SummaryRichTextBox.Text += "Temperature: IN @: " & Data1.TubesidetemperatureinTextBox.Text & " " & Data1.TubesidetemperatureinunitLabel.Text & " - OUT @: " & Data1.TubesidetemperatureoutTextBox.Text & " " & Data1.tubesidetemperatureoutunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Mass Flow rate: " & Data1.TubesidemassflowrateTextBox.Text & " " & Data1.TubesidemassflowrateunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Enthalpy: " & Data1.TubesideenthalpyatmeantemperatureTextBox.Text & " " & Data1.TubesideenthalpyatmeaentemperatureunitLabel.Text & vbCrLf
            ' As in the view handler, the tube side lines reuse the shell side unit labels.
            SummaryRichTextBox.Text += "Specific Heat Capacity: " & Data1.TubesidespecificheatcapacityTextBox.Text & " " & Data1.SspecifheatcapacityunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Thermal Conductivity: " & Data1.TubesidethermalconductivityTextBox.Text & " " & Data1.SthermalconductivityunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Viscosity: " & Data1.TubesideviscocityTextBox.Text & " " & Data1.SviscocityunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Density: " & Data1.TubesidedensityTextBox.Text & " " & Data1.SliquiddensityunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Prandtl Number: " & Data1.TubesidePrandtlnumberTextBox.Text & " " & vbCrLf
            SummaryRichTextBox.Text += "Fouling Factor: " & Data1.TubesideFoulingfactorTextBox.Text & " " & Data1.SfoulingfactorunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Specific Gravity: " & Data1.TubesidespecificgravityTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "Maximum Pressure Drop: " & Data1.MaxtubesidePressureDropTextBox.Text & Data1.MaximumtubesidepressuredropunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf
            SummaryRichTextBox.Text += "REBOILER SPECIFICATION" & vbCrLf
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf
            SummaryRichTextBox.Text += "Number of Tube Passes: " & Data1.NooftubespassesTextBox.Text & " Passes" & vbCrLf
            SummaryRichTextBox.Text += "Bundle Diameter: " & Data1.BundlediameterTextBox.Text & " " & Data1.BundlediameterunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube Outside Diameter: " & Data1.TubeoutsidediameterTextBox.Text & " " & Data1.TubeoutsidediameterunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube Inside Diameter: " & Data1.TubeinsidediameterTextBox.Text & " " & Data1.TubeinsidediameterLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube Pitch: " & Data1.TubepitchTextBox.Text & " " & Data1.TubepitchunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube to Tube Clearance: " & Data1.CLTextBox.Text & " " & Data1.CLUnitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "BWG: " & Data1.TubegaugeTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube Length: " & Data1.TubelengthTextBox.Text & " " & Data1.TubelengthunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube Thickness: " & Data1.TubethicknessTextBox.Text & " " & Data1.TubethicknessunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube Material of Construction: " & Data1.TubematerialofconstructionTextBox.Text & vbCrLf
            SummaryRichTextBox.Text += "Thermal Conductivity of Tube Material: " & Data1.ThermalconductivityoftubematerialTextBox.Text & " " & Data1.ThermalconductivityoftubematerialunitLabel.Text & vbCrLf
            If Data1.TubearrangementsquareRadioButton.Checked = True Then
                SummaryRichTextBox.Text += "Tube Arrangement: Square Pitch" & vbCrLf
            End If
            If Data1.TubearrangementtriangularRadioButton.Checked = True Then
                SummaryRichTextBox.Text += "Tube Arrangement: Triangular Pitch" & vbCrLf
            End If
            ' Tube counts and the computed tube length come from Calc2's labels as last displayed.
            SummaryRichTextBox.Text += "Number of Tubes: " & Calc2.NumberoftubesLabel1.Text & " Tubes" & vbCrLf
            SummaryRichTextBox.Text += "Number of Tubes per Pass: " & Calc2.NumberoftubesperpassLabel1.Text & " Tubes" & vbCrLf
            SummaryRichTextBox.Text += "Tube Length: " & Calc2.CalculatedtubelengthLabel1.Text & " " & Calc2.calculatedtubelengthLabel2.Text & vbCrLf
            ' The weir height line is written only when InstalledCheckBox is ticked.
            If Data1.InstalledCheckBox.Checked = True Then
                SummaryRichTextBox.Text += "Overflow Weir Height: " & Calc2.WeirHeightLabel.Text & vbCrLf
            End If
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf
            SummaryRichTextBox.Text += "THERMAL DESIGN" & vbCrLf
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf
            ' The amended label embeds the percentage text; the duty figure itself is Calc2's in
            ' both branches.
            If Data1.AmendDutyCheckBox.Checked = True Then
                SummaryRichTextBox.Text += "Heat Duty (Amended by " & Data1.AmenddutyTextBox.Text & "%): " & Calc2.DutyLabel1.Text & " " & Calc2.DutyUnitLabel.Text & vbCrLf
            Else
                SummaryRichTextBox.Text += "Heat Duty: " & Calc2.DutyLabel1.Text & " " & Calc2.DutyUnitLabel.Text & vbCrLf
            End If
            SummaryRichTextBox.Text += "Area: " & Calc2.AreaLabel1.Text & " " & Calc2.AreaLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Area of one Tube: " & Calc2.AreaofonetubeLabel1.Text & " " & Calc2.AreaofonetubeLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube Cross Sectional Area: " & Calc2.TubecrosssectionalareaLabel1.Text & " " & Calc2.TubecrosssectionalareaLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Area per Pass: " & Calc2.AreaperpassLabel1.Text & " " & Calc2.AreaperpassLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Log Mean Temperature Difference: " & Calc2.LMTDLabel1.Text & " " & Calc2.LMTDLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube side Volumetric Flow: " & Calc2.TubesidevolumetricflowLabel1.Text & " " & Calc2.TubesidevolumetricflowLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube side Velocity: " & Calc2.TubesidevelocityLabel1.Text & " " & Calc2.TubesidevelocityLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube side Mass Flux: " & Calc2.TubesidemassfluxLabel1.Text & " " & Calc2.TubesidemassfluxLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube Side Reynolds' Number: " & Calc2.TubesidereynoldsnumberLabel1.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube side Heat Transfer Coefficient: " & Calc2.TubesideheattranssfercoefficinetLabel1.Text & " " & Calc2.TubesideheattransfercoeffficientLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Heat Transfer Coefficient (Nucleate, Pool Boiling): " & Calc2.HeattransfercoefficientLabel2.Text & " " & Calc2.HeattransfercoefficientLabel3.Text & vbCrLf
            SummaryRichTextBox.Text += "Heat Flux: " & Calc2.HeatfluxLabel1.Text & " " & Calc2.HeatfluxLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Maximum Critical Heat Flux: " & Calc2.MaximumcriticalheatfluxLabel1.Text & " " & Calc2.MaximumcriticalheatfluxLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Maximum Allowable Velocity: " & Calc2.MaximumallowablevelocityshellsideLabel1.Text & " " & Calc2.MaximumallowablevelocityshellsideLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Overall Heat Transfer Coefficient - Clean: " & Calc2.CleanLabel1.Text & " " & Calc2.CleanLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Overall Heat Transfer Coefficient - Fouled: " & Calc2.FouledLabel1.Text & " " & Calc2.FouledLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Overall Heat Transfer Coefficient - Assumed: " & Calc2.AssumedLabel1.Text & " " & Calc2.AssumedLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Overall Heat Transfer Coefficient - Required: " & Calc2.RequiredULabel.Text & " " & Calc2.AssumedLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Over Design: " & Calc2.OverdesignLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Over Surface: " & Calc2.OversurfaceLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Dirt Factor: " & Calc2.DirtfactorLabel1.Text & " " & Calc2.DirtfactorLabel2.Text & " " & vbCrLf
            SummaryRichTextBox.Text += "Tube Side Pressure Drop - Calculated: " & Calc2.CalculatedLabel1.Text & " " & Calc2.CalculatedLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "Tube Side Pressure Drop - Maximum: " & Calc2.MaximumLabel1.Text & " " & Calc2.CalculatedLabel2.Text & vbCrLf
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf
            SummaryRichTextBox.Text += "DRAWINGS" & vbCrLf
            SummaryRichTextBox.Text += "==================================================================" & vbCrLf & vbCrLf
            SummaryRichTextBox.Text += "Ds (Shell Diameter): " & Calc2.DsLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Db (Bundle Diameter)" & Calc2.DBLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Fb: " & Calc2.FbtextLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "H:  " & Calc2.HtLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Vapor Velocity: " & Calc2.VapVelLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "LSA (Liquid Surface Area): " & Calc2.LSALabel.Text & vbCrLf
            SummaryRichTextBox.Text += "NVN (No. of Vapor Nozzles): " & Calc2.NVNLabel.Text & vbCrLf

            SummaryRichTextBox.Text += " " & vbCrLf
            SummaryRichTextBox.Text += "Tube Arrangement Drawing " & vbCrLf
            SummaryRichTextBox.Text += "------------------------ " & vbCrLf
            SummaryRichTextBox.Text += "CL: " & Data1.CLTextBox.Text & " " & Data1.CLUnitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "Pt: " & Data1.TubepitchTextBox.Text & " " & Data1.TubepitchunitLabel.Text & vbCrLf
            SummaryRichTextBox.Text += "OD: " & Data1.TubeoutsidediameterTextBox.Text & " " & Data1.TubeoutsidediameterunitLabel.Text & vbCrLf
            ' cursorend is the text length before any picture is inserted.
            Dim cursorend As Integer = SummaryRichTextBox.TextLength

            ' Here, make sure we're as far to the end of the
            ' text as possible so that we're counting all of it.
            Dim cursorbeforeKfig As Integer = cursorend + 20

            ' Pasting starts at cursorstart, and each paste moves the caret past its picture, so
            ' the three pictures stay in front, K, rear order.
            SummaryRichTextBox.SelectionStart = cursorstart


            Dim image As Image = Nothing

            ' Insert Front Image
            Dim bmp As Image = GlobalModule.FrontEnd
            ' Each picture is passed through the system clipboard so that Paste can insert it,
            ' overwriting the user's clipboard.
            Clipboard.SetImage(bmp)

            If My.Computer.Clipboard.ContainsImage Then
                image = My.Computer.Clipboard.GetImage()
            End If
            ' Paste image
            If image IsNot Nothing Then
                SummaryRichTextBox.Paste()
            End If

            '' Insert K Figure
            bmp = Data1.KPictureBox.Image
            Clipboard.SetImage(bmp)

            If My.Computer.Clipboard.ContainsImage Then
                image = My.Computer.Clipboard.GetImage()
            End If
            ' Paste image
            If image IsNot Nothing Then
                SummaryRichTextBox.Paste()
            End If

            '' Insert Rear Image
            bmp = GlobalModule.RearEnd
            Clipboard.SetImage(bmp)

            If My.Computer.Clipboard.ContainsImage Then
                image = My.Computer.Clipboard.GetImage()
            End If
            ' Paste image
            If image IsNot Nothing Then
                SummaryRichTextBox.Paste()
            End If

            ' The clipboard is emptied after the first three pictures.
            Clipboard.Clear()


            ' Change the selection start to the end of the
            ' text.
            SummaryRichTextBox.SelectionStart = cursorbeforeKfig

            Dim bmpCalc As Image = Calc2.PictureBox1.Image
            Clipboard.SetImage(bmpCalc)

            If My.Computer.Clipboard.ContainsImage Then
                image = My.Computer.Clipboard.GetImage()
            End If
            ' Paste image
            If image IsNot Nothing Then
                SummaryRichTextBox.Paste()
            End If

            Clipboard.Clear()

            ' This picture comes from PictureBox2 on this form.
            Dim bmpRearend As Image = PictureBox2.Image
            Clipboard.SetImage(bmpRearend)

            If My.Computer.Clipboard.ContainsImage Then
                image = My.Computer.Clipboard.GetImage()
            End If
            ' Paste image
            If image IsNot Nothing Then
                SummaryRichTextBox.Paste()
            End If

            Clipboard.Clear()

            ' Change the selection start to the end of the
            ' text.
            SummaryRichTextBox.SelectionStart = cursorbeforeKfig

            ' Insert Arrangemnet pics

            Dim bmparr As Image = Nothing
            ' The same radio buttons that chose the arrangement text line choose this picture.
            If Data1.TubearrangementsquareRadioButton.Checked = True Then
                bmparr = Data1.SquareArrPictureBox.Image
            End If
            If Data1.TubearrangementtriangularRadioButton.Checked = True Then
                bmparr = Data1.TriangularArrPictureBox.Image
            End If
            Clipboard.SetImage(bmparr)

            If My.Computer.Clipboard.ContainsImage Then
                image = My.Computer.Clipboard.GetImage()
            End If
            ' Paste image
            If image IsNot Nothing Then
                SummaryRichTextBox.Paste()
            End If

            Clipboard.Clear()

            ' Colors are applied last, over the final lines that include the pictures.
            Dim LineCount As Integer = SummaryRichTextBox.Lines.Count()

            For i As Integer = 0 To LineCount - 1

                Dim Line As String = SummaryRichTextBox.Lines(i)
                SummaryRichTextBox.[Select](SummaryRichTextBox.GetFirstCharIndexFromLine(i), Line.Length)
                SummaryRichTextBox.SelectionColor = ColorForLine(Line)

            Next i
        End If
    End Sub

    ''' <summary>
    ''' Saves the report into a folder the user picks, naming the file from the project number. For
    ''' example, project number P-100 gives "P-100_Design Summary.doc", and an empty project number
    ''' gives "_Design Summary.doc".
    ''' </summary>
    Private Sub summarysavesummeryButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles summarysavesummeryButton.Click
        ' Errors are skipped until the folder dialog returns; from then on, the handler below
        ' deals with the save itself.
        On Error Resume Next
        Dim filname As String = Mainform.ProjectnoTextBox.Text & "_Design Summary.doc"
        ' Cancelling the dialog only shows a cancel message and writes nothing.
        If FolderBrowserDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' The clipboard is emptied before saving. The saved content comes from the control,
            ' not from the clipboard.
            Clipboard.Clear()
            ' SaveFile with only a path writes Rich Text Format, so the .doc file holds RTF
            ' content, including the pasted pictures. A file that cannot be written is reported
            ' instead of "File Saved".
            On Error GoTo SaveFailed
            ' The path joins the chosen folder and the file name with a backslash, and an existing
            ' file of that name in the folder is written over.
            SummaryRichTextBox.SaveFile(FolderBrowserDialog1.SelectedPath & "\" & filname)
            MsgBox("File Saved to " & vbCrLf & FolderBrowserDialog1.SelectedPath, MsgBoxStyle.Information)
        Else
            MsgBox("Operation canceled!", MsgBoxStyle.Critical)
        End If
        ' Exit Sub keeps both the success and the cancel paths from running into the error handler
        ' below.
        Exit Sub
SaveFailed:
        ' Err.Description holds the text of the error that caused the jump here, shown in place of
        ' the saved message.
        MsgBox("An error has occurred: " & Err.Description, MsgBoxStyle.Critical)
    End Sub

    ''' <summary>
    ''' The whole report, text and pictures, goes to the clipboard as rich text, whatever was selected
    ''' or clicked before. Afterwards the selection is left covering all of the text.
    ''' </summary>
    Private Sub CopyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyButton.Click
        ' From here any error jumps to CopyFailed, so a failed copy is reported and the success
        ' message is not shown.
        On Error GoTo CopyFailed
        ' The clipboard is emptied first so that, after Copy, it holds only the report.
        Clipboard.Clear()
        SummaryRichTextBox.DeselectAll()
        ' Selecting from position 0 for TextLength characters covers the whole report, pictures
        ' included.
        SummaryRichTextBox.Select(0, SummaryRichTextBox.TextLength)
        SummaryRichTextBox.Copy()
        MsgBox("Text has been copied to clipboard!", MsgBoxStyle.Information)
        ' Exit Sub stops the success path from reaching the error handler.
        Exit Sub
CopyFailed:
        MsgBox("An error has occurred: " & Err.Description, MsgBoxStyle.Critical)
    End Sub


    ''' <summary>
    ''' checkPrint is the character position where the next printed page starts. BeginPrint and
    ''' PrintPage share it across one print job.
    ''' </summary>
    Private checkPrint As Integer
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Assigning Nothing to an Integer gives 0, so each print job starts from the first
        ' character, even after an earlier job.
        checkPrint = Nothing
    End Sub

    ''' <summary>
    ''' Called once per page. SummaryRichTextBox.Print gets the current start and the total length,
    ''' and its return value becomes the start of the next page. Pages continue while that value is
    ''' below TextLength: a 5000-character report whose first page ends at 2100 asks for a second
    ''' page starting at 2100.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        'Print the richtextbox content
        checkPrint = SummaryRichTextBox.Print(checkPrint, SummaryRichTextBox.TextLength, e)
        ' Check for more pages
        If checkPrint < SummaryRichTextBox.TextLength Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If

    End Sub
    ''' <summary>
    ''' Nothing is printed when the dialog is cancelled. On OK, PrintDocument1 raises BeginPrint and
    ''' then PrintPage for each page.
    ''' </summary>
    Private Sub SummaryprintButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SummaryprintButton.Click
        If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' Closes this form; the report is not saved or copied on the way out.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()

    End Sub
End Class
