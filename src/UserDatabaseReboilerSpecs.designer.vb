<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserdatabaseReboilerspecs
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserdatabaseReboilerspecs))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ThicknessUnitLabel = New System.Windows.Forms.Label()
        Me.LengthUnitLabel = New System.Windows.Forms.Label()
        Me.PitchUnitLabel = New System.Windows.Forms.Label()
        Me.DiameterUnit3Label = New System.Windows.Forms.Label()
        Me.DiameterUnit2Label = New System.Windows.Forms.Label()
        Me.DiameterUnit1Label = New System.Windows.Forms.Label()
        Me.userdatreboilerspecsloadspecsButton = New System.Windows.Forms.Button()
        Me.UserdatareboilerspecscloseButton = New System.Windows.Forms.Button()
        Me.userdatareboilerspecsaddButton = New System.Windows.Forms.Button()
        Me.ArrangementComboBox = New System.Windows.Forms.ComboBox()
        Me.BDiameterTextBox = New System.Windows.Forms.TextBox()
        Me.NotubesTextBox = New System.Windows.Forms.TextBox()
        Me.TubePassesTextBox = New System.Windows.Forms.TextBox()
        Me.tubeIDTextBox = New System.Windows.Forms.TextBox()
        Me.ThicknessTextBox = New System.Windows.Forms.TextBox()
        Me.tubelengthTextBox = New System.Windows.Forms.TextBox()
        Me.bwgTextBox = New System.Windows.Forms.TextBox()
        Me.tubepitchTextBox = New System.Windows.Forms.TextBox()
        Me.tubeODTextBox = New System.Windows.Forms.TextBox()
        Me.identifierTextBox = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UnitsComboBox = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.userdatareboilerspecsviewButton = New System.Windows.Forms.Button()
        Me.userdatareboilerspecsdeleteButton = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DemoLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.NavajoWhite
        Me.GroupBox1.Controls.Add(Me.DemoLabel)
        Me.GroupBox1.Controls.Add(Me.ThicknessUnitLabel)
        Me.GroupBox1.Controls.Add(Me.LengthUnitLabel)
        Me.GroupBox1.Controls.Add(Me.PitchUnitLabel)
        Me.GroupBox1.Controls.Add(Me.DiameterUnit3Label)
        Me.GroupBox1.Controls.Add(Me.DiameterUnit2Label)
        Me.GroupBox1.Controls.Add(Me.DiameterUnit1Label)
        Me.GroupBox1.Controls.Add(Me.userdatreboilerspecsloadspecsButton)
        Me.GroupBox1.Controls.Add(Me.UserdatareboilerspecscloseButton)
        Me.GroupBox1.Controls.Add(Me.userdatareboilerspecsaddButton)
        Me.GroupBox1.Controls.Add(Me.ArrangementComboBox)
        Me.GroupBox1.Controls.Add(Me.BDiameterTextBox)
        Me.GroupBox1.Controls.Add(Me.NotubesTextBox)
        Me.GroupBox1.Controls.Add(Me.TubePassesTextBox)
        Me.GroupBox1.Controls.Add(Me.tubeIDTextBox)
        Me.GroupBox1.Controls.Add(Me.ThicknessTextBox)
        Me.GroupBox1.Controls.Add(Me.tubelengthTextBox)
        Me.GroupBox1.Controls.Add(Me.bwgTextBox)
        Me.GroupBox1.Controls.Add(Me.tubepitchTextBox)
        Me.GroupBox1.Controls.Add(Me.tubeODTextBox)
        Me.GroupBox1.Controls.Add(Me.identifierTextBox)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.UnitsComboBox)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(432, 352)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Add Spec."
        '
        'ThicknessUnitLabel
        '
        Me.ThicknessUnitLabel.AutoSize = True
        Me.ThicknessUnitLabel.Location = New System.Drawing.Point(180, 288)
        Me.ThicknessUnitLabel.Name = "ThicknessUnitLabel"
        Me.ThicknessUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.ThicknessUnitLabel.TabIndex = 32
        Me.ThicknessUnitLabel.Text = "-"
        '
        'LengthUnitLabel
        '
        Me.LengthUnitLabel.AutoSize = True
        Me.LengthUnitLabel.Location = New System.Drawing.Point(180, 261)
        Me.LengthUnitLabel.Name = "LengthUnitLabel"
        Me.LengthUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.LengthUnitLabel.TabIndex = 31
        Me.LengthUnitLabel.Text = "-"
        '
        'PitchUnitLabel
        '
        Me.PitchUnitLabel.AutoSize = True
        Me.PitchUnitLabel.Location = New System.Drawing.Point(180, 209)
        Me.PitchUnitLabel.Name = "PitchUnitLabel"
        Me.PitchUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.PitchUnitLabel.TabIndex = 30
        Me.PitchUnitLabel.Text = "-"
        '
        'DiameterUnit3Label
        '
        Me.DiameterUnit3Label.AutoSize = True
        Me.DiameterUnit3Label.Location = New System.Drawing.Point(180, 183)
        Me.DiameterUnit3Label.Name = "DiameterUnit3Label"
        Me.DiameterUnit3Label.Size = New System.Drawing.Size(10, 13)
        Me.DiameterUnit3Label.TabIndex = 29
        Me.DiameterUnit3Label.Text = "-"
        '
        'DiameterUnit2Label
        '
        Me.DiameterUnit2Label.AutoSize = True
        Me.DiameterUnit2Label.Location = New System.Drawing.Point(180, 157)
        Me.DiameterUnit2Label.Name = "DiameterUnit2Label"
        Me.DiameterUnit2Label.Size = New System.Drawing.Size(10, 13)
        Me.DiameterUnit2Label.TabIndex = 28
        Me.DiameterUnit2Label.Text = "-"
        '
        'DiameterUnit1Label
        '
        Me.DiameterUnit1Label.AutoSize = True
        Me.DiameterUnit1Label.Location = New System.Drawing.Point(180, 79)
        Me.DiameterUnit1Label.Name = "DiameterUnit1Label"
        Me.DiameterUnit1Label.Size = New System.Drawing.Size(10, 13)
        Me.DiameterUnit1Label.TabIndex = 27
        Me.DiameterUnit1Label.Text = "-"
        '
        'userdatreboilerspecsloadspecsButton
        '
        Me.userdatreboilerspecsloadspecsButton.Location = New System.Drawing.Point(361, 233)
        Me.userdatreboilerspecsloadspecsButton.Name = "userdatreboilerspecsloadspecsButton"
        Me.userdatreboilerspecsloadspecsButton.Size = New System.Drawing.Size(66, 43)
        Me.userdatreboilerspecsloadspecsButton.TabIndex = 25
        Me.userdatreboilerspecsloadspecsButton.Text = "Load Spec."
        Me.userdatreboilerspecsloadspecsButton.UseVisualStyleBackColor = True
        '
        'UserdatareboilerspecscloseButton
        '
        Me.UserdatareboilerspecscloseButton.Image = CType(resources.GetObject("UserdatareboilerspecscloseButton.Image"), System.Drawing.Image)
        Me.UserdatareboilerspecscloseButton.Location = New System.Drawing.Point(361, 283)
        Me.UserdatareboilerspecscloseButton.Name = "UserdatareboilerspecscloseButton"
        Me.UserdatareboilerspecscloseButton.Size = New System.Drawing.Size(66, 43)
        Me.UserdatareboilerspecscloseButton.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.UserdatareboilerspecscloseButton, "close")
        Me.UserdatareboilerspecscloseButton.UseVisualStyleBackColor = True
        '
        'userdatareboilerspecsaddButton
        '
        Me.userdatareboilerspecsaddButton.Image = CType(resources.GetObject("userdatareboilerspecsaddButton.Image"), System.Drawing.Image)
        Me.userdatareboilerspecsaddButton.Location = New System.Drawing.Point(361, 185)
        Me.userdatareboilerspecsaddButton.Name = "userdatareboilerspecsaddButton"
        Me.userdatareboilerspecsaddButton.Size = New System.Drawing.Size(66, 43)
        Me.userdatareboilerspecsaddButton.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.userdatareboilerspecsaddButton, "Add")
        Me.userdatareboilerspecsaddButton.UseVisualStyleBackColor = True
        '
        'ArrangementComboBox
        '
        Me.ArrangementComboBox.FormattingEnabled = True
        Me.ArrangementComboBox.Items.AddRange(New Object() {"Square", "Triangular"})
        Me.ArrangementComboBox.Location = New System.Drawing.Point(134, 310)
        Me.ArrangementComboBox.Name = "ArrangementComboBox"
        Me.ArrangementComboBox.Size = New System.Drawing.Size(83, 21)
        Me.ArrangementComboBox.TabIndex = 24
        '
        'BDiameterTextBox
        '
        Me.BDiameterTextBox.Location = New System.Drawing.Point(136, 76)
        Me.BDiameterTextBox.Name = "BDiameterTextBox"
        Me.BDiameterTextBox.Size = New System.Drawing.Size(38, 20)
        Me.BDiameterTextBox.TabIndex = 23
        '
        'NotubesTextBox
        '
        Me.NotubesTextBox.Location = New System.Drawing.Point(136, 102)
        Me.NotubesTextBox.Name = "NotubesTextBox"
        Me.NotubesTextBox.Size = New System.Drawing.Size(38, 20)
        Me.NotubesTextBox.TabIndex = 22
        '
        'TubePassesTextBox
        '
        Me.TubePassesTextBox.Location = New System.Drawing.Point(136, 128)
        Me.TubePassesTextBox.Name = "TubePassesTextBox"
        Me.TubePassesTextBox.Size = New System.Drawing.Size(38, 20)
        Me.TubePassesTextBox.TabIndex = 21
        '
        'tubeIDTextBox
        '
        Me.tubeIDTextBox.Location = New System.Drawing.Point(136, 154)
        Me.tubeIDTextBox.Name = "tubeIDTextBox"
        Me.tubeIDTextBox.Size = New System.Drawing.Size(38, 20)
        Me.tubeIDTextBox.TabIndex = 20
        '
        'ThicknessTextBox
        '
        Me.ThicknessTextBox.Location = New System.Drawing.Point(134, 284)
        Me.ThicknessTextBox.Name = "ThicknessTextBox"
        Me.ThicknessTextBox.Size = New System.Drawing.Size(40, 20)
        Me.ThicknessTextBox.TabIndex = 19
        '
        'tubelengthTextBox
        '
        Me.tubelengthTextBox.Location = New System.Drawing.Point(136, 258)
        Me.tubelengthTextBox.Name = "tubelengthTextBox"
        Me.tubelengthTextBox.Size = New System.Drawing.Size(38, 20)
        Me.tubelengthTextBox.TabIndex = 18
        '
        'bwgTextBox
        '
        Me.bwgTextBox.Location = New System.Drawing.Point(136, 232)
        Me.bwgTextBox.Name = "bwgTextBox"
        Me.bwgTextBox.Size = New System.Drawing.Size(38, 20)
        Me.bwgTextBox.TabIndex = 17
        '
        'tubepitchTextBox
        '
        Me.tubepitchTextBox.Location = New System.Drawing.Point(136, 206)
        Me.tubepitchTextBox.Name = "tubepitchTextBox"
        Me.tubepitchTextBox.Size = New System.Drawing.Size(38, 20)
        Me.tubepitchTextBox.TabIndex = 15
        '
        'tubeODTextBox
        '
        Me.tubeODTextBox.Location = New System.Drawing.Point(136, 180)
        Me.tubeODTextBox.Name = "tubeODTextBox"
        Me.tubeODTextBox.Size = New System.Drawing.Size(38, 20)
        Me.tubeODTextBox.TabIndex = 14
        '
        'identifierTextBox
        '
        Me.identifierTextBox.Location = New System.Drawing.Point(136, 48)
        Me.identifierTextBox.Name = "identifierTextBox"
        Me.identifierTextBox.Size = New System.Drawing.Size(290, 20)
        Me.identifierTextBox.TabIndex = 13
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 313)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(98, 13)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Tube Arrangement:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 288)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(87, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Tube Thickness:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 261)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Tube Length:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 235)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Tubes' Gauge (BWG):"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 209)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(62, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Tube Pitch:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 183)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(109, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Tube Outer Diameter:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 157)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Tube Inner Diameter:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 131)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "No. of Tube Passes:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "No. of Tubes:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Bundle Diameter:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Identifier (Unique Name):"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Unit of Measurement:"
        '
        'UnitsComboBox
        '
        Me.UnitsComboBox.FormattingEnabled = True
        Me.UnitsComboBox.Items.AddRange(New Object() {"SI", "US"})
        Me.UnitsComboBox.Location = New System.Drawing.Point(136, 24)
        Me.UnitsComboBox.Name = "UnitsComboBox"
        Me.UnitsComboBox.Size = New System.Drawing.Size(68, 21)
        Me.UnitsComboBox.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.NavajoWhite
        Me.GroupBox2.Controls.Add(Me.userdatareboilerspecsviewButton)
        Me.GroupBox2.Controls.Add(Me.userdatareboilerspecsdeleteButton)
        Me.GroupBox2.Controls.Add(Me.ListBox1)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 370)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(432, 105)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Load Spec."
        '
        'userdatareboilerspecsviewButton
        '
        Me.userdatareboilerspecsviewButton.ForeColor = System.Drawing.Color.Black
        Me.userdatareboilerspecsviewButton.Image = CType(resources.GetObject("userdatareboilerspecsviewButton.Image"), System.Drawing.Image)
        Me.userdatareboilerspecsviewButton.Location = New System.Drawing.Point(288, 11)
        Me.userdatareboilerspecsviewButton.Name = "userdatareboilerspecsviewButton"
        Me.userdatareboilerspecsviewButton.Size = New System.Drawing.Size(66, 43)
        Me.userdatareboilerspecsviewButton.TabIndex = 48
        Me.ToolTip1.SetToolTip(Me.userdatareboilerspecsviewButton, "View")
        Me.userdatareboilerspecsviewButton.UseVisualStyleBackColor = True
        '
        'userdatareboilerspecsdeleteButton
        '
        Me.userdatareboilerspecsdeleteButton.ForeColor = System.Drawing.Color.Black
        Me.userdatareboilerspecsdeleteButton.Image = CType(resources.GetObject("userdatareboilerspecsdeleteButton.Image"), System.Drawing.Image)
        Me.userdatareboilerspecsdeleteButton.Location = New System.Drawing.Point(360, 11)
        Me.userdatareboilerspecsdeleteButton.Name = "userdatareboilerspecsdeleteButton"
        Me.userdatareboilerspecsdeleteButton.Size = New System.Drawing.Size(66, 43)
        Me.userdatareboilerspecsdeleteButton.TabIndex = 49
        Me.ToolTip1.SetToolTip(Me.userdatareboilerspecsdeleteButton, "Delete")
        Me.userdatareboilerspecsdeleteButton.UseVisualStyleBackColor = True
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.White
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(10, 56)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(417, 43)
        Me.ListBox1.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(10, 35)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 18)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Identifier:"
        '
        'DemoLabel
        '
        Me.DemoLabel.AutoSize = True
        Me.DemoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemoLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.DemoLabel.Location = New System.Drawing.Point(301, 16)
        Me.DemoLabel.Name = "DemoLabel"
        Me.DemoLabel.Size = New System.Drawing.Size(122, 20)
        Me.DemoLabel.TabIndex = 145
        Me.DemoLabel.Text = "Demo Version"
        '
        'UserdatabaseReboilerspecs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Tan
        Me.ClientSize = New System.Drawing.Size(451, 487)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "UserdatabaseReboilerspecs"
        Me.Text = "Reboiler Spec."
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ArrangementComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BDiameterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NotubesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TubePassesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents tubeIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ThicknessTextBox As System.Windows.Forms.TextBox
    Friend WithEvents tubelengthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents bwgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents tubepitchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents tubeODTextBox As System.Windows.Forms.TextBox
    Friend WithEvents identifierTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UnitsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents userdatareboilerspecsaddButton As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents UserdatareboilerspecscloseButton As System.Windows.Forms.Button
    Friend WithEvents userdatareboilerspecsdeleteButton As System.Windows.Forms.Button
    Friend WithEvents userdatareboilerspecsviewButton As System.Windows.Forms.Button
    Friend WithEvents userdatreboilerspecsloadspecsButton As System.Windows.Forms.Button
    Friend WithEvents ThicknessUnitLabel As System.Windows.Forms.Label
    Friend WithEvents LengthUnitLabel As System.Windows.Forms.Label
    Friend WithEvents PitchUnitLabel As System.Windows.Forms.Label
    Friend WithEvents DiameterUnit3Label As System.Windows.Forms.Label
    Friend WithEvents DiameterUnit2Label As System.Windows.Forms.Label
    Friend WithEvents DiameterUnit1Label As System.Windows.Forms.Label
    Friend WithEvents DemoLabel As System.Windows.Forms.Label
End Class
