' Lets the user name an Excel workbook, a sheet and one cell reference per shell-side and
' tube-side property, then copies those cells' values into matching text boxes through Excel
' automation. The references can be saved to cellref.dat beside the executable and read back, so
' the save and load handlers must agree on line order. Two radio buttons choose SI or US units by
' setting the shared SIUnits and USUnits flags and then calling MyUnitsModule.SetGlobalUnits.
' Every unit label is then refreshed from the shared unit strings. The Load handler picks a radio
' button from those flags before it fills the same labels itself.
Imports Microsoft.Office.Interop

Partial Public Class excelimport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses the unit system from the shared flags and shows the matching unit beside every
    ''' shell-side and tube-side field. SI wins when both flags are set, and US is forced when
    ''' neither is.
    ''' </summary>
    Private Sub excelimport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failing statement below is skipped, so the form still opens with whatever labels
        ' were set before the failure.
        On Error Resume Next

        If SIUnits = True Then
            ' Setting Checked raises CheckedChanged only when the value actually changes, so the
            ' radio handler may run here too. The label block below fills the labels either way.
            SisheetnameRadioButton.Checked = True

        Else

            If USUnits = True Then
                UssheetnameRadioButton.Checked = True

            Else
                ' Neither flag was set, so the flags are given a definite US state before the
                ' button is checked and the units are resolved.
                USUnits = True
                SIUnits = False ''''''!!!WARNING!!! only true for demo
                UssheetnameRadioButton.Checked = True
            End If
        End If

        ' The labels below read the unit strings only after this call, so they show whatever the
        ' call leaves for the flags chosen above.
        MyUnitsModule.SetGlobalUnits()

        ' This is the same set of labels that both radio handlers refresh. A unit label added to
        ' the form has to go into all three lists, or it keeps a stale unit after a switch.
        SImportedInletTempUnitLabel.Text = TemperatureUnit
        simportedoutlettempunitLabel.Text = TemperatureUnit
        tubeimportedinlettempunitLabel.Text = TemperatureUnit
        tubeoutlettempunitLabel.Text = TemperatureUnit

        tubeimportedenthalpyunitLabel.Text = Specificenthalpyunit
        simportedenthalpyofliquidunitLabel.Text = Specificenthalpyunit
        simportedenthalpyofvapourunitLabel.Text = Specificenthalpyunit

        simportthermalconductivityUnitLabel.Text = ThermalConductivityUnit
        TubeimportedthermalconductivityunitLabel.Text = ThermalConductivityUnit

        simportspecificheatcapacitynitLabel.Text = SpecificHeatUnit
        tubeimportedspecificheatunitLabel.Text = SpecificHeatUnit

        importviscocityunitLabel.Text = ViscosityUnit
        tubeimportedviscpcitunitLabel.Text = ViscosityUnit

        simportedmassflowrateunitLabel.Text = MassFlowUnit

        ' Viscosity at the wall shares the ordinary viscosity unit rather than having its own.
        tubeimportedvscpcityiatwallunitLabel.Text = ViscosityUnit

        simportedliquidensityunitLabel.Text = DensityUnit
        tubeimportedliquiddenssityunitLabel.Text = DensityUnit

        simportfoulingfactornitLabel.Text = FoulingFactorUnit
        tubeimportedfoulingfactorunitLabel.Text = FoulingFactorUnit

        ' Maximum pressure drop uses Pressuredropunit, which is kept apart from PressureUnit, used
        ' for critical pressure below.
        imoportedmaxpressuredropunitLabel.Text = Pressuredropunit

        simportsurfacetensionunitLabel.Text = SurfaceTensionUnit

        simportedcriticalpressureunitLabel.Text = PressureUnit

    End Sub

    ''' <summary>
    ''' Lets the user pick the workbook and copies the chosen path into FileTextBox, which the save
    ''' and import handlers read.
    ''' </summary>
    Private Sub importbrowseButton_Click(sender As Object, e As System.EventArgs) Handles importbrowseButton.Click
        On Error Resume Next

        ' Each filter is a description and pattern pair separated by a bar. The first pair is the
        ' one selected when the dialog opens, so .XLS files show first.
        OpenExcelFile.Filter = "MsExcel xls 2003 File (*.XLS)|*.XLS|xlsx 2010 File (*.XLSX)|*.XLSX|All Files (*.*)|*.*"
        OpenExcelFile.InitialDirectory = Application.StartupPath
        ' The name is cleared before showing the dialog, so Cancel leaves it empty. The path box
        ' is then blanked, and the import handler refuses to run with a blank path.
        OpenExcelFile.FileName = ""
        OpenExcelFile.ShowDialog()
        Me.FileTextBox.Text = OpenExcelFile.FileName
        If OpenExcelFile.FileName = "" Then
        Else
        End If

    End Sub

    ''' <summary>
    ''' Closes only this form; the unit flags it changed stay set for the rest of the program.
    ''' </summary>
    Private Sub importcloseButton_Click(sender As System.Object, e As System.EventArgs) Handles importcloseButton.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Writes the path, the sheet name and every reference box exactly as typed, one per line, with
    ''' no checking. A blank box becomes an empty line, which still holds its place so later lines
    ''' keep their positions.
    ''' </summary>
    Private Sub importsaecellrefButton_Click(sender As System.Object, e As System.EventArgs) Handles importsaecellrefButton.Click
        ' A file that cannot be opened or written is reported instead of "Saved!".
        On Error GoTo SaveFailed
        Dim cellrefstreamwriter As IO.StreamWriter
        ' The file sits beside the executable and is overwritten on each save. Its 27 lines are,
        ' in order: the workbook path, the sheet name, 13 shell-side references and 12 tube-side
        ' references. impportloadcellsrefButton_Click reads them back in exactly this order, so a
        ' line added, removed or moved here must be changed there too.
        cellrefstreamwriter = New IO.StreamWriter(Application.StartupPath & "\cellref.dat")
        cellrefstreamwriter.WriteLine(FileTextBox.Text)
        cellrefstreamwriter.WriteLine(SheetnameTextBox.Text)
        cellrefstreamwriter.WriteLine(simportedcellnamecellrefTextBox.Text)
        cellrefstreamwriter.WriteLine(SimportedinlettempcellrefTextBox.Text)
        cellrefstreamwriter.WriteLine(simportedoutlettempcellrefTextBox.Text)
        cellrefstreamwriter.WriteLine(simportedenthalpyofliquidcellrefTextBox.Text)
        cellrefstreamwriter.WriteLine(slenthalpyofvapourcellrefTextBox.Text)
        cellrefstreamwriter.WriteLine(simportthermalconductivitycellrefTextBox.Text)
        cellrefstreamwriter.WriteLine(simportspecifheatcapacitycellrefTextBox.Text)
        cellrefstreamwriter.WriteLine(simportviscocitycellrefTextBox.Text)
        cellrefstreamwriter.WriteLine(importedmassflowratecellrefTextBox.Text)
        cellrefstreamwriter.WriteLine(simportliquiddensitycellrefTextBox.Text)
        cellrefstreamwriter.WriteLine(simportfoulingfactorcellrefTextBox.Text)
        cellrefstreamwriter.WriteLine(importsurfacetensioncellrefTextBox.Text)
        cellrefstreamwriter.WriteLine(ImportedcriticalpressurecellrefTextBox.Text)

        ' The tube-side block starts here and fills the 16th to 27th lines, ending with specific
        ' gravity.
        cellrefstreamwriter.WriteLine(TubeimportednamecellrefTextBox.Text)
        cellrefstreamwriter.WriteLine(tubeimportedinlettempcellrefTextBox.Text)
        cellrefstreamwriter.WriteLine(tubeoutlettempcellrefTextBox.Text)
        cellrefstreamwriter.WriteLine(tubeimportedenthalpycellrefTextBox.Text)
        cellrefstreamwriter.WriteLine(TubeimportedthermalconductivitycellrefTextBox.Text)
        cellrefstreamwriter.WriteLine(tubeimportedspecificheatcellrefTextBox.Text)
        cellrefstreamwriter.WriteLine(tubeimportedviscpcitycellrefTextBox.Text)
        cellrefstreamwriter.WriteLine(tubeimportedvscpcityiatwallcellrefTextBox.Text)
        cellrefstreamwriter.WriteLine(tubeimportedliquiddenssitycellrefTextBox.Text)
        cellrefstreamwriter.WriteLine(tubeimportedfoulingfactorcellrefTextBox.Text)
        cellrefstreamwriter.WriteLine(imoportedmaxpressuredropcellrefTextBox.Text)
        cellrefstreamwriter.WriteLine(tubeimportspecificgravitycellrefTextBox.Text)

        ' Closing flushes the buffered text to disk and releases the file. Without it the file
        ' could be left short or locked when the load handler opens it.
        cellrefstreamwriter.Close()
        MsgBox("Saved!", MsgBoxStyle.Information)
        ' Leaves before the handler label, so a successful save does not fall through into the
        ' error message.
        Exit Sub
SaveFailed:
        ' Err.Description carries the text of whichever statement failed, for example a file that
        ' is read-only or in use.
        MsgBox("An error has occurred: " & Err.Description, MsgBoxStyle.Critical)
    End Sub

    ''' <summary>
    ''' Refills the path, the sheet name and the reference boxes from cellref.dat; the imported
    ''' value boxes are left as they are.
    ''' </summary>
    Private Sub impportloadcellsrefButton_Click(sender As System.Object, e As System.EventArgs) Handles impportloadcellsrefButton.Click
        Try
            Dim cellrefstreamreader As IO.StreamReader
            ' A missing file throws here, before any box is touched, and the Catch shows the
            ' exception text.
            cellrefstreamreader = New IO.StreamReader(Application.StartupPath & "\cellref.dat")
            ' This read must stay in step with the write order in importsaecellrefButton_Click. One
            ' line out of place shifts every later reference into the wrong box.
            FileTextBox.Text = cellrefstreamreader.ReadLine()
            SheetnameTextBox.Text = cellrefstreamreader.ReadLine()
            simportedcellnamecellrefTextBox.Text = cellrefstreamreader.ReadLine()
            SimportedinlettempcellrefTextBox.Text = cellrefstreamreader.ReadLine()
            simportedoutlettempcellrefTextBox.Text = cellrefstreamreader.ReadLine()
            simportedenthalpyofliquidcellrefTextBox.Text = cellrefstreamreader.ReadLine()
            slenthalpyofvapourcellrefTextBox.Text = cellrefstreamreader.ReadLine()
            simportthermalconductivitycellrefTextBox.Text = cellrefstreamreader.ReadLine()
            simportspecifheatcapacitycellrefTextBox.Text = cellrefstreamreader.ReadLine()
            simportviscocitycellrefTextBox.Text = cellrefstreamreader.ReadLine()
            importedmassflowratecellrefTextBox.Text = cellrefstreamreader.ReadLine()
            simportliquiddensitycellrefTextBox.Text = cellrefstreamreader.ReadLine()
            simportfoulingfactorcellrefTextBox.Text = cellrefstreamreader.ReadLine()
            importsurfacetensioncellrefTextBox.Text = cellrefstreamreader.ReadLine()
            ImportedcriticalpressurecellrefTextBox.Text = cellrefstreamreader.ReadLine()

            ' The tube-side block starts at the 16th line, matching the position where the save
            ' handler begins it.
            TubeimportednamecellrefTextBox.Text = cellrefstreamreader.ReadLine()
            tubeimportedinlettempcellrefTextBox.Text = cellrefstreamreader.ReadLine()
            tubeoutlettempcellrefTextBox.Text = cellrefstreamreader.ReadLine()
            tubeimportedenthalpycellrefTextBox.Text = cellrefstreamreader.ReadLine()
            TubeimportedthermalconductivitycellrefTextBox.Text = cellrefstreamreader.ReadLine()
            tubeimportedspecificheatcellrefTextBox.Text = cellrefstreamreader.ReadLine()
            tubeimportedviscpcitycellrefTextBox.Text = cellrefstreamreader.ReadLine()
            tubeimportedvscpcityiatwallcellrefTextBox.Text = cellrefstreamreader.ReadLine()
            tubeimportedliquiddenssitycellrefTextBox.Text = cellrefstreamreader.ReadLine()
            tubeimportedfoulingfactorcellrefTextBox.Text = cellrefstreamreader.ReadLine()
            imoportedmaxpressuredropcellrefTextBox.Text = cellrefstreamreader.ReadLine()
            ' Past the end of a short file ReadLine returns Nothing, which leaves the remaining
            ' boxes empty instead of raising an error.
            tubeimportspecificgravitycellrefTextBox.Text = cellrefstreamreader.ReadLine()

            ' The reader is closed only on success. When an exception is thrown the Catch shows
            ' its message without closing the reader.
            cellrefstreamreader.Close()
            MsgBox("Loaded!", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Switches to US units and refreshes every unit label. The handler runs on each change of the
    ''' button's Checked state, whether it is being checked or cleared, because it does not test
    ''' Checked.
    ''' </summary>
    Private Sub UssheetnameRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UssheetnameRadioButton.CheckedChanged
        On Error Resume Next
        ' Both flags are set explicitly, so the two units can never be on together.
        SIUnits = False
        USUnits = True
        ' Must come before the label updates, since they copy the unit strings as this call leaves
        ' them.
        MyUnitsModule.SetGlobalUnits()

        ' Same label list as the Load handler and the SI handler, shell side first and then tube
        ' side.
        SImportedInletTempUnitLabel.Text = TemperatureUnit
        simportedoutlettempunitLabel.Text = TemperatureUnit


        simportedenthalpyofliquidunitLabel.Text = Specificenthalpyunit
        simportedenthalpyofvapourunitLabel.Text = Specificenthalpyunit

        simportthermalconductivityUnitLabel.Text = ThermalConductivityUnit

        simportspecificheatcapacitynitLabel.Text = SpecificHeatUnit

        importviscocityunitLabel.Text = ViscosityUnit

        simportedmassflowrateunitLabel.Text = MassFlowUnit

        simportedliquidensityunitLabel.Text = DensityUnit

        simportfoulingfactornitLabel.Text = FoulingFactorUnit

        simportsurfacetensionunitLabel.Text = SurfaceTensionUnit

        simportedcriticalpressureunitLabel.Text = PressureUnit

        tubeimportedinlettempunitLabel.Text = TemperatureUnit
        tubeoutlettempunitLabel.Text = TemperatureUnit

        tubeimportedenthalpyunitLabel.Text = Specificenthalpyunit

        TubeimportedthermalconductivityunitLabel.Text = ThermalConductivityUnit

        tubeimportedspecificheatunitLabel.Text = SpecificHeatUnit

        tubeimportedviscpcitunitLabel.Text = ViscosityUnit

        tubeimportedvscpcityiatwallunitLabel.Text = ViscosityUnit

        tubeimportedliquiddenssityunitLabel.Text = DensityUnit

        tubeimportedfoulingfactorunitLabel.Text = FoulingFactorUnit

        imoportedmaxpressuredropunitLabel.Text = Pressuredropunit
    End Sub

    ''' <summary>
    ''' Mirror of the US handler with the flags reversed. Like that handler, it also runs when its
    ''' button is cleared.
    ''' </summary>
    Private Sub SisheetnameRadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles SisheetnameRadioButton.CheckedChanged
        On Error Resume Next

        SIUnits = True
        USUnits = False

        ' Must run before the labels are read, for the same reason as in the US handler.
        MyUnitsModule.SetGlobalUnits()

        ' Refreshes the same labels, in the same grouping, as the US handler.
        SImportedInletTempUnitLabel.Text = TemperatureUnit
        simportedoutlettempunitLabel.Text = TemperatureUnit

        simportedenthalpyofliquidunitLabel.Text = Specificenthalpyunit
        simportedenthalpyofvapourunitLabel.Text = Specificenthalpyunit

        simportthermalconductivityUnitLabel.Text = ThermalConductivityUnit

        simportspecificheatcapacitynitLabel.Text = SpecificHeatUnit

        importviscocityunitLabel.Text = ViscosityUnit

        simportedmassflowrateunitLabel.Text = MassFlowUnit

        simportedliquidensityunitLabel.Text = DensityUnit

        simportfoulingfactornitLabel.Text = FoulingFactorUnit

        simportsurfacetensionunitLabel.Text = SurfaceTensionUnit

        simportedcriticalpressureunitLabel.Text = PressureUnit


        tubeimportedinlettempunitLabel.Text = TemperatureUnit
        tubeoutlettempunitLabel.Text = TemperatureUnit

        tubeimportedenthalpyunitLabel.Text = Specificenthalpyunit

        TubeimportedthermalconductivityunitLabel.Text = ThermalConductivityUnit

        tubeimportedspecificheatunitLabel.Text = SpecificHeatUnit

        tubeimportedviscpcitunitLabel.Text = ViscosityUnit

        tubeimportedvscpcityiatwallunitLabel.Text = ViscosityUnit

        tubeimportedliquiddenssityunitLabel.Text = DensityUnit

        tubeimportedfoulingfactorunitLabel.Text = FoulingFactorUnit

        imoportedmaxpressuredropunitLabel.Text = Pressuredropunit

    End Sub

    ''' <summary>
    ''' Opens the workbook in Excel, reads each referenced cell and writes its value into the
    ''' matching imported-value box. The shell side has vapour enthalpy, mass flow, surface tension
    ''' and critical pressure, while the tube side has wall viscosity, maximum pressure drop and
    ''' specific gravity.
    ''' </summary>
    Private Sub importvaluesButton_Click(sender As System.Object, e As System.EventArgs) Handles importvaluesButton.Click
        ' Only the path is checked before Excel starts. The sheet name and the cell references are
        ' left for Excel to reject.
        If FileTextBox.Text = "" Then
            MsgBox("Please Specify an excel file", MsgBoxStyle.Critical)
        Else
            Dim m_objExcel As Excel.Application
            Dim m_objBooks As Excel.Workbooks = Nothing
            Dim m_objBook As Excel.Workbook = Nothing
            Dim m_objSheets As Excel.Sheets = Nothing
            Dim m_objSheet As Excel.Worksheet = Nothing

            Dim NameCells As Excel.Range 'cell which contains Name
            Dim InletTempCells As Excel.Range 'cell which contains inlet temp
            Dim OutletTempCells As Excel.Range 'cell which contains outlet temp
            Dim EnthalpyOfLiquidCells As Excel.Range
            Dim EnthalpyOfVapourCells As Excel.Range
            Dim ThermalConductivityCells As Excel.Range
            Dim SpecificHeatCells As Excel.Range
            Dim ViscosityCells As Excel.Range
            Dim LiquidDensityCells As Excel.Range
            Dim MassFlowRateCells As Excel.Range
            Dim FoulingFactorCells As Excel.Range
            Dim SurfaceTensionCells As Excel.Range
            Dim CriticalPressureCells As Excel.Range

            Dim tubeNameCells As Excel.Range ' cell which contains name
            Dim tubeinlettempCells As Excel.Range
            Dim tubeoutlettempCells As Excel.Range
            Dim tubeimportedenthalpyCells As Excel.Range
            Dim tubeimportedthermalconductivityCells As Excel.Range
            Dim tubeimportedspecificheatCells As Excel.Range
            Dim tubeimportedviscocitycelld As Excel.Range
            Dim tubeimportedwallviscocitycells As Excel.Range
            Dim tubeimportedliquiddensitycells As Excel.Range
            Dim tubeimportedfoulingfactorcells As Excel.Range
            Dim importedmaxpressuredropcells As Excel.Range
            Dim tubeimportedspecificgravitycells As Excel.Range


            ' From here on every error resumes at the next statement. A blank or invalid cell
            ' reference therefore skips its own lines and leaves the matching value box with
            ' whatever it showed before; a message says so once Excel has quit.
            On Error Resume Next

            ' Each click starts its own Excel application object, and the lines after it release
            ' that object once the cells are read.
            m_objExcel = New Excel.Application
            ' The Excel window stays visible while the workbook is open, until the Quit call below
            ' closes it.
            m_objExcel.Visible = True
            m_objBooks = CType(m_objExcel.Workbooks, Excel.Workbooks)
            ' The typed path is opened as given. If it fails, m_objBook stays Nothing, every later
            ' call through it fails and is skipped, and no value box changes.
            m_objBook = m_objBooks.Open(FileTextBox.Text)

            m_objSheets = CType(m_objBook.Worksheets, Excel.Sheets)


            'put the cell references values here
            m_objSheet = CType(m_objSheets.Item(SheetnameTextBox.Text), Excel.Worksheet)
            ' The sheet above is looked up by its name. A name that matches no sheet leaves
            ' m_objSheet as Nothing, so each Range call here fails and its variable stays unset.
            NameCells = m_objSheet.Range(simportedcellnamecellrefTextBox.Text)
            InletTempCells = m_objSheet.Range(SimportedinlettempcellrefTextBox.Text)
            OutletTempCells = m_objSheet.Range(simportedoutlettempcellrefTextBox.Text)
            EnthalpyOfLiquidCells = m_objSheet.Range(simportedenthalpyofliquidcellrefTextBox.Text)
            EnthalpyOfVapourCells = m_objSheet.Range(slenthalpyofvapourcellrefTextBox.Text)
            ThermalConductivityCells = m_objSheet.Range(simportthermalconductivitycellrefTextBox.Text)
            SpecificHeatCells = m_objSheet.Range(simportspecifheatcapacitycellrefTextBox.Text)
            ViscosityCells = m_objSheet.Range(simportviscocitycellrefTextBox.Text)
            MassFlowRateCells = m_objSheet.Range(importedmassflowratecellrefTextBox.Text)
            LiquidDensityCells = m_objSheet.Range(simportliquiddensitycellrefTextBox.Text)
            FoulingFactorCells = m_objSheet.Range(simportfoulingfactorcellrefTextBox.Text)
            SurfaceTensionCells = m_objSheet.Range(importsurfacetensioncellrefTextBox.Text)
            CriticalPressureCells = m_objSheet.Range(ImportedcriticalpressurecellrefTextBox.Text)

            ' Tube-side references are read from the same sheet as the shell side; there is no
            ' second sheet name.
            tubeNameCells = m_objSheet.Range(TubeimportednamecellrefTextBox.Text)
            tubeinlettempCells = m_objSheet.Range(tubeimportedinlettempcellrefTextBox.Text)
            tubeoutlettempCells = m_objSheet.Range(tubeoutlettempcellrefTextBox.Text)
            tubeimportedenthalpyCells = m_objSheet.Range(tubeimportedenthalpycellrefTextBox.Text)
            tubeimportedthermalconductivityCells = m_objSheet.Range(TubeimportedthermalconductivitycellrefTextBox.Text)
            tubeimportedspecificheatCells = m_objSheet.Range(tubeimportedspecificheatcellrefTextBox.Text)
            tubeimportedviscocitycelld = m_objSheet.Range(tubeimportedviscpcitycellrefTextBox.Text)
            tubeimportedwallviscocitycells = m_objSheet.Range(tubeimportedvscpcityiatwallcellrefTextBox.Text)
            tubeimportedliquiddensitycells = m_objSheet.Range(tubeimportedliquiddenssitycellrefTextBox.Text)
            tubeimportedfoulingfactorcells = m_objSheet.Range(tubeimportedfoulingfactorcellrefTextBox.Text)
            importedmaxpressuredropcells = m_objSheet.Range(imoportedmaxpressuredropcellrefTextBox.Text)
            tubeimportedspecificgravitycells = m_objSheet.Range(tubeimportspecificgravitycellrefTextBox.Text)


            ' Each cell's Value is converted to text. A cell holding 25.5 gives "25.5" and an
            ' empty cell gives Nothing, which empties the box. A reference covering several cells,
            ' such as "B4:C4", yields an array that cannot convert, so the box keeps its old text.
            Me.simportednameimportedvalueTextBox.Text = CType(NameCells.Value, String)
            Me.simportedinlettempTextBox.Text = CType(InletTempCells.Value, String)
            Me.simportedoutlettempimportedvalueTextBox.Text = CType(OutletTempCells.Value, String)
            Me.simportedenthapyofliquidimportedvalueTextBox.Text = CType(EnthalpyOfLiquidCells.Value, String)
            Me.simportedenthalpyofvapourimportedvalueTextBox.Text = CType(EnthalpyOfVapourCells.Value, String)
            Me.simportthermalconductivityimportedvalueTextBox.Text = CType(ThermalConductivityCells.Value, String)
            Me.simportspecifheatcapacityimportedvalueTextBox.Text = CType(SpecificHeatCells.Value, String)
            Me.simportviscocityimportedTextBox.Text = CType(ViscosityCells.Value, String)
            Me.importedmassflowrateimportedvalueTextBox.Text = CType(MassFlowRateCells.Value, String)
            Me.simportliquiddensityimportedvalueTextBox.Text = CType(LiquidDensityCells.Value, String)
            Me.simportfoulingfactorimportedTextBox.Text = CType(FoulingFactorCells.Value, String)
            Me.importsurfacetensionimportedTextBox.Text = CType(SurfaceTensionCells.Value, String)
            Me.InportedcriticalpressureimportedvalueTextBox.Text = CType(CriticalPressureCells.Value, String)


            ' Same conversion for the tube side, with the same outcomes for empty or multi-cell
            ' references.
            Me.TubeNameImportedValueTextBox.Text = CType(tubeNameCells.Value, String)
            Me.tubeimportedinlettempimportedvalueTextBox.Text = CType(tubeinlettempCells.Value, String)
            Me.tubeoutlettempimportedvalueTextBox.Text = CType(tubeoutlettempCells.Value, String)
            Me.tubeimportedenthalpyimportedvalueTextBox.Text = CType(tubeimportedenthalpyCells.Value, String)
            Me.TubeimportedthermalconductivityimportedvalueTextBox.Text = CType(tubeimportedthermalconductivityCells.Value, String)
            Me.tubeimportedspecificheatimportedvalueTextBox.Text = CType(tubeimportedspecificheatCells.Value, String)
            Me.tubeimportedviscpcityimportedvalueTextBox.Text = CType(tubeimportedviscocitycelld.Value, String)
            Me.tubeimportedvscpcityiatwallmportedvalueTextBox.Text = CType(tubeimportedwallviscocitycells.Value, String)
            Me.tubeimportedliquiddenssityimportedvalueTextBox.Text = CType(tubeimportedliquiddensitycells.Value, String)
            Me.tubeimportedfoulingfactorimportedvalueTextBox.Text = CType(tubeimportedfoulingfactorcells.Value, String)
            Me.imoportedmaxpressuredropimportedvalueTextBox.Text = CType(importedmaxpressuredropcells.Value, String)
            Me.tubeimportspecificgravityimportedvalueTextBox.Text = CType(tubeimportedspecificgravitycells.Value, String)

            ' The release steps run in order from sheet to book to application.
            m_objSheet = Nothing
            ' The test skips Close when Open never produced a workbook.
            If (m_objBook IsNot Nothing) Then m_objBook.Close()
            m_objBook = Nothing
            ' Quit closes the Excel application that this click started.
            m_objExcel.Quit()
            m_objExcel = Nothing
            ' Err still holds the last error raised under Resume Next, so any skipped statement in
            ' the whole import triggers this one summary message.
            If Err.Number <> 0 Then MsgBox("Some values could not be imported. Please check the workbook, the sheet name and the cell references.", MsgBoxStyle.Critical)

        End If
    End Sub

    ''' <summary>
    ''' Only shows an information message; no imported value is passed on to the shell side.
    ''' </summary>
    Private Sub importloadtoshellsideButton_Click(sender As System.Object, e As System.EventArgs) Handles importloadtoshellsideButton.Click
        On Error Resume Next
        MsgBox("This feature is disabled in this demo version", MsgBoxStyle.Information, Title:="Demo version limitations")

    End Sub

End Class
