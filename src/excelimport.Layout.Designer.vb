Partial Class excelimport
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(excelimport))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.simportedliquidensityunitLabel = New System.Windows.Forms.Label()
        Me.importviscocityunitLabel = New System.Windows.Forms.Label()
        Me.simportedmassflowrateunitLabel = New System.Windows.Forms.Label()
        Me.simportthermalconductivityUnitLabel = New System.Windows.Forms.Label()
        Me.simportsurfacetensionunitLabel = New System.Windows.Forms.Label()
        Me.simportspecificheatcapacitynitLabel = New System.Windows.Forms.Label()
        Me.simportfoulingfactornitLabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.importcloseButton = New System.Windows.Forms.Button()
        Me.importloadtoshellsideButton = New System.Windows.Forms.Button()
        Me.importsaecellrefButton = New System.Windows.Forms.Button()
        Me.importbrowseButton = New System.Windows.Forms.Button()
        Me.OpenExcelFile = New System.Windows.Forms.OpenFileDialog()
        Me.FileTextBox = New System.Windows.Forms.TextBox()
        Me.simportspecifheatcapacitycellrefTextBox = New System.Windows.Forms.TextBox()
        Me.simportthermalconductivitycellrefTextBox = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.simportviscocitycellrefTextBox = New System.Windows.Forms.TextBox()
        Me.InportedcriticalpressureimportedvalueTextBox = New System.Windows.Forms.TextBox()
        Me.simportliquiddensitycellrefTextBox = New System.Windows.Forms.TextBox()
        Me.simportfoulingfactorcellrefTextBox = New System.Windows.Forms.TextBox()
        Me.importsurfacetensioncellrefTextBox = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.simportspecifheatcapacityimportedvalueTextBox = New System.Windows.Forms.TextBox()
        Me.simportthermalconductivityimportedvalueTextBox = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.simportviscocityimportedTextBox = New System.Windows.Forms.TextBox()
        Me.ImportedcriticalpressurecellrefTextBox = New System.Windows.Forms.TextBox()
        Me.simportliquiddensityimportedvalueTextBox = New System.Windows.Forms.TextBox()
        Me.simportfoulingfactorimportedTextBox = New System.Windows.Forms.TextBox()
        Me.importsurfacetensionimportedTextBox = New System.Windows.Forms.TextBox()
        Me.importquestionLabel = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.importvaluesButton = New System.Windows.Forms.Button()
        Me.ImportloadtotubesideButton = New System.Windows.Forms.Button()
        Me.Importtab1nextButton = New System.Windows.Forms.Button()
        Me.simportednexButton = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.SheetnameTextBox = New System.Windows.Forms.TextBox()
        Me.SisheetnameRadioButton = New System.Windows.Forms.RadioButton()
        Me.UssheetnameRadioButton = New System.Windows.Forms.RadioButton()
        Me.impportloadcellsrefButton = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.simportedcriticalpressureunitLabel = New System.Windows.Forms.Label()
        Me.importedmassflowratecellrefTextBox = New System.Windows.Forms.TextBox()
        Me.importedmassflowrateimportedvalueTextBox = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.simportedenthalpyofvapourunitLabel = New System.Windows.Forms.Label()
        Me.simportedenthalpyofliquidunitLabel = New System.Windows.Forms.Label()
        Me.slenthalpyofvapourcellrefTextBox = New System.Windows.Forms.TextBox()
        Me.simportedenthalpyofliquidcellrefTextBox = New System.Windows.Forms.TextBox()
        Me.simportedenthalpyofvapourimportedvalueTextBox = New System.Windows.Forms.TextBox()
        Me.simportedenthapyofliquidimportedvalueTextBox = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.simportedoutlettempunitLabel = New System.Windows.Forms.Label()
        Me.simportedoutlettempcellrefTextBox = New System.Windows.Forms.TextBox()
        Me.simportedoutlettempimportedvalueTextBox = New System.Windows.Forms.TextBox()
        Me.SimportedinlettempcellrefTextBox = New System.Windows.Forms.TextBox()
        Me.simportedinlettempTextBox = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.SImportedInletTempUnitLabel = New System.Windows.Forms.Label()
        Me.simportedcellnamecellrefTextBox = New System.Windows.Forms.TextBox()
        Me.simportednameimportedvalueTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabP1 = New System.Windows.Forms.TabPage()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TabP2 = New System.Windows.Forms.TabPage()
        Me.TabP3 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.tubeimportedvscpcityiatwallcellrefTextBox = New System.Windows.Forms.TextBox()
        Me.tubeimportedvscpcityiatwallmportedvalueTextBox = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.tubeimportedenthalpyunitLabel = New System.Windows.Forms.Label()
        Me.tubeimportedenthalpycellrefTextBox = New System.Windows.Forms.TextBox()
        Me.tubeimportedenthalpyimportedvalueTextBox = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.tubeoutlettempunitLabel = New System.Windows.Forms.Label()
        Me.tubeoutlettempcellrefTextBox = New System.Windows.Forms.TextBox()
        Me.tubeoutlettempimportedvalueTextBox = New System.Windows.Forms.TextBox()
        Me.tubeimportedinlettempcellrefTextBox = New System.Windows.Forms.TextBox()
        Me.tubeimportedinlettempimportedvalueTextBox = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.tubeimportedinlettempunitLabel = New System.Windows.Forms.Label()
        Me.TubeimportednamecellrefTextBox = New System.Windows.Forms.TextBox()
        Me.TubeNameImportedValueTextBox = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.imoportedmaxpressuredropimportedvalueTextBox = New System.Windows.Forms.TextBox()
        Me.tubeimportedfoulingfactorimportedvalueTextBox = New System.Windows.Forms.TextBox()
        Me.tubeimportedliquiddenssityimportedvalueTextBox = New System.Windows.Forms.TextBox()
        Me.tubeimportedviscpcityimportedvalueTextBox = New System.Windows.Forms.TextBox()
        Me.TubeimportedthermalconductivityimportedvalueTextBox = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.tubeimportedspecificheatimportedvalueTextBox = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.imoportedmaxpressuredropcellrefTextBox = New System.Windows.Forms.TextBox()
        Me.tubeimportedfoulingfactorcellrefTextBox = New System.Windows.Forms.TextBox()
        Me.tubeimportedliquiddenssitycellrefTextBox = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.tubeimportedviscpcitycellrefTextBox = New System.Windows.Forms.TextBox()
        Me.TubeimportedthermalconductivitycellrefTextBox = New System.Windows.Forms.TextBox()
        Me.tubeimportedspecificheatcellrefTextBox = New System.Windows.Forms.TextBox()
        Me.tubeimportedfoulingfactorunitLabel = New System.Windows.Forms.Label()
        Me.tubeimportedliquiddenssityunitLabel = New System.Windows.Forms.Label()
        Me.tubeimportedviscpcitunitLabel = New System.Windows.Forms.Label()
        Me.tubeimportedvscpcityiatwallunitLabel = New System.Windows.Forms.Label()
        Me.TubeimportedthermalconductivityunitLabel = New System.Windows.Forms.Label()
        Me.imoportedmaxpressuredropunitLabel = New System.Windows.Forms.Label()
        Me.tubeimportedspecificheatunitLabel = New System.Windows.Forms.Label()
        Me.tubeimportspecificgravitycellrefTextBox = New System.Windows.Forms.TextBox()
        Me.tubeimportspecificgravityimportedvalueTextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.DemoLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabP1.SuspendLayout()
        Me.TabP2.SuspendLayout()
        Me.TabP3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(30, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(444, 26)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "This feature will allow you to import physical properties from Microsoft Excel. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Microsoft Excel must be installed on your computer for this to wo" & _
    "rk."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(7, 347)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 13)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "Critical Pressure:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(6, 221)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(51, 13)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Viscosity:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(5, 272)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 13)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Liquid Density:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(6, 324)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 13)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "Surface Tension"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(6, 167)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 13)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Thermal Conductivity:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(6, 299)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(77, 13)
        Me.Label16.TabIndex = 39
        Me.Label16.Text = "Fouling Factor:"
        '
        'simportedliquidensityunitLabel
        '
        Me.simportedliquidensityunitLabel.AutoSize = True
        Me.simportedliquidensityunitLabel.ForeColor = System.Drawing.Color.Black
        Me.simportedliquidensityunitLabel.Location = New System.Drawing.Point(321, 272)
        Me.simportedliquidensityunitLabel.Name = "simportedliquidensityunitLabel"
        Me.simportedliquidensityunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.simportedliquidensityunitLabel.TabIndex = 58
        Me.simportedliquidensityunitLabel.Text = "-"
        '
        'importviscocityunitLabel
        '
        Me.importviscocityunitLabel.AutoSize = True
        Me.importviscocityunitLabel.ForeColor = System.Drawing.Color.Black
        Me.importviscocityunitLabel.Location = New System.Drawing.Point(321, 214)
        Me.importviscocityunitLabel.Name = "importviscocityunitLabel"
        Me.importviscocityunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.importviscocityunitLabel.TabIndex = 56
        Me.importviscocityunitLabel.Text = "-"
        '
        'simportedmassflowrateunitLabel
        '
        Me.simportedmassflowrateunitLabel.AutoSize = True
        Me.simportedmassflowrateunitLabel.ForeColor = System.Drawing.Color.Black
        Me.simportedmassflowrateunitLabel.Location = New System.Drawing.Point(321, 243)
        Me.simportedmassflowrateunitLabel.Name = "simportedmassflowrateunitLabel"
        Me.simportedmassflowrateunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.simportedmassflowrateunitLabel.TabIndex = 55
        Me.simportedmassflowrateunitLabel.Text = "-"
        '
        'simportthermalconductivityUnitLabel
        '
        Me.simportthermalconductivityUnitLabel.AutoSize = True
        Me.simportthermalconductivityUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.simportthermalconductivityUnitLabel.Location = New System.Drawing.Point(321, 164)
        Me.simportthermalconductivityUnitLabel.Name = "simportthermalconductivityUnitLabel"
        Me.simportthermalconductivityUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.simportthermalconductivityUnitLabel.TabIndex = 54
        Me.simportthermalconductivityUnitLabel.Text = "-"
        '
        'simportsurfacetensionunitLabel
        '
        Me.simportsurfacetensionunitLabel.AutoSize = True
        Me.simportsurfacetensionunitLabel.ForeColor = System.Drawing.Color.Black
        Me.simportsurfacetensionunitLabel.Location = New System.Drawing.Point(321, 325)
        Me.simportsurfacetensionunitLabel.Name = "simportsurfacetensionunitLabel"
        Me.simportsurfacetensionunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.simportsurfacetensionunitLabel.TabIndex = 53
        Me.simportsurfacetensionunitLabel.Text = "-"
        '
        'simportspecificheatcapacitynitLabel
        '
        Me.simportspecificheatcapacitynitLabel.AutoSize = True
        Me.simportspecificheatcapacitynitLabel.ForeColor = System.Drawing.Color.Black
        Me.simportspecificheatcapacitynitLabel.Location = New System.Drawing.Point(321, 193)
        Me.simportspecificheatcapacitynitLabel.Name = "simportspecificheatcapacitynitLabel"
        Me.simportspecificheatcapacitynitLabel.Size = New System.Drawing.Size(10, 13)
        Me.simportspecificheatcapacitynitLabel.TabIndex = 50
        Me.simportspecificheatcapacitynitLabel.Text = "-"
        '
        'simportfoulingfactornitLabel
        '
        Me.simportfoulingfactornitLabel.AutoSize = True
        Me.simportfoulingfactornitLabel.ForeColor = System.Drawing.Color.Black
        Me.simportfoulingfactornitLabel.Location = New System.Drawing.Point(321, 298)
        Me.simportfoulingfactornitLabel.Name = "simportfoulingfactornitLabel"
        Me.simportfoulingfactornitLabel.Size = New System.Drawing.Size(10, 13)
        Me.simportfoulingfactornitLabel.TabIndex = 62
        Me.simportfoulingfactornitLabel.Text = "-"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(6, 193)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 13)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Specific Heat Capacity:"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(13, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 27)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "MsExcel File Location"
        '
        'importcloseButton
        '
        Me.importcloseButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.importcloseButton.ForeColor = System.Drawing.Color.Black
        Me.importcloseButton.Location = New System.Drawing.Point(17, 304)
        Me.importcloseButton.Name = "importcloseButton"
        Me.importcloseButton.Size = New System.Drawing.Size(71, 40)
        Me.importcloseButton.TabIndex = 73
        Me.importcloseButton.Text = "Close"
        Me.importcloseButton.UseVisualStyleBackColor = False
        '
        'importloadtoshellsideButton
        '
        Me.importloadtoshellsideButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.importloadtoshellsideButton.ForeColor = System.Drawing.Color.Black
        Me.importloadtoshellsideButton.Location = New System.Drawing.Point(17, 174)
        Me.importloadtoshellsideButton.Name = "importloadtoshellsideButton"
        Me.importloadtoshellsideButton.Size = New System.Drawing.Size(71, 40)
        Me.importloadtoshellsideButton.TabIndex = 72
        Me.importloadtoshellsideButton.Text = "Load to Shell Side"
        Me.ToolTip1.SetToolTip(Me.importloadtoshellsideButton, "Load to shell side")
        Me.importloadtoshellsideButton.UseVisualStyleBackColor = False
        '
        'importsaecellrefButton
        '
        Me.importsaecellrefButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.importsaecellrefButton.ForeColor = System.Drawing.Color.Black
        Me.importsaecellrefButton.Location = New System.Drawing.Point(17, 73)
        Me.importsaecellrefButton.Name = "importsaecellrefButton"
        Me.importsaecellrefButton.Size = New System.Drawing.Size(71, 40)
        Me.importsaecellrefButton.TabIndex = 71
        Me.importsaecellrefButton.Text = "Save Cell References"
        Me.importsaecellrefButton.UseVisualStyleBackColor = False
        '
        'importbrowseButton
        '
        Me.importbrowseButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.importbrowseButton.ForeColor = System.Drawing.Color.Black
        Me.importbrowseButton.Location = New System.Drawing.Point(308, 42)
        Me.importbrowseButton.Name = "importbrowseButton"
        Me.importbrowseButton.Size = New System.Drawing.Size(71, 31)
        Me.importbrowseButton.TabIndex = 70
        Me.importbrowseButton.Text = "Browse"
        Me.importbrowseButton.UseVisualStyleBackColor = False
        '
        'FileTextBox
        '
        Me.FileTextBox.Location = New System.Drawing.Point(90, 41)
        Me.FileTextBox.Multiline = True
        Me.FileTextBox.Name = "FileTextBox"
        Me.FileTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FileTextBox.Size = New System.Drawing.Size(209, 35)
        Me.FileTextBox.TabIndex = 74
        '
        'simportspecifheatcapacitycellrefTextBox
        '
        Me.simportspecifheatcapacitycellrefTextBox.Location = New System.Drawing.Point(242, 188)
        Me.simportspecifheatcapacitycellrefTextBox.Name = "simportspecifheatcapacitycellrefTextBox"
        Me.simportspecifheatcapacitycellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.simportspecifheatcapacitycellrefTextBox.TabIndex = 75
        Me.simportspecifheatcapacitycellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'simportthermalconductivitycellrefTextBox
        '
        Me.simportthermalconductivitycellrefTextBox.Location = New System.Drawing.Point(242, 162)
        Me.simportthermalconductivitycellrefTextBox.Name = "simportthermalconductivitycellrefTextBox"
        Me.simportthermalconductivitycellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.simportthermalconductivitycellrefTextBox.TabIndex = 76
        Me.simportthermalconductivitycellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(228, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(77, 13)
        Me.Label22.TabIndex = 77
        Me.Label22.Text = "Cell Reference"
        '
        'simportviscocitycellrefTextBox
        '
        Me.simportviscocitycellrefTextBox.Location = New System.Drawing.Point(242, 214)
        Me.simportviscocitycellrefTextBox.Name = "simportviscocitycellrefTextBox"
        Me.simportviscocitycellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.simportviscocitycellrefTextBox.TabIndex = 81
        Me.simportviscocitycellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'InportedcriticalpressureimportedvalueTextBox
        '
        Me.InportedcriticalpressureimportedvalueTextBox.Location = New System.Drawing.Point(133, 344)
        Me.InportedcriticalpressureimportedvalueTextBox.Name = "InportedcriticalpressureimportedvalueTextBox"
        Me.InportedcriticalpressureimportedvalueTextBox.Size = New System.Drawing.Size(57, 20)
        Me.InportedcriticalpressureimportedvalueTextBox.TabIndex = 82
        Me.InportedcriticalpressureimportedvalueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'simportliquiddensitycellrefTextBox
        '
        Me.simportliquiddensitycellrefTextBox.Location = New System.Drawing.Point(242, 265)
        Me.simportliquiddensitycellrefTextBox.Name = "simportliquiddensitycellrefTextBox"
        Me.simportliquiddensitycellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.simportliquiddensitycellrefTextBox.TabIndex = 83
        Me.simportliquiddensitycellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'simportfoulingfactorcellrefTextBox
        '
        Me.simportfoulingfactorcellrefTextBox.Location = New System.Drawing.Point(242, 291)
        Me.simportfoulingfactorcellrefTextBox.Name = "simportfoulingfactorcellrefTextBox"
        Me.simportfoulingfactorcellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.simportfoulingfactorcellrefTextBox.TabIndex = 85
        Me.simportfoulingfactorcellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'importsurfacetensioncellrefTextBox
        '
        Me.importsurfacetensioncellrefTextBox.Location = New System.Drawing.Point(242, 321)
        Me.importsurfacetensioncellrefTextBox.Name = "importsurfacetensioncellrefTextBox"
        Me.importsurfacetensioncellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.importsurfacetensioncellrefTextBox.TabIndex = 89
        Me.importsurfacetensioncellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(311, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(31, 13)
        Me.Label23.TabIndex = 95
        Me.Label23.Text = "Units"
        '
        'simportspecifheatcapacityimportedvalueTextBox
        '
        Me.simportspecifheatcapacityimportedvalueTextBox.Location = New System.Drawing.Point(130, 188)
        Me.simportspecifheatcapacityimportedvalueTextBox.Name = "simportspecifheatcapacityimportedvalueTextBox"
        Me.simportspecifheatcapacityimportedvalueTextBox.Size = New System.Drawing.Size(60, 20)
        Me.simportspecifheatcapacityimportedvalueTextBox.TabIndex = 96
        Me.simportspecifheatcapacityimportedvalueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'simportthermalconductivityimportedvalueTextBox
        '
        Me.simportthermalconductivityimportedvalueTextBox.Location = New System.Drawing.Point(131, 162)
        Me.simportthermalconductivityimportedvalueTextBox.Name = "simportthermalconductivityimportedvalueTextBox"
        Me.simportthermalconductivityimportedvalueTextBox.Size = New System.Drawing.Size(59, 20)
        Me.simportthermalconductivityimportedvalueTextBox.TabIndex = 97
        Me.simportthermalconductivityimportedvalueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(125, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(77, 13)
        Me.Label24.TabIndex = 98
        Me.Label24.Text = "Imported value"
        '
        'simportviscocityimportedTextBox
        '
        Me.simportviscocityimportedTextBox.Location = New System.Drawing.Point(131, 214)
        Me.simportviscocityimportedTextBox.Name = "simportviscocityimportedTextBox"
        Me.simportviscocityimportedTextBox.Size = New System.Drawing.Size(59, 20)
        Me.simportviscocityimportedTextBox.TabIndex = 102
        Me.simportviscocityimportedTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ImportedcriticalpressurecellrefTextBox
        '
        Me.ImportedcriticalpressurecellrefTextBox.Location = New System.Drawing.Point(242, 347)
        Me.ImportedcriticalpressurecellrefTextBox.Name = "ImportedcriticalpressurecellrefTextBox"
        Me.ImportedcriticalpressurecellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.ImportedcriticalpressurecellrefTextBox.TabIndex = 103
        Me.ImportedcriticalpressurecellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'simportliquiddensityimportedvalueTextBox
        '
        Me.simportliquiddensityimportedvalueTextBox.Location = New System.Drawing.Point(131, 266)
        Me.simportliquiddensityimportedvalueTextBox.Name = "simportliquiddensityimportedvalueTextBox"
        Me.simportliquiddensityimportedvalueTextBox.Size = New System.Drawing.Size(59, 20)
        Me.simportliquiddensityimportedvalueTextBox.TabIndex = 104
        Me.simportliquiddensityimportedvalueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'simportfoulingfactorimportedTextBox
        '
        Me.simportfoulingfactorimportedTextBox.Location = New System.Drawing.Point(133, 292)
        Me.simportfoulingfactorimportedTextBox.Name = "simportfoulingfactorimportedTextBox"
        Me.simportfoulingfactorimportedTextBox.Size = New System.Drawing.Size(57, 20)
        Me.simportfoulingfactorimportedTextBox.TabIndex = 106
        Me.simportfoulingfactorimportedTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'importsurfacetensionimportedTextBox
        '
        Me.importsurfacetensionimportedTextBox.Location = New System.Drawing.Point(133, 318)
        Me.importsurfacetensionimportedTextBox.Name = "importsurfacetensionimportedTextBox"
        Me.importsurfacetensionimportedTextBox.Size = New System.Drawing.Size(57, 20)
        Me.importsurfacetensionimportedTextBox.TabIndex = 110
        Me.importsurfacetensionimportedTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'importquestionLabel
        '
        Me.importquestionLabel.AutoSize = True
        Me.importquestionLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.importquestionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.importquestionLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.importquestionLabel.Location = New System.Drawing.Point(579, 41)
        Me.importquestionLabel.Name = "importquestionLabel"
        Me.importquestionLabel.Size = New System.Drawing.Size(32, 33)
        Me.importquestionLabel.TabIndex = 116
        Me.importquestionLabel.Text = "?"
        Me.ToolTip1.SetToolTip(Me.importquestionLabel, resources.GetString("importquestionLabel.ToolTip"))
        '
        'importvaluesButton
        '
        Me.importvaluesButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.importvaluesButton.ForeColor = System.Drawing.Color.Black
        Me.importvaluesButton.Location = New System.Drawing.Point(17, 123)
        Me.importvaluesButton.Name = "importvaluesButton"
        Me.importvaluesButton.Size = New System.Drawing.Size(71, 40)
        Me.importvaluesButton.TabIndex = 132
        Me.importvaluesButton.Text = "Import Values"
        Me.ToolTip1.SetToolTip(Me.importvaluesButton, "Import values")
        Me.importvaluesButton.UseVisualStyleBackColor = False
        '
        'ImportloadtotubesideButton
        '
        Me.ImportloadtotubesideButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ImportloadtotubesideButton.ForeColor = System.Drawing.Color.Black
        Me.ImportloadtotubesideButton.Location = New System.Drawing.Point(17, 226)
        Me.ImportloadtotubesideButton.Name = "ImportloadtotubesideButton"
        Me.ImportloadtotubesideButton.Size = New System.Drawing.Size(71, 40)
        Me.ImportloadtotubesideButton.TabIndex = 137
        Me.ImportloadtotubesideButton.Text = "Load to Tube Side"
        Me.ToolTip1.SetToolTip(Me.ImportloadtotubesideButton, "Load to tube side")
        Me.ImportloadtotubesideButton.UseVisualStyleBackColor = False
        '
        'Importtab1nextButton
        '
        Me.Importtab1nextButton.Image = CType(resources.GetObject("Importtab1nextButton.Image"), System.Drawing.Image)
        Me.Importtab1nextButton.Location = New System.Drawing.Point(427, 332)
        Me.Importtab1nextButton.Name = "Importtab1nextButton"
        Me.Importtab1nextButton.Size = New System.Drawing.Size(66, 43)
        Me.Importtab1nextButton.TabIndex = 136
        Me.ToolTip1.SetToolTip(Me.Importtab1nextButton, "Next")
        Me.Importtab1nextButton.UseVisualStyleBackColor = True
        '
        'simportednexButton
        '
        Me.simportednexButton.Image = CType(resources.GetObject("simportednexButton.Image"), System.Drawing.Image)
        Me.simportednexButton.Location = New System.Drawing.Point(423, 354)
        Me.simportednexButton.Name = "simportednexButton"
        Me.simportednexButton.Size = New System.Drawing.Size(66, 43)
        Me.simportednexButton.TabIndex = 154
        Me.ToolTip1.SetToolTip(Me.simportednexButton, "Next")
        Me.simportednexButton.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(6, 16)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(55, 13)
        Me.Label28.TabIndex = 120
        Me.Label28.Text = "Parameter"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(13, 85)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(66, 13)
        Me.Label30.TabIndex = 123
        Me.Label30.Text = "Sheet Name"
        '
        'SheetnameTextBox
        '
        Me.SheetnameTextBox.Location = New System.Drawing.Point(90, 81)
        Me.SheetnameTextBox.Name = "SheetnameTextBox"
        Me.SheetnameTextBox.Size = New System.Drawing.Size(58, 20)
        Me.SheetnameTextBox.TabIndex = 124
        Me.SheetnameTextBox.Text = "Sheet1"
        '
        'SisheetnameRadioButton
        '
        Me.SisheetnameRadioButton.AutoSize = True
        Me.SisheetnameRadioButton.ForeColor = System.Drawing.Color.Black
        Me.SisheetnameRadioButton.Location = New System.Drawing.Point(184, 85)
        Me.SisheetnameRadioButton.Name = "SisheetnameRadioButton"
        Me.SisheetnameRadioButton.Size = New System.Drawing.Size(62, 17)
        Me.SisheetnameRadioButton.TabIndex = 125
        Me.SisheetnameRadioButton.Text = "SI Units"
        Me.SisheetnameRadioButton.UseVisualStyleBackColor = True
        '
        'UssheetnameRadioButton
        '
        Me.UssheetnameRadioButton.AutoSize = True
        Me.UssheetnameRadioButton.Checked = True
        Me.UssheetnameRadioButton.ForeColor = System.Drawing.Color.Black
        Me.UssheetnameRadioButton.Location = New System.Drawing.Point(252, 84)
        Me.UssheetnameRadioButton.Name = "UssheetnameRadioButton"
        Me.UssheetnameRadioButton.Size = New System.Drawing.Size(67, 17)
        Me.UssheetnameRadioButton.TabIndex = 126
        Me.UssheetnameRadioButton.TabStop = True
        Me.UssheetnameRadioButton.Text = "US Units"
        Me.UssheetnameRadioButton.UseVisualStyleBackColor = True
        '
        'impportloadcellsrefButton
        '
        Me.impportloadcellsrefButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.impportloadcellsrefButton.ForeColor = System.Drawing.Color.Black
        Me.impportloadcellsrefButton.Location = New System.Drawing.Point(17, 19)
        Me.impportloadcellsrefButton.Name = "impportloadcellsrefButton"
        Me.impportloadcellsrefButton.Size = New System.Drawing.Size(71, 40)
        Me.impportloadcellsrefButton.TabIndex = 127
        Me.impportloadcellsrefButton.Text = "Load Cell References"
        Me.impportloadcellsrefButton.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.NavajoWhite
        Me.GroupBox1.Controls.Add(Me.FileTextBox)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.importquestionLabel)
        Me.GroupBox1.Controls.Add(Me.importbrowseButton)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.UssheetnameRadioButton)
        Me.GroupBox1.Controls.Add(Me.SheetnameTextBox)
        Me.GroupBox1.Controls.Add(Me.SisheetnameRadioButton)
        Me.GroupBox1.Location = New System.Drawing.Point(17, 54)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(557, 107)
        Me.GroupBox1.TabIndex = 134
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.NavajoWhite
        Me.GroupBox2.Controls.Add(Me.simportednexButton)
        Me.GroupBox2.Controls.Add(Me.simportedcriticalpressureunitLabel)
        Me.GroupBox2.Controls.Add(Me.importedmassflowratecellrefTextBox)
        Me.GroupBox2.Controls.Add(Me.importedmassflowrateimportedvalueTextBox)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.simportedenthalpyofvapourunitLabel)
        Me.GroupBox2.Controls.Add(Me.simportedenthalpyofliquidunitLabel)
        Me.GroupBox2.Controls.Add(Me.slenthalpyofvapourcellrefTextBox)
        Me.GroupBox2.Controls.Add(Me.simportedenthalpyofliquidcellrefTextBox)
        Me.GroupBox2.Controls.Add(Me.simportedenthalpyofvapourimportedvalueTextBox)
        Me.GroupBox2.Controls.Add(Me.simportedenthapyofliquidimportedvalueTextBox)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.simportedoutlettempunitLabel)
        Me.GroupBox2.Controls.Add(Me.simportedoutlettempcellrefTextBox)
        Me.GroupBox2.Controls.Add(Me.simportedoutlettempimportedvalueTextBox)
        Me.GroupBox2.Controls.Add(Me.SimportedinlettempcellrefTextBox)
        Me.GroupBox2.Controls.Add(Me.simportedinlettempTextBox)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.SImportedInletTempUnitLabel)
        Me.GroupBox2.Controls.Add(Me.simportedcellnamecellrefTextBox)
        Me.GroupBox2.Controls.Add(Me.simportednameimportedvalueTextBox)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.importsurfacetensionimportedTextBox)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.simportfoulingfactorimportedTextBox)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.simportliquiddensityimportedvalueTextBox)
        Me.GroupBox2.Controls.Add(Me.ImportedcriticalpressurecellrefTextBox)
        Me.GroupBox2.Controls.Add(Me.simportviscocityimportedTextBox)
        Me.GroupBox2.Controls.Add(Me.simportthermalconductivityimportedvalueTextBox)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.simportspecifheatcapacityimportedvalueTextBox)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.importsurfacetensioncellrefTextBox)
        Me.GroupBox2.Controls.Add(Me.simportfoulingfactorcellrefTextBox)
        Me.GroupBox2.Controls.Add(Me.simportliquiddensitycellrefTextBox)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.InportedcriticalpressureimportedvalueTextBox)
        Me.GroupBox2.Controls.Add(Me.simportviscocitycellrefTextBox)
        Me.GroupBox2.Controls.Add(Me.simportthermalconductivitycellrefTextBox)
        Me.GroupBox2.Controls.Add(Me.simportspecifheatcapacitycellrefTextBox)
        Me.GroupBox2.Controls.Add(Me.simportfoulingfactornitLabel)
        Me.GroupBox2.Controls.Add(Me.simportedliquidensityunitLabel)
        Me.GroupBox2.Controls.Add(Me.importviscocityunitLabel)
        Me.GroupBox2.Controls.Add(Me.simportedmassflowrateunitLabel)
        Me.GroupBox2.Controls.Add(Me.simportthermalconductivityUnitLabel)
        Me.GroupBox2.Controls.Add(Me.simportsurfacetensionunitLabel)
        Me.GroupBox2.Controls.Add(Me.simportspecificheatcapacitynitLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(562, 419)
        Me.GroupBox2.TabIndex = 137
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Shell Side"
        '
        'simportedcriticalpressureunitLabel
        '
        Me.simportedcriticalpressureunitLabel.AutoSize = True
        Me.simportedcriticalpressureunitLabel.ForeColor = System.Drawing.Color.Black
        Me.simportedcriticalpressureunitLabel.Location = New System.Drawing.Point(321, 354)
        Me.simportedcriticalpressureunitLabel.Name = "simportedcriticalpressureunitLabel"
        Me.simportedcriticalpressureunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.simportedcriticalpressureunitLabel.TabIndex = 153
        Me.simportedcriticalpressureunitLabel.Text = "-"
        '
        'importedmassflowratecellrefTextBox
        '
        Me.importedmassflowratecellrefTextBox.Location = New System.Drawing.Point(242, 240)
        Me.importedmassflowratecellrefTextBox.Name = "importedmassflowratecellrefTextBox"
        Me.importedmassflowratecellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.importedmassflowratecellrefTextBox.TabIndex = 152
        Me.importedmassflowratecellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'importedmassflowrateimportedvalueTextBox
        '
        Me.importedmassflowrateimportedvalueTextBox.Location = New System.Drawing.Point(131, 240)
        Me.importedmassflowrateimportedvalueTextBox.Name = "importedmassflowrateimportedvalueTextBox"
        Me.importedmassflowrateimportedvalueTextBox.Size = New System.Drawing.Size(59, 20)
        Me.importedmassflowrateimportedvalueTextBox.TabIndex = 151
        Me.importedmassflowrateimportedvalueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(6, 247)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(86, 13)
        Me.Label18.TabIndex = 150
        Me.Label18.Text = "Mass Flow Rate:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(6, 141)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 13)
        Me.Label19.TabIndex = 149
        Me.Label19.Text = "Enthalpy of Vapour:"
        '
        'simportedenthalpyofvapourunitLabel
        '
        Me.simportedenthalpyofvapourunitLabel.AutoSize = True
        Me.simportedenthalpyofvapourunitLabel.ForeColor = System.Drawing.Color.Black
        Me.simportedenthalpyofvapourunitLabel.Location = New System.Drawing.Point(321, 137)
        Me.simportedenthalpyofvapourunitLabel.Name = "simportedenthalpyofvapourunitLabel"
        Me.simportedenthalpyofvapourunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.simportedenthalpyofvapourunitLabel.TabIndex = 148
        Me.simportedenthalpyofvapourunitLabel.Text = "-"
        '
        'simportedenthalpyofliquidunitLabel
        '
        Me.simportedenthalpyofliquidunitLabel.AutoSize = True
        Me.simportedenthalpyofliquidunitLabel.ForeColor = System.Drawing.Color.Black
        Me.simportedenthalpyofliquidunitLabel.Location = New System.Drawing.Point(321, 115)
        Me.simportedenthalpyofliquidunitLabel.Name = "simportedenthalpyofliquidunitLabel"
        Me.simportedenthalpyofliquidunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.simportedenthalpyofliquidunitLabel.TabIndex = 147
        Me.simportedenthalpyofliquidunitLabel.Text = "-"
        '
        'slenthalpyofvapourcellrefTextBox
        '
        Me.slenthalpyofvapourcellrefTextBox.Location = New System.Drawing.Point(242, 136)
        Me.slenthalpyofvapourcellrefTextBox.Name = "slenthalpyofvapourcellrefTextBox"
        Me.slenthalpyofvapourcellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.slenthalpyofvapourcellrefTextBox.TabIndex = 146
        Me.slenthalpyofvapourcellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'simportedenthalpyofliquidcellrefTextBox
        '
        Me.simportedenthalpyofliquidcellrefTextBox.Location = New System.Drawing.Point(242, 110)
        Me.simportedenthalpyofliquidcellrefTextBox.Name = "simportedenthalpyofliquidcellrefTextBox"
        Me.simportedenthalpyofliquidcellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.simportedenthalpyofliquidcellrefTextBox.TabIndex = 145
        Me.simportedenthalpyofliquidcellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'simportedenthalpyofvapourimportedvalueTextBox
        '
        Me.simportedenthalpyofvapourimportedvalueTextBox.Location = New System.Drawing.Point(131, 136)
        Me.simportedenthalpyofvapourimportedvalueTextBox.Name = "simportedenthalpyofvapourimportedvalueTextBox"
        Me.simportedenthalpyofvapourimportedvalueTextBox.Size = New System.Drawing.Size(59, 20)
        Me.simportedenthalpyofvapourimportedvalueTextBox.TabIndex = 144
        Me.simportedenthalpyofvapourimportedvalueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'simportedenthapyofliquidimportedvalueTextBox
        '
        Me.simportedenthapyofliquidimportedvalueTextBox.Location = New System.Drawing.Point(131, 110)
        Me.simportedenthapyofliquidimportedvalueTextBox.Name = "simportedenthapyofliquidimportedvalueTextBox"
        Me.simportedenthapyofliquidimportedvalueTextBox.Size = New System.Drawing.Size(59, 20)
        Me.simportedenthapyofliquidimportedvalueTextBox.TabIndex = 143
        Me.simportedenthapyofliquidimportedvalueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(6, 115)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(94, 13)
        Me.Label11.TabIndex = 142
        Me.Label11.Text = "Enthalpy of Liquid:"
        '
        'simportedoutlettempunitLabel
        '
        Me.simportedoutlettempunitLabel.AutoSize = True
        Me.simportedoutlettempunitLabel.ForeColor = System.Drawing.Color.Black
        Me.simportedoutlettempunitLabel.Location = New System.Drawing.Point(321, 85)
        Me.simportedoutlettempunitLabel.Name = "simportedoutlettempunitLabel"
        Me.simportedoutlettempunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.simportedoutlettempunitLabel.TabIndex = 141
        Me.simportedoutlettempunitLabel.Text = "-"
        '
        'simportedoutlettempcellrefTextBox
        '
        Me.simportedoutlettempcellrefTextBox.Location = New System.Drawing.Point(242, 84)
        Me.simportedoutlettempcellrefTextBox.Name = "simportedoutlettempcellrefTextBox"
        Me.simportedoutlettempcellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.simportedoutlettempcellrefTextBox.TabIndex = 140
        Me.simportedoutlettempcellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'simportedoutlettempimportedvalueTextBox
        '
        Me.simportedoutlettempimportedvalueTextBox.Location = New System.Drawing.Point(131, 84)
        Me.simportedoutlettempimportedvalueTextBox.Name = "simportedoutlettempimportedvalueTextBox"
        Me.simportedoutlettempimportedvalueTextBox.Size = New System.Drawing.Size(59, 20)
        Me.simportedoutlettempimportedvalueTextBox.TabIndex = 139
        Me.simportedoutlettempimportedvalueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SimportedinlettempcellrefTextBox
        '
        Me.SimportedinlettempcellrefTextBox.Location = New System.Drawing.Point(242, 58)
        Me.SimportedinlettempcellrefTextBox.Name = "SimportedinlettempcellrefTextBox"
        Me.SimportedinlettempcellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.SimportedinlettempcellrefTextBox.TabIndex = 137
        Me.SimportedinlettempcellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'simportedinlettempTextBox
        '
        Me.simportedinlettempTextBox.Location = New System.Drawing.Point(131, 58)
        Me.simportedinlettempTextBox.Name = "simportedinlettempTextBox"
        Me.simportedinlettempTextBox.Size = New System.Drawing.Size(59, 20)
        Me.simportedinlettempTextBox.TabIndex = 136
        Me.simportedinlettempTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(6, 64)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(93, 13)
        Me.Label14.TabIndex = 135
        Me.Label14.Text = "Inlet Temperature:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(6, 89)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(101, 13)
        Me.Label13.TabIndex = 134
        Me.Label13.Text = "Outlet Temperature:"
        '
        'SImportedInletTempUnitLabel
        '
        Me.SImportedInletTempUnitLabel.AutoSize = True
        Me.SImportedInletTempUnitLabel.ForeColor = System.Drawing.Color.Black
        Me.SImportedInletTempUnitLabel.Location = New System.Drawing.Point(321, 61)
        Me.SImportedInletTempUnitLabel.Name = "SImportedInletTempUnitLabel"
        Me.SImportedInletTempUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.SImportedInletTempUnitLabel.TabIndex = 133
        Me.SImportedInletTempUnitLabel.Text = "-"
        '
        'simportedcellnamecellrefTextBox
        '
        Me.simportedcellnamecellrefTextBox.Location = New System.Drawing.Point(242, 32)
        Me.simportedcellnamecellrefTextBox.Name = "simportedcellnamecellrefTextBox"
        Me.simportedcellnamecellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.simportedcellnamecellrefTextBox.TabIndex = 131
        Me.simportedcellnamecellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'simportednameimportedvalueTextBox
        '
        Me.simportednameimportedvalueTextBox.Location = New System.Drawing.Point(131, 32)
        Me.simportednameimportedvalueTextBox.Name = "simportednameimportedvalueTextBox"
        Me.simportednameimportedvalueTextBox.Size = New System.Drawing.Size(59, 20)
        Me.simportednameimportedvalueTextBox.TabIndex = 130
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(6, 39)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 13)
        Me.Label8.TabIndex = 129
        Me.Label8.Text = "Name:"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.NavajoWhite
        Me.GroupBox3.Controls.Add(Me.DemoLabel)
        Me.GroupBox3.Controls.Add(Me.ImportloadtotubesideButton)
        Me.GroupBox3.Controls.Add(Me.importcloseButton)
        Me.GroupBox3.Controls.Add(Me.importvaluesButton)
        Me.GroupBox3.Controls.Add(Me.importsaecellrefButton)
        Me.GroupBox3.Controls.Add(Me.impportloadcellsrefButton)
        Me.GroupBox3.Controls.Add(Me.importloadtoshellsideButton)
        Me.GroupBox3.Location = New System.Drawing.Point(616, 34)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(100, 425)
        Me.GroupBox3.TabIndex = 138
        Me.GroupBox3.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabP1)
        Me.TabControl1.Controls.Add(Me.TabP2)
        Me.TabControl1.Controls.Add(Me.TabP3)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(588, 451)
        Me.TabControl1.TabIndex = 139
        '
        'TabP1
        '
        Me.TabP1.BackColor = System.Drawing.Color.NavajoWhite
        Me.TabP1.Controls.Add(Me.Label17)
        Me.TabP1.Controls.Add(Me.Importtab1nextButton)
        Me.TabP1.Controls.Add(Me.Label5)
        Me.TabP1.Controls.Add(Me.GroupBox1)
        Me.TabP1.Controls.Add(Me.Label1)
        Me.TabP1.Location = New System.Drawing.Point(4, 22)
        Me.TabP1.Name = "TabP1"
        Me.TabP1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabP1.Size = New System.Drawing.Size(580, 425)
        Me.TabP1.TabIndex = 0
        Me.TabP1.Text = "File Location"
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(6, 272)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(571, 46)
        Me.Label17.TabIndex = 137
        Me.Label17.Text = "Please check that your units of measurement is set and the values you imported are" & _
    " converted to the correct units before you import."
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(140, 210)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(256, 70)
        Me.Label5.TabIndex = 135
        Me.Label5.Text = "1- Browse to select file." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2- Ensure that Sheet Name is correct. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3- Enter the She" & _
    "et Cell No. (eg. A1 or D3). " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4- Click the import button."
        '
        'TabP2
        '
        Me.TabP2.BackColor = System.Drawing.Color.NavajoWhite
        Me.TabP2.Controls.Add(Me.GroupBox2)
        Me.TabP2.Location = New System.Drawing.Point(4, 22)
        Me.TabP2.Name = "TabP2"
        Me.TabP2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabP2.Size = New System.Drawing.Size(580, 425)
        Me.TabP2.TabIndex = 1
        Me.TabP2.Text = "Shell Side"
        '
        'TabP3
        '
        Me.TabP3.BackColor = System.Drawing.Color.NavajoWhite
        Me.TabP3.Controls.Add(Me.GroupBox4)
        Me.TabP3.ForeColor = System.Drawing.Color.White
        Me.TabP3.Location = New System.Drawing.Point(4, 22)
        Me.TabP3.Name = "TabP3"
        Me.TabP3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabP3.Size = New System.Drawing.Size(580, 425)
        Me.TabP3.TabIndex = 2
        Me.TabP3.Text = "Tube Side"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.NavajoWhite
        Me.GroupBox4.Controls.Add(Me.Label52)
        Me.GroupBox4.Controls.Add(Me.Label53)
        Me.GroupBox4.Controls.Add(Me.Label54)
        Me.GroupBox4.Controls.Add(Me.Label55)
        Me.GroupBox4.Controls.Add(Me.tubeimportedvscpcityiatwallcellrefTextBox)
        Me.GroupBox4.Controls.Add(Me.tubeimportedvscpcityiatwallmportedvalueTextBox)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.tubeimportedenthalpyunitLabel)
        Me.GroupBox4.Controls.Add(Me.tubeimportedenthalpycellrefTextBox)
        Me.GroupBox4.Controls.Add(Me.tubeimportedenthalpyimportedvalueTextBox)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.tubeoutlettempunitLabel)
        Me.GroupBox4.Controls.Add(Me.tubeoutlettempcellrefTextBox)
        Me.GroupBox4.Controls.Add(Me.tubeoutlettempimportedvalueTextBox)
        Me.GroupBox4.Controls.Add(Me.tubeimportedinlettempcellrefTextBox)
        Me.GroupBox4.Controls.Add(Me.tubeimportedinlettempimportedvalueTextBox)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.tubeimportedinlettempunitLabel)
        Me.GroupBox4.Controls.Add(Me.TubeimportednamecellrefTextBox)
        Me.GroupBox4.Controls.Add(Me.TubeNameImportedValueTextBox)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.imoportedmaxpressuredropimportedvalueTextBox)
        Me.GroupBox4.Controls.Add(Me.tubeimportedfoulingfactorimportedvalueTextBox)
        Me.GroupBox4.Controls.Add(Me.tubeimportedliquiddenssityimportedvalueTextBox)
        Me.GroupBox4.Controls.Add(Me.tubeimportedviscpcityimportedvalueTextBox)
        Me.GroupBox4.Controls.Add(Me.TubeimportedthermalconductivityimportedvalueTextBox)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.tubeimportedspecificheatimportedvalueTextBox)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.imoportedmaxpressuredropcellrefTextBox)
        Me.GroupBox4.Controls.Add(Me.tubeimportedfoulingfactorcellrefTextBox)
        Me.GroupBox4.Controls.Add(Me.tubeimportedliquiddenssitycellrefTextBox)
        Me.GroupBox4.Controls.Add(Me.Label44)
        Me.GroupBox4.Controls.Add(Me.tubeimportedviscpcitycellrefTextBox)
        Me.GroupBox4.Controls.Add(Me.TubeimportedthermalconductivitycellrefTextBox)
        Me.GroupBox4.Controls.Add(Me.tubeimportedspecificheatcellrefTextBox)
        Me.GroupBox4.Controls.Add(Me.tubeimportedfoulingfactorunitLabel)
        Me.GroupBox4.Controls.Add(Me.tubeimportedliquiddenssityunitLabel)
        Me.GroupBox4.Controls.Add(Me.tubeimportedviscpcitunitLabel)
        Me.GroupBox4.Controls.Add(Me.tubeimportedvscpcityiatwallunitLabel)
        Me.GroupBox4.Controls.Add(Me.TubeimportedthermalconductivityunitLabel)
        Me.GroupBox4.Controls.Add(Me.imoportedmaxpressuredropunitLabel)
        Me.GroupBox4.Controls.Add(Me.tubeimportedspecificheatunitLabel)
        Me.GroupBox4.Controls.Add(Me.tubeimportspecificgravitycellrefTextBox)
        Me.GroupBox4.Controls.Add(Me.tubeimportspecificgravityimportedvalueTextBox)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Location = New System.Drawing.Point(16, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(558, 416)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Tube Side"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(312, 16)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(31, 13)
        Me.Label52.TabIndex = 207
        Me.Label52.Text = "Units"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(126, 16)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(77, 13)
        Me.Label53.TabIndex = 208
        Me.Label53.Text = "Imported value"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(7, 16)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(55, 13)
        Me.Label54.TabIndex = 209
        Me.Label54.Text = "Parameter"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(229, 16)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(77, 13)
        Me.Label55.TabIndex = 206
        Me.Label55.Text = "Cell Reference"
        '
        'tubeimportedvscpcityiatwallcellrefTextBox
        '
        Me.tubeimportedvscpcityiatwallcellrefTextBox.Location = New System.Drawing.Point(242, 217)
        Me.tubeimportedvscpcityiatwallcellrefTextBox.Name = "tubeimportedvscpcityiatwallcellrefTextBox"
        Me.tubeimportedvscpcityiatwallcellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.tubeimportedvscpcityiatwallcellrefTextBox.TabIndex = 204
        Me.tubeimportedvscpcityiatwallcellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tubeimportedvscpcityiatwallmportedvalueTextBox
        '
        Me.tubeimportedvscpcityiatwallmportedvalueTextBox.Location = New System.Drawing.Point(129, 217)
        Me.tubeimportedvscpcityiatwallmportedvalueTextBox.Name = "tubeimportedvscpcityiatwallmportedvalueTextBox"
        Me.tubeimportedvscpcityiatwallmportedvalueTextBox.Size = New System.Drawing.Size(61, 20)
        Me.tubeimportedvscpcityiatwallmportedvalueTextBox.TabIndex = 203
        Me.tubeimportedvscpcityiatwallmportedvalueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(7, 224)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(88, 13)
        Me.Label25.TabIndex = 202
        Me.Label25.Text = "Viscocity at Wall:"
        '
        'tubeimportedenthalpyunitLabel
        '
        Me.tubeimportedenthalpyunitLabel.AutoSize = True
        Me.tubeimportedenthalpyunitLabel.ForeColor = System.Drawing.Color.Black
        Me.tubeimportedenthalpyunitLabel.Location = New System.Drawing.Point(321, 118)
        Me.tubeimportedenthalpyunitLabel.Name = "tubeimportedenthalpyunitLabel"
        Me.tubeimportedenthalpyunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.tubeimportedenthalpyunitLabel.TabIndex = 199
        Me.tubeimportedenthalpyunitLabel.Text = "-"
        '
        'tubeimportedenthalpycellrefTextBox
        '
        Me.tubeimportedenthalpycellrefTextBox.Location = New System.Drawing.Point(242, 113)
        Me.tubeimportedenthalpycellrefTextBox.Name = "tubeimportedenthalpycellrefTextBox"
        Me.tubeimportedenthalpycellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.tubeimportedenthalpycellrefTextBox.TabIndex = 197
        Me.tubeimportedenthalpycellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tubeimportedenthalpyimportedvalueTextBox
        '
        Me.tubeimportedenthalpyimportedvalueTextBox.Location = New System.Drawing.Point(131, 113)
        Me.tubeimportedenthalpyimportedvalueTextBox.Name = "tubeimportedenthalpyimportedvalueTextBox"
        Me.tubeimportedenthalpyimportedvalueTextBox.Size = New System.Drawing.Size(59, 20)
        Me.tubeimportedenthalpyimportedvalueTextBox.TabIndex = 195
        Me.tubeimportedenthalpyimportedvalueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(6, 118)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(51, 13)
        Me.Label31.TabIndex = 194
        Me.Label31.Text = "Enthalpy:"
        '
        'tubeoutlettempunitLabel
        '
        Me.tubeoutlettempunitLabel.AutoSize = True
        Me.tubeoutlettempunitLabel.ForeColor = System.Drawing.Color.Black
        Me.tubeoutlettempunitLabel.Location = New System.Drawing.Point(321, 88)
        Me.tubeoutlettempunitLabel.Name = "tubeoutlettempunitLabel"
        Me.tubeoutlettempunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.tubeoutlettempunitLabel.TabIndex = 193
        Me.tubeoutlettempunitLabel.Text = "-"
        '
        'tubeoutlettempcellrefTextBox
        '
        Me.tubeoutlettempcellrefTextBox.Location = New System.Drawing.Point(242, 87)
        Me.tubeoutlettempcellrefTextBox.Name = "tubeoutlettempcellrefTextBox"
        Me.tubeoutlettempcellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.tubeoutlettempcellrefTextBox.TabIndex = 192
        Me.tubeoutlettempcellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tubeoutlettempimportedvalueTextBox
        '
        Me.tubeoutlettempimportedvalueTextBox.Location = New System.Drawing.Point(131, 87)
        Me.tubeoutlettempimportedvalueTextBox.Name = "tubeoutlettempimportedvalueTextBox"
        Me.tubeoutlettempimportedvalueTextBox.Size = New System.Drawing.Size(59, 20)
        Me.tubeoutlettempimportedvalueTextBox.TabIndex = 191
        Me.tubeoutlettempimportedvalueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tubeimportedinlettempcellrefTextBox
        '
        Me.tubeimportedinlettempcellrefTextBox.Location = New System.Drawing.Point(242, 61)
        Me.tubeimportedinlettempcellrefTextBox.Name = "tubeimportedinlettempcellrefTextBox"
        Me.tubeimportedinlettempcellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.tubeimportedinlettempcellrefTextBox.TabIndex = 190
        Me.tubeimportedinlettempcellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tubeimportedinlettempimportedvalueTextBox
        '
        Me.tubeimportedinlettempimportedvalueTextBox.Location = New System.Drawing.Point(131, 61)
        Me.tubeimportedinlettempimportedvalueTextBox.Name = "tubeimportedinlettempimportedvalueTextBox"
        Me.tubeimportedinlettempimportedvalueTextBox.Size = New System.Drawing.Size(59, 20)
        Me.tubeimportedinlettempimportedvalueTextBox.TabIndex = 189
        Me.tubeimportedinlettempimportedvalueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(6, 67)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(93, 13)
        Me.Label33.TabIndex = 188
        Me.Label33.Text = "Inlet Temperature:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(6, 92)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(101, 13)
        Me.Label34.TabIndex = 187
        Me.Label34.Text = "Outlet Temperature:"
        '
        'tubeimportedinlettempunitLabel
        '
        Me.tubeimportedinlettempunitLabel.AutoSize = True
        Me.tubeimportedinlettempunitLabel.ForeColor = System.Drawing.Color.Black
        Me.tubeimportedinlettempunitLabel.Location = New System.Drawing.Point(321, 64)
        Me.tubeimportedinlettempunitLabel.Name = "tubeimportedinlettempunitLabel"
        Me.tubeimportedinlettempunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.tubeimportedinlettempunitLabel.TabIndex = 186
        Me.tubeimportedinlettempunitLabel.Text = "-"
        '
        'TubeimportednamecellrefTextBox
        '
        Me.TubeimportednamecellrefTextBox.Location = New System.Drawing.Point(242, 35)
        Me.TubeimportednamecellrefTextBox.Name = "TubeimportednamecellrefTextBox"
        Me.TubeimportednamecellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.TubeimportednamecellrefTextBox.TabIndex = 184
        Me.TubeimportednamecellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TubeNameImportedValueTextBox
        '
        Me.TubeNameImportedValueTextBox.Location = New System.Drawing.Point(131, 35)
        Me.TubeNameImportedValueTextBox.Name = "TubeNameImportedValueTextBox"
        Me.TubeNameImportedValueTextBox.Size = New System.Drawing.Size(59, 20)
        Me.TubeNameImportedValueTextBox.TabIndex = 183
        Me.TubeNameImportedValueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(6, 42)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(38, 13)
        Me.Label37.TabIndex = 182
        Me.Label37.Text = "Name:"
        '
        'imoportedmaxpressuredropimportedvalueTextBox
        '
        Me.imoportedmaxpressuredropimportedvalueTextBox.Location = New System.Drawing.Point(131, 295)
        Me.imoportedmaxpressuredropimportedvalueTextBox.Name = "imoportedmaxpressuredropimportedvalueTextBox"
        Me.imoportedmaxpressuredropimportedvalueTextBox.Size = New System.Drawing.Size(59, 20)
        Me.imoportedmaxpressuredropimportedvalueTextBox.TabIndex = 181
        Me.imoportedmaxpressuredropimportedvalueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tubeimportedfoulingfactorimportedvalueTextBox
        '
        Me.tubeimportedfoulingfactorimportedvalueTextBox.Location = New System.Drawing.Point(129, 269)
        Me.tubeimportedfoulingfactorimportedvalueTextBox.Name = "tubeimportedfoulingfactorimportedvalueTextBox"
        Me.tubeimportedfoulingfactorimportedvalueTextBox.Size = New System.Drawing.Size(61, 20)
        Me.tubeimportedfoulingfactorimportedvalueTextBox.TabIndex = 180
        Me.tubeimportedfoulingfactorimportedvalueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tubeimportedliquiddenssityimportedvalueTextBox
        '
        Me.tubeimportedliquiddenssityimportedvalueTextBox.Location = New System.Drawing.Point(129, 243)
        Me.tubeimportedliquiddenssityimportedvalueTextBox.Name = "tubeimportedliquiddenssityimportedvalueTextBox"
        Me.tubeimportedliquiddenssityimportedvalueTextBox.Size = New System.Drawing.Size(61, 20)
        Me.tubeimportedliquiddenssityimportedvalueTextBox.TabIndex = 179
        Me.tubeimportedliquiddenssityimportedvalueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tubeimportedviscpcityimportedvalueTextBox
        '
        Me.tubeimportedviscpcityimportedvalueTextBox.Location = New System.Drawing.Point(129, 191)
        Me.tubeimportedviscpcityimportedvalueTextBox.Name = "tubeimportedviscpcityimportedvalueTextBox"
        Me.tubeimportedviscpcityimportedvalueTextBox.Size = New System.Drawing.Size(61, 20)
        Me.tubeimportedviscpcityimportedvalueTextBox.TabIndex = 177
        Me.tubeimportedviscpcityimportedvalueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TubeimportedthermalconductivityimportedvalueTextBox
        '
        Me.TubeimportedthermalconductivityimportedvalueTextBox.Location = New System.Drawing.Point(131, 139)
        Me.TubeimportedthermalconductivityimportedvalueTextBox.Name = "TubeimportedthermalconductivityimportedvalueTextBox"
        Me.TubeimportedthermalconductivityimportedvalueTextBox.Size = New System.Drawing.Size(59, 20)
        Me.TubeimportedthermalconductivityimportedvalueTextBox.TabIndex = 176
        Me.TubeimportedthermalconductivityimportedvalueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(7, 172)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(118, 13)
        Me.Label38.TabIndex = 167
        Me.Label38.Text = "Specific Heat Capacity:"
        '
        'tubeimportedspecificheatimportedvalueTextBox
        '
        Me.tubeimportedspecificheatimportedvalueTextBox.Location = New System.Drawing.Point(131, 165)
        Me.tubeimportedspecificheatimportedvalueTextBox.Name = "tubeimportedspecificheatimportedvalueTextBox"
        Me.tubeimportedspecificheatimportedvalueTextBox.Size = New System.Drawing.Size(59, 20)
        Me.tubeimportedspecificheatimportedvalueTextBox.TabIndex = 175
        Me.tubeimportedspecificheatimportedvalueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(6, 146)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(109, 13)
        Me.Label39.TabIndex = 154
        Me.Label39.Text = "Thermal Conductivity:"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(7, 198)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(51, 13)
        Me.Label40.TabIndex = 157
        Me.Label40.Text = "Viscosity:"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(6, 250)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(76, 13)
        Me.Label42.TabIndex = 156
        Me.Label42.Text = "Liquid Density:"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(7, 276)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(77, 13)
        Me.Label43.TabIndex = 159
        Me.Label43.Text = "Fouling Factor:"
        '
        'imoportedmaxpressuredropcellrefTextBox
        '
        Me.imoportedmaxpressuredropcellrefTextBox.Location = New System.Drawing.Point(242, 295)
        Me.imoportedmaxpressuredropcellrefTextBox.Name = "imoportedmaxpressuredropcellrefTextBox"
        Me.imoportedmaxpressuredropcellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.imoportedmaxpressuredropcellrefTextBox.TabIndex = 174
        Me.imoportedmaxpressuredropcellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tubeimportedfoulingfactorcellrefTextBox
        '
        Me.tubeimportedfoulingfactorcellrefTextBox.Location = New System.Drawing.Point(242, 269)
        Me.tubeimportedfoulingfactorcellrefTextBox.Name = "tubeimportedfoulingfactorcellrefTextBox"
        Me.tubeimportedfoulingfactorcellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.tubeimportedfoulingfactorcellrefTextBox.TabIndex = 173
        Me.tubeimportedfoulingfactorcellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tubeimportedliquiddenssitycellrefTextBox
        '
        Me.tubeimportedliquiddenssitycellrefTextBox.Location = New System.Drawing.Point(242, 243)
        Me.tubeimportedliquiddenssitycellrefTextBox.Name = "tubeimportedliquiddenssitycellrefTextBox"
        Me.tubeimportedliquiddenssitycellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.tubeimportedliquiddenssitycellrefTextBox.TabIndex = 172
        Me.tubeimportedliquiddenssitycellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(7, 298)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(97, 13)
        Me.Label44.TabIndex = 155
        Me.Label44.Text = "Max Pressure Drop"
        '
        'tubeimportedviscpcitycellrefTextBox
        '
        Me.tubeimportedviscpcitycellrefTextBox.Location = New System.Drawing.Point(242, 191)
        Me.tubeimportedviscpcitycellrefTextBox.Name = "tubeimportedviscpcitycellrefTextBox"
        Me.tubeimportedviscpcitycellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.tubeimportedviscpcitycellrefTextBox.TabIndex = 170
        Me.tubeimportedviscpcitycellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TubeimportedthermalconductivitycellrefTextBox
        '
        Me.TubeimportedthermalconductivitycellrefTextBox.Location = New System.Drawing.Point(242, 139)
        Me.TubeimportedthermalconductivitycellrefTextBox.Name = "TubeimportedthermalconductivitycellrefTextBox"
        Me.TubeimportedthermalconductivitycellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.TubeimportedthermalconductivitycellrefTextBox.TabIndex = 169
        Me.TubeimportedthermalconductivitycellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tubeimportedspecificheatcellrefTextBox
        '
        Me.tubeimportedspecificheatcellrefTextBox.Location = New System.Drawing.Point(242, 165)
        Me.tubeimportedspecificheatcellrefTextBox.Name = "tubeimportedspecificheatcellrefTextBox"
        Me.tubeimportedspecificheatcellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.tubeimportedspecificheatcellrefTextBox.TabIndex = 168
        Me.tubeimportedspecificheatcellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tubeimportedfoulingfactorunitLabel
        '
        Me.tubeimportedfoulingfactorunitLabel.AutoSize = True
        Me.tubeimportedfoulingfactorunitLabel.ForeColor = System.Drawing.Color.Black
        Me.tubeimportedfoulingfactorunitLabel.Location = New System.Drawing.Point(321, 272)
        Me.tubeimportedfoulingfactorunitLabel.Name = "tubeimportedfoulingfactorunitLabel"
        Me.tubeimportedfoulingfactorunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.tubeimportedfoulingfactorunitLabel.TabIndex = 166
        Me.tubeimportedfoulingfactorunitLabel.Text = "-"
        '
        'tubeimportedliquiddenssityunitLabel
        '
        Me.tubeimportedliquiddenssityunitLabel.AutoSize = True
        Me.tubeimportedliquiddenssityunitLabel.ForeColor = System.Drawing.Color.Black
        Me.tubeimportedliquiddenssityunitLabel.Location = New System.Drawing.Point(321, 246)
        Me.tubeimportedliquiddenssityunitLabel.Name = "tubeimportedliquiddenssityunitLabel"
        Me.tubeimportedliquiddenssityunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.tubeimportedliquiddenssityunitLabel.TabIndex = 165
        Me.tubeimportedliquiddenssityunitLabel.Text = "-"
        '
        'tubeimportedviscpcitunitLabel
        '
        Me.tubeimportedviscpcitunitLabel.AutoSize = True
        Me.tubeimportedviscpcitunitLabel.ForeColor = System.Drawing.Color.Black
        Me.tubeimportedviscpcitunitLabel.Location = New System.Drawing.Point(321, 194)
        Me.tubeimportedviscpcitunitLabel.Name = "tubeimportedviscpcitunitLabel"
        Me.tubeimportedviscpcitunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.tubeimportedviscpcitunitLabel.TabIndex = 164
        Me.tubeimportedviscpcitunitLabel.Text = "-"
        '
        'tubeimportedvscpcityiatwallunitLabel
        '
        Me.tubeimportedvscpcityiatwallunitLabel.AutoSize = True
        Me.tubeimportedvscpcityiatwallunitLabel.ForeColor = System.Drawing.Color.Black
        Me.tubeimportedvscpcityiatwallunitLabel.Location = New System.Drawing.Point(321, 224)
        Me.tubeimportedvscpcityiatwallunitLabel.Name = "tubeimportedvscpcityiatwallunitLabel"
        Me.tubeimportedvscpcityiatwallunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.tubeimportedvscpcityiatwallunitLabel.TabIndex = 163
        Me.tubeimportedvscpcityiatwallunitLabel.Text = "-"
        '
        'TubeimportedthermalconductivityunitLabel
        '
        Me.TubeimportedthermalconductivityunitLabel.AutoSize = True
        Me.TubeimportedthermalconductivityunitLabel.ForeColor = System.Drawing.Color.Black
        Me.TubeimportedthermalconductivityunitLabel.Location = New System.Drawing.Point(321, 142)
        Me.TubeimportedthermalconductivityunitLabel.Name = "TubeimportedthermalconductivityunitLabel"
        Me.TubeimportedthermalconductivityunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.TubeimportedthermalconductivityunitLabel.TabIndex = 162
        Me.TubeimportedthermalconductivityunitLabel.Text = "-"
        '
        'imoportedmaxpressuredropunitLabel
        '
        Me.imoportedmaxpressuredropunitLabel.AutoSize = True
        Me.imoportedmaxpressuredropunitLabel.ForeColor = System.Drawing.Color.Black
        Me.imoportedmaxpressuredropunitLabel.Location = New System.Drawing.Point(321, 302)
        Me.imoportedmaxpressuredropunitLabel.Name = "imoportedmaxpressuredropunitLabel"
        Me.imoportedmaxpressuredropunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.imoportedmaxpressuredropunitLabel.TabIndex = 161
        Me.imoportedmaxpressuredropunitLabel.Text = "-"
        '
        'tubeimportedspecificheatunitLabel
        '
        Me.tubeimportedspecificheatunitLabel.AutoSize = True
        Me.tubeimportedspecificheatunitLabel.ForeColor = System.Drawing.Color.Black
        Me.tubeimportedspecificheatunitLabel.Location = New System.Drawing.Point(321, 168)
        Me.tubeimportedspecificheatunitLabel.Name = "tubeimportedspecificheatunitLabel"
        Me.tubeimportedspecificheatunitLabel.Size = New System.Drawing.Size(10, 13)
        Me.tubeimportedspecificheatunitLabel.TabIndex = 160
        Me.tubeimportedspecificheatunitLabel.Text = "-"
        '
        'tubeimportspecificgravitycellrefTextBox
        '
        Me.tubeimportspecificgravitycellrefTextBox.Location = New System.Drawing.Point(242, 321)
        Me.tubeimportspecificgravitycellrefTextBox.Name = "tubeimportspecificgravitycellrefTextBox"
        Me.tubeimportspecificgravitycellrefTextBox.Size = New System.Drawing.Size(35, 20)
        Me.tubeimportspecificgravitycellrefTextBox.TabIndex = 142
        Me.tubeimportspecificgravitycellrefTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tubeimportspecificgravityimportedvalueTextBox
        '
        Me.tubeimportspecificgravityimportedvalueTextBox.Location = New System.Drawing.Point(131, 321)
        Me.tubeimportspecificgravityimportedvalueTextBox.Name = "tubeimportspecificgravityimportedvalueTextBox"
        Me.tubeimportspecificgravityimportedvalueTextBox.Size = New System.Drawing.Size(59, 20)
        Me.tubeimportspecificgravityimportedvalueTextBox.TabIndex = 141
        Me.tubeimportspecificgravityimportedvalueTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(7, 328)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 13)
        Me.Label6.TabIndex = 139
        Me.Label6.Text = "Specific Gravity"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel6})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 470)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(730, 22)
        Me.StatusStrip1.TabIndex = 140
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(122, 17)
        Me.ToolStripStatusLabel1.Text = "Kettle Reboiler Design"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(28, 17)
        Me.ToolStripStatusLabel2.Text = "v3.0"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(10, 17)
        Me.ToolStripStatusLabel3.Text = "|"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(67, 17)
        Me.ToolStripStatusLabel4.Text = "Full Version"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(10, 17)
        Me.ToolStripStatusLabel5.Text = "|"
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(476, 17)
        Me.ToolStripStatusLabel6.Text = "© 2009 - 2018 Jordan Fielding MSc. BEng Chemical Engineering AMIChemE - Northf" & _
    "ield Tools"
        '
        'DemoLabel
        '
        Me.DemoLabel.AutoSize = True
        Me.DemoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemoLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.DemoLabel.Location = New System.Drawing.Point(18, 382)
        Me.DemoLabel.Name = "DemoLabel"
        Me.DemoLabel.Size = New System.Drawing.Size(70, 40)
        Me.DemoLabel.TabIndex = 145
        Me.DemoLabel.Text = "Demo " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Version"
        '
        'excelimport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Tan
        Me.ClientSize = New System.Drawing.Size(730, 492)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox3)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "excelimport"
        Me.Text = "Import from Microsoft Excel"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabP1.ResumeLayout(False)
        Me.TabP1.PerformLayout()
        Me.TabP2.ResumeLayout(False)
        Me.TabP3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
