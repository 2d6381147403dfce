<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class userdb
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(userdb))
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.ComponentTextBox = New System.Windows.Forms.TextBox
        Me.userdataspecificheatTextBox = New System.Windows.Forms.TextBox
        Me.userdatathermalconductivityTextBox = New System.Windows.Forms.TextBox
        Me.userdatadensityTextBox = New System.Windows.Forms.TextBox
        Me.userdatviscocityTextBox = New System.Windows.Forms.TextBox
        Me.userdatafaulingfactoTextBox = New System.Windows.Forms.TextBox
        Me.userdatasurfacetensionTextBox = New System.Windows.Forms.TextBox
        Me.UnitsComboBox = New System.Windows.Forms.ComboBox
        Me.AddButton = New System.Windows.Forms.Button
        Me.userdataspecificheatunitlbl = New System.Windows.Forms.Label
        Me.userdatathermalconductivityunitlbl = New System.Windows.Forms.Label
        Me.userdatadensityunitlbl = New System.Windows.Forms.Label
        Me.userdatviscocityunitlbl = New System.Windows.Forms.Label
        Me.userdatafaulingfactorunitlbl = New System.Windows.Forms.Label
        Me.userdatasurfacetensionunitlbl = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.userdatacriticalpressureTextBox = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.userdataspecificgravityTextBox = New System.Windows.Forms.TextBox
        Me.userdataprandtlnumberTextBox = New System.Windows.Forms.TextBox
        Me.userdatacriticalpressurelunitLabel = New System.Windows.Forms.Label
        Me.userdataspecificgravityunitLabel = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.userdataenthalpyofliquidoutlettempTextBox = New System.Windows.Forms.TextBox
        Me.userdatamaximumpressuredropTextBox = New System.Windows.Forms.TextBox
        Me.userdataioutlettemperatureTextBox = New System.Windows.Forms.TextBox
        Me.userdatainlettemperatureTextBox = New System.Windows.Forms.TextBox
        Me.userdatavapourdensityTextBox = New System.Windows.Forms.TextBox
        Me.userdataboilingpointTextBox = New System.Windows.Forms.TextBox
        Me.userdatamassflowrateTextBox = New System.Windows.Forms.TextBox
        Me.userdatalatentheatofvaTextBox = New System.Windows.Forms.TextBox
        Me.userdataenthalpyofliquidinlettempTextBox = New System.Windows.Forms.TextBox
        Me.userdatainlettemperatureLabel = New System.Windows.Forms.Label
        Me.userdataioutlettemperatureunitLabel = New System.Windows.Forms.Label
        Me.userdatavapourdensityunitLabel = New System.Windows.Forms.Label
        Me.userdataboilingpointunitLabel = New System.Windows.Forms.Label
        Me.userdatamaximumpressuredropunitLabel = New System.Windows.Forms.Label
        Me.userdatamassflowrateunitLabel = New System.Windows.Forms.Label
        Me.userdatalatentheatofvapunitLabel = New System.Windows.Forms.Label
        Me.userdataenthalpyofliquidinlettempunitLabel = New System.Windows.Forms.Label
        Me.userdataenthalpyofliquidoutlettempLabel = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DemoLabel = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.Blue
        Me.Button1.Location = New System.Drawing.Point(6, 162)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(66, 43)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Load to Shell Side"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(6, 211)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(66, 43)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Load to Tube Side"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(6, 336)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(66, 43)
        Me.Button3.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.Button3, "Close")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Component Name"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Specific Heat"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 57)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(106, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Thermal Conductivity"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(7, 83)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Density"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 109)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 13)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Viscosity"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(7, 135)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 13)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Fouling Factor"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(7, 213)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 13)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Surface Tension"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(7, 243)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 13)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Prandtl Number"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(3, 59)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(110, 13)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "Unit of Measurements"
        '
        'ComponentTextBox
        '
        Me.ComponentTextBox.Location = New System.Drawing.Point(147, 27)
        Me.ComponentTextBox.Name = "ComponentTextBox"
        Me.ComponentTextBox.Size = New System.Drawing.Size(287, 20)
        Me.ComponentTextBox.TabIndex = 17
        Me.ComponentTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'userdataspecificheatTextBox
        '
        Me.userdataspecificheatTextBox.Location = New System.Drawing.Point(204, 24)
        Me.userdataspecificheatTextBox.Name = "userdataspecificheatTextBox"
        Me.userdataspecificheatTextBox.Size = New System.Drawing.Size(54, 20)
        Me.userdataspecificheatTextBox.TabIndex = 18
        Me.userdataspecificheatTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'userdatathermalconductivityTextBox
        '
        Me.userdatathermalconductivityTextBox.Location = New System.Drawing.Point(204, 50)
        Me.userdatathermalconductivityTextBox.Name = "userdatathermalconductivityTextBox"
        Me.userdatathermalconductivityTextBox.Size = New System.Drawing.Size(54, 20)
        Me.userdatathermalconductivityTextBox.TabIndex = 20
        Me.userdatathermalconductivityTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'userdatadensityTextBox
        '
        Me.userdatadensityTextBox.Location = New System.Drawing.Point(204, 76)
        Me.userdatadensityTextBox.Name = "userdatadensityTextBox"
        Me.userdatadensityTextBox.Size = New System.Drawing.Size(54, 20)
        Me.userdatadensityTextBox.TabIndex = 22
        Me.userdatadensityTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'userdatviscocityTextBox
        '
        Me.userdatviscocityTextBox.Location = New System.Drawing.Point(204, 102)
        Me.userdatviscocityTextBox.Name = "userdatviscocityTextBox"
        Me.userdatviscocityTextBox.Size = New System.Drawing.Size(54, 20)
        Me.userdatviscocityTextBox.TabIndex = 24
        Me.userdatviscocityTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'userdatafaulingfactoTextBox
        '
        Me.userdatafaulingfactoTextBox.Location = New System.Drawing.Point(204, 132)
        Me.userdatafaulingfactoTextBox.Name = "userdatafaulingfactoTextBox"
        Me.userdatafaulingfactoTextBox.Size = New System.Drawing.Size(54, 20)
        Me.userdatafaulingfactoTextBox.TabIndex = 27
        Me.userdatafaulingfactoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'userdatasurfacetensionTextBox
        '
        Me.userdatasurfacetensionTextBox.Location = New System.Drawing.Point(204, 210)
        Me.userdatasurfacetensionTextBox.Name = "userdatasurfacetensionTextBox"
        Me.userdatasurfacetensionTextBox.Size = New System.Drawing.Size(54, 20)
        Me.userdatasurfacetensionTextBox.TabIndex = 28
        Me.userdatasurfacetensionTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnitsComboBox
        '
        Me.UnitsComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UnitsComboBox.FormattingEnabled = True
        Me.UnitsComboBox.Items.AddRange(New Object() {"US", "SI"})
        Me.UnitsComboBox.Location = New System.Drawing.Point(147, 56)
        Me.UnitsComboBox.MaxLength = 2
        Me.UnitsComboBox.Name = "UnitsComboBox"
        Me.UnitsComboBox.Size = New System.Drawing.Size(54, 21)
        Me.UnitsComboBox.TabIndex = 29
        '
        'AddButton
        '
        Me.AddButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AddButton.Image = CType(resources.GetObject("AddButton.Image"), System.Drawing.Image)
        Me.AddButton.Location = New System.Drawing.Point(6, 15)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(66, 43)
        Me.AddButton.TabIndex = 31
        Me.ToolTip1.SetToolTip(Me.AddButton, "Add")
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'userdataspecificheatunitlbl
        '
        Me.userdataspecificheatunitlbl.AutoSize = True
        Me.userdataspecificheatunitlbl.Location = New System.Drawing.Point(137, 27)
        Me.userdataspecificheatunitlbl.Name = "userdataspecificheatunitlbl"
        Me.userdataspecificheatunitlbl.Size = New System.Drawing.Size(10, 13)
        Me.userdataspecificheatunitlbl.TabIndex = 32
        Me.userdataspecificheatunitlbl.Text = "-"
        '
        'userdatathermalconductivityunitlbl
        '
        Me.userdatathermalconductivityunitlbl.AutoSize = True
        Me.userdatathermalconductivityunitlbl.Location = New System.Drawing.Point(137, 57)
        Me.userdatathermalconductivityunitlbl.Name = "userdatathermalconductivityunitlbl"
        Me.userdatathermalconductivityunitlbl.Size = New System.Drawing.Size(10, 13)
        Me.userdatathermalconductivityunitlbl.TabIndex = 33
        Me.userdatathermalconductivityunitlbl.Text = "-"
        '
        'userdatadensityunitlbl
        '
        Me.userdatadensityunitlbl.AutoSize = True
        Me.userdatadensityunitlbl.Location = New System.Drawing.Point(137, 83)
        Me.userdatadensityunitlbl.Name = "userdatadensityunitlbl"
        Me.userdatadensityunitlbl.Size = New System.Drawing.Size(10, 13)
        Me.userdatadensityunitlbl.TabIndex = 34
        Me.userdatadensityunitlbl.Text = "-"
        '
        'userdatviscocityunitlbl
        '
        Me.userdatviscocityunitlbl.AutoSize = True
        Me.userdatviscocityunitlbl.Location = New System.Drawing.Point(137, 109)
        Me.userdatviscocityunitlbl.Name = "userdatviscocityunitlbl"
        Me.userdatviscocityunitlbl.Size = New System.Drawing.Size(10, 13)
        Me.userdatviscocityunitlbl.TabIndex = 35
        Me.userdatviscocityunitlbl.Text = "-"
        '
        'userdatafaulingfactorunitlbl
        '
        Me.userdatafaulingfactorunitlbl.AutoSize = True
        Me.userdatafaulingfactorunitlbl.Location = New System.Drawing.Point(137, 135)
        Me.userdatafaulingfactorunitlbl.Name = "userdatafaulingfactorunitlbl"
        Me.userdatafaulingfactorunitlbl.Size = New System.Drawing.Size(10, 13)
        Me.userdatafaulingfactorunitlbl.TabIndex = 36
        Me.userdatafaulingfactorunitlbl.Text = "-"
        '
        'userdatasurfacetensionunitlbl
        '
        Me.userdatasurfacetensionunitlbl.AutoSize = True
        Me.userdatasurfacetensionunitlbl.Location = New System.Drawing.Point(137, 213)
        Me.userdatasurfacetensionunitlbl.Name = "userdatasurfacetensionunitlbl"
        Me.userdatasurfacetensionunitlbl.Size = New System.Drawing.Size(10, 13)
        Me.userdatasurfacetensionunitlbl.TabIndex = 37
        Me.userdatasurfacetensionunitlbl.Text = "-"
        '
        'Button5
        '
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.Location = New System.Drawing.Point(6, 64)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(66, 43)
        Me.Button5.TabIndex = 39
        Me.ToolTip1.SetToolTip(Me.Button5, "Clear All")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(7, 161)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 13)
        Me.Label13.TabIndex = 40
        Me.Label13.Text = "Critical Pressure"
        '
        'userdatacriticalpressureTextBox
        '
        Me.userdatacriticalpressureTextBox.Location = New System.Drawing.Point(204, 158)
        Me.userdatacriticalpressureTextBox.Name = "userdatacriticalpressureTextBox"
        Me.userdatacriticalpressureTextBox.Size = New System.Drawing.Size(54, 20)
        Me.userdatacriticalpressureTextBox.TabIndex = 41
        Me.userdatacriticalpressureTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(7, 183)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(81, 13)
        Me.Label14.TabIndex = 42
        Me.Label14.Text = "Specific Gravity"
        '
        'userdataspecificgravityTextBox
        '
        Me.userdataspecificgravityTextBox.Location = New System.Drawing.Point(204, 184)
        Me.userdataspecificgravityTextBox.Name = "userdataspecificgravityTextBox"
        Me.userdataspecificgravityTextBox.Size = New System.Drawing.Size(54, 20)
        Me.userdataspecificgravityTextBox.TabIndex = 43
        Me.userdataspecificgravityTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'userdataprandtlnumberTextBox
        '
        Me.userdataprandtlnumberTextBox.Location = New System.Drawing.Point(204, 236)
        Me.userdataprandtlnumberTextBox.Name = "userdataprandtlnumberTextBox"
        Me.userdataprandtlnumberTextBox.Size = New System.Drawing.Size(54, 20)
        Me.userdataprandtlnumberTextBox.TabIndex = 44
        Me.userdataprandtlnumberTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'userdatacriticalpressurelunitLabel
        '
        Me.userdatacriticalpressurelunitLabel.AutoSize = True
        Me.userdatacriticalpressurelunitLabel.Location = New System.Drawing.Point(137, 161)
        Me.userdatacriticalpressurelunitLabel.Name = "userdatacriticalpressurelunitLabel"
        Me.userdatacriticalpressurelunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.userdatacriticalpressurelunitLabel.TabIndex = 45
        Me.userdatacriticalpressurelunitLabel.Text = "-"
        Me.userdatacriticalpressurelunitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'userdataspecificgravityunitLabel
        '
        Me.userdataspecificgravityunitLabel.AutoSize = True
        Me.userdataspecificgravityunitLabel.Location = New System.Drawing.Point(137, 187)
        Me.userdataspecificgravityunitLabel.Name = "userdataspecificgravityunitLabel"
        Me.userdataspecificgravityunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.userdataspecificgravityunitLabel.TabIndex = 46
        Me.userdataspecificgravityunitLabel.Text = "-"
        Me.userdataspecificgravityunitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.NavajoWhite
        Me.GroupBox1.Controls.Add(Me.DemoLabel)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.ComponentTextBox)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.UnitsComboBox)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(677, 100)
        Me.GroupBox1.TabIndex = 47
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Use this feature to store your own components"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(440, 27)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(231, 26)
        Me.Label21.TabIndex = 30
        Me.Label21.Text = "Tip: Give this a unique name if creating several " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "components with the sam" & _
            "e name!"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.NavajoWhite
        Me.GroupBox2.Controls.Add(Me.userdataenthalpyofliquidoutlettempTextBox)
        Me.GroupBox2.Controls.Add(Me.userdatamaximumpressuredropTextBox)
        Me.GroupBox2.Controls.Add(Me.userdataioutlettemperatureTextBox)
        Me.GroupBox2.Controls.Add(Me.userdatainlettemperatureTextBox)
        Me.GroupBox2.Controls.Add(Me.userdatavapourdensityTextBox)
        Me.GroupBox2.Controls.Add(Me.userdataboilingpointTextBox)
        Me.GroupBox2.Controls.Add(Me.userdatamassflowrateTextBox)
        Me.GroupBox2.Controls.Add(Me.userdatalatentheatofvaTextBox)
        Me.GroupBox2.Controls.Add(Me.userdataenthalpyofliquidinlettempTextBox)
        Me.GroupBox2.Controls.Add(Me.userdatainlettemperatureLabel)
        Me.GroupBox2.Controls.Add(Me.userdataioutlettemperatureunitLabel)
        Me.GroupBox2.Controls.Add(Me.userdatavapourdensityunitLabel)
        Me.GroupBox2.Controls.Add(Me.userdataboilingpointunitLabel)
        Me.GroupBox2.Controls.Add(Me.userdatamaximumpressuredropunitLabel)
        Me.GroupBox2.Controls.Add(Me.userdatamassflowrateunitLabel)
        Me.GroupBox2.Controls.Add(Me.userdatalatentheatofvapunitLabel)
        Me.GroupBox2.Controls.Add(Me.userdataenthalpyofliquidinlettempunitLabel)
        Me.GroupBox2.Controls.Add(Me.userdataenthalpyofliquidoutlettempLabel)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.userdataspecificgravityunitLabel)
        Me.GroupBox2.Controls.Add(Me.userdataspecificheatunitlbl)
        Me.GroupBox2.Controls.Add(Me.userdatasurfacetensionunitlbl)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.userdatacriticalpressurelunitLabel)
        Me.GroupBox2.Controls.Add(Me.userdataspecificheatTextBox)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.userdataprandtlnumberTextBox)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.userdatathermalconductivityTextBox)
        Me.GroupBox2.Controls.Add(Me.userdataspecificgravityTextBox)
        Me.GroupBox2.Controls.Add(Me.userdatadensityTextBox)
        Me.GroupBox2.Controls.Add(Me.userdatviscocityTextBox)
        Me.GroupBox2.Controls.Add(Me.userdatafaulingfactorunitlbl)
        Me.GroupBox2.Controls.Add(Me.userdatacriticalpressureTextBox)
        Me.GroupBox2.Controls.Add(Me.userdatviscocityunitlbl)
        Me.GroupBox2.Controls.Add(Me.userdatafaulingfactoTextBox)
        Me.GroupBox2.Controls.Add(Me.userdatadensityunitlbl)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.userdatasurfacetensionTextBox)
        Me.GroupBox2.Controls.Add(Me.userdatathermalconductivityunitlbl)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 132)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(677, 286)
        Me.GroupBox2.TabIndex = 48
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Data"
        '
        'userdataenthalpyofliquidoutlettempTextBox
        '
        Me.userdataenthalpyofliquidoutlettempTextBox.Location = New System.Drawing.Point(580, 232)
        Me.userdataenthalpyofliquidoutlettempTextBox.Name = "userdataenthalpyofliquidoutlettempTextBox"
        Me.userdataenthalpyofliquidoutlettempTextBox.Size = New System.Drawing.Size(54, 20)
        Me.userdataenthalpyofliquidoutlettempTextBox.TabIndex = 73
        Me.userdataenthalpyofliquidoutlettempTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'userdatamaximumpressuredropTextBox
        '
        Me.userdatamaximumpressuredropTextBox.Location = New System.Drawing.Point(580, 128)
        Me.userdatamaximumpressuredropTextBox.Name = "userdatamaximumpressuredropTextBox"
        Me.userdatamaximumpressuredropTextBox.Size = New System.Drawing.Size(54, 20)
        Me.userdatamaximumpressuredropTextBox.TabIndex = 72
        Me.userdatamaximumpressuredropTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'userdataioutlettemperatureTextBox
        '
        Me.userdataioutlettemperatureTextBox.Location = New System.Drawing.Point(580, 50)
        Me.userdataioutlettemperatureTextBox.Name = "userdataioutlettemperatureTextBox"
        Me.userdataioutlettemperatureTextBox.Size = New System.Drawing.Size(54, 20)
        Me.userdataioutlettemperatureTextBox.TabIndex = 71
        Me.userdataioutlettemperatureTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'userdatainlettemperatureTextBox
        '
        Me.userdatainlettemperatureTextBox.Location = New System.Drawing.Point(580, 24)
        Me.userdatainlettemperatureTextBox.Name = "userdatainlettemperatureTextBox"
        Me.userdatainlettemperatureTextBox.Size = New System.Drawing.Size(54, 20)
        Me.userdatainlettemperatureTextBox.TabIndex = 70
        Me.userdatainlettemperatureTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'userdatavapourdensityTextBox
        '
        Me.userdatavapourdensityTextBox.Location = New System.Drawing.Point(580, 76)
        Me.userdatavapourdensityTextBox.Name = "userdatavapourdensityTextBox"
        Me.userdatavapourdensityTextBox.Size = New System.Drawing.Size(54, 20)
        Me.userdatavapourdensityTextBox.TabIndex = 69
        Me.userdatavapourdensityTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'userdataboilingpointTextBox
        '
        Me.userdataboilingpointTextBox.Location = New System.Drawing.Point(580, 102)
        Me.userdataboilingpointTextBox.Name = "userdataboilingpointTextBox"
        Me.userdataboilingpointTextBox.Size = New System.Drawing.Size(54, 20)
        Me.userdataboilingpointTextBox.TabIndex = 68
        Me.userdataboilingpointTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'userdatamassflowrateTextBox
        '
        Me.userdatamassflowrateTextBox.Location = New System.Drawing.Point(580, 154)
        Me.userdatamassflowrateTextBox.Name = "userdatamassflowrateTextBox"
        Me.userdatamassflowrateTextBox.Size = New System.Drawing.Size(54, 20)
        Me.userdatamassflowrateTextBox.TabIndex = 67
        Me.userdatamassflowrateTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'userdatalatentheatofvaTextBox
        '
        Me.userdatalatentheatofvaTextBox.Location = New System.Drawing.Point(580, 180)
        Me.userdatalatentheatofvaTextBox.Name = "userdatalatentheatofvaTextBox"
        Me.userdatalatentheatofvaTextBox.Size = New System.Drawing.Size(54, 20)
        Me.userdatalatentheatofvaTextBox.TabIndex = 66
        Me.userdatalatentheatofvaTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'userdataenthalpyofliquidinlettempTextBox
        '
        Me.userdataenthalpyofliquidinlettempTextBox.Location = New System.Drawing.Point(580, 206)
        Me.userdataenthalpyofliquidinlettempTextBox.Name = "userdataenthalpyofliquidinlettempTextBox"
        Me.userdataenthalpyofliquidinlettempTextBox.Size = New System.Drawing.Size(54, 20)
        Me.userdataenthalpyofliquidinlettempTextBox.TabIndex = 65
        Me.userdataenthalpyofliquidinlettempTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'userdatainlettemperatureLabel
        '
        Me.userdatainlettemperatureLabel.AutoSize = True
        Me.userdatainlettemperatureLabel.Location = New System.Drawing.Point(526, 31)
        Me.userdatainlettemperatureLabel.Name = "userdatainlettemperatureLabel"
        Me.userdatainlettemperatureLabel.Size = New System.Drawing.Size(10, 13)
        Me.userdatainlettemperatureLabel.TabIndex = 64
        Me.userdatainlettemperatureLabel.Text = "-"
        '
        'userdataioutlettemperatureunitLabel
        '
        Me.userdataioutlettemperatureunitLabel.AutoSize = True
        Me.userdataioutlettemperatureunitLabel.Location = New System.Drawing.Point(526, 57)
        Me.userdataioutlettemperatureunitLabel.Name = "userdataioutlettemperatureunitLabel"
        Me.userdataioutlettemperatureunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.userdataioutlettemperatureunitLabel.TabIndex = 63
        Me.userdataioutlettemperatureunitLabel.Text = "-"
        '
        'userdatavapourdensityunitLabel
        '
        Me.userdatavapourdensityunitLabel.AutoSize = True
        Me.userdatavapourdensityunitLabel.Location = New System.Drawing.Point(526, 79)
        Me.userdatavapourdensityunitLabel.Name = "userdatavapourdensityunitLabel"
        Me.userdatavapourdensityunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.userdatavapourdensityunitLabel.TabIndex = 62
        Me.userdatavapourdensityunitLabel.Text = "-"
        '
        'userdataboilingpointunitLabel
        '
        Me.userdataboilingpointunitLabel.AutoSize = True
        Me.userdataboilingpointunitLabel.Location = New System.Drawing.Point(526, 105)
        Me.userdataboilingpointunitLabel.Name = "userdataboilingpointunitLabel"
        Me.userdataboilingpointunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.userdataboilingpointunitLabel.TabIndex = 61
        Me.userdataboilingpointunitLabel.Text = "-"
        '
        'userdatamaximumpressuredropunitLabel
        '
        Me.userdatamaximumpressuredropunitLabel.AutoSize = True
        Me.userdatamaximumpressuredropunitLabel.Location = New System.Drawing.Point(526, 131)
        Me.userdatamaximumpressuredropunitLabel.Name = "userdatamaximumpressuredropunitLabel"
        Me.userdatamaximumpressuredropunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.userdatamaximumpressuredropunitLabel.TabIndex = 60
        Me.userdatamaximumpressuredropunitLabel.Text = "-"
        '
        'userdatamassflowrateunitLabel
        '
        Me.userdatamassflowrateunitLabel.AutoSize = True
        Me.userdatamassflowrateunitLabel.Location = New System.Drawing.Point(526, 157)
        Me.userdatamassflowrateunitLabel.Name = "userdatamassflowrateunitLabel"
        Me.userdatamassflowrateunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.userdatamassflowrateunitLabel.TabIndex = 59
        Me.userdatamassflowrateunitLabel.Text = "-"
        '
        'userdatalatentheatofvapunitLabel
        '
        Me.userdatalatentheatofvapunitLabel.AutoSize = True
        Me.userdatalatentheatofvapunitLabel.Location = New System.Drawing.Point(526, 183)
        Me.userdatalatentheatofvapunitLabel.Name = "userdatalatentheatofvapunitLabel"
        Me.userdatalatentheatofvapunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.userdatalatentheatofvapunitLabel.TabIndex = 58
        Me.userdatalatentheatofvapunitLabel.Text = "-"
        '
        'userdataenthalpyofliquidinlettempunitLabel
        '
        Me.userdataenthalpyofliquidinlettempunitLabel.AutoSize = True
        Me.userdataenthalpyofliquidinlettempunitLabel.Location = New System.Drawing.Point(526, 210)
        Me.userdataenthalpyofliquidinlettempunitLabel.Name = "userdataenthalpyofliquidinlettempunitLabel"
        Me.userdataenthalpyofliquidinlettempunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.userdataenthalpyofliquidinlettempunitLabel.TabIndex = 57
        Me.userdataenthalpyofliquidinlettempunitLabel.Text = "-"
        '
        'userdataenthalpyofliquidoutlettempLabel
        '
        Me.userdataenthalpyofliquidoutlettempLabel.AutoSize = True
        Me.userdataenthalpyofliquidoutlettempLabel.Location = New System.Drawing.Point(526, 236)
        Me.userdataenthalpyofliquidoutlettempLabel.Name = "userdataenthalpyofliquidoutlettempLabel"
        Me.userdataenthalpyofliquidoutlettempLabel.Size = New System.Drawing.Size(10, 13)
        Me.userdataenthalpyofliquidoutlettempLabel.TabIndex = 56
        Me.userdataenthalpyofliquidoutlettempLabel.Text = "-"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(299, 235)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(191, 13)
        Me.Label20.TabIndex = 55
        Me.Label20.Text = "Enthalpy of Vap. at Outlet Temperature"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(299, 209)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(189, 13)
        Me.Label19.TabIndex = 54
        Me.Label19.Text = "Enthalpy of Liquid at Inlet Temperature"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(299, 183)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 13)
        Me.Label18.TabIndex = 53
        Me.Label18.Text = "Latent Heat of Vap."
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(299, 157)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(83, 13)
        Me.Label17.TabIndex = 52
        Me.Label17.Text = "Mass Flow Rate"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(299, 131)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(121, 13)
        Me.Label16.TabIndex = 51
        Me.Label16.Text = "Maximum Pressure Drop"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(299, 105)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(65, 13)
        Me.Label15.TabIndex = 50
        Me.Label15.Text = "Boiling Point"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(299, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 13)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = "Vapour Density"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(299, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 13)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "Outlet Temperature"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(299, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 13)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "Inlet Temperature"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.NavajoWhite
        Me.GroupBox3.Controls.Add(Me.AddButton)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Location = New System.Drawing.Point(709, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(80, 406)
        Me.GroupBox3.TabIndex = 49
        Me.GroupBox3.TabStop = False
        '
        'DemoLabel
        '
        Me.DemoLabel.AutoSize = True
        Me.DemoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemoLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.DemoLabel.Location = New System.Drawing.Point(549, 77)
        Me.DemoLabel.Name = "DemoLabel"
        Me.DemoLabel.Size = New System.Drawing.Size(122, 20)
        Me.DemoLabel.TabIndex = 145
        Me.DemoLabel.Text = "Demo Version"
        '
        'userdb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Tan
        Me.ClientSize = New System.Drawing.Size(801, 434)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "userdb"
        Me.Text = "User Database-Component"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ComponentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents userdataspecificheatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents userdatathermalconductivityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents userdatadensityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents userdatviscocityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents userdatafaulingfactoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents userdatasurfacetensionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UnitsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents userdataspecificheatunitlbl As System.Windows.Forms.Label
    Friend WithEvents userdatathermalconductivityunitlbl As System.Windows.Forms.Label
    Friend WithEvents userdatadensityunitlbl As System.Windows.Forms.Label
    Friend WithEvents userdatviscocityunitlbl As System.Windows.Forms.Label
    Friend WithEvents userdatafaulingfactorunitlbl As System.Windows.Forms.Label
    Friend WithEvents userdatasurfacetensionunitlbl As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents userdatacriticalpressureTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents userdataspecificgravityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents userdataprandtlnumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents userdatacriticalpressurelunitLabel As System.Windows.Forms.Label
    Friend WithEvents userdataspecificgravityunitLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents userdataenthalpyofliquidoutlettempTextBox As System.Windows.Forms.TextBox
    Friend WithEvents userdatamaximumpressuredropTextBox As System.Windows.Forms.TextBox
    Friend WithEvents userdataioutlettemperatureTextBox As System.Windows.Forms.TextBox
    Friend WithEvents userdatainlettemperatureTextBox As System.Windows.Forms.TextBox
    Friend WithEvents userdatavapourdensityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents userdataboilingpointTextBox As System.Windows.Forms.TextBox
    Friend WithEvents userdatamassflowrateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents userdatalatentheatofvaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents userdataenthalpyofliquidinlettempTextBox As System.Windows.Forms.TextBox
    Friend WithEvents userdatainlettemperatureLabel As System.Windows.Forms.Label
    Friend WithEvents userdataioutlettemperatureunitLabel As System.Windows.Forms.Label
    Friend WithEvents userdatavapourdensityunitLabel As System.Windows.Forms.Label
    Friend WithEvents userdataboilingpointunitLabel As System.Windows.Forms.Label
    Friend WithEvents userdatamaximumpressuredropunitLabel As System.Windows.Forms.Label
    Friend WithEvents userdatamassflowrateunitLabel As System.Windows.Forms.Label
    Friend WithEvents userdatalatentheatofvapunitLabel As System.Windows.Forms.Label
    Friend WithEvents userdataenthalpyofliquidinlettempunitLabel As System.Windows.Forms.Label
    Friend WithEvents userdataenthalpyofliquidoutlettempLabel As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents DemoLabel As System.Windows.Forms.Label
End Class
