''' <summary>
''' Fills a caller-supplied DataGridView with a reference table of heat transfer coefficient ranges,
''' in either SI or US customary units. A single entry point rebuilds the grid from scratch on each
''' call: it clears it, adds five columns whose value headers depend on the unit string, then adds
''' three blocks of rows (sensible, condensing and vaporizing heat transfer). Each block starts with
''' a heading row and is separated from the next by an all-blank row. Finally it turns off
''' header-click sorting so that this grouping stays in place. No state is kept between calls; the
''' grid itself holds the result.
''' </summary>
Module HtTransferCoeDataModule

    ''' <summary>
    ''' Called for its side effect on grd; it has no declared return type and always returns
    ''' Nothing. Both unit blocks test for the exact strings "SI" and "US". Any other value leaves
    ''' the grid with only the Description and Condition columns and no rows.
    ''' </summary>
    Public Function HtTransferData(grd As DataGridView, unit As String)

        ' Clearing both collections first makes each call replace the table rather than append to
        ' it. For example, switching from SI to US yields one clean US table, not a grid holding
        ' both.
        grd.Columns.Clear()
        grd.Rows.Clear()
        grd.Columns.Add("col1", "Description")
        grd.Columns.Add("col2", "Condition")

        ' The two value headers differ only in units. Columns 3 to 5 must exist before the
        ' five-value Rows.Add calls below, which is why the row blocks use the same unit tests.
        If unit = "SI" Then

            grd.Columns.Add("col3", "From (W/m2.K)")
            grd.Columns.Add("col4", "To (W/m2.K)")
            grd.Columns.Add("col5", "Average (W/m2.K)")

        ElseIf unit = "US" Then

            grd.Columns.Add("col3", "From (Btu/hr.ft2'F)")
            grd.Columns.Add("col4", "To (Btu/hr.ft2'F)")
            grd.Columns.Add("col5", "Average (Btu/hr.ft2'F)")

        End If

        ' Each row is Description, Condition, From, To, Average. Every cell holds a string, so any
        ' numeric use of the values needs parsing. Rows with an empty Condition and empty values
        ' act as section headings.
        If unit = "SI" Then

            grd.Rows.Add("Sensible Heat Transfer", "", "", "", "")
            ' Average is the midpoint of From and To: (5000 + 7500) / 2 = 6250.
            grd.Rows.Add("Water", "Liquid", "5000", "7500", "6250")
            grd.Rows.Add("Ammonia", "Liquid", "6000", "8000", "7000")
            grd.Rows.Add("Light organics", "Liquid", "1500", "2000", "1750")
            grd.Rows.Add("Medium organics", "Liquid", "750", "1500", "1125")
            grd.Rows.Add("Heavy organics", "Liquid-Heating", "Demo", "Demo", "Demo")
            grd.Rows.Add("Heavy organics", "Liquid-Cooling", "Demo", "Demo", "Demo")
            grd.Rows.Add("Very Heavy organics", "Liquid-Heating", "Demo", "Demo", "Demo")
            grd.Rows.Add("Very Heavy organics", "Liquid-Cooling", "Demo", "Demo", "Demo")
            grd.Rows.Add("Gas", "1-2 bar abs", "Demo", "Demo", "Demo")
            grd.Rows.Add("Gas", "10 bar abs", "Demo", "Demo", "Demo")
            grd.Rows.Add("Gas", "100 bar abs", "Demo", "Demo", "Demo")
            ' Blank spacer row visually separating the sensible section from the condensing
            ' section.
            grd.Rows.Add("", "", "", "", "")
            grd.Rows.Add("Condensing Heat Transfer", "", "", "", "")
            grd.Rows.Add("Steam, Ammonia", "No noncondensable", "Demo", "Demo", "Demo")
            grd.Rows.Add("Light organics", "Pure component, 0.1 bar abs, No noncondensable", "Demo", "Demo", "Demo")
            grd.Rows.Add("Light organics", "0.1 bar abs, 4% noncondensable", "Demo", "Demo", "Demo")
            grd.Rows.Add("Medium organics", "Pure or narrow condensing range, 1 bar abs", "Demo", "Demo", "Demo")
            grd.Rows.Add("Heavy organics", "Narrow condensing range, 1 bar abs", "Demo", "Demo", "Demo")
            grd.Rows.Add("Light multicomponent mixture", "Medium condensing range, 1 bar abs, all condensable", "Demo", "Demo", "Demo")
            grd.Rows.Add("Medium multicomponent mixture", "Medium condensing range, 1 bar abs, all condensable", "Demo", "Demo", "Demo")
            grd.Rows.Add("Heavy multicomponent mixture", "Medium condensing range, 1 bar abs, all condensable", "Demo", "Demo", "Demo")
            grd.Rows.Add("", "", "", "", "")
            grd.Rows.Add("Vaporizing Heat Transfer", "", "", "", "")
            grd.Rows.Add("Water", "Pressure < 5 bar abs, Delta T = 25'K", "Demo", "Demo", "Demo")
            grd.Rows.Add("Water", "Pressure 5 - 100 bar abs, Delta T = 20'K", "Demo", "Demo", "Demo")
            grd.Rows.Add("Ammonia", "Pressure < 30 bar abs, Delta T = 20'K", "Demo", "Demo", "Demo")
            grd.Rows.Add("Light organics", "Pure component, pressure < 30 bar abs, Delta T = 20'K", "Demo", "Demo", "Demo")
            grd.Rows.Add("Light organics", "Narrow boiling range, pressure 20 - 150 bar abs, Delta T = 15 - 20'K", "Demo", "Demo", "Demo")
            grd.Rows.Add("Medium organics", "Narrow boiling range, pressure < 20 bar abs, Delta T = 15'K", "Demo", "Demo", "Demo")
            grd.Rows.Add("Heavy organics", "Narrow boiling range, pressure < 20 bar abs, Delta T = 15'K", "Demo", "Demo", "Demo")

        End If

        ' The US rows mirror the SI rows one for one, in the same order and with the same labels.
        If unit = "US" Then

            grd.Rows.Add("Sensible Heat Transfer", "", "", "", "")
            ' The SI figures are converted with 1 W/m2.K ≈ 0.17611 Btu/hr.ft2.F and rounded: 5000
            ' → 881 and 7500 → 1321. Their average is (881 + 1321) / 2 = 1101.
            grd.Rows.Add("Water", "Liquid", "881", "1321", "1101")
            grd.Rows.Add("Ammonia", "Liquid", "1057", "1409", "1233")
            grd.Rows.Add("Light organics", "Liquid", "264", "352", "308")
            grd.Rows.Add("Medium organics", "Liquid", "132", "264", "198")
            grd.Rows.Add("Heavy organics", "Liquid-Heating", "Demo", "Demo", "Demo")
            grd.Rows.Add("Heavy organics", "Liquid-Cooling", "Demo", "Demo", "Demo")
            grd.Rows.Add("Very Heavy organics", "Liquid-Heating", "Demo", "Demo", "Demo")
            grd.Rows.Add("Very Heavy organics", "Liquid-Cooling", "Demo", "Demo", "Demo")
            grd.Rows.Add("Gas", "1-2 bar abs", "Demo", "Demo", "Demo")
            grd.Rows.Add("Gas", "10 bar abs", "Demo", "Demo", "Demo")
            grd.Rows.Add("Gas", "100 bar abs", "Demo", "Demo", "Demo")
            grd.Rows.Add("", "", "", "", "")
            grd.Rows.Add("Condensing Heat Transfer", "", "", "", "")
            grd.Rows.Add("Steam, Ammonia", "No noncondensable", "Demo", "Demo", "Demo")
            grd.Rows.Add("Light organics", "Pure component, 0.1 bar abs, No noncondensable", "Demo", "Demo", "Demo")
            grd.Rows.Add("Light organics", "0.1 bar abs, 4% noncondensable", "Demo", "Demo", "Demo")
            grd.Rows.Add("Medium organics", "Pure or narrow condensing range, 1 bar abs", "Demo", "Demo", "Demo")
            grd.Rows.Add("Heavy organics", "Narrow condensing range, 1 bar abs", "Demo", "Demo", "Demo")
            grd.Rows.Add("Light multicomponent mixture", "Medium condensing range, 1 bar abs, all condensable", "Demo", "Demo", "Demo")
            grd.Rows.Add("Medium multicomponent mixture", "Medium condensing range, 1 bar abs, all condensable", "Demo", "Demo", "Demo")
            grd.Rows.Add("Heavy multicomponent mixture", "Medium condensing range, 1 bar abs, all condensable", "Demo", "Demo", "Demo")
            grd.Rows.Add("", "", "", "", "")
            grd.Rows.Add("Vaporizing Heat Transfer", "", "", "", "")
            grd.Rows.Add("Water", "Pressure < 5 bar abs, Delta T = 25'K", "Demo", "Demo", "Demo")
            grd.Rows.Add("Water", "Pressure 5 - 100 bar abs, Delta T = 20'K", "Demo", "Demo", "Demo")
            grd.Rows.Add("Ammonia", "Pressure < 30 bar abs, Delta T = 20'K", "Demo", "Demo", "Demo")
            grd.Rows.Add("Light organics", "Pure component, pressure < 30 bar abs, Delta T = 20'K", "Demo", "Demo", "Demo")
            grd.Rows.Add("Light organics", "Narrow boiling range, pressure 20 - 150 bar abs, Delta T = 15 - 20'K", "Demo", "Demo", "Demo")
            grd.Rows.Add("Medium organics", "Narrow boiling range, pressure < 20 bar abs, Delta T = 15'K", "Demo", "Demo", "Demo")
            grd.Rows.Add("Heavy organics", "Narrow boiling range, pressure < 20 bar abs, Delta T = 15'K", "Demo", "Demo", "Demo")

        End If

        'Set the Sort Mode To programmatic for all Columns
        Dim y As Integer
        ' With Programmatic mode, a header click no longer sorts the rows, and sorting happens
        ' only when code calls Sort. Automatic sorting would reorder rows by cell text and split
        ' the heading and blank rows from the entries they group.
        For y = 0 To grd.Columns.Count - 1
            'Allow programmatic to prevent mouse click sorting which
            'causes problems
            grd.Columns(y).SortMode = DataGridViewColumnSortMode.Programmatic
        Next


        ' No value is produced; callers should ignore the return.
        Return Nothing

    End Function

End Module
