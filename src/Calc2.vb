''' <summary>
''' Shows the results of a sizing calculation on three tabs and passes control to the Data1, Summary
''' and CasesForm forms. On load it sets units, and shows or hides labels, the tube-count box and
''' the Add Case button from checkboxes on this form, Mainform and Data1. Next and Back move between
''' tabs TabP1 to TabP3, and Back from the first tab returns to Data1. Choosing a grid row fills the
''' result labels from fixed cell positions, so the grid's column order must match those indexes.
''' Every handler except AddCaseButton ignores errors without a message.
''' </summary>
Public Class Calc2

#Region "Form Load"
    'On the Form_Load event of the form
    Private Sub Calc2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any exception here skips the rest of the setup without a message, which can leave the
        ' form partly set up.
        Try            'Include this line in all Form_Load region
            SetunitsforCalc2form()

            tubepressuredroplabel.Visible = False
            tubesidepressuredropmaxLabel.Visible = False

            ' The flag and textbox follow the checkbox only at load time; the CheckedChanged
            ' handler below does not update them.
            If NooftubeadjustCheckBox.Checked = True Then
                ActivateTubeAdjustment = True
                NumberoftubesTextBox.Visible = True
            Else
                ActivateTubeAdjustment = False
                NumberoftubesTextBox.Visible = False
            End If

            iterationPictureBox.Visible = False
            NoteLabel.Visible = False

            ' Cases can be added only while Mainform's case list option is on.
            If Mainform.CaseListCheckBox.Checked = True Then
                AddCaseButton.Enabled = True
            Else
                AddCaseButton.Enabled = False
            End If

            'Disable sorting for all columns
            For Each Column In DataGridView1.Columns
                ' This keeps the iteration rows in the order they were added to the grid.
                Column.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            ' The weir labels are shown only in the case where DataGridView1_SelectionChanged
            ' fills in WeirHeightLabel.
            If Data1.InstalledCheckBox.Checked = True Then
                WeirHeightLabel.Visible = True
                WeirHtLabel.Visible = True
            Else
                WeirHeightLabel.Visible = False
                WeirHtLabel.Visible = False
            End If
            If Mainform.CaseListCheckBox.Checked = True Then
                AddCaseButton.Enabled = True
            Else
                AddCaseButton.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region
    
    Private Sub NooftubeadjustCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NooftubeadjustCheckBox.CheckedChanged
        Try
            'Demo - Disable this function
            If NooftubeadjustCheckBox.Checked = True Then
                MsgBox("This feature is disabled in this demo version", MsgBoxStyle.Information, "Demo version limitation")
                ' Setting Checked to False raises this event again, but that call does nothing, so
                ' the message appears once.
                NooftubeadjustCheckBox.Checked = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CalculateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateButton.Click
        ' On Error Resume Next lets the later steps still run if showing the form fails.
        On Error Resume Next
        Summary.Visible = True
        Summary.BringToFront()
        ' This runs the handler of Summary's ViewsummaryButton as if the user had clicked it.
        Summary.ViewsummaryButton.PerformClick()
    End Sub

#Region "Navigation Buttons"
    Private Sub NextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextButton.Click

        On Error Resume Next
        ' Tabs are matched by Name but chosen by index, so indexes 0 to 2 must be TabP1 to TabP3
        ' in that order.
        If TabControl1.SelectedTab.Name = "TabP1" Then
            TabControl1.SelectTab(1)
        ElseIf TabControl1.SelectedTab.Name = "TabP2" Then
            TabControl1.SelectTab(2)
        ElseIf TabControl1.SelectedTab.Name = "TabP3" Then
            ' Summary opens from the last tab only when a row is selected.
            If DataGridView1.SelectedRows.Count = 0 Then
                MsgBox("Please select an iteration to proceed", MsgBoxStyle.Exclamation)
            Else
                'Open the Summary form
                Summary.Visible = True
                Summary.BringToFront()
            End If
        End If

    End Sub

    Private Sub BackButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackButton.Click
        On Error Resume Next

        If TabControl1.SelectedTab.Name = "TabP1" Then
            Data1.BringToFront()
            ' Index 8 is the ninth tab of Data1.
            Data1.TabControl1.SelectTab(8)
        ElseIf TabControl1.SelectedTab.Name = "TabP2" Then
            TabControl1.SelectTab(0)
        ElseIf TabControl1.SelectedTab.Name = "TabP3" Then
            TabControl1.SelectTab(1)
        End If

    End Sub
#End Region

    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DataGridView1.SelectionChanged
        On Error Resume Next
    
        ' The cells by index are 1 shell diameter, 2 height, 3 Fb, 4 LSA, 5 vapour velocity and 6
        ' nozzle count. If a line fails, On Error Resume Next leaves that label unchanged.
        DsLabel.Text = DataGridView1.CurrentRow.Cells(1).Value & " " & ODUnit 'Shell Diameter
        DBLabel.Text = Data1.BundlediameterTextBox.Text & " " & IDUnit 'Bundle Diameter
        FbtextLabel.Text = DataGridView1.CurrentRow.Cells(3).Value & " " & Heightunit 'Fb
        HtLabel.Text = DataGridView1.CurrentRow.Cells(2).Value & " " & Heightunit 'Height
        VapVelLabel.Text = DataGridView1.CurrentRow.Cells(5).Value & " " & VelocityUnit 'VapderVel
        LSALabel.Text = DataGridView1.CurrentRow.Cells(4).Value & " " & AreaUnit 'LSALabel
        NVNLabel.Text = DataGridView1.CurrentRow.Cells(6).Value 'Number of Vapour Nozzels
        If Data1.InstalledCheckBox.Checked = True Then
            'Display the weir hight
            Dim userweirHeight As Double = CDbl(Data1.WeirHtTextBox.Text)
            Dim usertubetoweir As Double = CDbl(Data1.clearencebetweentubebundletoliquidlevelTextBox.Text)
            Dim userHt As Double = CDbl(DataGridView1.CurrentRow.Cells(2).Value)
            'Check if bundle is fully immersed
            If usertubetoweir = userweirHeight Then
                WeirHeightLabel.Text = HtLabel.Text
            Else
                ' For example, weir 500, clearance 200 and height 1200 give (500 - 200) + 1200 =
                ' 1500.
                WeirHeightLabel.Text = (userweirHeight - usertubetoweir) + userHt & " " & Heightunit
            End If
        End If
    End Sub

    Private Sub AddCaseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddCaseButton.Click
        Try
            ' Adding the two styles gives both OK/Cancel buttons and the question icon.
            If MsgBox("Add this as a Case? ", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Add Case") = MsgBoxResult.Ok Then
                CasesForm.Visible = True
                CasesForm.BringToFront()
                CasesForm.DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                AddCasetoGrid(CasesForm.DataGridView1)
                CasesForm.DataGridView1.AutoResizeColumns()
                ' The column named Col1 must exist, or the catch below reports the error. Freezing
                ' it keeps it in view while the user scrolls sideways.
                CasesForm.DataGridView1.Columns("Col1").Frozen = True
                'Disable sorting for all columns
                For Each Column As DataGridViewColumn In CasesForm.DataGridView1.Columns
                    Column.SortMode = DataGridViewColumnSortMode.NotSortable
                Next
            End If
        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message(), MsgBoxStyle.Critical, "Critical Error")
        End Try
    End Sub

    Private Sub SummaryButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SummaryButton.Click
        ' Unlike the Next button, this opens Summary without checking for a selected row. Unlike
        ' CalculateButton, it does not trigger ViewsummaryButton.
        On Error Resume Next
        Summary.Visible = True
        Summary.BringToFront()
    End Sub
End Class
