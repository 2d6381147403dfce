' Event handlers of the Data1 form keep its input controls consistent while the user enters
' shell-side and tube-side stream data, head type and tube geometry. Choosing a rear-end head type
' shows one of eight picture boxes, sets a caption and stores the chosen image in RearEnd. Check
' boxes and radio buttons switch text boxes between user entry and calculated values, usually by
' disabling the box and writing "0" into it. A few checks compute the Prandtl number, specific
' gravity or a recommended tube pitch from values already typed in. Temperature boxes and
' isothermal check boxes update each other, and Next and Back step through the tab pages by name.
Imports System.IO
Imports System.Drawing.Printing
Imports System.Math
Partial Public Class Data1
    Inherits System.Windows.Forms.Form

    ' To update image when the rear end head combobox is changed
    Private Sub rearendstationaryheadComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rearendstationaryheadComboBox.SelectedIndexChanged


        ' Any runtime error is skipped and the next statement runs. The eight If blocks are
        ' independent, not an ElseIf chain. Their texts are distinct, so at most one matches, and
        ' text matching none leaves the previous caption, visible picture and RearEnd unchanged.
        On Error Resume Next
        ' L, M and N types share the caption "FIXED TUBESHEET" and differ only in which picture is
        ' shown and stored.
        If rearendstationaryheadComboBox.Text = "TEMA - L type" Then
            RearEndLabel.Text = "FIXED TUBESHEET"
            LPictureBox.Visible = True
            MPictureBox.Visible = False
            NPictureBox.Visible = False
            PPictureBox.Visible = False
            SPictureBox.Visible = False
            TPictureBox.Visible = False
            UPictureBox.Visible = False
            WPictureBox.Visible = False
            ' RearEnd takes the image of the picture box just made visible, so after a recognised
            ' selection it always matches the picture on screen.
            RearEnd = LPictureBox.Image
        End If
        If rearendstationaryheadComboBox.Text = "TEMA - M type" Then
            RearEndLabel.Text = "FIXED TUBESHEET"
            LPictureBox.Visible = False

            MPictureBox.Visible = True

            NPictureBox.Visible = False
            PPictureBox.Visible = False
            SPictureBox.Visible = False
            TPictureBox.Visible = False
            UPictureBox.Visible = False
            WPictureBox.Visible = False
            RearEnd = MPictureBox.Image
        End If

        If rearendstationaryheadComboBox.Text = "TEMA - N type" Then
            RearEndLabel.Text = "FIXED TUBESHEET"
            LPictureBox.Visible = False
            MPictureBox.Visible = False

            NPictureBox.Visible = True

            PPictureBox.Visible = False
            SPictureBox.Visible = False
            TPictureBox.Visible = False
            UPictureBox.Visible = False
            WPictureBox.Visible = False
            RearEnd = NPictureBox.Image
        End If
        If rearendstationaryheadComboBox.Text = "TEMA - P type" Then
            ' From P type onwards each type has its own caption, so the label alone tells these
            ' heads apart.
            RearEndLabel.Text = "OUTSIDE PACKED FLOATING HEAD"
            LPictureBox.Visible = False
            MPictureBox.Visible = False
            NPictureBox.Visible = False
            PPictureBox.Visible = True
            SPictureBox.Visible = False
            TPictureBox.Visible = False
            UPictureBox.Visible = False
            WPictureBox.Visible = False
            RearEnd = PPictureBox.Image
        End If
        If rearendstationaryheadComboBox.Text = "TEMA - S type" Then
            RearEndLabel.Text = "FLOATING HEAD WITH BACKING DEVICE"
            LPictureBox.Visible = False
            MPictureBox.Visible = False
            NPictureBox.Visible = False
            PPictureBox.Visible = False
            SPictureBox.Visible = True
            TPictureBox.Visible = False
            UPictureBox.Visible = False
            WPictureBox.Visible = False
            RearEnd = SPictureBox.Image
        End If
        If rearendstationaryheadComboBox.Text = "TEMA - T type" Then
            RearEndLabel.Text = "PULL THROUGH FLOATING HEAD"
            LPictureBox.Visible = False
            MPictureBox.Visible = False
            NPictureBox.Visible = False
            PPictureBox.Visible = False
            SPictureBox.Visible = False
            TPictureBox.Visible = True
            UPictureBox.Visible = False
            WPictureBox.Visible = False
            RearEnd = TPictureBox.Image
        End If
        If rearendstationaryheadComboBox.Text = "TEMA - U type" Then
            RearEndLabel.Text = "U-TUBE BUNDLE"
            LPictureBox.Visible = False
            MPictureBox.Visible = False
            NPictureBox.Visible = False

            PPictureBox.Visible = False
            SPictureBox.Visible = False
            TPictureBox.Visible = False
            UPictureBox.Visible = True
            WPictureBox.Visible = False
            RearEnd = UPictureBox.Image
        End If
        If rearendstationaryheadComboBox.Text = "TEMA - W type" Then
            RearEndLabel.Text = "PACKED FLOATING TUBE SHEET WITH LANTERN RING"
            LPictureBox.Visible = False
            MPictureBox.Visible = False
            NPictureBox.Visible = False
            PPictureBox.Visible = False
            SPictureBox.Visible = False
            TPictureBox.Visible = False
            UPictureBox.Visible = False
            WPictureBox.Visible = True
            RearEnd = WPictureBox.Image
        End If

    End Sub

    ''' <summary>
    ''' Repeats the SelectedIndexChanged logic on TextChanged, so text typed or set in code also
    ''' updates the caption and picture. When the user picks from the list, both handlers may run;
    ''' both set the same final state. A change to the type list or captions has to be made in both
    ''' handlers to keep them in step.
    ''' </summary>
    Private Sub rearendstationaryheadComboBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rearendstationaryheadComboBox.TextChanged


        On Error Resume Next
        If rearendstationaryheadComboBox.Text = "TEMA - L type" Then
            RearEndLabel.Text = "FIXED TUBESHEET"
            LPictureBox.Visible = True
            MPictureBox.Visible = False
            NPictureBox.Visible = False
            PPictureBox.Visible = False
            SPictureBox.Visible = False
            TPictureBox.Visible = False
            UPictureBox.Visible = False
            WPictureBox.Visible = False
            RearEnd = LPictureBox.Image
        End If
        If rearendstationaryheadComboBox.Text = "TEMA - M type" Then
            RearEndLabel.Text = "FIXED TUBESHEET"
            LPictureBox.Visible = False

            MPictureBox.Visible = True

            NPictureBox.Visible = False
            PPictureBox.Visible = False
            SPictureBox.Visible = False
            TPictureBox.Visible = False
            UPictureBox.Visible = False
            WPictureBox.Visible = False
            RearEnd = MPictureBox.Image
        End If

        If rearendstationaryheadComboBox.Text = "TEMA - N type" Then
            RearEndLabel.Text = "FIXED TUBESHEET"
            LPictureBox.Visible = False
            MPictureBox.Visible = False

            NPictureBox.Visible = True

            PPictureBox.Visible = False
            SPictureBox.Visible = False
            TPictureBox.Visible = False
            UPictureBox.Visible = False
            WPictureBox.Visible = False
            RearEnd = NPictureBox.Image
        End If
        If rearendstationaryheadComboBox.Text = "TEMA - P type" Then
            RearEndLabel.Text = "OUTSIDE PACKED FLOATING HEAD"
            LPictureBox.Visible = False
            MPictureBox.Visible = False
            NPictureBox.Visible = False
            PPictureBox.Visible = True
            SPictureBox.Visible = False
            TPictureBox.Visible = False
            UPictureBox.Visible = False
            WPictureBox.Visible = False
            RearEnd = PPictureBox.Image
        End If
        If rearendstationaryheadComboBox.Text = "TEMA - S type" Then
            RearEndLabel.Text = "FLOATING HEAD WITH BACKING DEVICE"
            LPictureBox.Visible = False
            MPictureBox.Visible = False
            NPictureBox.Visible = False
            PPictureBox.Visible = False
            SPictureBox.Visible = True
            TPictureBox.Visible = False
            UPictureBox.Visible = False
            WPictureBox.Visible = False
            RearEnd = SPictureBox.Image
        End If
        If rearendstationaryheadComboBox.Text = "TEMA - T type" Then
            RearEndLabel.Text = "PULL THROUGH FLOATING HEAD"
            LPictureBox.Visible = False
            MPictureBox.Visible = False
            NPictureBox.Visible = False
            PPictureBox.Visible = False
            SPictureBox.Visible = False
            TPictureBox.Visible = True
            UPictureBox.Visible = False
            WPictureBox.Visible = False
            RearEnd = TPictureBox.Image
        End If
        If rearendstationaryheadComboBox.Text = "TEMA - U type" Then
            RearEndLabel.Text = "U-TUBE BUNDLE"
            LPictureBox.Visible = False
            MPictureBox.Visible = False
            NPictureBox.Visible = False

            PPictureBox.Visible = False
            SPictureBox.Visible = False
            TPictureBox.Visible = False
            UPictureBox.Visible = True
            WPictureBox.Visible = False
            RearEnd = UPictureBox.Image
        End If
        If rearendstationaryheadComboBox.Text = "TEMA - W type" Then
            RearEndLabel.Text = "PACKED FLOATING TUBE SHEET WITH LANTERN RING"
            LPictureBox.Visible = False
            MPictureBox.Visible = False
            NPictureBox.Visible = False
            PPictureBox.Visible = False
            SPictureBox.Visible = False
            TPictureBox.Visible = False
            UPictureBox.Visible = False
            WPictureBox.Visible = True
            RearEnd = WPictureBox.Image
        End If

    End Sub



#Region "Shell Stream"
    ' On change for Shellside outlet temperature = Shellside inlet temperature
    Private Sub SisithermalCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SisithermalCheckBox.CheckedChanged
        ' Copies the inlet temperature text into the outlet box only when the box becomes checked;
        ' unchecking leaves the outlet value as it is. The copy raises
        ' STemperatureoutTextBox_TextChanged, which finds the two texts equal and keeps this box
        ' checked. It also copies the value into the boiling point box.
        On Error Resume Next
        If SisithermalCheckBox.Checked Then
            STemperatureoutTextBox.Text = STemperatureinTextBox.Text
        End If
    End Sub

    ' Shell-side vapour mass flow rate calculator checkbox changed
    Private Sub SvapourmassflowCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SvapourmassflowCheckBox.CheckedChanged
        ' Checked means the vapour flow rate is to be calculated, so its entry box is disabled and
        ' set to "0". Unchecking re-enables the box but does not restore the earlier text.
        If SvapourmassflowCheckBox.Checked Then
            SvapourmassflowrateTextBox.Enabled = False
            SvapourmassflowrateLabel.Enabled = False
            SvapourmassflowrateTextBox.Text = "0"
            ' This box and TubesidemassflowratecalculateCheckBox exclude each other. Clearing the
            ' other box runs its handler, which only re-enables its own entry. That handler clears
            ' this box only when it is itself checked, so the two handlers do not call each other
            ' back and forth.
            TubesidemassflowratecalculateCheckBox.Checked = False
        End If
        If Not SvapourmassflowCheckBox.Checked Then
            SvapourmassflowrateTextBox.Enabled = True
            SvapourmassflowrateLabel.Enabled = True
        End If
    End Sub

    ' Enter enthalpy data radio button 
    Private Sub SenterenthalpydataRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SenterenthalpydataRadioButton.CheckedChanged


        ' Both labels are refreshed with the current temperatures and their unit text before the
        ' Checked test, so they are current whichever way the button changed.
        On Error Resume Next
        SEnthalpyliquidatinvisibleLabel.Text = STemperatureinTextBox.Text & " " & Stemperatureinunit.Text
        SenthalpyofvapouratinvisibleLabel.Text = STemperatureoutTextBox.Text & " " & Stemperatureoutunit.Text
        ' Checked enables the enthalpy inputs and disables the boiling point and latent heat
        ' inputs; unchecked does the reverse. The latent heat handler applies the mirror image, so
        ' when the two buttons toggle together both handlers leave the same final state.
        If SenterenthalpydataRadioButton.Checked Then
            Label17.Enabled = True
            SEnthalpyliquidatinvisibleLabel.Enabled = True
            SenthalpyofliquidatLabel.Enabled = True
            SenthalpyuofliquidatTextBox.Enabled = True

            SenthalpyofvapouratinvisibleLabel.Enabled = True
            Label18.Enabled = True
            SenthalpyofvapouratTextBox.Enabled = True
            SenthalpyofvapouratLabel.Enabled = True
            SboilingpointLabel.Enabled = False
            slatentheatunitLabel.Enabled = False
            Label14.Enabled = False
            Label15.Enabled = False
            SboilingpointextBox.Enabled = False
            SlatentheatTextBox.Enabled = False

        End If
        If Not SenterenthalpydataRadioButton.Checked Then
            Label17.Enabled = False
            SEnthalpyliquidatinvisibleLabel.Enabled = False
            SenthalpyofliquidatLabel.Enabled = False
            SenthalpyuofliquidatTextBox.Enabled = False
            SenthalpyofvapouratinvisibleLabel.Enabled = False
            Label18.Enabled = False
            SenthalpyofvapouratTextBox.Enabled = False
            SenthalpyofvapouratLabel.Enabled = False
            SboilingpointLabel.Enabled = True
            slatentheatunitLabel.Enabled = True
            Label14.Enabled = True
            Label15.Enabled = True
            SboilingpointextBox.Enabled = True
            SlatentheatTextBox.Enabled = True


        End If

    End Sub

    ' Enter latent heat data radio button 
    Private Sub SenterlatentheatdataRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SenterlatentheatdataRadioButton.CheckedChanged
        On Error Resume Next
        ' Enables the boiling point and latent heat inputs and disables the enthalpy inputs. This
        ' is the exact opposite of the enthalpy radio button handler, so the two agree on each
        ' control.
        If SenterlatentheatdataRadioButton.Checked Then
            Label17.Enabled = False
            SEnthalpyliquidatinvisibleLabel.Enabled = False
            SenthalpyofliquidatLabel.Enabled = False
            SenthalpyuofliquidatTextBox.Enabled = False
            SenthalpyofvapouratinvisibleLabel.Enabled = False
            Label18.Enabled = False
            SenthalpyofvapouratTextBox.Enabled = False
            SenthalpyofvapouratLabel.Enabled = False
            SboilingpointLabel.Enabled = True
            slatentheatunitLabel.Enabled = True
            Label14.Enabled = True
            Label15.Enabled = True
            SboilingpointextBox.Enabled = True
            SlatentheatTextBox.Enabled = True
        End If
        If Not SenterlatentheatdataRadioButton.Checked Then
            Label17.Enabled = True
            SEnthalpyliquidatinvisibleLabel.Enabled = True
            SenthalpyofliquidatLabel.Enabled = True
            SenthalpyuofliquidatTextBox.Enabled = True
            SenthalpyofvapouratinvisibleLabel.Enabled = True
            Label18.Enabled = True
            SenthalpyofvapouratTextBox.Enabled = True
            SenthalpyofvapouratLabel.Enabled = True
            SboilingpointLabel.Enabled = False
            slatentheatunitLabel.Enabled = False
            Label14.Enabled = False
            Label15.Enabled = False
            SboilingpointextBox.Enabled = False
            SlatentheatTextBox.Enabled = False
        End If
    End Sub

#End Region

#Region "Tube Stream"

    Private Sub TubesideIsothermalCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TubesideIsothermalCheckBox.CheckedChanged
        On Error Resume Next
        ' As on the shell side, only checking copies the inlet temperature to the outlet. The
        ' resulting TextChanged event sees equal texts and leaves the box checked.
        If TubesideIsothermalCheckBox.Checked Then
            TubesidetemperatureoutTextBox.Text = TubesidetemperatureinTextBox.Text


        End If


    End Sub

    Private Sub TubesidemassflowratecalculateCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TubesidemassflowratecalculateCheckBox.CheckedChanged
        On Error Resume Next

        ' Mirror of SvapourmassflowCheckBox: checking disables the tube-side mass flow box and
        ' writes "0" into it.
        If TubesidemassflowratecalculateCheckBox.Checked Then
            TubesidemassflowrateTextBox.Enabled = False
            TubesidemassflowrateunitLabel.Enabled = False
            TubesidemassflowrateTextBox.Text = "0"
            ' Clearing the shell-side vapour box runs its handler, which re-enables the vapour
            ' flow entry without touching this box.
            SvapourmassflowCheckBox.Checked = False


        End If
        If Not TubesidemassflowratecalculateCheckBox.Checked Then
            TubesidemassflowrateTextBox.Enabled = True
            TubesidemassflowrateunitLabel.Enabled = True

        End If
    End Sub

    Private Sub SmostinskisCorrelationRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmostinskisCorrelationRadioButton.CheckedChanged
        On Error Resume Next
        ' Only the checked state acts here. Leaving this option changes nothing in this handler,
        ' so the handler of the newly selected option sets the controls.
        If SmostinskisCorrelationRadioButton.Checked Then
            SchecifRefrigerantCheckBox.Enabled = False
            ShellEnterHTCTextBox.Enabled = False
            ShellEnterHTCUnitLabel.Enabled = False
        End If

    End Sub

    Private Sub SborishanskiCorrelationRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SborishanskiCorrelationRadioButton.CheckedChanged
        On Error Resume Next
        ' Both states are handled for the refrigerant check box, so it is enabled only while this
        ' correlation is selected.
        If SborishanskiCorrelationRadioButton.Checked Then
            SchecifRefrigerantCheckBox.Enabled = True
            ShellEnterHTCTextBox.Enabled = False
            ShellEnterHTCUnitLabel.Enabled = False
        End If
        If Not SborishanskiCorrelationRadioButton.Checked Then
            SchecifRefrigerantCheckBox.Enabled = False

        End If
    End Sub

    Private Sub TkernRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TkernRadioButton.CheckedChanged
        On Error Resume Next
        ' Kern only disables the Nusselt number box. TenternusseltnumberRadioButton_CheckedChanged
        ' is what enables it again.
        If TkernRadioButton.Checked Then
            TenternusseltnumberTextBox.Enabled = False

        End If


    End Sub

    Private Sub TGnielinskRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TGnielinskRadioButton.CheckedChanged
        On Error Resume Next
        If TGnielinskRadioButton.Checked Then
            TenternusseltnumberTextBox.Enabled = False
        End If

    End Sub

    Private Sub TenternusseltnumberRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TenternusseltnumberRadioButton.CheckedChanged
        On Error Resume Next
        ' Enabling follows this button both ways, so the Nusselt number box is usable only while
        ' the direct-entry option is selected.
        If TenternusseltnumberRadioButton.Checked Then
            TenternusseltnumberTextBox.Enabled = True

        End If
        If Not TenternusseltnumberRadioButton.Checked Then

            TenternusseltnumberTextBox.Enabled = False


        End If

    End Sub

    Private Sub TubepitchCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TubepitchCheckBox.CheckedChanged
        On Error Resume Next
        ' y and x bound the recommended pitch at 1.5 and 2 times the outside diameter. For an
        ' outside diameter of 25 the label reads "between 37.5 to 50".
        Dim y, z, x As Double
        If TubepitchCheckBox.Checked And CDbl(TubeoutsidediameterTextBox.Text) <= 0 Then
            ' A zero or negative diameter appends a message to errorForm's list and unchecks the
            ' box. Unchecking reruns this handler with Checked False, which clears the
            ' recommendation label. Each failed attempt adds another list entry.
            errorForm.Visible = True
            errorForm.BringToFront()
            errorForm.ErrorsListBox.Items.Add("Please enter the tube outside diameter first!")
            TubepitchCheckBox.Checked = False

        End If
        If TubepitchCheckBox.Checked And CDbl(TubeoutsidediameterTextBox.Text) > 0 Then
            z = CDbl(TubeoutsidediameterTextBox.Text)
            y = 1.5 * z
            x = 2 * z

            RecommendationLabel.Text = "Tube Pitch recommended to be between " & y & " to " & x & " This is to avoid vapor blanketing effect"

        End If
        ' Unchecking always clears the recommendation text.
        If Not TubepitchCheckBox.Checked Then
            RecommendationLabel.Text = ""
        End If
    End Sub

    Private Sub TubelengthCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TubelengthCheckBox.CheckedChanged
        On Error Resume Next
        ' Checked means the length is to be computed, so the box is disabled and set to "0".
        ' Unchecking re-enables it without restoring the old value.
        If TubelengthCheckBox.Checked Then
            TubelengthTextBox.Enabled = False
            TubelengthTextBox.Text = "0"
        Else
            TubelengthTextBox.Enabled = True
        End If

    End Sub

    Private Sub numberoftubesCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numberoftubesCheckBox.CheckedChanged

        ' Same pattern as the tube length box. Checked disables the number-of-tubes entry and its
        ' label and writes "0"; unchecked re-enables both.
        If Not numberoftubesCheckBox.Checked Then
            numberoftubesTextBox.Enabled = True
            Label72.Enabled = True
        Else
            numberoftubesTextBox.Enabled = False
            Label72.Enabled = False
            numberoftubesTextBox.Text = "0"

        End If


    End Sub

    Private Sub SOpenVapourDensityCalculatorCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SOpenVapourDensityCalculatorCheckBox.CheckedChanged
        On Error Resume Next
    End Sub

    Private Sub SChecktoCalculateprandtlnumberCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SChecktoCalculateprandtlnumberCheckBox.CheckedChanged
        On Error Resume Next
        ' Shellside Prandtl Number
        Dim sc, sv, st As Double
        Dim sp As Double
        ' CDbl of empty or non-numeric text raises an error that On Error Resume Next skips. The
        ' variable then keeps its default of 0, so the checks below report that input as missing.
        sc = CDbl(SspecificheatcapacityTextBox.Text)
        sv = CDbl(SviscocityTextBox.Text)
        st = CDbl(SthermalconductivityTextBox.Text)

        If SChecktoCalculateprandtlnumberCheckBox.Checked = True Then
            ' Each zero input shows a message, unchecks the box and exits. The uncheck reruns this
            ' handler, which finds the box unchecked, re-enables the Prandtl box and writes 0 into
            ' it.
            If sc = 0 Then
                MsgBox("Please enter Specific Heat capacity before estimation", MsgBoxStyle.Critical)
                SChecktoCalculateprandtlnumberCheckBox.Checked = False
                Exit Sub

            End If
            If sv = 0 Then
                MsgBox("Please enter viscosity before estimation", MsgBoxStyle.Critical)
                SChecktoCalculateprandtlnumberCheckBox.Checked = False
                Exit Sub

            End If

            If st = 0 Then
                MsgBox("Please enter thermal conductivity before estimation", MsgBoxStyle.Critical)
                SChecktoCalculateprandtlnumberCheckBox.Checked = False
                Exit Sub

            End If


            SprandtlnumberTextBox.Enabled = False
            ' Prandtl number is specific heat times viscosity over thermal conductivity. The
            ' "standard" format rounds it to two decimals, and it is converted back to Double. For
            ' 4180, 0.001 and 0.6 the result is 6.97.
            sp = Format(((sc * sv) / st), "standard")
        End If
        If Not SChecktoCalculateprandtlnumberCheckBox.Checked Then
            SprandtlnumberTextBox.Enabled = True
            ' Unchecking hands the value back to the user and writes 0 into the box.
            sp = 0
        End If

        SprandtlnumberTextBox.Text = sp

    End Sub

    Private Sub TubesidePrandtlnumbeCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TubesidePrandtlnumbeCheckBox.CheckedChanged

        On Error Resume Next
        ' Tubeside Prandtl Number
        Dim tc, tv, tt As Double
        Dim tp As Double
        ' Same as the shell-side calculation: text that fails CDbl leaves 0 and triggers the
        ' matching message.
        tc = CDbl(TubesidespecificheatcapacityTextBox.Text)
        tv = CDbl(TubesideviscocityTextBox.Text)
        tt = CDbl(TubesidethermalconductivityTextBox.Text)

        If TubesidePrandtlnumbeCheckBox.Checked = True Then
            If tc = 0 Then
                MsgBox("Please enter Specific Heat capacity before estimation", MsgBoxStyle.Critical)
                TubesidePrandtlnumbeCheckBox.Checked = False
                Exit Sub

            End If
            If tv = 0 Then
                MsgBox("Please enter viscosity before estimation", MsgBoxStyle.Critical)
                TubesidePrandtlnumbeCheckBox.Checked = False
                Exit Sub

            End If

            If tt = 0 Then
                MsgBox("Please enter thermal conductivity before estimation", MsgBoxStyle.Critical)
                TubesidePrandtlnumbeCheckBox.Checked = False
                Exit Sub
            End If


            TubesidePrandtlnumberTextBox.Enabled = False
            ' For 2000, 0.003 and 0.15 the product 6 divided by 0.15 gives 40, which is written as
            ' 40.
            tp = Format(((tc * tv) / tt), "standard")
        End If
        If Not TubesidePrandtlnumbeCheckBox.Checked Then
            TubesidePrandtlnumberTextBox.Enabled = True
            tp = 0
        End If

        TubesidePrandtlnumberTextBox.Text = tp

    End Sub

    Private Sub TubesideIgnoreviscCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TubesideIgnoreviscCheckBox.CheckedChanged
        On Error Resume Next

        ' Checked disables the wall viscosity entry and unchecked re-enables it. The text in the
        ' box is kept either way.
        If TubesideIgnoreviscCheckBox.Checked Then
            TubesideviscocityatpipewallTextBox.Enabled = False

        End If
        If Not TubesideIgnoreviscCheckBox.Checked Then
            TubesideviscocityatpipewallTextBox.Enabled = True

        End If

    End Sub

    Private Sub TubesidespecificgravityCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TubesidespecificgravityCheckBox.CheckedChanged
        On Error Resume Next
        Dim dv, ds, sf As Double
        ' The density check runs before the Checked test. An empty or "0" density therefore shows
        ' the message and exits on both checking and unchecking, leaving the specific gravity box
        ' unchanged.
        If TubesidedensityTextBox.Text = "0" Or TubesidedensityTextBox.Text = "" Then
            MsgBox("Please Enter a value for the Density", MsgBoxStyle.Critical)
            Exit Sub

        End If
        ' Density is divided by 1000 under SI units or 62.4 under US units. A density of 850 with
        ' SI units gives 0.85.
        If TubesidespecificgravityCheckBox.Checked And SIUnits = True Then
            ds = 1000
            dv = CDbl(TubesidedensityTextBox.Text)
            sf = dv / ds

        End If
        If TubesidespecificgravityCheckBox.Checked And USUnits = True Then
            ds = 62.4
            dv = CDbl(TubesidedensityTextBox.Text)
            sf = dv / ds

        End If

        ' When the box is unchecked, or neither unit flag is True, sf stays 0 and the box shows 0
        ' in scientific format. A value of 0.85 appears as "8.50E-01".
        TubesidespecificgravityTextBox.Text = Format(sf, "scientific")

    End Sub

#End Region

#Region "Calculator"
    ''' <summary>
    ''' Reads TubelengthCheckBox rather than its sender. When that box is checked, it zeroes and
    ''' disables the tube length and unchecks numberoftubesCheckBox. Otherwise it re-enables the
    ''' length and checks numberoftubesCheckBox, so exactly one of the two is left to be computed.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        If TubelengthCheckBox.Checked Then
            TubelengthTextBox.Enabled = False
            TubelengthTextBox.Text = "0"
            numberoftubesCheckBox.Checked = False
        Else
            TubelengthTextBox.Enabled = True
            numberoftubesCheckBox.Checked = True
        End If
    End Sub

#End Region

#Region "Temperature Changes"

    Private Sub STemperatureinTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STemperatureinTextBox.TextChanged
        On Error Resume Next
        ' The liquid enthalpy label follows the inlet temperature text plus its unit. The
        ' isothermal box is then set by a plain text comparison, so "100" and "100.0" count as
        ' different temperatures.
        SEnthalpyliquidatinvisibleLabel.Text = STemperatureinTextBox.Text & " " & Stemperatureinunit.Text
        If STemperatureinTextBox.Text = STemperatureoutTextBox.Text Then
            ' Checking the box here raises its handler, which copies the inlet text over an outlet
            ' text that is already equal, so nothing changes.
            SisithermalCheckBox.Checked = True
        Else
            SisithermalCheckBox.Checked = False
        End If
    End Sub

    Private Sub STemperatureoutTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STemperatureoutTextBox.TextChanged
        On Error Resume Next
        SenthalpyofvapouratinvisibleLabel.Text = STemperatureoutTextBox.Text & " " & Stemperatureoutunit.Text
        ' The outlet temperature is also written into the boiling point box, so each edit to the
        ' outlet overwrites a boiling point typed earlier.
        SboilingpointextBox.Text = STemperatureoutTextBox.Text
        If STemperatureoutTextBox.Text = STemperatureinTextBox.Text Then
            SisithermalCheckBox.Checked = True
        Else
            SisithermalCheckBox.Checked = False
        End If
    End Sub

    Private Sub TubesidetemperatureinTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TubesidetemperatureinTextBox.TextChanged
        On Error Resume Next

        ' Tube-side equivalent: a text comparison of inlet and outlet sets the isothermal box.
        ' Checking it copies the inlet to the outlet with no net change.
        If TubesidetemperatureinTextBox.Text = TubesidetemperatureoutTextBox.Text Then
            TubesideIsothermalCheckBox.Checked = True
        Else
            TubesideIsothermalCheckBox.Checked = False
        End If
    End Sub
    Private Sub TubesidetemperatureoutTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TubesidetemperatureoutTextBox.TextChanged
        On Error Resume Next

        ' Runs the same comparison from the outlet side, so editing either box keeps the
        ' isothermal box in step.
        If TubesidetemperatureoutTextBox.Text = TubesidetemperatureinTextBox.Text Then
            TubesideIsothermalCheckBox.Checked = True
        Else
            TubesideIsothermalCheckBox.Checked = False
        End If
    End Sub

#End Region


    Private Sub AmendDutyCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmendDutyCheckBox.CheckedChanged
        ' The duty entry and its label are usable only while the amend box is checked. The entered
        ' text is kept when they are disabled.
        If AmendDutyCheckBox.Checked = True Then
            AmenddutyTextBox.Enabled = True
            PleaseenterdutyLabel.Enabled = True
        Else
            AmenddutyTextBox.Enabled = False
            PleaseenterdutyLabel.Enabled = False
        End If
    End Sub

    Private Sub NextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextButton.Click
        ' Moves forward by tab name: TabP1 to TabP8 select indexes 1 to 8, which assumes each
        ' TabPn sits at index n-1. On TabP9 there is no next page, so a message points to the
        ' Results button. A tab with any other name does nothing.
        If TabControl1.SelectedTab.Name = "TabP1" Then TabControl1.SelectTab(1) _
             Else If TabControl1.SelectedTab.Name = "TabP2" Then TabControl1.SelectTab(2) _
             Else If TabControl1.SelectedTab.Name = "TabP3" Then TabControl1.SelectTab(3) _
             Else If TabControl1.SelectedTab.Name = "TabP4" Then TabControl1.SelectTab(4) _
             Else If TabControl1.SelectedTab.Name = "TabP5" Then TabControl1.SelectTab(5) _
             Else If TabControl1.SelectedTab.Name = "TabP6" Then TabControl1.SelectTab(6) _
             Else If TabControl1.SelectedTab.Name = "TabP7" Then TabControl1.SelectTab(7) _
             Else If TabControl1.SelectedTab.Name = "TabP8" Then TabControl1.SelectTab(8) _
             Else If TabControl1.SelectedTab.Name = "TabP9" Then MsgBox("Please click on the Results Button", MsgBoxStyle.Information)
    End Sub

    Private Sub BackButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackButton.Click
        ' Moves back one page by the same name-to-index rule. From TabP1 there is no earlier tab,
        ' so Mainform is brought to the front without this form being closed.
        If TabControl1.SelectedTab.Name = "TabP1" Then Mainform.BringToFront() _
            Else If TabControl1.SelectedTab.Name = "TabP2" Then TabControl1.SelectTab(0) _
            Else If TabControl1.SelectedTab.Name = "TabP3" Then TabControl1.SelectTab(1) _
            Else If TabControl1.SelectedTab.Name = "TabP4" Then TabControl1.SelectTab(2) _
            Else If TabControl1.SelectedTab.Name = "TabP5" Then TabControl1.SelectTab(3) _
            Else If TabControl1.SelectedTab.Name = "TabP6" Then TabControl1.SelectTab(4) _
            Else If TabControl1.SelectedTab.Name = "TabP7" Then TabControl1.SelectTab(5) _
            Else If TabControl1.SelectedTab.Name = "TabP8" Then TabControl1.SelectTab(6) _
            Else If TabControl1.SelectedTab.Name = "TabP9" Then TabControl1.SelectTab(7)
    End Sub

End Class
