' Event handlers for a data-entry form that fill in default iteration settings for the active unit
' system, turn groups of inputs on and off to follow the radio buttons and check boxes that govern
' them, open helper windows, and keep the tube clearance box equal to pitch minus outside
' diameter. The reset handlers and Label16_Click read the SIUnits and USUnits flags, and the two
' flags are tested separately rather than as either/or. The weir height box and the
' tube-bundle-to-liquid-level clearance box copy each other's text. Most handlers drop errors
' through On Error Resume Next or an empty Catch.
Partial Public Class Data1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Restores the iteration defaults and the unit labels for the active unit system. SI uses
    ''' millimetres and US uses inches at about the same physical size, for example 100 mm against 4
    ''' in for the clearance. Both flags are tested, so if both were set the US values would win
    ''' because they are written last. If neither is set, only the two percentage boxes below
    ''' change.
    ''' </summary>
    Private Sub IterationsettingresetButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IterationsettingresetButton.Click
        On Error Resume Next
        If SIUnits = True Then
            RedShelldiamunitlabel.Text = "mm"
            ReducHtoLlevelUnitLabel.Text = "mm"
            ClearenceTubeBundletoLLevelunitLabel.Text = "mm"
            FreeboardunitLabel.Text = "mm"
            maximumnumberofiterationsTextBox.Text = "50"
            reduceshelldiameterfactorTextBox.Text = "2"
            reduceheighttoliquidlevelhfactorTextBox.Text = "0.5"
            ' Setting the clearance also sets the weir height through the mirroring TextChanged
            ' handlers, so the weir assignment below writes the same value again.
            clearencebetweentubebundletoliquidlevelTextBox.Text = "100"
            freeboardfbrecommendrangeTextBox.Text = "250"
            WeirHtTextBox.Text = "100"
        End If
        If USUnits = True Then
            RedShelldiamunitlabel.Text = "in"
            ReducHtoLlevelUnitLabel.Text = "in"
            ClearenceTubeBundletoLLevelunitLabel.Text = "in"
            FreeboardunitLabel.Text = "in"
            maximumnumberofiterationsTextBox.Text = "50"
            reduceshelldiameterfactorTextBox.Text = "0.08"
            reduceheighttoliquidlevelhfactorTextBox.Text = "0.02"
            clearencebetweentubebundletoliquidlevelTextBox.Text = "4"
            freeboardfbrecommendrangeTextBox.Text = "10"
            WeirHtTextBox.Text = "4"
        End If
        ' These two values do not depend on the unit system.
        UwithinTextBox.Text = "30"
        OverdesignTextBox.Text = "15"
    End Sub

    Private Sub Label80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label80.Click
        On Error Resume Next
        ' A new window is created on every click, so repeated clicks open several copies.
        Dim form As New MaterialThermalConductivity
        form.Visible = True
    End Sub

    Private Sub openfouling2Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles openfouling2Label.Click
        On Error Resume Next
        ' Launches an executable from the program's own folder. If the file is missing or fails to
        ' start, On Error Resume Next discards the error.
        Process.Start(Application.StartupPath & "\fouling.exe")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next

        ' Shows the same window object each time and raises it above other windows rather than
        ' creating a new one.
        UserdatabaseReboilerspecs.Visible = True
        UserdatabaseReboilerspecs.BringToFront()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next

        UserDBListcomponent.Visible = True
        UserDBListcomponent.BringToFront()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error Resume Next

        xml_importer.Visible = True
        xml_importer.BringToFront()
    End Sub


    ''' <summary>
    ''' Only "Condensing vapour" allows a choice between latent heat and enthalpy. Every other state
    ''' disables and unchecks both options and their inputs, so neither value can be entered.
    ''' </summary>
    Private Sub Tubesidephysicalestatedata3ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tubesidephysicalestatedata3ComboBox.SelectedIndexChanged
        On Error Resume Next
        If Tubesidephysicalestatedata3ComboBox.Text = "Condensing vapour" Then
            TubeSideEnthalpyRadioButton.Enabled = True
            TubeSideLatentHeatRadioButton.Enabled = True
            ' Checking this button raises TubeSideLatentHeatRadioButton_CheckedChanged, which
            ' enables the latent-heat input and disables the enthalpy input. This branch therefore
            ' does not set those inputs itself.
            TubeSideLatentHeatRadioButton.Checked = True
        Else
            TubesideenthalpyatmeaentemperatureunitLabel.Enabled = False
            TubesideenthalpyatmeantemperatureTextBox.Enabled = False
            TubeSideEnthalpyRadioButton.Enabled = False
            TubeSideLatentHeatRadioButton.Enabled = False
            TubeSideLatentHeatTextBox.Enabled = False
            TubeSideLatentHeatUnitLabel.Enabled = False
            TubeSideEnthalpyRadioButton.Checked = False
            TubeSideLatentHeatRadioButton.Checked = False
        End If
    End Sub


    Private Sub Label83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label83.Click
        Try
            BWGForm.Visible = True
            BWGForm.BringToFront()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' CheckedChanged fires on uncheck as well as check, so the Else branch disables the
    ''' coefficient input when another option is chosen.
    ''' </summary>
    Private Sub EnterHeatTransferCoefficientRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnterHeatTransferCoefficientRadioButton.CheckedChanged
        If EnterHeatTransferCoefficientRadioButton.Checked = True Then
            HeatTransferCoeUnitLabel.Enabled = True
            TubeHeatTransferCoeTextBox.Enabled = True
        Else
            HeatTransferCoeUnitLabel.Enabled = False
            TubeHeatTransferCoeTextBox.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Fills hForm's grid with coefficient data, passing "SI" or "US" to match the active unit
    ''' flag. If both flags were set the grid would be filled twice, ending with US data.
    ''' </summary>
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        Try
            hForm.Visible = True
            hForm.BringToFront()

            If SIUnits = True Then
                HtTransferCoeDataModule.HtTransferData(hForm.DataGridView1, "SI")
            End If

            If USUnits = True Then
                HtTransferCoeDataModule.HtTransferData(hForm.DataGridView1, "US")
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Acts only when this button becomes checked. The opposite state comes from
    ''' TubeSideEnthalpyRadioButton_CheckedChanged, which enables the enthalpy input and disables
    ''' this one.
    ''' </summary>
    Private Sub TubeSideLatentHeatRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TubeSideLatentHeatRadioButton.CheckedChanged
        Try
            If TubeSideLatentHeatRadioButton.Checked = True Then
                TubeSideLatentHeatTextBox.Enabled = True
                TubeSideLatentHeatUnitLabel.Enabled = True
                TubesideenthalpyatmeaentemperatureunitLabel.Enabled = False
                TubesideenthalpyatmeantemperatureTextBox.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Mirror of the latent-heat handler: enables the enthalpy-at-mean-temperature input and
    ''' disables the latent-heat input.
    ''' </summary>
    Private Sub TubeSideEnthalpyRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TubeSideEnthalpyRadioButton.CheckedChanged
        Try
            If TubeSideEnthalpyRadioButton.Checked = True Then
                TubeSideLatentHeatTextBox.Enabled = False
                TubeSideLatentHeatUnitLabel.Enabled = False
                TubesideenthalpyatmeaentemperatureunitLabel.Enabled = True
                TubesideenthalpyatmeantemperatureTextBox.Enabled = True
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub TubearrangementsquareRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TubearrangementsquareRadioButton.CheckedChanged
        On Error Resume Next

        ' Only the picture for the checked arrangement stays visible. The triangular handler does
        ' the reverse.
        If TubearrangementsquareRadioButton.Checked Then
            SquareArrPictureBox.Visible = True
            TriangularArrPictureBox.Visible = False
        End If
    End Sub


    Private Sub TubearrangementtriangularRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TubearrangementtriangularRadioButton.CheckedChanged
        On Error Resume Next

        If TubearrangementtriangularRadioButton.Checked Then
            SquareArrPictureBox.Visible = False
            TriangularArrPictureBox.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Computes the gap between neighbouring tubes as pitch minus outside diameter. For example,
    ''' pitch 31.75 and diameter 25.4 give 6.35.
    ''' </summary>
    Private Sub TubepitchTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TubepitchTextBox.TextChanged
        On Error Resume Next

        Dim Clearance As Double

        ' In VB an empty string equals Nothing, so a blank diameter or pitch leaves the clearance
        ' box untouched.
        If TubeoutsidediameterTextBox.Text = Nothing Or TubepitchTextBox.Text = Nothing Then
            Exit Sub
        End If

        Dim TubeP As Double = CDbl(TubepitchTextBox.Text)
        Dim TubeDo As Double = CDbl(TubeoutsidediameterTextBox.Text)
        ' FormatNumber rounds to three decimals and returns text such as "6.350". Storing it in a
        ' Double drops the trailing zeros, so the box shows "6.35".
        Clearance = FormatNumber(TubeP - TubeDo, 3)
        CLTextBox.Text = Clearance

    End Sub


    ''' <summary>
    ''' Same computation as TubepitchTextBox_TextChanged, so the clearance follows whichever of the
    ''' two inputs is edited last.
    ''' </summary>
    Private Sub TubeoutsidediameterTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TubeoutsidediameterTextBox.TextChanged
        On Error Resume Next

        Dim Clearance As Double
        If TubepitchTextBox.Text = Nothing Or TubeoutsidediameterTextBox.Text = Nothing Then
            Exit Sub
        End If

        Dim TubeP As Double = CDbl(TubepitchTextBox.Text)
        Dim TubeDo As Double = CDbl(TubeoutsidediameterTextBox.Text)
        Clearance = FormatNumber(TubeP - TubeDo, 3)
        CLTextBox.Text = Clearance
    End Sub


    Private Sub EstimateTwCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EstimateTwCheckBox.CheckedChanged
        Try

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Checking the box enables the wall temperature, saturation temperature, vapour pressure and
    ''' saturation pressure inputs, and pre-fills Tsat and Psat from values entered elsewhere on the
    ''' form. Unchecking disables them again.
    ''' </summary>
    Private Sub AdditionalInfoCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdditionalInfoCheckBox.CheckedChanged
        Try
            If AdditionalInfoCheckBox.Checked = True Then

                TwLabel.Enabled = True
                TwTextBox.Enabled = True
                TwUnitLabel.Enabled = True
                EstimateTwCheckBox.Enabled = True
                TsatLabel.Enabled = True
                TsatTextBox.Enabled = True
                TsatUnitLabel.Enabled = True
                VapPressureLabel.Enabled = True
                VapPressureTextBox.Enabled = True
                VapPressureUnitLabel.Enabled = True
                PsatLabel.Enabled = True
                PsatTextBox.Enabled = True
                PsatUnitLabel.Enabled = True
                ' The boiling point text is compared as a number. An empty, non-numeric or zero
                ' boiling point falls back to the outlet temperature for Tsat.
                If IsNumeric(SboilingpointextBox.Text) AndAlso SboilingpointextBox.Text <> 0 Then
                    TsatTextBox.Text = SboilingpointextBox.Text
                Else
                    TsatTextBox.Text = STemperatureoutTextBox.Text
                End If
                ' The saturation pressure starts as the shell-side operating pressure and remains
                ' editable.
                PsatTextBox.Text = SystemOperatingpressureShellsideTextBox.Text
                ForsterZuberRadioButton.Enabled = True
                Exit Sub

            Else

                TwLabel.Enabled = False
                TwTextBox.Enabled = False
                TwUnitLabel.Enabled = False
                EstimateTwCheckBox.Enabled = False
                TsatLabel.Enabled = False
                TsatTextBox.Enabled = False
                TsatUnitLabel.Enabled = False
                VapPressureLabel.Enabled = False
                VapPressureTextBox.Enabled = False
                VapPressureUnitLabel.Enabled = False
                PsatLabel.Enabled = False
                PsatTextBox.Enabled = False
                PsatUnitLabel.Enabled = False
                ' Unchecking Forster-Zuber together with disabling it means the correlation cannot
                ' stay selected while its inputs are switched off.
                ForsterZuberRadioButton.Enabled = False
                ForsterZuberRadioButton.Checked = False
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Forster-Zuber, like Cooper, disables the shell-side coefficient input. Only
    ''' ShellEnterHTCRadioButton enables it. All three of these handlers disable the refrigerant
    ''' check box.
    ''' </summary>
    Private Sub ForsterZuberRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForsterZuberRadioButton.CheckedChanged

        If ForsterZuberRadioButton.Checked = True Then

            SchecifRefrigerantCheckBox.Enabled = False
            ShellEnterHTCTextBox.Enabled = False
            ShellEnterHTCUnitLabel.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Writes the same default values as IterationsettingresetButton_Click but leaves the unit
    ''' labels unchanged.
    ''' </summary>
    Private Sub ReloadSettingsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReloadSettingsButton.Click
        Try
            If SIUnits = True Then
                maximumnumberofiterationsTextBox.Text = "50"
                reduceshelldiameterfactorTextBox.Text = "2"
                reduceheighttoliquidlevelhfactorTextBox.Text = "0.5"
                clearencebetweentubebundletoliquidlevelTextBox.Text = "100"
                freeboardfbrecommendrangeTextBox.Text = "250"
                WeirHtTextBox.Text = "100"
            End If

            If USUnits = True Then
                maximumnumberofiterationsTextBox.Text = "50"
                reduceshelldiameterfactorTextBox.Text = "0.08"
                reduceheighttoliquidlevelhfactorTextBox.Text = "0.02"
                clearencebetweentubebundletoliquidlevelTextBox.Text = "4"
                freeboardfbrecommendrangeTextBox.Text = "10"
                WeirHtTextBox.Text = "4"
            End If
            UwithinTextBox.Text = "30"
            OverdesignTextBox.Text = "15"
        Catch ex As Exception

        End Try
    End Sub


    Private Sub SettingsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsButton.Click
        On Error Resume Next

        DefaultCalculationSettings.Visible = True
        DefaultCalculationSettings.BringToFront()
    End Sub


    Private Sub CooperCorrelationRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CooperCorrelationRadioButton.CheckedChanged
        If CooperCorrelationRadioButton.Checked = True Then

            ShellEnterHTCTextBox.Enabled = False
            ShellEnterHTCUnitLabel.Enabled = False
            SchecifRefrigerantCheckBox.Enabled = False
        End If
    End Sub

    Private Sub ShellEnterHTCRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShellEnterHTCRadioButton.CheckedChanged
        If ShellEnterHTCRadioButton.Checked = True Then

            SchecifRefrigerantCheckBox.Enabled = False
            ShellEnterHTCTextBox.Enabled = True
            ShellEnterHTCUnitLabel.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' The weir height box, its unit label and three related labels are enabled only while the box
    ''' is checked.
    ''' </summary>
    Private Sub InstalledCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstalledCheckBox.CheckedChanged
        Try
            If InstalledCheckBox.Checked = True Then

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
        Catch ex As Exception

        End Try
    End Sub

    Private Sub WeirHtTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeirHtTextBox.TextChanged
        On Error Resume Next
        ' The weir height and the bundle-to-liquid-level clearance are kept equal. Each assignment
        ' raises the other box's TextChanged, which copies the text back. The exchange stops
        ' because a TextBox raises no change event when it is given the text it already holds.
        clearencebetweentubebundletoliquidlevelTextBox.Text = WeirHtTextBox.Text
    End Sub

    Private Sub clearencebetweentubebundletoliquidlevelTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearencebetweentubebundletoliquidlevelTextBox.TextChanged
        On Error Resume Next
        ' Counterpart of WeirHtTextBox_TextChanged, so editing either box updates the other.
        WeirHtTextBox.Text = clearencebetweentubebundletoliquidlevelTextBox.Text
    End Sub


End Class
