''' <summary>
''' A form that collects property values for one component and saves them as lines of text to a file
''' named after the component, in the UserDB\Components folder under the application's startup path.
''' The units combo box sets the shared SIUnits/USUnits flags, calls SetGlobalUnits and copies the
''' resulting shared unit strings into the unit labels, so each saved file records the unit text
''' shown at save time. One button clears every field, one closes the form, and two only show a
''' message box.
''' </summary>
Public Class userdb
    Private Sub userdb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        On Error Resume Next
        ' Only shows the message; nothing is read or written.
        MsgBox("This feature is disabled in this demo version", MsgBoxStyle.Information, "Demo version limitation")

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()

    End Sub


    ''' <summary>
    ''' Counts only the files directly inside strPath, not those in subfolders. Any failure is
    ''' rethrown with the original as the inner exception. The prefix is joined to ex.Message with
    ''' no separator, so the two texts run together in the new message.
    ''' </summary>
    Private Function GetFileCount(ByVal strPath As String) As Integer
        Try
            Dim files As String() = System.IO.Directory.GetFiles(strPath)
            Return files.Length
        Catch ex As Exception
            Throw New Exception("Error From GetFileCount Function" & ex.Message, ex)
        End Try
    End Function


    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        On Error Resume Next
        ' This runs before validation, so UserDBListcomponent is disposed even when the save stops
        ' at a missing field; under Resume Next any error here is skipped.
        UserDBListcomponent.Dispose()
        If ComponentTextBox.Text = "" Then
            MsgBox("Please Enter Component Name", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If UnitsComboBox.Text = "" Then
            MsgBox("Please select unit of measurements", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim startuppath, filename As String
        Dim fileout As System.IO.StreamWriter
        startuppath = Application.StartupPath
        ' The component name is used as typed, so "Water" becomes "Water.usrdb" in the
        ' UserDB\Components folder.
        filename = ComponentTextBox.Text + ".usrdb"
        If System.IO.File.Exists(startuppath & "\UserDB\Components\" & filename) Then
            ' Choosing OK falls through and overwrites the file; Cancel leaves the existing file
            ' untouched.
            If MsgBox("This Unique name exists, do you want to Overwrite it?", MsgBoxStyle.Question + MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then

                Exit Sub

            End If
        End If

        ' A file that cannot be created or written is reported instead of "Saved!".
        On Error GoTo SaveFailed
        ' CreateText truncates any existing file. It does not create the UserDB\Components folder,
        ' so a missing folder ends up at SaveFailed.
        fileout = System.IO.File.CreateText(startuppath & "\UserDB\Components\" & filename)
        ' The file is positional, with one value per line, 37 lines in all, so a reader must use
        ' exactly this order. Pairs are not uniform: fouling factor, latent heat and outlet
        ' enthalpy write the unit before the value, and the Prandtl number has no unit line.
        fileout.WriteLine(ComponentTextBox.Text)
        fileout.WriteLine(UnitsComboBox.Text)
        fileout.WriteLine(userdataspecificheatTextBox.Text)
        fileout.WriteLine(userdataspecificheatunitlbl.Text)
        fileout.WriteLine(userdatathermalconductivityTextBox.Text)
        fileout.WriteLine(userdatathermalconductivityunitlbl.Text)
        fileout.WriteLine(userdatadensityTextBox.Text)
        fileout.WriteLine(userdatadensityunitlbl.Text)
        fileout.WriteLine(userdatviscocityTextBox.Text)
        fileout.WriteLine(userdatviscocityunitlbl.Text)
        fileout.WriteLine(userdatafaulingfactorunitlbl.Text)
        fileout.WriteLine(userdatafaulingfactoTextBox.Text)
        fileout.WriteLine(userdatacriticalpressureTextBox.Text)
        fileout.WriteLine(userdatacriticalpressurelunitLabel.Text)
        fileout.WriteLine(userdataspecificgravityTextBox.Text)
        fileout.WriteLine(userdataspecificgravityunitLabel.Text)
        fileout.WriteLine(userdatasurfacetensionTextBox.Text)
        fileout.WriteLine(userdatasurfacetensionunitlbl.Text)
        fileout.WriteLine(userdataprandtlnumberTextBox.Text)
        fileout.WriteLine(userdatainlettemperatureTextBox.Text)
        fileout.WriteLine(userdatainlettemperatureLabel.Text)
        fileout.WriteLine(userdataioutlettemperatureTextBox.Text)
        fileout.WriteLine(userdataioutlettemperatureunitLabel.Text)
        fileout.WriteLine(userdatavapourdensityTextBox.Text)
        fileout.WriteLine(userdatavapourdensityunitLabel.Text)
        fileout.WriteLine(userdataboilingpointTextBox.Text)
        fileout.WriteLine(userdataboilingpointunitLabel.Text)
        fileout.WriteLine(userdatamaximumpressuredropTextBox.Text)
        fileout.WriteLine(userdatamaximumpressuredropunitLabel.Text)
        fileout.WriteLine(userdatamassflowrateTextBox.Text)
        fileout.WriteLine(userdatamassflowrateunitLabel.Text)
        fileout.WriteLine(userdatalatentheatofvapunitLabel.Text)
        fileout.WriteLine(userdatalatentheatofvaTextBox.Text)
        fileout.WriteLine(userdataenthalpyofliquidinlettempTextBox.Text)
        fileout.WriteLine(userdataenthalpyofliquidinlettempunitLabel.Text)
        fileout.WriteLine(userdataenthalpyofliquidoutlettempLabel.Text)
        fileout.WriteLine(userdataenthalpyofliquidoutlettempTextBox.Text)
        ' Close flushes the buffered lines; without it the file could be left empty or partial.
        fileout.Close()
        MsgBox(filename + " Saved!", MsgBoxStyle.Information)
        ' Stops execution from falling into the error block after a successful save.
        Exit Sub
SaveFailed:
        ' Reports the failure instead of "Saved!". The text comes from Err.Description of the
        ' error that jumped here.
        MsgBox("An error has occurred: " & Err.Description, MsgBoxStyle.Critical)
    End Sub



    ''' <summary>
    ''' Only the exact texts "SI" and "US" change the flags; any other text keeps the previous
    ''' flags. SetGlobalUnits must run before the labels are read so they show the shared unit
    ''' strings for the new choice. Specific gravity has no unit assignment here and keeps its
    ''' current label text. Vapour density reuses DensityUnit, and both enthalpy labels reuse
    ''' LatentUnit.
    ''' </summary>
    Private Sub UnitsComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitsComboBox.SelectedIndexChanged
        On Error Resume Next
        If UnitsComboBox.Text = "SI" Then
            SIUnits = True
            USUnits = False
        End If
        If UnitsComboBox.Text = "US" Then
            SIUnits = False
            USUnits = True
        End If
        SetGlobalUnits()

        userdataspecificheatunitlbl.Text = SpecificHeatUnit
        userdatathermalconductivityunitlbl.Text = ThermalConductivityUnit
        userdatadensityunitlbl.Text = DensityUnit
        userdatviscocityunitlbl.Text = ViscosityUnit
        userdatafaulingfactorunitlbl.Text = FoulingFactorUnit
        userdatasurfacetensionunitlbl.Text = SurfaceTensionUnit
        userdatacriticalpressurelunitLabel.Text = PressureUnit
        userdatainlettemperatureLabel.Text = TemperatureUnit
        userdataioutlettemperatureunitLabel.Text = TemperatureUnit
        userdatavapourdensityunitLabel.Text = DensityUnit
        userdataboilingpointunitLabel.Text = TemperatureUnit
        userdatamaximumpressuredropunitLabel.Text = Pressuredropunit
        userdatamassflowrateunitLabel.Text = MassFlowUnit
        userdatalatentheatofvapunitLabel.Text = LatentUnit
        userdataenthalpyofliquidinlettempunitLabel.Text = LatentUnit
        userdataenthalpyofliquidoutlettempLabel.Text = LatentUnit
    End Sub

    ''' <summary>
    ''' Repeats the SelectedIndexChanged logic so that typing "SI" or "US" also updates the units.
    ''' Picking from the list can fire both handlers; each run gives the same labels, so the repeat
    ''' is harmless.
    ''' </summary>
    Private Sub UnitsComboBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitsComboBox.TextChanged
        On Error Resume Next
        If UnitsComboBox.Text = "SI" Then
            SIUnits = True
            USUnits = False
        End If
        If UnitsComboBox.Text = "US" Then
            SIUnits = False
            USUnits = True
        End If
        SetGlobalUnits()

        userdataspecificheatunitlbl.Text = SpecificHeatUnit
        userdatathermalconductivityunitlbl.Text = ThermalConductivityUnit
        userdatadensityunitlbl.Text = DensityUnit
        userdatviscocityunitlbl.Text = ViscosityUnit
        userdatafaulingfactorunitlbl.Text = FoulingFactorUnit
        userdatasurfacetensionunitlbl.Text = SurfaceTensionUnit
        userdatacriticalpressurelunitLabel.Text = PressureUnit
        userdatainlettemperatureLabel.Text = TemperatureUnit
        userdataioutlettemperatureunitLabel.Text = TemperatureUnit
        userdatavapourdensityunitLabel.Text = DensityUnit
        userdataboilingpointunitLabel.Text = TemperatureUnit
        userdatamaximumpressuredropunitLabel.Text = Pressuredropunit
        userdatamassflowrateunitLabel.Text = MassFlowUnit
        userdatalatentheatofvapunitLabel.Text = LatentUnit
        userdataenthalpyofliquidinlettempunitLabel.Text = LatentUnit
        userdataenthalpyofliquidoutlettempLabel.Text = LatentUnit
    End Sub

    ''' <summary>
    ''' The function has no return type and no Return, so it returns Nothing. Clearing UnitsComboBox
    ''' raises TextChanged; "" matches neither unit system, so the flags stay as they were. That
    ''' handler may refill the unit labels, but the lines after it blank them again, so this order
    ''' leaves every label empty.
    ''' </summary>
    Private Function cleartextboxes()
        On Error Resume Next
        ComponentTextBox.Text = ""
        UnitsComboBox.Text = ""
        userdataspecificheatTextBox.Text = ""
        userdataspecificheatunitlbl.Text = ""
        userdatathermalconductivityTextBox.Text = ""
        userdatathermalconductivityunitlbl.Text = ""
        userdatadensityTextBox.Text = ""
        userdatadensityunitlbl.Text = ""
        userdatviscocityTextBox.Text = ""
        userdatviscocityunitlbl.Text = ""
        userdatafaulingfactorunitlbl.Text = ""
        userdatafaulingfactoTextBox.Text = ""
        userdatacriticalpressureTextBox.Text = ""
        userdatacriticalpressurelunitLabel.Text = ""
        userdataspecificgravityTextBox.Text = ""
        userdataspecificgravityunitLabel.Text = ""
        userdatasurfacetensionTextBox.Text = ""
        userdatasurfacetensionunitlbl.Text = ""
        userdataprandtlnumberTextBox.Text = ""
        userdatainlettemperatureTextBox.Text = ""
        userdatainlettemperatureLabel.Text = ""
        userdataioutlettemperatureTextBox.Text = ""
        userdataioutlettemperatureunitLabel.Text = ""
        userdatavapourdensityTextBox.Text = ""
        userdatavapourdensityunitLabel.Text = ""
        userdataboilingpointTextBox.Text = ""
        userdataboilingpointunitLabel.Text = ""
        userdatamaximumpressuredropTextBox.Text = ""
        userdatamaximumpressuredropunitLabel.Text = ""
        userdatamassflowrateTextBox.Text = ""
        userdatamassflowrateunitLabel.Text = ""
        userdatalatentheatofvapunitLabel.Text = ""
        userdatalatentheatofvaTextBox.Text = ""
        userdataenthalpyofliquidinlettempTextBox.Text = ""
        userdataenthalpyofliquidinlettempunitLabel.Text = ""
        userdataenthalpyofliquidoutlettempLabel.Text = ""
        userdataenthalpyofliquidoutlettempTextBox.Text = ""

    End Function


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        On Error Resume Next
        ' Resets the form to empty fields. The shared SIUnits/USUnits flags keep their last
        ' values.
        cleartextboxes()


    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        ' Only shows the message; no data is touched.
        MsgBox("This feature is disabled in this demo version", MsgBoxStyle.Information, "Demo version limitation")
    End Sub


End Class
