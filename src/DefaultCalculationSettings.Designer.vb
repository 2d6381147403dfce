<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DefaultCalculationSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DefaultCalculationSettings))
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.FreeboardunitLabel = New System.Windows.Forms.Label
        Me.ClearenceTubeBundletoLLevelunitLabel = New System.Windows.Forms.Label
        Me.ReducHtoLlevelUnitLabel = New System.Windows.Forms.Label
        Me.RedShelldiamunitlabel = New System.Windows.Forms.Label
        Me.freeboardfbrecommendrangeTextBox = New System.Windows.Forms.TextBox
        Me.clearencebetweentubebundletoliquidlevelTextBox = New System.Windows.Forms.TextBox
        Me.reduceheighttoliquidlevelhfactorTextBox = New System.Windows.Forms.TextBox
        Me.reduceshelldiameterfactorTextBox = New System.Windows.Forms.TextBox
        Me.maximumnumberofiterationsTextBox = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.OverdesignTextBox = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.UwithinTextBox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.DemoLabel = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.DutyamendTextBox = New System.Windows.Forms.TextBox
        Me.dutyamendCheckBox = New System.Windows.Forms.CheckBox
        Me.RestoreButton = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.WeirHtTextBox = New System.Windows.Forms.TextBox
        Me.WeirHtUnitLabel = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(468, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "The software will load and use the settings below as default for each calculation" & _
            "."
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.FreeboardunitLabel)
        Me.GroupBox13.Controls.Add(Me.ClearenceTubeBundletoLLevelunitLabel)
        Me.GroupBox13.Controls.Add(Me.ReducHtoLlevelUnitLabel)
        Me.GroupBox13.Controls.Add(Me.RedShelldiamunitlabel)
        Me.GroupBox13.Controls.Add(Me.freeboardfbrecommendrangeTextBox)
        Me.GroupBox13.Controls.Add(Me.clearencebetweentubebundletoliquidlevelTextBox)
        Me.GroupBox13.Controls.Add(Me.reduceheighttoliquidlevelhfactorTextBox)
        Me.GroupBox13.Controls.Add(Me.reduceshelldiameterfactorTextBox)
        Me.GroupBox13.Controls.Add(Me.maximumnumberofiterationsTextBox)
        Me.GroupBox13.Controls.Add(Me.Label75)
        Me.GroupBox13.Controls.Add(Me.Label76)
        Me.GroupBox13.Controls.Add(Me.Label77)
        Me.GroupBox13.Controls.Add(Me.Label78)
        Me.GroupBox13.Controls.Add(Me.Label79)
        Me.GroupBox13.Enabled = False
        Me.GroupBox13.Location = New System.Drawing.Point(15, 25)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(406, 157)
        Me.GroupBox13.TabIndex = 36
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Iteration Settings"
        '
        'FreeboardunitLabel
        '
        Me.FreeboardunitLabel.AutoSize = True
        Me.FreeboardunitLabel.Location = New System.Drawing.Point(354, 128)
        Me.FreeboardunitLabel.Name = "FreeboardunitLabel"
        Me.FreeboardunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.FreeboardunitLabel.TabIndex = 67
        Me.FreeboardunitLabel.Text = "-"
        '
        'ClearenceTubeBundletoLLevelunitLabel
        '
        Me.ClearenceTubeBundletoLLevelunitLabel.AutoSize = True
        Me.ClearenceTubeBundletoLLevelunitLabel.Location = New System.Drawing.Point(354, 102)
        Me.ClearenceTubeBundletoLLevelunitLabel.Name = "ClearenceTubeBundletoLLevelunitLabel"
        Me.ClearenceTubeBundletoLLevelunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.ClearenceTubeBundletoLLevelunitLabel.TabIndex = 66
        Me.ClearenceTubeBundletoLLevelunitLabel.Text = "-"
        '
        'ReducHtoLlevelUnitLabel
        '
        Me.ReducHtoLlevelUnitLabel.AutoSize = True
        Me.ReducHtoLlevelUnitLabel.Location = New System.Drawing.Point(354, 76)
        Me.ReducHtoLlevelUnitLabel.Name = "ReducHtoLlevelUnitLabel"
        Me.ReducHtoLlevelUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.ReducHtoLlevelUnitLabel.TabIndex = 65
        Me.ReducHtoLlevelUnitLabel.Text = "-"
        '
        'RedShelldiamunitlabel
        '
        Me.RedShelldiamunitlabel.AutoSize = True
        Me.RedShelldiamunitlabel.Location = New System.Drawing.Point(354, 50)
        Me.RedShelldiamunitlabel.Name = "RedShelldiamunitlabel"
        Me.RedShelldiamunitlabel.Size = New System.Drawing.Size(10, 13)
        Me.RedShelldiamunitlabel.TabIndex = 64
        Me.RedShelldiamunitlabel.Text = "-"
        '
        'freeboardfbrecommendrangeTextBox
        '
        Me.freeboardfbrecommendrangeTextBox.Location = New System.Drawing.Point(262, 125)
        Me.freeboardfbrecommendrangeTextBox.Name = "freeboardfbrecommendrangeTextBox"
        Me.freeboardfbrecommendrangeTextBox.Size = New System.Drawing.Size(72, 20)
        Me.freeboardfbrecommendrangeTextBox.TabIndex = 63
        Me.freeboardfbrecommendrangeTextBox.Tag = ""
        Me.freeboardfbrecommendrangeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'clearencebetweentubebundletoliquidlevelTextBox
        '
        Me.clearencebetweentubebundletoliquidlevelTextBox.Location = New System.Drawing.Point(262, 99)
        Me.clearencebetweentubebundletoliquidlevelTextBox.Name = "clearencebetweentubebundletoliquidlevelTextBox"
        Me.clearencebetweentubebundletoliquidlevelTextBox.Size = New System.Drawing.Size(72, 20)
        Me.clearencebetweentubebundletoliquidlevelTextBox.TabIndex = 62
        Me.clearencebetweentubebundletoliquidlevelTextBox.Tag = ""
        Me.clearencebetweentubebundletoliquidlevelTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'reduceheighttoliquidlevelhfactorTextBox
        '
        Me.reduceheighttoliquidlevelhfactorTextBox.Location = New System.Drawing.Point(262, 73)
        Me.reduceheighttoliquidlevelhfactorTextBox.Name = "reduceheighttoliquidlevelhfactorTextBox"
        Me.reduceheighttoliquidlevelhfactorTextBox.Size = New System.Drawing.Size(72, 20)
        Me.reduceheighttoliquidlevelhfactorTextBox.TabIndex = 61
        Me.reduceheighttoliquidlevelhfactorTextBox.Tag = ""
        Me.reduceheighttoliquidlevelhfactorTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'reduceshelldiameterfactorTextBox
        '
        Me.reduceshelldiameterfactorTextBox.Location = New System.Drawing.Point(262, 47)
        Me.reduceshelldiameterfactorTextBox.Name = "reduceshelldiameterfactorTextBox"
        Me.reduceshelldiameterfactorTextBox.Size = New System.Drawing.Size(72, 20)
        Me.reduceshelldiameterfactorTextBox.TabIndex = 60
        Me.reduceshelldiameterfactorTextBox.Tag = ""
        Me.reduceshelldiameterfactorTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'maximumnumberofiterationsTextBox
        '
        Me.maximumnumberofiterationsTextBox.Location = New System.Drawing.Point(262, 21)
        Me.maximumnumberofiterationsTextBox.Name = "maximumnumberofiterationsTextBox"
        Me.maximumnumberofiterationsTextBox.Size = New System.Drawing.Size(72, 20)
        Me.maximumnumberofiterationsTextBox.TabIndex = 59
        Me.maximumnumberofiterationsTextBox.Tag = ""
        Me.maximumnumberofiterationsTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(14, 128)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(176, 13)
        Me.Label75.TabIndex = 58
        Me.Label75.Text = "Freeboard (Fb) recommended range"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(14, 102)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(230, 13)
        Me.Label76.TabIndex = 57
        Me.Label76.Text = "Clearance between Tube bundle to Liquid level"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(14, 76)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(194, 13)
        Me.Label77.TabIndex = 56
        Me.Label77.Text = "Reduce Height to Liquid level (H) factor"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(14, 50)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(146, 13)
        Me.Label78.TabIndex = 55
        Me.Label78.Text = "Reduce Shell Diameter factor"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(14, 24)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(146, 13)
        Me.Label79.TabIndex = 54
        Me.Label79.Text = "Maximum number of iterations"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.OverdesignTextBox)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.UwithinTextBox)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(15, 188)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(406, 136)
        Me.GroupBox1.TabIndex = 37
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Advisory Design notes settings"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(329, 110)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 13)
        Me.Label6.TabIndex = 68
        Me.Label6.Text = "%"
        '
        'OverdesignTextBox
        '
        Me.OverdesignTextBox.Location = New System.Drawing.Point(282, 107)
        Me.OverdesignTextBox.Name = "OverdesignTextBox"
        Me.OverdesignTextBox.Size = New System.Drawing.Size(41, 20)
        Me.OverdesignTextBox.TabIndex = 67
        Me.OverdesignTextBox.Tag = ""
        Me.OverdesignTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(14, 110)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(262, 13)
        Me.Label5.TabIndex = 66
        Me.Label5.Text = "Calculated Over design value has a maximum value of"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(287, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 13)
        Me.Label4.TabIndex = 65
        Me.Label4.Text = "% of Assumed value"
        '
        'UwithinTextBox
        '
        Me.UwithinTextBox.Location = New System.Drawing.Point(240, 84)
        Me.UwithinTextBox.Name = "UwithinTextBox"
        Me.UwithinTextBox.Size = New System.Drawing.Size(41, 20)
        Me.UwithinTextBox.TabIndex = 64
        Me.UwithinTextBox.Tag = ""
        Me.UwithinTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(220, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Calculated overall design coefficient is within "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(321, 52)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Several parameters should be considered when acceptin a design," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The software allo" & _
            "ws settings alterations for the parameters below." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accept design wh" & _
            "en:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.DutyamendTextBox)
        Me.GroupBox2.Controls.Add(Me.dutyamendCheckBox)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(15, 406)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(234, 53)
        Me.GroupBox2.TabIndex = 38
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Duty settings"
        '
        'DemoLabel
        '
        Me.DemoLabel.AutoSize = True
        Me.DemoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemoLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.DemoLabel.Location = New System.Drawing.Point(282, 406)
        Me.DemoLabel.Name = "DemoLabel"
        Me.DemoLabel.Size = New System.Drawing.Size(122, 20)
        Me.DemoLabel.TabIndex = 145
        Me.DemoLabel.Text = "Demo Version"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(213, 27)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, 13)
        Me.Label7.TabIndex = 69
        Me.Label7.Text = "%"
        '
        'DutyamendTextBox
        '
        Me.DutyamendTextBox.Location = New System.Drawing.Point(166, 24)
        Me.DutyamendTextBox.Name = "DutyamendTextBox"
        Me.DutyamendTextBox.Size = New System.Drawing.Size(41, 20)
        Me.DutyamendTextBox.TabIndex = 68
        Me.DutyamendTextBox.Tag = ""
        Me.DutyamendTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dutyamendCheckBox
        '
        Me.dutyamendCheckBox.AutoSize = True
        Me.dutyamendCheckBox.Location = New System.Drawing.Point(17, 26)
        Me.dutyamendCheckBox.Name = "dutyamendCheckBox"
        Me.dutyamendCheckBox.Size = New System.Drawing.Size(143, 17)
        Me.dutyamendCheckBox.TabIndex = 0
        Me.dutyamendCheckBox.Text = "Amend duty for losses by"
        Me.dutyamendCheckBox.UseVisualStyleBackColor = True
        '
        'RestoreButton
        '
        Me.RestoreButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RestoreButton.Image = My.Resources.Resources.page_gear
        Me.RestoreButton.Location = New System.Drawing.Point(432, 90)
        Me.RestoreButton.Name = "RestoreButton"
        Me.RestoreButton.Size = New System.Drawing.Size(48, 39)
        Me.RestoreButton.TabIndex = 35
        Me.RestoreButton.Text = "Restore"
        Me.RestoreButton.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(432, 36)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(48, 39)
        Me.Button2.TabIndex = 34
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(432, 420)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 39)
        Me.Button1.TabIndex = 47
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.WeirHtTextBox)
        Me.GroupBox3.Controls.Add(Me.WeirHtUnitLabel)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Enabled = False
        Me.GroupBox3.Location = New System.Drawing.Point(15, 331)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(406, 69)
        Me.GroupBox3.TabIndex = 48
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Overflow Weir Height settings"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(14, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(208, 13)
        Me.Label9.TabIndex = 65
        Me.Label9.Text = "Height from upper surface of top most tube"
        '
        'WeirHtTextBox
        '
        Me.WeirHtTextBox.Location = New System.Drawing.Point(240, 24)
        Me.WeirHtTextBox.Name = "WeirHtTextBox"
        Me.WeirHtTextBox.Size = New System.Drawing.Size(72, 20)
        Me.WeirHtTextBox.TabIndex = 64
        Me.WeirHtTextBox.Tag = ""
        Me.WeirHtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WeirHtUnitLabel
        '
        Me.WeirHtUnitLabel.AutoSize = True
        Me.WeirHtUnitLabel.Location = New System.Drawing.Point(318, 27)
        Me.WeirHtUnitLabel.Name = "WeirHtUnitLabel"
        Me.WeirHtUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.WeirHtUnitLabel.TabIndex = 1
        Me.WeirHtUnitLabel.Text = "-"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(213, 47)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(150, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Typically 50 - 150 mm (2 - 6 in)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(283, 430)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(125, 26)
        Me.Label10.TabIndex = 146
        Me.Label10.Text = "All text boxes are locked " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in this demo version"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DefaultCalculationSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.NavajoWhite
        Me.ClientSize = New System.Drawing.Size(483, 467)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.DemoLabel)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.RestoreButton)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DefaultCalculationSettings"
        Me.Text = "Calculation Settings"
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents RestoreButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents FreeboardunitLabel As System.Windows.Forms.Label
    Friend WithEvents ClearenceTubeBundletoLLevelunitLabel As System.Windows.Forms.Label
    Friend WithEvents ReducHtoLlevelUnitLabel As System.Windows.Forms.Label
    Friend WithEvents RedShelldiamunitlabel As System.Windows.Forms.Label
    Friend WithEvents freeboardfbrecommendrangeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents clearencebetweentubebundletoliquidlevelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents reduceheighttoliquidlevelhfactorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents reduceshelldiameterfactorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents maximumnumberofiterationsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents OverdesignTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents UwithinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DutyamendTextBox As System.Windows.Forms.TextBox
    Friend WithEvents dutyamendCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents WeirHtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WeirHtUnitLabel As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DemoLabel As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
