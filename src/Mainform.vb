''' <summary>
''' Serves as the application's main window. Each button, menu item, link label and label click
''' either shows another form, hands a file or address to the shell, or changes the shared unit
''' flags. Two global flags, SIUnits and USUnits, pick the measurement system. Handlers that open
''' reference tables fall back to SI when neither flag is set, while the start-software path refuses
''' to go on until one is set. Starting a case follows a fixed order: close or dispose the previous
''' result and input forms, set the unit flags, load a demo example, apply the units globally and to
''' the data form, then show Data1. Most handlers report exceptions in a message box, but several
''' swallow them silently through empty Catch blocks or On Error Resume Next.
''' </summary>
Public Class Mainform

    ''' <summary>
    ''' Sets Visible and then calls BringToFront, so the units form appears if hidden and is raised
    ''' if it is already open behind other windows.
    ''' </summary>
    Private Sub MainunitsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainunitsButton.Click
        Try
            measurementunits.Visible = True
            measurementunits.BringToFront()
        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the working forms, loads the demo named in ExampleComboBox with matching unit flags,
    ''' and opens the data form. Matching compares the exact displayed text, so any other text,
    ''' including a typed value, reaches the Else branch and loads example 1 in SI units.
    ''' </summary>
    Private Sub MainstartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainstartButton.Click

        Try
            'JUST CHECKING'

            If Calc2.Visible = True Then Calc2.Close()
            ' Data1 is disposed rather than only hidden, so the later Data1.Show works on a new
            ' default instance instead of the one holding the previous case.
            Data1.Dispose()
            If errorForm.Visible = True Then errorForm.Close()
            If Summary.Visible = True Then Summary.Close()

            ' Every branch sets SIUnits and USUnits to opposite values and ties DegreesC to SI, so
            ' SI examples use Celsius and US examples turn it off. FileisLoading is raised before
            ' each loader call.
            If ExampleComboBox.Text = "Demo Example 1 - SI Units" Then
                SIUnits = True
                USUnits = False
                DegreesC = True
                FileisLoading = True
                demoexample1()
            ElseIf ExampleComboBox.Text = "Demo Example 2 - SI Units" Then
                SIUnits = True
                USUnits = False
                DegreesC = True
                FileisLoading = True
                demoexample2()
            ElseIf ExampleComboBox.Text = "Demo Example 3 - US Units" Then
                SIUnits = False
                USUnits = True
                DegreesC = False
                FileisLoading = True
                demoexample3()

            ElseIf ExampleComboBox.Text = "Demo Example 4 - US Units" Then
                SIUnits = False
                USUnits = True
                DegreesC = False
                FileisLoading = True
                demoexample4()

            ElseIf ExampleComboBox.Text = "Demo Example 5 - SI Units" Then
                SIUnits = True
                USUnits = False
                DegreesC = True
                FileisLoading = True
                demoexample5()
            Else
                SIUnits = True
                USUnits = False
                DegreesC = True
                FileisLoading = True
                demoexample1()
            End If


            If SIUnits = False And USUnits = False Then
                MsgBox("Please set units of measurement first!", MsgBoxStyle.Information)
                measurementunits.Visible = True
                measurementunits.BringToFront()
                Exit Sub
            End If

            ' SetGlobalUnits runs before SetUnitsforDataForm, and both run before Data1 is shown,
            ' so the data form appears only after both unit steps have completed.
            SetGlobalUnits()

            SetUnitsforDataForm()

            ' Show, Visible and BringToFront together open the form if it is closed and raise it
            ' if it is already open.
            Data1.Show()
            Data1.Visible = True
            Data1.BringToFront()


        Catch ex As Exception

            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the xml_importer form. Any exception text is reported in a message box.
    ''' </summary>
    Private Sub MaindatabseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaindatabseButton.Click
        Try
            xml_importer.Visible = True
            xml_importer.BringToFront()
        Catch ex As Exception

            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens SaveForm. SaveToolStripMenuItem_Click does the same from the menu.
    ''' </summary>
    Private Sub MainsaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainsaveButton.Click

        Try
            SaveForm.Visible = True
            SaveForm.BringToFront()
        Catch ex As Exception

            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Opens LoadForm. LoadToolStripMenuItem_Click does the same from the menu.
    ''' </summary>
    Private Sub MainloadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainloadButton.Click

        Try
            LoadForm.Visible = True
            LoadForm.BringToFront()
        Catch ex As Exception

            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the excelimport form. ImportFromMsExcelToolStripMenuItem_Click gives the same result
    ''' from the menu.
    ''' </summary>
    Private Sub MainimportexcelspreadsheetButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainimportexcelspreadsheetButton.Click

        Try
            excelimport.Visible = True
            excelimport.BringToFront()
        Catch ex As Exception

            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    Private Sub MainabouButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainabouButton.Click
        Try
            Aboutver.Visible = True
            Aboutver.BringToFront()

        Catch ex As Exception

            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    Private Sub LoadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadToolStripMenuItem.Click
        Try
            LoadForm.Visible = True
            LoadForm.BringToFront()
        Catch ex As Exception

            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click

        Try
            SaveForm.Visible = True
            SaveForm.BringToFront()
        Catch ex As Exception

            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    Private Sub ImportFromMsExcelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportFromMsExcelToolStripMenuItem.Click

        Try
            excelimport.Visible = True
            excelimport.BringToFront()
        Catch ex As Exception

            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the UserdatabaseReboilerspecs form and raises it above other windows.
    ''' </summary>
    Private Sub ViewReboilerSpecsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewReboilerSpecsToolStripMenuItem.Click
        Try
            UserdatabaseReboilerspecs.Visible = True
            UserdatabaseReboilerspecs.BringToFront()

        Catch ex As Exception

            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    Private Sub ViewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewToolStripMenuItem.Click
        Try
            UserDBListcomponent.Visible = True
            UserDBListcomponent.BringToFront()

        Catch ex As Exception

            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the userdb form. The menu item's text suggests it is for adding and removing
    ''' components.
    ''' </summary>
    Private Sub AddRemoveComponentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddRemoveComponentsToolStripMenuItem.Click
        Try
            userdb.Visible = True
            userdb.BringToFront()
        Catch ex As Exception

            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens whatever path is on the first line of dblocation.txt in the startup folder by passing
    ''' it to Process.Start. A missing file makes the StreamReader constructor throw. An empty file
    ''' makes ReadLine return Nothing, which Process.Start rejects with an exception. Both cases end
    ''' in the message box.
    ''' </summary>
    Private Sub ViewToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewToolStripMenuItem1.Click

        Try
            Dim streamread As New System.IO.StreamReader(Application.StartupPath & "\dblocation.txt")
            Dim dblocation As String
            dblocation = streamread.ReadLine()
            streamread.Close()

            Process.Start(dblocation)
        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    Private Sub SetLocationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetLocationToolStripMenuItem.Click
        Try
            Paths.Visible = True
            Paths.BringToFront()
        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads no demo and relies on the flags already set. A user who has chosen neither SI nor US
    ''' is sent to the units form, and the unit steps and Data1 do not run.
    ''' </summary>
    Private Sub StartSoftwareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartSoftwareToolStripMenuItem.Click
        Try
            If SIUnits = False And USUnits = False Then
                MsgBox("Please set units of measurement first!", MsgBoxStyle.Information)
                measurementunits.Visible = True
                measurementunits.BringToFront()

                Exit Sub
            End If

            ' Same order as the start button: global units, then data-form units, then showing
            ' Data1.
            SetGlobalUnits()

            SetUnitsforDataForm()

            Data1.Show()
            Data1.Visible = True
            Data1.BringToFront()


        Catch ex As Exception

            MsgBox("An error has occurred: " & ex.Message)
        End Try

    End Sub

    Private Sub ViewUnitsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewUnitsToolStripMenuItem.Click
        Try
            measurementunits.Visible = True
            measurementunits.BringToFront()
        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Changes the units for the current session only; nothing is written to disk and DegreesC is
    ''' left as it was. SIUnitsToolStripMenuItem1_Click is the handler that stores the choice in
    ''' Settings.dat.
    ''' </summary>
    Private Sub SiUnitsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SiUnitsToolStripMenuItem.Click
        Try

            SIUnits = True
            USUnits = False

            MsgBox("Units are set to SI Measurement Units", MsgBoxStyle.Information, "Success!")
        Catch ex As Exception

            ' General error
            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Session-only switch to US units. Like the SI item, it leaves DegreesC unchanged and writes
    ''' no file.
    ''' </summary>
    Private Sub USUnitsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USUnitsToolStripMenuItem.Click
        Try
            USUnits = True
            SIUnits = False

            MsgBox("Units are set to US Measurement Units", MsgBoxStyle.Information, "Success!")
        Catch ex As Exception

            ' General error
            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Try
            Aboutver.Visible = True
            Aboutver.BringToFront()

        Catch ex As Exception

            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Passes a bare host name to Process.Start and leaves it to the shell to open. A failure, such
    ''' as no handler for the address, is shown in the message box.
    ''' </summary>
    Private Sub VisitGarreTorcomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisitGarreTorcomToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("www.vendorsite.example")
        Catch ex As Exception

            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    Private Sub VisitGarreTornetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisitGarreTornetToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("www.vendorportal.example")
        Catch ex As Exception

            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            System.Diagnostics.Process.Start("www.vendorsite.example")
        Catch ex As Exception

            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel2.LinkClicked
        Try
            System.Diagnostics.Process.Start("www.vendorportal.example")
        Catch ex As Exception

            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens krdhelp.pdf from the startup folder with the program associated with PDF files. A
    ''' missing file, or no associated program, raises an error that the message box reports.
    ''' </summary>
    Private Sub MainhelpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainhelpButton.Click
        Try
            System.Diagnostics.Process.Start(Application.StartupPath & "\krdhelp.pdf")
        Catch ex As Exception

            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    Private Sub HelpFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpFileToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start(Application.StartupPath & "\krdhelp.pdf")
        Catch ex As Exception

            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Exits only after a Yes answer. Any error during the prompt or shutdown is caught and
    ''' ignored, so the user sees nothing.
    ''' </summary>
    Private Sub MainexitsoftwareButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainexitsoftwareButton.Click
        Try
            If (MsgBox("Are you sure you want to Exit?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes) Then
                Application.Exit()
            Else
                Exit Sub
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Try
            If (MsgBox("Are you sure you want to Exit?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes) Then
                Application.Exit()
            Else
                Exit Sub
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' On Error Resume Next lets any failure inside CreateNewCase pass without a message.
    ''' </summary>
    Private Sub NewCaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewCaseToolStripMenuItem.Click
        On Error Resume Next
        CreateNewCase()
    End Sub

    ''' <summary>
    ''' Calc2's AddCaseButton is enabled only while Calc2 is visible and the box is checked. For
    ''' example, checking the box while Calc2 is hidden leaves the button disabled. This state is
    ''' set only when the checkbox changes, so opening Calc2 later does not update it from here.
    ''' </summary>
    Private Sub CaseListCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaseListCheckBox.CheckedChanged

        If Calc2.Visible = True And CaseListCheckBox.Checked = True Then
            Calc2.AddCaseButton.Enabled = True
        Else
            Calc2.AddCaseButton.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' Shows only a notice that the feature is unavailable. Errors are skipped.
    ''' </summary>
    Private Sub FoulingFactorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FoulingFactorsToolStripMenuItem.Click
        On Error Resume Next
        MsgBox("This feature is not available in this demo version", MsgBoxStyle.Information, "Demo version limitation")
    End Sub

    ''' <summary>
    ''' Falls back to SI when no unit system is chosen. It then creates a new
    ''' MaterialThermalConductivity instance on every click, so repeated clicks open separate
    ''' windows instead of raising one shared form.
    ''' </summary>
    Private Sub MaterialsThermalConductivitiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaterialsThermalConductivitiesToolStripMenuItem.Click
        On Error Resume Next

        If USUnits = False And SIUnits = False Then
            SIUnits = True
        End If
        Dim newMDIChildMaterialThermalConductivity As New MaterialThermalConductivity()
        newMDIChildMaterialThermalConductivity.Visible = True
    End Sub

    ''' <summary>
    ''' Applies the same SI fallback, then shows the shared BWGForm default instance. Errors are
    ''' swallowed by the empty Catch.
    ''' </summary>
    Private Sub BWGToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BWGToolStripMenuItem.Click
        Try
            If USUnits = False And SIUnits = False Then

                SIUnits = True

            End If
            BWGForm.Visible = True
            BWGForm.BringToFront()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Applies the SI fallback, then shows UForm. Label14_Click does exactly the same from the main
    ''' window.
    ''' </summary>
    Private Sub OverallHeatTransferCoefficientsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OverallHeatTransferCoefficientsToolStripMenuItem.Click
        Try
            If USUnits = False And SIUnits = False Then
                SIUnits = True
            End If
            UForm.Visible = True
            UForm.BringToFront()
        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' After the SI fallback, at least one flag is true, so HtTransferData always receives
    ''' hForm.DataGridView1 with at least one of the codes "SI" or "US". The form is made visible
    ''' before its grid is filled.
    ''' </summary>
    Private Sub FilmHeatTransferCoefficientsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilmHeatTransferCoefficientsToolStripMenuItem.Click
        Try
            If USUnits = False And SIUnits = False Then
                SIUnits = True
            End If
            hForm.Visible = True
            hForm.BringToFront()

            If SIUnits = True Then
                HtTransferData(hForm.DataGridView1, "SI")
            End If

            If USUnits = True Then
                HtTransferData(hForm.DataGridView1, "US")
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub openfouling2Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles openfouling2Label.Click
        On Error Resume Next

        MsgBox("This feature is not available in this demo version", MsgBoxStyle.Information, "Demo version limitation")
    End Sub

    ''' <summary>
    ''' Label shortcut for the thermal conductivity table. As with the menu item, it applies the SI
    ''' fallback and then opens a new window on each click.
    ''' </summary>
    Private Sub Label80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label80.Click
        On Error Resume Next

        If USUnits = False And SIUnits = False Then
            SIUnits = True
        End If
        Dim newMDIChildMaterialThermalConductivity As New MaterialThermalConductivity()
        newMDIChildMaterialThermalConductivity.Visible = True

    End Sub

    ''' <summary>
    ''' Label shortcut for UForm, with the same SI fallback and silent error handling as the menu
    ''' item.
    ''' </summary>
    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        Try
            If USUnits = False And SIUnits = False Then
                SIUnits = True
            End If
            UForm.Visible = True
            UForm.BringToFront()
        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' Label shortcut for hForm. It repeats the SI fallback and the unit-coded grid fill from
    ''' FilmHeatTransferCoefficientsToolStripMenuItem_Click.
    ''' </summary>
    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        Try
            If USUnits = False And SIUnits = False Then
                SIUnits = True
            End If
            hForm.Visible = True
            hForm.BringToFront()

            If SIUnits = True Then
                HtTransferData(hForm.DataGridView1, "SI")
            End If

            If USUnits = True Then
                HtTransferData(hForm.DataGridView1, "US")
            End If

        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' Label shortcut for BWGForm, with the same SI fallback and silent error handling.
    ''' </summary>
    Private Sub Label83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label83.Click
        Try
            If USUnits = False And SIUnits = False Then

                SIUnits = True

            End If
            BWGForm.Visible = True
            BWGForm.BringToFront()


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Raises the converter if it is already visible, otherwise makes it visible. Errors are
    ''' silently ignored. UnitsConverterButton_Click behaves the same way.
    ''' </summary>
    Private Sub UnitsConverterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitsConverterToolStripMenuItem.Click
        Try
            If UnitConverter.Visible = True Then
                UnitConverter.BringToFront()
            Else
                UnitConverter.Visible = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Saves SI as the stored default by writing the single line "SI Units" to Settings.dat in the
    ''' startup folder, and also switches the current session. File.CreateText replaces any existing
    ''' file, so the most recent choice is the one kept.
    ''' </summary>
    Private Sub SIUnitsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SIUnitsToolStripMenuItem1.Click
        Try
            Dim mySettingsFileName As String
            mySettingsFileName = Nothing

            mySettingsFileName = (Application.StartupPath & "\Settings.dat")

            Dim sw As System.IO.StreamWriter = System.IO.File.CreateText(mySettingsFileName)
            sw.WriteLine("SI Units")
            sw.Close()

            ' The session flags change only after the file is written. If the write throws,
            ' nothing changes and the error is shown.
            SIUnits = True
            USUnits = False

            MsgBox("The software will always load with SI Units as default units", MsgBoxStyle.Information, "Settings")

        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' US counterpart: writes "US Units" to the same file, overwriting an earlier SI entry. The
    ''' flags change only after the write succeeds, and DegreesC is not touched.
    ''' </summary>
    Private Sub EnglishUSUnitsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishUSUnitsToolStripMenuItem.Click
        Try
            Dim mySettingsFileName As String
            mySettingsFileName = Nothing

            mySettingsFileName = (Application.StartupPath & "\Settings.dat")

            Dim sw As System.IO.StreamWriter = System.IO.File.CreateText(mySettingsFileName)
            sw.WriteLine("US Units")
            sw.Close()

            SIUnits = False
            USUnits = True

            MsgBox("The software will always load with English (US) Units as default units", MsgBoxStyle.Information, "Settings")
        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    Private Sub Mainform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ExampleComboBox.Text = "Demo Example 1 - SI Units"

            versionLabel.Text = "v" & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." &
                            My.Application.Info.Version.Revision

            If dDateGood(90) = False Then
                Me.Hide()
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This menu item and SettingsButton open the same settings form. On Error Resume Next skips
    ''' any failure.
    ''' </summary>
    Private Sub CalculationSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculationSettingsToolStripMenuItem.Click
        On Error Resume Next
        DefaultCalculationSettings.Visible = True
        DefaultCalculationSettings.BringToFront()
    End Sub

    Private Sub SettingsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsButton.Click
        On Error Resume Next
        DefaultCalculationSettings.Visible = True
        DefaultCalculationSettings.BringToFront()
    End Sub

    ''' <summary>
    ''' Same show-or-raise logic as the converter menu item.
    ''' </summary>
    Private Sub UnitsConverterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitsConverterButton.Click
        Try
            If UnitConverter.Visible = True Then
                UnitConverter.BringToFront()
            Else
                UnitConverter.Visible = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Try
            System.Diagnostics.Process.Start("www.productsite.example")
        Catch ex As Exception

            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    Private Sub VisitWelrenorcomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisitWelrenorcomToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("www.productsite.example")
        Catch ex As Exception

            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same reset and demo loading as the start button whenever the selection changes, but
    ''' stops before applying units and showing Data1. Picking an example prepares it, and the start
    ''' button opens it. With On Error Resume Next, a failure in one step, such as closing a form,
    ''' does not stop the remaining steps.
    ''' </summary>
    Private Sub ExampleComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExampleComboBox.SelectedIndexChanged
        On Error Resume Next

        'JUST CHECKING'

        If Calc2.Visible = True Then Calc2.Close()
        ' As in the start button, the data form holding the previous case is disposed before the
        ' new example loads.
        Data1.Dispose()
        If errorForm.Visible = True Then errorForm.Close()
        If Summary.Visible = True Then Summary.Close()

        If ExampleComboBox.Text = "Demo Example 1 - SI Units" Then
            ' The flags are raised before the loader runs, so they are already in force while the
            ' example is written.
            SIUnits = True
            USUnits = False
            DegreesC = True
            FileisLoading = True
            demoexample1()
        ElseIf ExampleComboBox.Text = "Demo Example 2 - SI Units" Then
            SIUnits = True
            USUnits = False
            DegreesC = True
            FileisLoading = True
            demoexample2()
        ElseIf ExampleComboBox.Text = "Demo Example 3 - US Units" Then
            SIUnits = False
            USUnits = True
            DegreesC = False
            FileisLoading = True
            demoexample3()

        ElseIf ExampleComboBox.Text = "Demo Example 4 - US Units" Then
            SIUnits = False
            USUnits = True
            DegreesC = False
            FileisLoading = True
            demoexample4()

        ElseIf ExampleComboBox.Text = "Demo Example 5 - SI Units" Then
            SIUnits = True
            USUnits = False
            DegreesC = True
            FileisLoading = True
            demoexample5()
        Else
            SIUnits = True
            USUnits = False
            DegreesC = True
            FileisLoading = True
            demoexample1()
        End If


    End Sub

    ''' <summary>
    ''' Hands a fixed address to the shell. On Error Resume Next drops any failure silently, unlike
    ''' the link and menu handlers that report errors in a message box.
    ''' </summary>
    Private Sub GarretorcomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GarretorcomToolStripMenuItem.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.vendorsite.example/buy-now/")
    End Sub

    Private Sub GarretornetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GarretornetToolStripMenuItem.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.vendorportal.example/buy-now/")
    End Sub

    ''' <summary>
    ''' Same silent launch pattern as the two handlers above, with an https address.
    ''' </summary>
    Private Sub WelrenorcomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WelrenorcomToolStripMenuItem.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("https://www.productsite.example/buy-now/")
    End Sub

End Class
