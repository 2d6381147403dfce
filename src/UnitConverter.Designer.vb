<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UnitConverter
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.QuantityComboBox = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ValueTextBox = New System.Windows.Forms.TextBox()
        Me.FromComboBox = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ResultTextBox = New System.Windows.Forms.TextBox()
        Me.ToComboBox = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MixedRadioButton = New System.Windows.Forms.RadioButton()
        Me.ScientificRadioButton = New System.Windows.Forms.RadioButton()
        Me.FixedRadioButton = New System.Windows.Forms.RadioButton()
        Me.DecimalComboBox = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Quantity:"
        '
        'QuantityComboBox
        '
        Me.QuantityComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QuantityComboBox.Location = New System.Drawing.Point(80, 12)
        Me.QuantityComboBox.Name = "QuantityComboBox"
        Me.QuantityComboBox.Size = New System.Drawing.Size(250, 21)
        Me.QuantityComboBox.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 50)
        Me.Label2.Size = New System.Drawing.Size(37, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "From:"
        '
        'ValueTextBox
        '
        Me.ValueTextBox.Location = New System.Drawing.Point(80, 47)
        Me.ValueTextBox.Name = "ValueTextBox"
        Me.ValueTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ValueTextBox.TabIndex = 3
        '
        'FromComboBox
        '
        Me.FromComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FromComboBox.Location = New System.Drawing.Point(210, 47)
        Me.FromComboBox.Name = "FromComboBox"
        Me.FromComboBox.Size = New System.Drawing.Size(120, 21)
        Me.FromComboBox.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 84)
        Me.Label3.Size = New System.Drawing.Size(21, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "To:"
        '
        'ResultTextBox
        '
        Me.ResultTextBox.Location = New System.Drawing.Point(80, 81)
        Me.ResultTextBox.Name = "ResultTextBox"
        Me.ResultTextBox.ReadOnly = True
        Me.ResultTextBox.Size = New System.Drawing.Size(120, 20)
        Me.ResultTextBox.TabIndex = 6
        '
        'ToComboBox
        '
        Me.ToComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToComboBox.Location = New System.Drawing.Point(210, 81)
        Me.ToComboBox.Name = "ToComboBox"
        Me.ToComboBox.Size = New System.Drawing.Size(120, 21)
        Me.ToComboBox.TabIndex = 7
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.MixedRadioButton)
        Me.GroupBox1.Controls.Add(Me.ScientificRadioButton)
        Me.GroupBox1.Controls.Add(Me.FixedRadioButton)
        Me.GroupBox1.Controls.Add(Me.DecimalComboBox)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 115)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(318, 75)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Number format"
        '
        'MixedRadioButton
        '
        Me.MixedRadioButton.AutoSize = True
        Me.MixedRadioButton.Checked = True
        Me.MixedRadioButton.Location = New System.Drawing.Point(10, 20)
        Me.MixedRadioButton.Size = New System.Drawing.Size(54, 17)
        Me.MixedRadioButton.Name = "MixedRadioButton"
        Me.MixedRadioButton.TabIndex = 0
        Me.MixedRadioButton.TabStop = True
        Me.MixedRadioButton.Text = "Mixed"
        '
        'ScientificRadioButton
        '
        Me.ScientificRadioButton.AutoSize = True
        Me.ScientificRadioButton.Location = New System.Drawing.Point(110, 20)
        Me.ScientificRadioButton.Size = New System.Drawing.Size(71, 17)
        Me.ScientificRadioButton.Name = "ScientificRadioButton"
        Me.ScientificRadioButton.TabIndex = 1
        Me.ScientificRadioButton.Text = "Scientific"
        '
        'FixedRadioButton
        '
        Me.FixedRadioButton.AutoSize = True
        Me.FixedRadioButton.Location = New System.Drawing.Point(220, 20)
        Me.FixedRadioButton.Size = New System.Drawing.Size(51, 17)
        Me.FixedRadioButton.Name = "FixedRadioButton"
        Me.FixedRadioButton.TabIndex = 2
        Me.FixedRadioButton.Text = "Fixed"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 48)
        Me.Label4.Size = New System.Drawing.Size(101, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Decimals (Fixed):"
        '
        'DecimalComboBox
        '
        Me.DecimalComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DecimalComboBox.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.DecimalComboBox.Location = New System.Drawing.Point(120, 45)
        Me.DecimalComboBox.Name = "DecimalComboBox"
        Me.DecimalComboBox.Size = New System.Drawing.Size(60, 21)
        Me.DecimalComboBox.TabIndex = 4
        Me.DecimalComboBox.SelectedIndex = 4
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(240, 200)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(90, 26)
        Me.CloseButton.TabIndex = 9
        Me.CloseButton.Text = "Close"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'UnitConverter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(342, 236)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.QuantityComboBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ValueTextBox)
        Me.Controls.Add(Me.FromComboBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ResultTextBox)
        Me.Controls.Add(Me.ToComboBox)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CloseButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "UnitConverter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Units Converter"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents QuantityComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FromComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ResultTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MixedRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ScientificRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FixedRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents DecimalComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CloseButton As System.Windows.Forms.Button
End Class
