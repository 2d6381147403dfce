''' <summary>
''' Fills one grid with a fixed table of heat-transfer coefficient ranges and averages for pairs of
''' hot and cold fluids, grouped under equipment headings, and lets the user close the window. The
''' same build runs in two places: once when the form loads, so the table is there on first display,
''' and again whenever Data5LoadButton is clicked, which throws away the grid's rows and columns and
''' rebuilds them from literal values. Both procedures write only to DataGridView1 and share no
''' other state, so the table's content exists as two identical copies of the code. Button1 closes
''' the form.
''' </summary>
Public Class UForm

    ''' <summary>
    ''' Rebuilds the table from scratch on each click. Its body matches UForm_Load line for line, so
    ''' a row changed in one procedure must be changed in the other, or the table shown after a
    ''' click will differ from the one shown at load.
    ''' </summary>
    Private Sub Data5LoadButton_Click(sender As System.Object, e As System.EventArgs) Handles Data5LoadButton.Click

        ' While this is in force, any exception from a grid call is ignored and execution moves to
        ' the next statement. One failing Rows.Add therefore leaves just that row out, the rest of
        ' the table is still built, and the click never shows an error to the user.
        On Error Resume Next

        With DataGridView1
            ' Clearing rows and columns first lets the button be pressed any number of times with
            ' the same result. Without it, each press would add six more columns and another 43
            ' rows beside the existing ones.
            .Rows.Clear()
            .Columns.Clear()
            ' Column order fixes the meaning of each Rows.Add argument: hot fluid, cold fluid, SI
            ' range, SI average, imperial range, imperial average. Only Col1 and Col2 are looked
            ' up by name later, to freeze them.
            .Columns.Add("Col1", "Hot Fluid")
            .Columns.Add("Col2", "Cold Fluid")
            .Columns.Add("Col3", "Range")
            .Columns.Add("Col4", "Average")
            .Columns.Add("Col4", "Range")
            .Columns.Add("Col4", "Average")

            ' Row 0 repeats the header captions inside the data so it can be frozen at the top. It
            ' is an ordinary row, so code that reads the grid as data has to skip rows 0 and 1.
            .Rows.Add("Hot Fluid", _
                      "Cold Fluid", _
                      "Range", _
                      "Average", _
                      "Range ", _
                      "Average")
            ' Row 1 gives the units: columns 3 and 4 in W/m2'C, columns 5 and 6 in Btu/ft2h'F. The
            ' first two cells are empty strings because fluid names carry no unit.
            .Rows.Add("", _
                      "", _
                      "W/m2'C", _
                      "W/m2'C", _
                      "Btu/ft2h'F", _
                      "Btu/ft2h'F")

            ' This is a section heading row: the equipment type is in the first column and every
            ' other cell holds ---. The headings are Vaporizers, Heat Exchangers, Coolers, Heaters
            ' and Condensers, each followed by its fluid pairs. Grouping comes only from row
            ' order.
            .Rows.Add("Vaporizers", _
                      "---", _
                      "---", _
                      "---", _
                      "---", _
                      "---")
            ' The average is the midpoint of the range, and the imperial figures are the SI ones
            ' multiplied by 0.17611. For example, (1000 + 1500) / 2 = 1250; 1000 x 0.17611 =
            ' 176.11; 1500 x 0.17611 = 264.165, shown as 264.17; and 1250 x 0.17611 = 220.14.
            .Rows.Add("Steam", _
                      "Aqueous solutions", _
                      "1000 - 1500", _
                      "1250", _
                      "176.11 - 264.17", _
                      "220.14")
            ' This row follows the same rule, but rounding varies from row to row. 900 x 0.17611 =
            ' 158.499 is kept to three places here, while 1050 x 0.17611 = 184.9155 is shown as
            ' 184.9.
            .Rows.Add("Steam", _
                      "Light organics", _
                      "900 - 1200", _
                      "1050", _
                      "158.499 - 211.33", _
                      "184.9")
            ' 600 x 0.17611 = 105.666, shown as 105.67, and 750 x 0.17611 = 132.08, shown as
            ' 132.1. The upper bound 158.50 matches the 158.499 of the row above rounded to two
            ' places.
            .Rows.Add("Steam", _
                      "Heavy organics", _
                      "600 - 900", _
                      "750", _
                      "105.67 - 158.50", _
                      "132.1")
            ' 250 x 0.17611 = 44.03, 550 x 0.17611 = 96.86, and the midpoint 400 x 0.17611 =
            ' 70.444, shown as 70.44. This is the last row in the table whose value cells hold
            ' numbers.
            .Rows.Add("Heat Transfer (hot) oil", _
                      "Refinery hydrocarbons", _
                      "250 - 550", _
                      "400", _
                      "44.03 - 96.86", _
                      "70.44")

            ' Below this heading, the pairs run hot fluid against a cold fluid of the same kind,
            ' such as water with water and oil with oil.
            .Rows.Add("Heat Exchangers", _
                      "---", _
                      "---", _
                      "---", _
                      "---", _
                      "---")
            ' From here to the end, all four value cells of each fluid row hold the text Demo, not
            ' a number, so the conversion rule used above has nothing to apply to in these rows.
            .Rows.Add("Water", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")

            ' The three ChrW(160) characters are non-breaking spaces added to the end of the text.
            ' They are invisible, but AutoResizeColumns counts them when it measures the column.
            ' They also make this string differ from the plain Organic solvents text in other
            ' rows, so an exact string comparison on it will not match.
            .Rows.Add("Organic solvents", _
                      "Organic Solvents" & ChrW(160) & ChrW(160) & ChrW(160), _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Light oils", _
                      "Light oils", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Heavy oils", _
                      "Heavy oils", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Reduced crude", _
                      "Flashed crude", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Regenerated DEA", _
                      "Foul DEA", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Gases (p = atm)", _
                      "Gases (p = atm)", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Gases (p = 200 bar)", _
                      "Gases (p = 200 bar)", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")

            ' The cooler rows pair each hot fluid first with water and then with brine, all under
            ' this one heading.
            .Rows.Add("Coolers", _
                      "---", _
                      "---", _
                      "---", _
                      "---", _
                      "---")
            .Rows.Add("Organic solvents", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Light oils", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Heavy oils", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Reduced crude", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Gases (p = atm)", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Gases (p = 200 bar)", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Gases", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")

            ' The brine rows follow straight after the water rows with no heading between them;
            ' only the cold fluid column separates the two runs.
            .Rows.Add("Organic solvents", _
                      "Brine", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Water", _
                      "Brine", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Gases", _
                      "Brine", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")

            ' Heater rows use steam, heat transfer oil or flue gases as the hot fluid. Note the
            ' capital O in Oil here, which differs from the Vaporizers row that says oil.
            .Rows.Add("Heaters", _
                      "---", _
                      "---", _
                      "---", _
                      "---", _
                      "---")
            .Rows.Add("Steam", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Steam", _
                      "Organic solvents", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Steam", _
                      "Light oils", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Steam", _
                      "Heavy oils", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Steam", _
                      "Gases", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Heat Transfer (hot) Oil", _
                      "Heavy oils", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Heat Transfer (hot) Oil", _
                      "Gases", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Flue gases", _
                      "Steam", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Flue gases", _
                      "Hydrocarbon vapors", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")

            ' The Condensers section is the last group, and its five rows all use water as the
            ' cold fluid.
            .Rows.Add("Condensers", _
                      "---", _
                      "---", _
                      "---", _
                      "---", _
                      "---")
            .Rows.Add("Aqueous vapors", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Organic vapors", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Refinery hydrocarbons", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Vapors with some non condensibles", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Vacuum condensers", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")

            ' This must run after every row is added. Called with no argument, it sizes each
            ' column to the widest content among all cells and the header, so Col1 becomes as wide
            ' as "Vapors with some non condensibles". Rows added later would not widen the columns
            ' again.
            .AutoResizeColumns()
            ' Clicking any cell selects the whole row, so a fluid pair and its four values are
            ' highlighted together.
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' Freezing the first two columns keeps the fluid names in view while the value columns
            ' scroll sideways.
            .Columns("Col1").Frozen = True
            .Columns("Col2").Frozen = True
            ' Only row 0, the caption copy, is pinned at the top. The units row beneath it is not
            ' frozen and scrolls away with the data.
            .Rows(0).Frozen = True

            ' Sorting is turned off for every column because the table depends on row order. A
            ' sort would move the caption and unit rows and pull fluid pairs away from the
            ' equipment heading above them.
            For Each column As DataGridViewColumn In .Columns()
                column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next

        End With

    End Sub

    ''' <summary>
    ''' Builds the same 43-row table as Data5LoadButton_Click when the form first loads, so the grid
    ''' is filled before the user presses anything.
    ''' </summary>
    Private Sub UForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' As in the click handler, errors are ignored, so a failing grid call cannot stop the form
        ' from loading. The grid is simply left partly filled.
        On Error Resume Next

        With DataGridView1
            ' Clearing here has no visible effect on a freshly loaded form, but it keeps this copy
            ' identical to the click handler's.
            .Rows.Clear()
            .Columns.Clear()
            ' The six columns must exist before any Rows.Add, because each value goes into the
            ' column at the same position.
            .Columns.Add("Col1", "Hot Fluid")
            .Columns.Add("Col2", "Cold Fluid")
            .Columns.Add("Col3", "Range")
            .Columns.Add("Col4", "Average")
            .Columns.Add("Col4", "Range")
            .Columns.Add("Col4", "Average")

            ' Rows 0 and 1 must stay in these first two positions, because the freeze below pins
            ' row 0 by index.
            .Rows.Add("Hot Fluid", _
                      "Cold Fluid", _
                      "Range", _
                      "Average", _
                      "Range ", _
                      "Average")
            .Rows.Add("", _
                      "", _
                      "W/m2'C", _
                      "W/m2'C", _
                      "Btu/ft2h'F", _
                      "Btu/ft2h'F")

            .Rows.Add("Vaporizers", _
                      "---", _
                      "---", _
                      "---", _
                      "---", _
                      "---")
            ' These are the same numbers as the click handler's copy, e.g. 1250 W/m2'C x 0.17611 =
            ' 220.14 Btu/ft2h'F. Any correction has to be made in both places.
            .Rows.Add("Steam", _
                      "Aqueous solutions", _
                      "1000 - 1500", _
                      "1250", _
                      "176.11 - 264.17", _
                      "220.14")
            .Rows.Add("Steam", _
                      "Light organics", _
                      "900 - 1200", _
                      "1050", _
                      "158.499 - 211.33", _
                      "184.9")
            .Rows.Add("Steam", _
                      "Heavy organics", _
                      "600 - 900", _
                      "750", _
                      "105.67 - 158.50", _
                      "132.1")
            .Rows.Add("Heat Transfer (hot) oil", _
                      "Refinery hydrocarbons", _
                      "250 - 550", _
                      "400", _
                      "44.03 - 96.86", _
                      "70.44")

            .Rows.Add("Heat Exchangers", _
                      "---", _
                      "---", _
                      "---", _
                      "---", _
                      "---")
            .Rows.Add("Water", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")

            ' This row has the same three trailing non-breaking spaces as the click handler's
            ' version, so both builds give the cold fluid column the same measured width.
            .Rows.Add("Organic solvents", _
                      "Organic Solvents" & ChrW(160) & ChrW(160) & ChrW(160), _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Light oils", _
                      "Light oils", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Heavy oils", _
                      "Heavy oils", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Reduced crude", _
                      "Flashed crude", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Regenerated DEA", _
                      "Foul DEA", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Gases (p = atm)", _
                      "Gases (p = atm)", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Gases (p = 200 bar)", _
                      "Gases (p = 200 bar)", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")

            .Rows.Add("Coolers", _
                      "---", _
                      "---", _
                      "---", _
                      "---", _
                      "---")
            .Rows.Add("Organic solvents", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Light oils", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Heavy oils", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Reduced crude", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Gases (p = atm)", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Gases (p = 200 bar)", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Gases", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")

            .Rows.Add("Organic solvents", _
                      "Brine", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Water", _
                      "Brine", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Gases", _
                      "Brine", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")

            .Rows.Add("Heaters", _
                      "---", _
                      "---", _
                      "---", _
                      "---", _
                      "---")
            .Rows.Add("Steam", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Steam", _
                      "Organic solvents", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Steam", _
                      "Light oils", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Steam", _
                      "Heavy oils", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Steam", _
                      "Gases", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Heat Transfer (hot) Oil", _
                      "Heavy oils", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Heat Transfer (hot) Oil", _
                      "Gases", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Flue gases", _
                      "Steam", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Flue gases", _
                      "Hydrocarbon vapors", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")

            .Rows.Add("Condensers", _
                      "---", _
                      "---", _
                      "---", _
                      "---", _
                      "---")
            .Rows.Add("Aqueous vapors", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Organic vapors", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Refinery hydrocarbons", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Vapors with some non condensibles", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")
            .Rows.Add("Vacuum condensers", _
                      "Water", _
                      "Demo", _
                      "Demo", _
                      "Demo", _
                      "Demo")

            ' Column widths are measured only once, here, after the last row is in place.
            .AutoResizeColumns()
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' Freezing Col1 and Col2 by name works because each of those names is used by just one
            ' column.
            .Columns("Col1").Frozen = True
            .Columns("Col2").Frozen = True
            .Rows(0).Frozen = True

            ' This loop turns off sorting for each column, so clicking a header leaves the section
            ' layout in place.
            For Each column As DataGridViewColumn In .Columns()
                column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next

        End With

    End Sub

    ''' <summary>
    ''' Closes the window. Close raises the form's closing events before the form is disposed.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Any exception from closing is ignored, so the click returns quietly even if Close fails.
        On Error Resume Next

        Me.Close()
    End Sub
End Class
