''' <summary>
''' Fills a settings form with default calculation values. On load, and again after a confirmed
''' restore, it picks millimetre or inch unit labels and matching default numbers from the shared
''' SIUnits and USUnits flags, then sets values that do not depend on units. The clearance and weir
''' height boxes copy each other through their TextChanged handlers, so editing either one changes
''' both. One button closes the form and another only shows an information message.
''' </summary>
Public Class DefaultCalculationSettings

    ''' <summary>
    ''' Runs under On Error Resume Next, so a failing assignment is skipped and the remaining lines
    ''' still run. If neither flag is set, the labels keep their designer text and only the shared
    ''' values further down change. If both flags are set, the inch block runs last and its values
    ''' win.
    ''' </summary>
    Private Sub DefaultCalculationSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        On Error Resume Next

        If SIUnits Then

            RedShelldiamunitlabel.Text = "mm"
            ReducHtoLlevelUnitLabel.Text = "mm"
            ClearenceTubeBundletoLLevelunitLabel.Text = "mm"
            FreeboardunitLabel.Text = "mm"
            WeirHtUnitLabel.Text = "mm"

            maximumnumberofiterationsTextBox.Text = 50
            reduceshelldiameterfactorTextBox.Text = 2
            reduceheighttoliquidlevelhfactorTextBox.Text = 0.5
            ' Setting this box fires its TextChanged handler, which copies 100 into the weir
            ' height box, so the weir assignment below writes a value the box already holds.
            clearencebetweentubebundletoliquidlevelTextBox.Text = 100
            freeboardfbrecommendrangeTextBox.Text = 250

            WeirHtTextBox.Text = 100

        End If

        If USUnits Then

            RedShelldiamunitlabel.Text = "in"
            ReducHtoLlevelUnitLabel.Text = "in"
            ClearenceTubeBundletoLLevelunitLabel.Text = "in"
            FreeboardunitLabel.Text = "in"
            WeirHtUnitLabel.Text = "in"

            maximumnumberofiterationsTextBox.Text = 50
            ' Each inch value is the millimetre default converted and rounded: 2 mm / 25.4 ≈ 0.08
            ' in, 0.5 mm ≈ 0.02 in, 100 mm ≈ 4 in, and 250 mm ≈ 10 in.
            reduceshelldiameterfactorTextBox.Text = 0.08
            reduceheighttoliquidlevelhfactorTextBox.Text = 0.02
            clearencebetweentubebundletoliquidlevelTextBox.Text = 4
            freeboardfbrecommendrangeTextBox.Text = 10

            WeirHtTextBox.Text = 4

        End If


        ' These defaults apply whatever the unit flags are. The duty amendment starts unchecked,
        ' with 5 already in its box.
        UwithinTextBox.Text = 30
        OverdesignTextBox.Text = 15

        dutyamendCheckBox.Checked = False
        DutyamendTextBox.Text = 5

    End Sub

    Private Sub RestoreButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreButton.Click

        Try

            ' Answering No leaves every field unchanged. Yes writes the same defaults as the Load
            ' handler, so a change to one block must be copied to the other. Any exception is
            ' caught and dropped without a message.
            If MsgBox("Are you sure you want to restore default settings?", vbQuestion + vbYesNo, "Restore") = vbYes Then

                If SIUnits Then

                    RedShelldiamunitlabel.Text = "mm"
                    ReducHtoLlevelUnitLabel.Text = "mm"
                    ClearenceTubeBundletoLLevelunitLabel.Text = "mm"
                    FreeboardunitLabel.Text = "mm"
                    WeirHtUnitLabel.Text = "mm"

                    maximumnumberofiterationsTextBox.Text = 50
                    reduceshelldiameterfactorTextBox.Text = 2
                    reduceheighttoliquidlevelhfactorTextBox.Text = 0.5
                    clearencebetweentubebundletoliquidlevelTextBox.Text = 100
                    freeboardfbrecommendrangeTextBox.Text = 250

                    WeirHtTextBox.Text = 100

                End If

                If USUnits Then

                    RedShelldiamunitlabel.Text = "in"
                    ReducHtoLlevelUnitLabel.Text = "in"
                    ClearenceTubeBundletoLLevelunitLabel.Text = "in"
                    FreeboardunitLabel.Text = "in"
                    WeirHtUnitLabel.Text = "in"

                    maximumnumberofiterationsTextBox.Text = 50
                    reduceshelldiameterfactorTextBox.Text = 0.08
                    reduceheighttoliquidlevelhfactorTextBox.Text = 0.02
                    clearencebetweentubebundletoliquidlevelTextBox.Text = 4
                    freeboardfbrecommendrangeTextBox.Text = 10

                    WeirHtTextBox.Text = 4

                End If

                UwithinTextBox.Text = 30
                OverdesignTextBox.Text = 15

                dutyamendCheckBox.Checked = False
                DutyamendTextBox.Text = 5

            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Try

            ' Only shows a message; nothing on the form is read or stored.
            MsgBox("This feature is disabled in this demo version, changes made will not be available in this demo version", vbInformation, "Demo version limitation")

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub clearencebetweentubebundletoliquidlevelTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearencebetweentubebundletoliquidlevelTextBox.TextChanged

        On Error Resume Next

        ' Works with the weir height handler below so both boxes show the same text, and editing
        ' either one overwrites the other.
        WeirHtTextBox.Text = clearencebetweentubebundletoliquidlevelTextBox.Text

    End Sub

    Private Sub WeirHtTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeirHtTextBox.TextChanged

        On Error Resume Next

        clearencebetweentubebundletoliquidlevelTextBox.Text = WeirHtTextBox.Text

    End Sub

End Class
