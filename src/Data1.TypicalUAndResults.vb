' Builds a reference table of typical overall heat-transfer coefficients in a grid, opens an
' external fouling program, and moves from input checking to the results form. The table loader
' rebuilds DataGridView1 from scratch on every click, so repeat clicks never stack rows. The Next
' handler needs CheckInputForErrors to run first: the other forms only open once that returns
' False.
Partial Public Class Data1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On Error Resume Next skips any failing statement and carries on, so a partly built table can
    ''' appear without any message.
    ''' </summary>
    Private Sub Data5LoadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Data5LoadButton.Click

        On Error Resume Next

        Dim col As DataGridViewColumn

        With DataGridView1
            .Rows.Clear()
            .Columns.Clear()

            ' Add columns
            .Columns.Add("Col1", "Hot Fluid")
            .Columns.Add("Col2", "Cold Fluid")
            .Columns.Add("Col3", "Range")
            .Columns.Add("Col4", "Average")
            .Columns.Add("Col4", "Range")
            .Columns.Add("Col4", "Average")

            ' The headings and units go in as ordinary rows so they can be frozen at the top and
            ' scroll with the grid's cell layout.
            .Rows.Add("Hot Fluid", "Cold Fluid", "Range", "Average", "Range ", "Average")
            .Rows.Add("", "", "W/m2'C", "W/m2'C", "Btu/ft2h'F", "Btu/ft2h'F")
            ' Rows with "---" in every value column act as section headings for the exchanger type
            ' that follows.
            .Rows.Add("Vaporizers", "---", "---", "---", "---", "---")
            ' Each Average is the midpoint of the SI range, e.g. (1000 + 1500) / 2 = 1250, and the
            ' US columns multiply by about 0.17611, giving 1250 × 0.17611 ≈ 220.14.
            .Rows.Add("Steam", "Aqueous solutions", "1000 - 1500", "1250", "176.11 - 264.17", "220.14")
            .Rows.Add("Steam", "Light organics", "900 - 1200", "1050", "158.499 - 211.33", "184.9")
            .Rows.Add("Steam", "Heavy organics", "600 - 900", "750", "105.67 - 158.50", "132.1")
            .Rows.Add("Heat Transfer (hot) oil", "Refinery hydrocarbons", "250 - 550", "400", "44.03 - 96.86", "70.44")

            .Rows.Add("Heat Exchangers", "---", "---", "---", "---", "---")
            .Rows.Add("Water", "Water", "Demo", "Demo", "Demo", "Demo")
            ' The three non-breaking spaces lengthen this cell's text, and AutoResizeColumns below
            ' counts them when it sizes the column.
            .Rows.Add("Organic solvents", "Organic Solvents" & ChrW(160) & ChrW(160) & ChrW(160), "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Light oils", "Light oils", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Heavy oils", "Heavy oils", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Reduced crude", "Flashed crude", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Regenerated DEA", "Foul DEA", "Demo", "Demo", "Demo", "Demo")

            .Rows.Add("Gases (p = atm)", "Gases (p = atm)", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Gases (p = 200 bar)", "Gases (p = 200 bar)", "Demo", "Demo", "Demo", "Demo")

            .Rows.Add("Coolers", "---", "---", "---", "---", "---")
            .Rows.Add("Organic solvents", "Water", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Light oils", "Water", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Heavy oils", "Water", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Reduced crude", "Water", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Gases (p = atm)", "Water", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Gases (p = 200 bar)", "Water", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Gases", "Water", "Demo", "Demo", "Demo", "Demo")

            .Rows.Add("Organic solvents", "Brine", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Water", "Brine", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Gases", "Brine", "Demo", "Demo", "Demo", "Demo")

            .Rows.Add("Heaters", "---", "---", "---", "---", "---")
            .Rows.Add("Steam", "Water", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Steam", "Organic solvents", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Steam", "Light oils", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Steam", "Heavy oils", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Steam", "Gases", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Heat Transfer (hot) Oil", "Heavy oils", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Heat Transfer (hot) Oil", "Gases", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Flue gases", "Steam", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Flue gases", "Hydrocarbon vapors", "Demo", "Demo", "Demo", "Demo")

            .Rows.Add("Condensers", "---", "---", "---", "---", "---")
            .Rows.Add("Aqueous vapors", "Water", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Organic vapors", "Water", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Refinery hydrocarbons", "Water", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Vapors with some non condensibles", "Water", "Demo", "Demo", "Demo", "Demo")
            .Rows.Add("Vacuum condensers", "Water", "Demo", "Demo", "Demo", "Demo")

            'Resize columns automatically
            .AutoResizeColumns()

            'Allow only full row selection
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect

            'Freeze first two columns
            .Columns("Col1").Frozen = True
            ' With the two fluid-name columns frozen, they stay in view while the four value
            ' columns scroll sideways.
            .Columns("Col2").Frozen = True

            'Freeze headings
            .Rows.Item(0).Frozen = True

            'Disable sort
            For Each col In .Columns
                ' Sorting would move the heading, units and section rows out of place, so every
                ' column is made unsortable.
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next

        End With

    End Sub

    Private Sub Fouling1Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fouling1Label.Click

        On Error Resume Next

        ' The program is looked for in the application's startup folder; if it is missing, the
        ' error is skipped silently.
        Process.Start(Application.StartupPath & "\fouling.exe")

    End Sub

    Private Sub Data8NextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Data8NextButton.Click

        Try

            ' A True result means the input has errors: the error form is brought forward and
            ' nothing else runs.
            If CheckInputForErrors() Then
                errorForm.Visible = True
                errorForm.BringToFront()
                Exit Sub
            End If

            ' The error form is shown even when the check passes, but without being brought to the
            ' front.
            errorForm.Visible = True

            ' The comparisons use the exact combo text, so any other entry calls none of the
            ' answer methods, and Calc2 still opens.
            If Mainform.ExampleComboBox.Text = "Demo Example 1 - SI Units" Then
                GetExample1Answers()
            ElseIf Mainform.ExampleComboBox.Text = "Demo Example 2 - SI Units" Then
                GetExample2Answers()
            ElseIf Mainform.ExampleComboBox.Text = "Demo Example 3 - US Units" Then
                GetExample3Answers()
            ElseIf Mainform.ExampleComboBox.Text = "Demo Example 4 - US Units" Then
                GetExample4Answers()
            ElseIf Mainform.ExampleComboBox.Text = "Demo Example 5 - SI Units" Then
                GetExample5Answers()
            End If

            Calc2.Visible = True
            Calc2.BringToFront()

        Catch ex As Exception
            ' Any exception from the check or the answer methods ends up here, and Calc2 is then
            ' not shown.
            MsgBox("An Error has occurred: " & ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

End Class
