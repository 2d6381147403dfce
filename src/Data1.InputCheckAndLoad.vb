' Checks the inputs spread over the form's data tabs before a calculation, fills some blank fields
' with defaults, and prepares the form when it loads. CheckInputForErrors writes each problem it
' finds into errorForm.ErrorsListBox, which it empties first, and returns True only when a
' blocking error was logged. Some entries are warnings that leave the result False. Several checks
' also change the form, ticking or unticking check boxes and writing default numbers into empty
' text boxes, so a check has side effects that carry into later runs. Data1_Load sets units and
' the initial control states, and the two front-end head handlers keep the shown picture, the
' caption and GlobalModule.FrontEnd matched to the chosen head type.
Imports System.Math

Partial Public Class Data1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True when at least one blocking error was found. Every check runs even after an
    ''' earlier one fails, so the list shows all problems at once. Messages appear in check order:
    ''' shell side, tube side, system values, configuration, then the later tabs.
    ''' </summary>
    Private Function CheckInputForErrors() As Boolean

        ' ErrorFound only ever goes from False to True, so it records whether any blocking check
        ' failed. Warning checks add list entries without touching it.
        Dim ErrorFound As Boolean = False
        ' Clearing first makes the list hold only this run's messages, which the empty-list test
        ' at the end relies on.
        errorForm.ErrorsListBox.Items.Clear()

        'SHELL SIDE'
        'Data4'
        If STemperatureinTextBox.Text = "" Then
            ' In VB a string compared with Nothing is treated as an empty string, so the tests
            ' against "" and against Nothing throughout this method both mean "the text box is
            ' empty".
            errorForm.ErrorsListBox.Items.Add("Enter Shell side inlet temperature - Data4 tab")
            ErrorFound = True
        End If

        If STemperatureoutTextBox.Text = "" Then
            errorForm.ErrorsListBox.Items.Add("Enter Shell side outlet temperature - Data4 tab")
            ErrorFound = True
        End If

        ' The shell side flow is switched to calculated when it is blank but the tube side has a
        ' typed flow that is not itself to be calculated. The check just below then passes instead
        ' of reporting the blank.
        If SvapourmassflowCheckBox.Checked = False And SvapourmassflowrateTextBox.Text = "" And TubesidemassflowrateTextBox.Text <> Nothing _
        And TubesidemassflowratecalculateCheckBox.Checked = False Then
            SvapourmassflowCheckBox.Checked = True
        End If

        ' Runs after the automatic tick above. It reports only when the shell flow is blank and
        ' still not set to be calculated, for example when both flow boxes are empty.
        If SvapourmassflowCheckBox.Checked = False And SvapourmassflowrateTextBox.Text = "" Then
            errorForm.ErrorsListBox.Items.Add("Enter Shell side Mass flow rate or check to calculate - Data4 tab")
            ErrorFound = True
        End If

        ' Boiling point and latent heat are required only when the latent heat data option is
        ' chosen. The enthalpy option below asks for two enthalpies instead.
        If SenterlatentheatdataRadioButton.Checked = True And SboilingpointextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter " + ComponentTextBox.Text + " Boiling point - Data4 tab")
            ErrorFound = True
        End If

        If SenterlatentheatdataRadioButton.Checked = True And SlatentheatTextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter " + ComponentTextBox.Text + " Latent heat - Data4 tab")
            ErrorFound = True
        End If

        If SenterenthalpydataRadioButton.Checked = True And SenthalpyuofliquidatTextBox.Text = Nothing Then
            ' The typed inlet temperature and the Stemperatureinunit label text are built into the
            ' message, so the user sees the exact temperature the liquid enthalpy is asked for.
            errorForm.ErrorsListBox.Items.Add("Enter " + ComponentTextBox.Text + " Enthalpy of liquid at " + STemperatureinTextBox.Text + " " + Stemperatureinunit.Text + "- Data4 tab")
            ErrorFound = True
        End If

        If SenterenthalpydataRadioButton.Checked = True And SenthalpyofvapouratTextBox.Text = Nothing Then
            ' The vapor enthalpy is asked at the outlet temperature. The unit shown comes from
            ' Stemperatureinunit, the same label used for the liquid message.
            errorForm.ErrorsListBox.Items.Add("Enter " + ComponentTextBox.Text + " Enthalpy of vapor at " + STemperatureoutTextBox.Text + " " + Stemperatureinunit.Text + "- Data4 tab")
            ErrorFound = True
        End If

        If SspecificheatcapacityTextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter " + ComponentTextBox.Text + " Specific heat capacity - shell side - Data4 tab")
            ErrorFound = True
        End If

        If SthermalconductivityTextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter " + ComponentTextBox.Text + " Thermal Conductivity - shell side - Data4 tab")
            ErrorFound = True
        End If

        If SviscocityTextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter " + ComponentTextBox.Text + " Viscosity - shell side - Data4 tab")
            ErrorFound = True
        End If

        If SliquiddensityTextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter " + ComponentTextBox.Text + " Liquid density - shell side - Data4 tab")
            ErrorFound = True
        End If

        If SvapourdensityTextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter " + ComponentTextBox.Text + " Vapor density - shell side - Data4 tab")
            ErrorFound = True
        End If

        If SprandtlnumberTextBox.Text = Nothing Then
            ' The calculate box is ticked before the text box is read again, so any value put
            ' there as a result of the tick is picked up by the second test. If the box is still
            ' empty, the tick is undone and the error logged, leaving the check box unticked.
            SChecktoCalculateprandtlnumberCheckBox.Checked = True
            If SprandtlnumberTextBox.Text = Nothing Then
                SChecktoCalculateprandtlnumberCheckBox.Checked = False
                errorForm.ErrorsListBox.Items.Add("Enter " + ComponentTextBox.Text + " Prandtl Number or Check to calculate it - shell side - Data4 tab")
                ErrorFound = True
            End If
        End If

        If SfoulingfactorTextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter " + ComponentTextBox.Text + " Fouling Factor - shell side - Data4 tab")
            ErrorFound = True
        End If
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''


        'TUBE SIDE'
        'Data3'
        If TubesidetemperatureinTextBox.Text = "" Then
            errorForm.ErrorsListBox.Items.Add("Enter Tube side inlet temperature - Data3 tab")
            ErrorFound = True
        End If

        If TubesidetemperatureoutTextBox.Text = "" Then
            errorForm.ErrorsListBox.Items.Add("Enter Tube side outlet temperature - Data3 tab")
            ErrorFound = True
        End If

        ' A tube side flow is required only when it is not set to be calculated. The shell side
        ' rule above depends on this same pair of controls.
        If TubesidemassflowratecalculateCheckBox.Checked = False And TubesidemassflowrateTextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter " + TubesidecomponentTextBox.Text + " Mass flow rate - Data3 tab")
            ErrorFound = True
        End If

        ' The latent heat and enthalpy checks apply only when the tube side state text is exactly
        ' "Condensing vapour". Any other state, including a differently spelled one, skips both.
        If Tubesidephysicalestatedata3ComboBox.Text = "Condensing vapour" Then
            If TubeSideLatentHeatRadioButton.Checked = True And TubeSideLatentHeatTextBox.Text = Nothing Then
                errorForm.ErrorsListBox.Items.Add("Enter " + TubesidecomponentTextBox.Text + " Latent heat - Data3 tab")
                ErrorFound = True
            End If
            If TubeSideEnthalpyRadioButton.Checked = True And TubesideenthalpyatmeantemperatureTextBox.Text = Nothing Then
                errorForm.ErrorsListBox.Items.Add("Enter " + TubesidecomponentTextBox.Text + " Enthalpy - Data3 tab")
                ErrorFound = True
            End If
        End If

        If TubesidespecificheatcapacityTextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter " + TubesidecomponentTextBox.Text + " Specific heat capacity - tube side - Data3 tab")
            ErrorFound = True
        End If

        If TubesidethermalconductivityTextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter " + TubesidecomponentTextBox.Text + " Thermal Conductivity - tube side - Data3 tab")
            ErrorFound = True
        End If

        If TubesideviscocityTextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter " + TubesidecomponentTextBox.Text + " Viscosity - tube side - Data3 tab")
            ErrorFound = True
        End If

        If TubesidedensityTextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter " + TubesidecomponentTextBox.Text + " Density - tube side - Data3 tab")
            ErrorFound = True
        End If

        If TubesidePrandtlnumberTextBox.Text = Nothing Then
            ' Same tick-then-recheck pattern as the shell side Prandtl number: tick, read again,
            ' and untick and report if still empty.
            TubesidePrandtlnumbeCheckBox.Checked = True
            If TubesidePrandtlnumberTextBox.Text = Nothing Then
                TubesidePrandtlnumbeCheckBox.Checked = False
                errorForm.ErrorsListBox.Items.Add("Enter " + TubesidecomponentTextBox.Text + " Prandtl Number or Check to calculate it - tube side - Data3 tab")
                ErrorFound = True
            End If
        End If

        If TubesideFoulingfactorTextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter " + TubesidecomponentTextBox.Text + " Fouling Factor - tube side - Data3 tab")
            ErrorFound = True
        End If

        ' A blank wall viscosity is not reported. The ignore box is ticked instead, so the check
        ' box, not an error, records the missing value.
        If TubesideIgnoreviscCheckBox.Checked = False And TubesideviscocityatpipewallTextBox.Text = Nothing Then
            TubesideIgnoreviscCheckBox.Checked = True
        End If

        If TubesidespecificgravityTextBox.Text = Nothing Then
            ' Same tick-then-recheck pattern for specific gravity.
            TubesidespecificgravityCheckBox.Checked = True
            If TubesidespecificgravityTextBox.Text = Nothing Then
                TubesidespecificgravityCheckBox.Checked = False
                errorForm.ErrorsListBox.Items.Add("Enter " + TubesidecomponentTextBox.Text + " Specific gravity - tube side - Data3 tab")
                ErrorFound = True
            End If
        End If

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''


        'System variables'
        'Data2'

        If ShellsidecriticalpressureTextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter " + ComponentTextBox.Text + " critical pressure - shell side - Data2 tab")
            ErrorFound = True
        End If

        If SystemOperatingpressureShellsideTextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter operating pressure - shell side - Data2 tab")
            ErrorFound = True
        End If

        If MaxtubesidePressureDropTextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter " + TubesidecomponentTextBox.Text + " Maximum pressure drop - tube side - Data2 tab")
            ErrorFound = True
        End If

        If UoassTextBox.Text = Nothing Then
            ' This message points the user to the Data6 tab, unlike the surrounding system checks
            ' that point to Data2.
            errorForm.ErrorsListBox.Items.Add("Enter Assumed overall heat transfer coefficient - Data6 tab")
            ErrorFound = True
        End If

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'Configuration

        If NooftubespassesTextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter Number of tube passes - Data7 tab")
            ErrorFound = True
        End If
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        'Data7'
        If BundlediameterTextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter Bundle Diameter - Data7 tab")
            ErrorFound = True
        End If

        If TubeoutsidediameterTextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter Tube outer diameter - Data7 tab")
            ErrorFound = True
        End If

        If TubeinsidediameterTextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter Tube inner diameter - Data7 tab")
            ErrorFound = True
        End If

        If TubepitchTextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter Tube pitch - Data7 tab")
            ErrorFound = True
        End If

        ' Tube length and number of tubes may each be left blank when their calculate box is
        ' ticked. The check at the end of this group forbids ticking both, so at most one of the
        ' two is calculated.
        If TubelengthTextBox.Text = Nothing And TubelengthCheckBox.Checked = False Then
            errorForm.ErrorsListBox.Items.Add("Enter Tube length - Data7 tab")
            ErrorFound = True
        End If

        If TubethicknessTextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter Tube Thickness - Data7 tab")
            ErrorFound = True
        End If

        If numberoftubesTextBox.Text = Nothing And numberoftubesCheckBox.Checked = False Then
            errorForm.ErrorsListBox.Items.Add("Enter Number of tubes - Data7 tab")
            ErrorFound = True
        End If

        ' This rule runs independently of the two blank checks above, so ticking both boxes logs
        ' this error even when both values are typed.
        If numberoftubesCheckBox.Checked = True And TubelengthCheckBox.Checked = True Then
            errorForm.ErrorsListBox.Items.Add("Either The Number of Tubes or Tube length can be calculated. Enter one value! - Data7 tab")
            ErrorFound = True
        End If

        ' The comparison runs only when both boxes hold text, and CDbl expects numeric text in
        ' both. For example, pitch 25 with outer diameter 25 gives 25 <= 25 and logs an error,
        ' while pitch 31.75 with diameter 25.4 passes.
        If TubeoutsidediameterTextBox.Text <> Nothing And TubepitchTextBox.Text <> Nothing Then
            Dim TubeP = CDbl(TubepitchTextBox.Text)
            Dim TubeDo = CDbl(TubeoutsidediameterTextBox.Text)
            If TubeP <= TubeDo Then
                errorForm.ErrorsListBox.Items.Add("Tube pitch is smaller than or equal to the tube outer diameter - Data7 tab")
                ErrorFound = True
            End If
        End If


        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'Data8'
        If TenternusseltnumberRadioButton.Checked = True And TenternusseltnumberTextBox.Text = Nothing Then
            ' A Nusselt number is demanded only when the enter option is chosen. Choosing a
            ' correlation instead skips this check.
            errorForm.ErrorsListBox.Items.Add("Tube side Nusselt number is required! - Data8 tab")
            ErrorFound = True
        End If

        If ShellEnterHTCRadioButton.Checked = True And ShellEnterHTCTextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter Shell Side heat transfer coefficient or choose a correlation - Data8 tab")
            ErrorFound = True
        End If

        ' A ticked amend duty box with no value is quietly unticked rather than reported, so the
        ' run goes ahead without amending the duty.
        If AmendDutyCheckBox.Checked = True And AmenddutyTextBox.Text = Nothing Then
            AmendDutyCheckBox.Checked = False
        End If
        '''''''''''''iterations''''''
        If maximumnumberofiterationsTextBox.Text = Nothing Then
            ' A blank iteration limit becomes 50. The number is converted to text when it is
            ' assigned to the text box.
            maximumnumberofiterationsTextBox.Text = 50
        End If
        '''''''''''''''''''''''''''
        'scaling
        If reduceshelldiameterfactorTextBox.Text = Nothing Then
            ' Each scaling default depends on the unit flag that is set: 2 for SI or 0.08 for US
            ' here. If neither flag is True, the box stays empty.
            If SIUnits = True Then reduceshelldiameterfactorTextBox.Text = 2
            If USUnits = True Then reduceshelldiameterfactorTextBox.Text = 0.08
        End If
        If reduceheighttoliquidlevelhfactorTextBox.Text = Nothing Then
            If SIUnits = True Then reduceheighttoliquidlevelhfactorTextBox.Text = 0.5
            If USUnits = True Then reduceheighttoliquidlevelhfactorTextBox.Text = 0.02
        End If

        If clearencebetweentubebundletoliquidlevelTextBox.Text = Nothing Then
            ' The clearance default must be in place before the weir comparison further down,
            ' which converts this box to a number.
            If SIUnits = True Then clearencebetweentubebundletoliquidlevelTextBox.Text = 100
            If USUnits = True Then clearencebetweentubebundletoliquidlevelTextBox.Text = 4
        End If

        If freeboardfbrecommendrangeTextBox.Text = Nothing Then
            If SIUnits = True Then freeboardfbrecommendrangeTextBox.Text = 250
            If USUnits = True Then freeboardfbrecommendrangeTextBox.Text = 10
        End If

        If EnterHeatTransferCoefficientRadioButton.Checked = True And TubeHeatTransferCoeTextBox.Text = Nothing Then
            errorForm.ErrorsListBox.Items.Add("Enter Tube Side heat transfer coefficient or choose a correlation - Data8 Tab")
            ErrorFound = True
        End If

        If (MolWtTextBox.Text = "" Or MolWtTextBox.Text = Nothing) And CooperCorrelationRadioButton.Checked = True Then
            errorForm.ErrorsListBox.Items.Add("Molecular weight is required for Cooper Correlation, please re-run the calculation after correcting this issue - Data4 Tab")
            ErrorFound = True
        End If
        '''''''''''''assume defaults
        If UwithinTextBox.Text = "" Or UwithinTextBox.Text = Nothing Then
            ' Blank Uwithin and Overdesign values are filled with 30 and 15 rather than reported
            ' as errors.
            UwithinTextBox.Text = 30
        End If

        If OverdesignTextBox.Text = "" Or OverdesignTextBox.Text = Nothing Then
            OverdesignTextBox.Text = 15
        End If

        If WeirHtTextBox.Text = "" Or WeirHtTextBox.Text = Nothing Then
            ' The weir height default follows the same SI/US split, 100 or 4, and is filled just
            ' before the value is converted below.
            If SIUnits = True Then WeirHtTextBox.Text = 100
            If USUnits = True Then WeirHtTextBox.Text = 4
        End If

        ' Both boxes converted here were filled with defaults earlier in this method if they were
        ' blank and a unit flag was set.
        Dim heightWeir = CDbl(WeirHtTextBox.Text)
        Dim ClearancebeweenTubeNdl = CDbl(clearencebetweentubebundletoliquidlevelTextBox.Text)
        ' For example, in SI a weir height of 80 with a clearance of 100 gives 80 < 100. That logs
        ' these three lines as one message and sets an error, while 80 still passes the 50 minimum
        ' below.
        If heightWeir < ClearancebeweenTubeNdl Then
            errorForm.ErrorsListBox.Items.Add("Weir Height Settings is conflicting with Clearance between tube bundle to liquid level")
            errorForm.ErrorsListBox.Items.Add("The value for Height from upper surface of top most tube can't be below the Clearance")
            errorForm.ErrorsListBox.Items.Add("between tube bundle to liquid level as this will be inconsistent with the height of liquid")
            ErrorFound = True
        End If
        If SIUnits = True Then
            ' The SI weir height range runs from 50 to 150. Below 50 is blocking, but above 150 is
            ' only a warning: 160 adds a message while ErrorFound stays as it was, so the method
            ' can return False with a non-empty list.
            If heightWeir < 50 Then
                errorForm.ErrorsListBox.Items.Add("Height from upper surface of top most tube can't be below 50 mm - Data9 Tab")
                ErrorFound = True
            End If
            If heightWeir > 150 Then
                errorForm.ErrorsListBox.Items.Add("Height from upper surface of top most tube is higher than the recommended value of 150 mm - Data9 Tab")
            End If
        End If

        If USUnits = True Then
            ' The US range of 2 to 6 follows the same rule: below 2 blocks the run, and above 6
            ' only warns.
            If heightWeir < 2 Then
                errorForm.ErrorsListBox.Items.Add("Height from upper surface of top most tube can't be below 2 in - Data9 Tab")
                ErrorFound = True
            End If
            If heightWeir > 6 Then
                errorForm.ErrorsListBox.Items.Add("Height from upper surface of top most tube is higher than the recommended value of 6 in - Data9 Tab")
            End If
        End If

        ' Warnings count as entries, so the "No Errors" line appears only when nothing at all was
        ' logged.
        If errorForm.ErrorsListBox.Items.Count = 0 Then errorForm.ErrorsListBox.Items.Add("No Errors or warnings detected!")

        ' Callers get True only for blocking errors, never for warnings or for defaults that were
        ' filled in.
        Return ErrorFound

    End Function

    Private Sub Data1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' If setDm(90) returns False the application exits, and none of the setup below runs.
            If setDm(90) = False Then
                Application.Exit()
            Else
                ' Clear Errors Listbox
                errorForm.ErrorsListBox.Items.Clear()

                ' Set Units
                Call SetGlobalUnits()
                Call SetUnitsforDataForm()

                'initailise tube arrangement
                If TubearrangementsquareRadioButton.Checked Then
                    ' Only the picture for the checked arrangement is shown. If neither radio
                    ' button is checked, both pictures keep their designer visibility.
                    SquareArrPictureBox.Visible = True
                    TriangularArrPictureBox.Visible = False
                End If
                If TubearrangementtriangularRadioButton.Checked Then
                    SquareArrPictureBox.Visible = False
                    TriangularArrPictureBox.Visible = True
                End If
                'If No Verticle Weir is installed then disable weir height

                If InstalledCheckBox.Checked = True Then
                    ' The weir height box, its unit label and the three labels are enabled or
                    ' disabled together from InstalledCheckBox, once, at load.
                    WeirHtTextBox.Enabled = True
                    WeirHtUnitLabel.Enabled = True
                    Label59.Enabled = True
                    Label60.Enabled = True
                    Label81.Enabled = True
                Else
                    WeirHtTextBox.Enabled = False
                    WeirHtUnitLabel.Enabled = False
                    Label59.Enabled = False
                    Label60.Enabled = False
                    Label81.Enabled = False
                End If
            End If

        Catch ex As Exception
            ' Any exception during setup is shown as a critical message box. The Load handler then
            ' returns normally, so the form still opens.
            MsgBox("An Error has occurred: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub FrontendstationaryheadComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FrontendstationaryheadComboBox.SelectedIndexChanged
        ' On Error Resume Next skips any failing statement and carries on with the rest of the
        ' handler.
        On Error Resume Next
        ' Only three exact texts are matched. Text matching none of them leaves the caption, the
        ' pictures and GlobalModule.FrontEnd unchanged.
        If FrontendstationaryheadComboBox.Text = "TEMA - A type" Then
            FrontLabel.Text = "CHANNEL AND REMOVABLE COVER"
            APictureBox.Visible = True
            BPictureBox.Visible = False
            CPictureBox.Visible = False
            ' The image of the shown picture box is stored in GlobalModule.FrontEnd, so the choice
            ' is held in the module as well as on screen.
            GlobalModule.FrontEnd = APictureBox.Image
        End If

        If FrontendstationaryheadComboBox.Text = "TEMA - B type" Then
            FrontLabel.Text = "BONNET (INTEGRAL COVER)"
            APictureBox.Visible = False
            BPictureBox.Visible = True
            CPictureBox.Visible = False
            GlobalModule.FrontEnd = BPictureBox.Image
        End If

        If FrontendstationaryheadComboBox.Text = "TEMA - C type" Then
            FrontLabel.Text = "CHANNEL INTEGRAL WITH TUBE-SHEET AND REMOVABLE COVER"
            APictureBox.Visible = False
            BPictureBox.Visible = False
            CPictureBox.Visible = True
            GlobalModule.FrontEnd = CPictureBox.Image
        End If
    End Sub
    ''' <summary>
    ''' Repeats the selection handler above for typed text, so typing one of the exact texts gives
    ''' the same result as picking it. When both events fire for one choice, the same assignments
    ''' simply run twice.
    ''' </summary>
    Private Sub FrontendstationaryheadComboBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FrontendstationaryheadComboBox.TextChanged
        On Error Resume Next
        If FrontendstationaryheadComboBox.Text = "TEMA - A type" Then
            FrontLabel.Text = "CHANNEL AND REMOVABLE COVER"
            APictureBox.Visible = True
            BPictureBox.Visible = False
            CPictureBox.Visible = False
            GlobalModule.FrontEnd = APictureBox.Image
        End If

        If FrontendstationaryheadComboBox.Text = "TEMA - B type" Then
            FrontLabel.Text = "BONNET (INTEGRAL COVER)"
            APictureBox.Visible = False
            BPictureBox.Visible = True
            CPictureBox.Visible = False
            GlobalModule.FrontEnd = BPictureBox.Image
        End If

        If FrontendstationaryheadComboBox.Text = "TEMA - C type" Then
            FrontLabel.Text = "CHANNEL INTEGRAL WITH TUBE-SHEET AND REMOVABLE COVER"
            APictureBox.Visible = False
            BPictureBox.Visible = False
            CPictureBox.Visible = True
            ' Like the other branches, this keeps exactly one of the three picture boxes visible,
            ' matched to the stored image.
            GlobalModule.FrontEnd = CPictureBox.Image
        End If
    End Sub
End Class
