<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class measurementunits
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SIRadioButton = New System.Windows.Forms.RadioButton
        Me.USRadioButton = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.TempUnitsComboBox = New System.Windows.Forms.ComboBox
        Me.ApplyButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'SIRadioButton
        '
        Me.SIRadioButton.AutoSize = True
        Me.SIRadioButton.Location = New System.Drawing.Point(20, 20)
        Me.SIRadioButton.Size = New System.Drawing.Size(63, 17)
        Me.SIRadioButton.Name = "SIRadioButton"
        Me.SIRadioButton.TabIndex = 0
        Me.SIRadioButton.Text = "SI Units"
        '
        'USRadioButton
        '
        Me.USRadioButton.AutoSize = True
        Me.USRadioButton.Location = New System.Drawing.Point(20, 80)
        Me.USRadioButton.Size = New System.Drawing.Size(120, 17)
        Me.USRadioButton.Name = "USRadioButton"
        Me.USRadioButton.TabIndex = 3
        Me.USRadioButton.Text = "English (US) Units"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(40, 50)
        Me.Label1.Size = New System.Drawing.Size(81, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Temperature:"
        '
        'TempUnitsComboBox
        '
        Me.TempUnitsComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TempUnitsComboBox.Items.AddRange(New Object() {"'C", "'K"})
        Me.TempUnitsComboBox.Location = New System.Drawing.Point(130, 46)
        Me.TempUnitsComboBox.Name = "TempUnitsComboBox"
        Me.TempUnitsComboBox.Size = New System.Drawing.Size(70, 21)
        Me.TempUnitsComboBox.TabIndex = 2
        Me.TempUnitsComboBox.SelectedIndex = 0
        '
        'ApplyButton
        '
        Me.ApplyButton.Location = New System.Drawing.Point(130, 115)
        Me.ApplyButton.Name = "ApplyButton"
        Me.ApplyButton.Size = New System.Drawing.Size(90, 26)
        Me.ApplyButton.TabIndex = 4
        Me.ApplyButton.Text = "Apply"
        Me.ApplyButton.UseVisualStyleBackColor = True
        '
        'measurementunits
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(240, 155)
        Me.Controls.Add(Me.SIRadioButton)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TempUnitsComboBox)
        Me.Controls.Add(Me.USRadioButton)
        Me.Controls.Add(Me.ApplyButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "measurementunits"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Units of Measurement"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SIRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents USRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TempUnitsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
End Class
