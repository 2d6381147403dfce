Partial Class Data1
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Data1))
        Me.SOpenVapourDensityCalculatorCheckBox = New System.Windows.Forms.CheckBox()
        Me.SsurfacetensionTextBox = New System.Windows.Forms.TextBox()
        Me.SfoulingfactorTextBox = New System.Windows.Forms.TextBox()
        Me.SprandtlnumberTextBox = New System.Windows.Forms.TextBox()
        Me.SvapourdensityTextBox = New System.Windows.Forms.TextBox()
        Me.SliquiddensityTextBox = New System.Windows.Forms.TextBox()
        Me.SviscocityTextBox = New System.Windows.Forms.TextBox()
        Me.SthermalconductivityTextBox = New System.Windows.Forms.TextBox()
        Me.SspecificheatcapacityTextBox = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.SsurfacetensionunitLabel = New System.Windows.Forms.Label()
        Me.SfoulingfactorunitLabel = New System.Windows.Forms.Label()
        Me.SliquiddensityunitLabel = New System.Windows.Forms.Label()
        Me.SviscocityunitLabel = New System.Windows.Forms.Label()
        Me.SthermalconductivityunitLabel = New System.Windows.Forms.Label()
        Me.SspecifheatcapacityunitLabel = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TubesidecomponentTextBox = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TubesideIsothermalCheckBox = New System.Windows.Forms.CheckBox()
        Me.tubesidetemperatureoutunitLabel = New System.Windows.Forms.Label()
        Me.TubesidetemperatureinunitLabel = New System.Windows.Forms.Label()
        Me.TubesidetemperatureoutTextBox = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TubesidetemperatureinTextBox = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Tubesidephysicalestatedata3ComboBox = New System.Windows.Forms.ComboBox()
        Me.TubesideenthalpyatmeaentemperatureunitLabel = New System.Windows.Forms.Label()
        Me.TubesideenthalpyatmeantemperatureTextBox = New System.Windows.Forms.TextBox()
        Me.TubesidemassflowrateunitLabel = New System.Windows.Forms.Label()
        Me.TubesidemassflowrateTextBox = New System.Windows.Forms.TextBox()
        Me.TubesidemassflowratecalculateCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TubesidefoulingfactorunitLabel = New System.Windows.Forms.Label()
        Me.TubesidespecificgravityCheckBox = New System.Windows.Forms.CheckBox()
        Me.TubesideIgnoreviscCheckBox = New System.Windows.Forms.CheckBox()
        Me.TubesidePrandtlnumbeCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TubesideviscocityatpipewallunitLabel = New System.Windows.Forms.Label()
        Me.TubesidedensityunitLabel = New System.Windows.Forms.Label()
        Me.TubesideviscocityunitLabel = New System.Windows.Forms.Label()
        Me.TubesidethermalconductivityunitLabel = New System.Windows.Forms.Label()
        Me.TubesidespecificgravityTextBox = New System.Windows.Forms.TextBox()
        Me.TubesideviscocityatpipewallTextBox = New System.Windows.Forms.TextBox()
        Me.TubesideFoulingfactorTextBox = New System.Windows.Forms.TextBox()
        Me.TubesidePrandtlnumberTextBox = New System.Windows.Forms.TextBox()
        Me.TubesidedensityTextBox = New System.Windows.Forms.TextBox()
        Me.TubesideviscocityTextBox = New System.Windows.Forms.TextBox()
        Me.TubesidethermalconductivityTextBox = New System.Windows.Forms.TextBox()
        Me.TubesidespecificheatcapacityunitLabel = New System.Windows.Forms.Label()
        Me.TubesidespecificheatcapacityTextBox = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.BackButton = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.MaximumtubesidepressuredropunitLabel = New System.Windows.Forms.Label()
        Me.systemoperatingpressureshellsideunitLabel = New System.Windows.Forms.Label()
        Me.ShellsidecriticalpressureunitLabel = New System.Windows.Forms.Label()
        Me.MaxtubesidePressureDropTextBox = New System.Windows.Forms.TextBox()
        Me.SystemOperatingpressureShellsideTextBox = New System.Windows.Forms.TextBox()
        Me.ShellsidecriticalpressureTextBox = New System.Windows.Forms.TextBox()
        Me.ProcesscomponentlocationTextBox = New System.Windows.Forms.TextBox()
        Me.HeatingcomponentlocationTextBox = New System.Windows.Forms.TextBox()
        Me.PhysicalstateofproductbacktocolumnTextBox = New System.Windows.Forms.TextBox()
        Me.BottomProductoutletfromTextBox = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Data5LoadButton = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.UoassTextBox = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GroupBox = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.TubepitchCheckBox = New System.Windows.Forms.CheckBox()
        Me.numberoftubesCheckBox = New System.Windows.Forms.CheckBox()
        Me.ThermalconductivityoftubematerialunitLabel = New System.Windows.Forms.Label()
        Me.TubethicknessunitLabel = New System.Windows.Forms.Label()
        Me.TubelengthunitLabel = New System.Windows.Forms.Label()
        Me.TubepitchunitLabel = New System.Windows.Forms.Label()
        Me.TubeinsidediameterLabel = New System.Windows.Forms.Label()
        Me.TubeoutsidediameterunitLabel = New System.Windows.Forms.Label()
        Me.BundlediameterunitLabel = New System.Windows.Forms.Label()
        Me.TubearrangementtriangularRadioButton = New System.Windows.Forms.RadioButton()
        Me.TubearrangementsquareRadioButton = New System.Windows.Forms.RadioButton()
        Me.numberoftubesTextBox = New System.Windows.Forms.TextBox()
        Me.ThermalconductivityoftubematerialTextBox = New System.Windows.Forms.TextBox()
        Me.TubematerialofconstructionTextBox = New System.Windows.Forms.TextBox()
        Me.TubethicknessTextBox = New System.Windows.Forms.TextBox()
        Me.TubelengthTextBox = New System.Windows.Forms.TextBox()
        Me.TubegaugeTextBox = New System.Windows.Forms.TextBox()
        Me.TubepitchTextBox = New System.Windows.Forms.TextBox()
        Me.TubeinsidediameterTextBox = New System.Windows.Forms.TextBox()
        Me.TubeoutsidediameterTextBox = New System.Windows.Forms.TextBox()
        Me.BundlediameterTextBox = New System.Windows.Forms.TextBox()
        Me.NooftubespassesTextBox = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.PalenSmallModifiedZuberCorrelationRadioButton = New System.Windows.Forms.RadioButton()
        Me.MostinskiRadioButton = New System.Windows.Forms.RadioButton()
        Me.ZuberRadioButton = New System.Windows.Forms.RadioButton()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.SchecifRefrigerantCheckBox = New System.Windows.Forms.CheckBox()
        Me.SborishanskiCorrelationRadioButton = New System.Windows.Forms.RadioButton()
        Me.SmostinskisCorrelationRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TenternusseltnumberTextBox = New System.Windows.Forms.TextBox()
        Me.TenternusseltnumberRadioButton = New System.Windows.Forms.RadioButton()
        Me.TGnielinskRadioButton = New System.Windows.Forms.RadioButton()
        Me.TkernRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Data8NextButton = New System.Windows.Forms.Button()
        Me.PleaseenterdutyLabel = New System.Windows.Forms.Label()
        Me.AmenddutyTextBox = New System.Windows.Forms.TextBox()
        Me.SenthalpyofvapouratinvisibleLabel = New System.Windows.Forms.Label()
        Me.SEnthalpyliquidatinvisibleLabel = New System.Windows.Forms.Label()
        Me.assumedoverallheattransfetuassunitLabel = New System.Windows.Forms.Label()
        Me.Fouling1Label = New System.Windows.Forms.Label()
        Me.ReboilerTypeLabel = New System.Windows.Forms.Label()
        Me.TEMA_KTypeLabel = New System.Windows.Forms.Label()
        Me.RearEndLabel = New System.Windows.Forms.Label()
        Me.ShellLabel = New System.Windows.Forms.Label()
        Me.FrontLabel = New System.Windows.Forms.Label()
        Me.RecommendationLabel = New System.Windows.Forms.Label()
        Me.TubelengthCheckBox = New System.Windows.Forms.CheckBox()
        Me.AmendDutyCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.FreeboardunitLabel = New System.Windows.Forms.Label()
        Me.ClearenceTubeBundletoLLevelunitLabel = New System.Windows.Forms.Label()
        Me.ReducHtoLlevelUnitLabel = New System.Windows.Forms.Label()
        Me.RedShelldiamunitlabel = New System.Windows.Forms.Label()
        Me.freeboardfbrecommendrangeTextBox = New System.Windows.Forms.TextBox()
        Me.clearencebetweentubebundletoliquidlevelTextBox = New System.Windows.Forms.TextBox()
        Me.reduceheighttoliquidlevelhfactorTextBox = New System.Windows.Forms.TextBox()
        Me.reduceshelldiameterfactorTextBox = New System.Windows.Forms.TextBox()
        Me.maximumnumberofiterationsTextBox = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.IterationsettingresetButton = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.openfouling2Label = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TubeHeatTransferCoeTextBox = New System.Windows.Forms.TextBox()
        Me.HeatTransferCoeUnitLabel = New System.Windows.Forms.Label()
        Me.EnterHeatTransferCoefficientRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TubeSideLatentHeatUnitLabel = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabP1 = New System.Windows.Forms.TabPage()
        Me.TabP4 = New System.Windows.Forms.TabPage()
        Me.TabP3 = New System.Windows.Forms.TabPage()
        Me.TabP2 = New System.Windows.Forms.TabPage()
        Me.TabP6 = New System.Windows.Forms.TabPage()
        Me.TabP7 = New System.Windows.Forms.TabPage()
        Me.TabP8 = New System.Windows.Forms.TabPage()
        Me.TabP9 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FrontendstationaryheadComboBox = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.rearendstationaryheadComboBox = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NextButton = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.WPictureBox = New System.Windows.Forms.PictureBox()
        Me.CPictureBox = New System.Windows.Forms.PictureBox()
        Me.KPictureBox = New System.Windows.Forms.PictureBox()
        Me.APictureBox = New System.Windows.Forms.PictureBox()
        Me.BPictureBox = New System.Windows.Forms.PictureBox()
        Me.TPictureBox = New System.Windows.Forms.PictureBox()
        Me.SPictureBox = New System.Windows.Forms.PictureBox()
        Me.PPictureBox = New System.Windows.Forms.PictureBox()
        Me.NPictureBox = New System.Windows.Forms.PictureBox()
        Me.MPictureBox = New System.Windows.Forms.PictureBox()
        Me.LPictureBox = New System.Windows.Forms.PictureBox()
        Me.UPictureBox = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ComponentTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SenterlatentheatdataRadioButton = New System.Windows.Forms.RadioButton()
        Me.SenterenthalpydataRadioButton = New System.Windows.Forms.RadioButton()
        Me.ScheckifthecomponentisamixtureCheckBox = New System.Windows.Forms.CheckBox()
        Me.SvapourmassflowrateLabel = New System.Windows.Forms.Label()
        Me.SvapourmassflowrateTextBox = New System.Windows.Forms.TextBox()
        Me.SvapourmassflowCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.SisithermalCheckBox = New System.Windows.Forms.CheckBox()
        Me.Stemperatureoutunit = New System.Windows.Forms.Label()
        Me.Stemperatureinunit = New System.Windows.Forms.Label()
        Me.STemperatureoutTextBox = New System.Windows.Forms.TextBox()
        Me.STemperatureinTextBox = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.SenthalpyofvapouratLabel = New System.Windows.Forms.Label()
        Me.SenthalpyofvapouratTextBox = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.SenthalpyofliquidatLabel = New System.Windows.Forms.Label()
        Me.SenthalpyuofliquidatTextBox = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.slatentheatunitLabel = New System.Windows.Forms.Label()
        Me.SlatentheatTextBox = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.SboilingpointLabel = New System.Windows.Forms.Label()
        Me.SboilingpointextBox = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.SChecktoCalculateprandtlnumberCheckBox = New System.Windows.Forms.CheckBox()
        Me.TubeSideLatentHeatTextBox = New System.Windows.Forms.TextBox()
        Me.TubeSideEnthalpyRadioButton = New System.Windows.Forms.RadioButton()
        Me.TubeSideLatentHeatRadioButton = New System.Windows.Forms.RadioButton()
        Me.SquareArrPictureBox = New System.Windows.Forms.PictureBox()
        Me.TriangularArrPictureBox = New System.Windows.Forms.PictureBox()
        Me.CLTextBox = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.CLUnitLabel = New System.Windows.Forms.Label()
        Me.EstimateTwCheckBox = New System.Windows.Forms.CheckBox()
        Me.TwTextBox = New System.Windows.Forms.TextBox()
        Me.TwLabel = New System.Windows.Forms.Label()
        Me.TabP5 = New System.Windows.Forms.TabPage()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.TwUnitLabel = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.AdditionalInfoCheckBox = New System.Windows.Forms.CheckBox()
        Me.PsatTextBox = New System.Windows.Forms.TextBox()
        Me.VapPressureTextBox = New System.Windows.Forms.TextBox()
        Me.PsatUnitLabel = New System.Windows.Forms.Label()
        Me.VapPressureUnitLabel = New System.Windows.Forms.Label()
        Me.PsatLabel = New System.Windows.Forms.Label()
        Me.VapPressureLabel = New System.Windows.Forms.Label()
        Me.TsatTextBox = New System.Windows.Forms.TextBox()
        Me.TsatUnitLabel = New System.Windows.Forms.Label()
        Me.TsatLabel = New System.Windows.Forms.Label()
        Me.ForsterZuberRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CooperCorrelationRadioButton = New System.Windows.Forms.RadioButton()
        Me.MolWtTextBox = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.OverdesignTextBox = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.UwithinTextBox = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.ReloadSettingsButton = New System.Windows.Forms.Button()
        Me.SettingsButton = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.ShellEnterHTCRadioButton = New System.Windows.Forms.RadioButton()
        Me.ShellEnterHTCUnitLabel = New System.Windows.Forms.Label()
        Me.ShellEnterHTCTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.WeirHtTextBox = New System.Windows.Forms.TextBox()
        Me.WeirHtUnitLabel = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.InstalledCheckBox = New System.Windows.Forms.CheckBox()
        Me.DemoLabel = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        CType(Me.WPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.APictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SquareArrPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TriangularArrPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabP1.SuspendLayout()
        Me.TabP2.SuspendLayout()
        Me.TabP3.SuspendLayout()
        Me.TabP4.SuspendLayout()
        Me.TabP5.SuspendLayout()
        Me.TabP6.SuspendLayout()
        Me.TabP7.SuspendLayout()
        Me.TabP8.SuspendLayout()
        Me.TabP9.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(480, 18)
        Me.Label1.Text = "Choose the stationary heads of the kettle reboiler (TEMA designation)."
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 18)
        Me.Label2.Text = "Front end stationary head:"
        '
        'FrontendstationaryheadComboBox
        '
        Me.FrontendstationaryheadComboBox.Location = New System.Drawing.Point(176, 37)
        Me.FrontendstationaryheadComboBox.Name = "FrontendstationaryheadComboBox"
        Me.FrontendstationaryheadComboBox.Size = New System.Drawing.Size(200, 21)
        Me.FrontendstationaryheadComboBox.Items.AddRange(New Object() {"TEMA - A type", "TEMA - B type", "TEMA - C type"})
        '
        'FrontLabel
        '
        Me.FrontLabel.Location = New System.Drawing.Point(10, 67)
        Me.FrontLabel.Name = "FrontLabel"
        Me.FrontLabel.Size = New System.Drawing.Size(480, 18)
        Me.FrontLabel.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 18)
        Me.Label3.Text = "Shell:"
        '
        'ShellLabel
        '
        Me.ShellLabel.Location = New System.Drawing.Point(176, 94)
        Me.ShellLabel.Name = "ShellLabel"
        Me.ShellLabel.Size = New System.Drawing.Size(240, 18)
        Me.ShellLabel.Text = "KETTLE TYPE REBOILER"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 121)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(160, 18)
        Me.Label4.Text = "TEMA shell type:"
        '
        'TEMA_KTypeLabel
        '
        Me.TEMA_KTypeLabel.Location = New System.Drawing.Point(176, 121)
        Me.TEMA_KTypeLabel.Name = "TEMA_KTypeLabel"
        Me.TEMA_KTypeLabel.Size = New System.Drawing.Size(240, 18)
        Me.TEMA_KTypeLabel.Text = "TEMA - K type"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 18)
        Me.Label5.Text = "Rear end head:"
        '
        'rearendstationaryheadComboBox
        '
        Me.rearendstationaryheadComboBox.Location = New System.Drawing.Point(176, 145)
        Me.rearendstationaryheadComboBox.Name = "rearendstationaryheadComboBox"
        Me.rearendstationaryheadComboBox.Size = New System.Drawing.Size(200, 21)
        Me.rearendstationaryheadComboBox.Items.AddRange(New Object() {"TEMA - L type", "TEMA - M type", "TEMA - N type", "TEMA - P type", "TEMA - S type", "TEMA - T type", "TEMA - U type", "TEMA - W type"})
        '
        'RearEndLabel
        '
        Me.RearEndLabel.Location = New System.Drawing.Point(10, 175)
        Me.RearEndLabel.Name = "RearEndLabel"
        Me.RearEndLabel.Size = New System.Drawing.Size(480, 18)
        Me.RearEndLabel.Text = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 202)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 18)
        Me.Label6.Text = "Reboiler type:"
        '
        'ReboilerTypeLabel
        '
        Me.ReboilerTypeLabel.Location = New System.Drawing.Point(176, 202)
        Me.ReboilerTypeLabel.Name = "ReboilerTypeLabel"
        Me.ReboilerTypeLabel.Size = New System.Drawing.Size(240, 18)
        Me.ReboilerTypeLabel.Text = "Kettle reboiler"
        '
        'APictureBox
        '
        Me.APictureBox.Location = New System.Drawing.Point(520, 20)
        Me.APictureBox.Name = "APictureBox"
        Me.APictureBox.Size = New System.Drawing.Size(120, 90)
        Me.APictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.APictureBox.Image = CType(resources.GetObject("APictureBox.Image"), System.Drawing.Image)
        Me.APictureBox.Visible = False
        '
        'BPictureBox
        '
        Me.BPictureBox.Location = New System.Drawing.Point(520, 20)
        Me.BPictureBox.Name = "BPictureBox"
        Me.BPictureBox.Size = New System.Drawing.Size(120, 90)
        Me.BPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BPictureBox.Image = CType(resources.GetObject("BPictureBox.Image"), System.Drawing.Image)
        Me.BPictureBox.Visible = False
        '
        'CPictureBox
        '
        Me.CPictureBox.Location = New System.Drawing.Point(520, 20)
        Me.CPictureBox.Name = "CPictureBox"
        Me.CPictureBox.Size = New System.Drawing.Size(120, 90)
        Me.CPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.CPictureBox.Image = CType(resources.GetObject("CPictureBox.Image"), System.Drawing.Image)
        Me.CPictureBox.Visible = False
        '
        'KPictureBox
        '
        Me.KPictureBox.Location = New System.Drawing.Point(650, 20)
        Me.KPictureBox.Name = "KPictureBox"
        Me.KPictureBox.Size = New System.Drawing.Size(120, 90)
        Me.KPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.KPictureBox.Image = CType(resources.GetObject("KPictureBox.Image"), System.Drawing.Image)
        '
        'LPictureBox
        '
        Me.LPictureBox.Location = New System.Drawing.Point(780, 20)
        Me.LPictureBox.Name = "LPictureBox"
        Me.LPictureBox.Size = New System.Drawing.Size(120, 90)
        Me.LPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LPictureBox.Image = CType(resources.GetObject("LPictureBox.Image"), System.Drawing.Image)
        Me.LPictureBox.Visible = False
        '
        'MPictureBox
        '
        Me.MPictureBox.Location = New System.Drawing.Point(780, 20)
        Me.MPictureBox.Name = "MPictureBox"
        Me.MPictureBox.Size = New System.Drawing.Size(120, 90)
        Me.MPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.MPictureBox.Image = CType(resources.GetObject("MPictureBox.Image"), System.Drawing.Image)
        Me.MPictureBox.Visible = False
        '
        'NPictureBox
        '
        Me.NPictureBox.Location = New System.Drawing.Point(780, 20)
        Me.NPictureBox.Name = "NPictureBox"
        Me.NPictureBox.Size = New System.Drawing.Size(120, 90)
        Me.NPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.NPictureBox.Image = CType(resources.GetObject("NPictureBox.Image"), System.Drawing.Image)
        Me.NPictureBox.Visible = False
        '
        'PPictureBox
        '
        Me.PPictureBox.Location = New System.Drawing.Point(780, 20)
        Me.PPictureBox.Name = "PPictureBox"
        Me.PPictureBox.Size = New System.Drawing.Size(120, 90)
        Me.PPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PPictureBox.Image = CType(resources.GetObject("PPictureBox.Image"), System.Drawing.Image)
        Me.PPictureBox.Visible = False
        '
        'SPictureBox
        '
        Me.SPictureBox.Location = New System.Drawing.Point(780, 20)
        Me.SPictureBox.Name = "SPictureBox"
        Me.SPictureBox.Size = New System.Drawing.Size(120, 90)
        Me.SPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.SPictureBox.Image = CType(resources.GetObject("SPictureBox.Image"), System.Drawing.Image)
        Me.SPictureBox.Visible = False
        '
        'TPictureBox
        '
        Me.TPictureBox.Location = New System.Drawing.Point(780, 20)
        Me.TPictureBox.Name = "TPictureBox"
        Me.TPictureBox.Size = New System.Drawing.Size(120, 90)
        Me.TPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.TPictureBox.Image = CType(resources.GetObject("TPictureBox.Image"), System.Drawing.Image)
        Me.TPictureBox.Visible = False
        '
        'UPictureBox
        '
        Me.UPictureBox.Location = New System.Drawing.Point(780, 20)
        Me.UPictureBox.Name = "UPictureBox"
        Me.UPictureBox.Size = New System.Drawing.Size(120, 90)
        Me.UPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.UPictureBox.Image = CType(resources.GetObject("UPictureBox.Image"), System.Drawing.Image)
        Me.UPictureBox.Visible = False
        '
        'WPictureBox
        '
        Me.WPictureBox.Location = New System.Drawing.Point(780, 20)
        Me.WPictureBox.Name = "WPictureBox"
        Me.WPictureBox.Size = New System.Drawing.Size(120, 90)
        Me.WPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.WPictureBox.Image = CType(resources.GetObject("WPictureBox.Image"), System.Drawing.Image)
        Me.WPictureBox.Visible = False
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(10, 23)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(260, 18)
        Me.Label41.Text = "Critical pressure (shell side):"
        '
        'ShellsidecriticalpressureTextBox
        '
        Me.ShellsidecriticalpressureTextBox.Location = New System.Drawing.Point(276, 20)
        Me.ShellsidecriticalpressureTextBox.Name = "ShellsidecriticalpressureTextBox"
        Me.ShellsidecriticalpressureTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'ShellsidecriticalpressureunitLabel
        '
        Me.ShellsidecriticalpressureunitLabel.Location = New System.Drawing.Point(372, 23)
        Me.ShellsidecriticalpressureunitLabel.Name = "ShellsidecriticalpressureunitLabel"
        Me.ShellsidecriticalpressureunitLabel.Size = New System.Drawing.Size(90, 18)
        Me.ShellsidecriticalpressureunitLabel.Text = ""
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(10, 50)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(260, 18)
        Me.Label42.Text = "Operating pressure (shell side):"
        '
        'SystemOperatingpressureShellsideTextBox
        '
        Me.SystemOperatingpressureShellsideTextBox.Location = New System.Drawing.Point(276, 47)
        Me.SystemOperatingpressureShellsideTextBox.Name = "SystemOperatingpressureShellsideTextBox"
        Me.SystemOperatingpressureShellsideTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'systemoperatingpressureshellsideunitLabel
        '
        Me.systemoperatingpressureshellsideunitLabel.Location = New System.Drawing.Point(372, 50)
        Me.systemoperatingpressureshellsideunitLabel.Name = "systemoperatingpressureshellsideunitLabel"
        Me.systemoperatingpressureshellsideunitLabel.Size = New System.Drawing.Size(90, 18)
        Me.systemoperatingpressureshellsideunitLabel.Text = ""
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(10, 77)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(260, 18)
        Me.Label43.Text = "Maximum pressure drop (tube side):"
        '
        'MaxtubesidePressureDropTextBox
        '
        Me.MaxtubesidePressureDropTextBox.Location = New System.Drawing.Point(276, 74)
        Me.MaxtubesidePressureDropTextBox.Name = "MaxtubesidePressureDropTextBox"
        Me.MaxtubesidePressureDropTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'MaximumtubesidepressuredropunitLabel
        '
        Me.MaximumtubesidepressuredropunitLabel.Location = New System.Drawing.Point(372, 77)
        Me.MaximumtubesidepressuredropunitLabel.Name = "MaximumtubesidepressuredropunitLabel"
        Me.MaximumtubesidepressuredropunitLabel.Size = New System.Drawing.Size(90, 18)
        Me.MaximumtubesidepressuredropunitLabel.Text = ""
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(10, 104)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(260, 18)
        Me.Label44.Text = "Process component comes from:"
        '
        'ProcesscomponentlocationTextBox
        '
        Me.ProcesscomponentlocationTextBox.Location = New System.Drawing.Point(276, 101)
        Me.ProcesscomponentlocationTextBox.Name = "ProcesscomponentlocationTextBox"
        Me.ProcesscomponentlocationTextBox.Size = New System.Drawing.Size(300, 20)
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(10, 131)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(260, 18)
        Me.Label45.Text = "Heating component comes from:"
        '
        'HeatingcomponentlocationTextBox
        '
        Me.HeatingcomponentlocationTextBox.Location = New System.Drawing.Point(276, 128)
        Me.HeatingcomponentlocationTextBox.Name = "HeatingcomponentlocationTextBox"
        Me.HeatingcomponentlocationTextBox.Size = New System.Drawing.Size(300, 20)
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(10, 158)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(260, 18)
        Me.Label46.Text = "Product returns to the column as:"
        '
        'PhysicalstateofproductbacktocolumnTextBox
        '
        Me.PhysicalstateofproductbacktocolumnTextBox.Location = New System.Drawing.Point(276, 155)
        Me.PhysicalstateofproductbacktocolumnTextBox.Name = "PhysicalstateofproductbacktocolumnTextBox"
        Me.PhysicalstateofproductbacktocolumnTextBox.Size = New System.Drawing.Size(300, 20)
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(10, 185)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(260, 18)
        Me.Label47.Text = "Bottom product outlet from:"
        '
        'BottomProductoutletfromTextBox
        '
        Me.BottomProductoutletfromTextBox.Location = New System.Drawing.Point(276, 182)
        Me.BottomProductoutletfromTextBox.Name = "BottomProductoutletfromTextBox"
        Me.BottomProductoutletfromTextBox.Size = New System.Drawing.Size(300, 20)
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.ShellsidecriticalpressureTextBox)
        Me.GroupBox5.Controls.Add(Me.ShellsidecriticalpressureunitLabel)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.SystemOperatingpressureShellsideTextBox)
        Me.GroupBox5.Controls.Add(Me.systemoperatingpressureshellsideunitLabel)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.MaxtubesidePressureDropTextBox)
        Me.GroupBox5.Controls.Add(Me.MaximumtubesidepressuredropunitLabel)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.ProcesscomponentlocationTextBox)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.HeatingcomponentlocationTextBox)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.PhysicalstateofproductbacktocolumnTextBox)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.BottomProductoutletfromTextBox)
        Me.GroupBox5.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(620, 214)
        Me.GroupBox5.Text = "Pressures and connections"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 258)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(150, 24)
        Me.Button1.Text = "Reboiler Specs Database"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(10, 23)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(160, 18)
        Me.Label30.Text = "Tube side component:"
        '
        'TubesidecomponentTextBox
        '
        Me.TubesidecomponentTextBox.Location = New System.Drawing.Point(176, 20)
        Me.TubesidecomponentTextBox.Name = "TubesidecomponentTextBox"
        Me.TubesidecomponentTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(10, 50)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(160, 18)
        Me.Label31.Text = "Physical state:"
        '
        'Tubesidephysicalestatedata3ComboBox
        '
        Me.Tubesidephysicalestatedata3ComboBox.Location = New System.Drawing.Point(176, 47)
        Me.Tubesidephysicalestatedata3ComboBox.Name = "Tubesidephysicalestatedata3ComboBox"
        Me.Tubesidephysicalestatedata3ComboBox.Size = New System.Drawing.Size(200, 21)
        Me.Tubesidephysicalestatedata3ComboBox.Items.AddRange(New Object() {"Liquid", "Condensing vapour"})
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(10, 77)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(160, 18)
        Me.Label32.Text = "Inlet temperature:"
        '
        'TubesidetemperatureinTextBox
        '
        Me.TubesidetemperatureinTextBox.Location = New System.Drawing.Point(176, 74)
        Me.TubesidetemperatureinTextBox.Name = "TubesidetemperatureinTextBox"
        Me.TubesidetemperatureinTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'TubesidetemperatureinunitLabel
        '
        Me.TubesidetemperatureinunitLabel.Location = New System.Drawing.Point(272, 77)
        Me.TubesidetemperatureinunitLabel.Name = "TubesidetemperatureinunitLabel"
        Me.TubesidetemperatureinunitLabel.Size = New System.Drawing.Size(90, 18)
        Me.TubesidetemperatureinunitLabel.Text = ""
        '
        'TubesideIsothermalCheckBox
        '
        Me.TubesideIsothermalCheckBox.AutoSize = True
        Me.TubesideIsothermalCheckBox.Location = New System.Drawing.Point(368, 74)
        Me.TubesideIsothermalCheckBox.Size = New System.Drawing.Size(81, 17)
        Me.TubesideIsothermalCheckBox.Name = "TubesideIsothermalCheckBox"
        Me.TubesideIsothermalCheckBox.Text = "Isothermal"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(10, 104)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(160, 18)
        Me.Label33.Text = "Outlet temperature:"
        '
        'TubesidetemperatureoutTextBox
        '
        Me.TubesidetemperatureoutTextBox.Location = New System.Drawing.Point(176, 101)
        Me.TubesidetemperatureoutTextBox.Name = "TubesidetemperatureoutTextBox"
        Me.TubesidetemperatureoutTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'tubesidetemperatureoutunitLabel
        '
        Me.tubesidetemperatureoutunitLabel.Location = New System.Drawing.Point(272, 104)
        Me.tubesidetemperatureoutunitLabel.Name = "tubesidetemperatureoutunitLabel"
        Me.tubesidetemperatureoutunitLabel.Size = New System.Drawing.Size(90, 18)
        Me.tubesidetemperatureoutunitLabel.Text = ""
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(10, 131)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(160, 18)
        Me.Label34.Text = "Mass flow rate:"
        '
        'TubesidemassflowrateTextBox
        '
        Me.TubesidemassflowrateTextBox.Location = New System.Drawing.Point(176, 128)
        Me.TubesidemassflowrateTextBox.Name = "TubesidemassflowrateTextBox"
        Me.TubesidemassflowrateTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'TubesidemassflowrateunitLabel
        '
        Me.TubesidemassflowrateunitLabel.Location = New System.Drawing.Point(272, 131)
        Me.TubesidemassflowrateunitLabel.Name = "TubesidemassflowrateunitLabel"
        Me.TubesidemassflowrateunitLabel.Size = New System.Drawing.Size(90, 18)
        Me.TubesidemassflowrateunitLabel.Text = ""
        '
        'TubesidemassflowratecalculateCheckBox
        '
        Me.TubesidemassflowratecalculateCheckBox.AutoSize = True
        Me.TubesidemassflowratecalculateCheckBox.Location = New System.Drawing.Point(368, 128)
        Me.TubesidemassflowratecalculateCheckBox.Size = New System.Drawing.Size(124, 17)
        Me.TubesidemassflowratecalculateCheckBox.Name = "TubesidemassflowratecalculateCheckBox"
        Me.TubesidemassflowratecalculateCheckBox.Text = "Check to calculate"
        '
        'TubeSideLatentHeatRadioButton
        '
        Me.TubeSideLatentHeatRadioButton.AutoSize = True
        Me.TubeSideLatentHeatRadioButton.Location = New System.Drawing.Point(10, 155)
        Me.TubeSideLatentHeatRadioButton.Size = New System.Drawing.Size(89, 17)
        Me.TubeSideLatentHeatRadioButton.Name = "TubeSideLatentHeatRadioButton"
        Me.TubeSideLatentHeatRadioButton.Text = "Latent heat:"
        Me.TubeSideLatentHeatRadioButton.Enabled = False
        '
        'TubeSideLatentHeatTextBox
        '
        Me.TubeSideLatentHeatTextBox.Location = New System.Drawing.Point(124, 155)
        Me.TubeSideLatentHeatTextBox.Name = "TubeSideLatentHeatTextBox"
        Me.TubeSideLatentHeatTextBox.Size = New System.Drawing.Size(90, 20)
        Me.TubeSideLatentHeatTextBox.Enabled = False
        '
        'TubeSideLatentHeatUnitLabel
        '
        Me.TubeSideLatentHeatUnitLabel.Location = New System.Drawing.Point(220, 158)
        Me.TubeSideLatentHeatUnitLabel.Name = "TubeSideLatentHeatUnitLabel"
        Me.TubeSideLatentHeatUnitLabel.Size = New System.Drawing.Size(90, 18)
        Me.TubeSideLatentHeatUnitLabel.Text = ""
        Me.TubeSideLatentHeatUnitLabel.Enabled = False
        '
        'TubeSideEnthalpyRadioButton
        '
        Me.TubeSideEnthalpyRadioButton.AutoSize = True
        Me.TubeSideEnthalpyRadioButton.Location = New System.Drawing.Point(10, 182)
        Me.TubeSideEnthalpyRadioButton.Size = New System.Drawing.Size(162, 17)
        Me.TubeSideEnthalpyRadioButton.Name = "TubeSideEnthalpyRadioButton"
        Me.TubeSideEnthalpyRadioButton.Text = "Enthalpy at mean temp.:"
        Me.TubeSideEnthalpyRadioButton.Enabled = False
        '
        'TubesideenthalpyatmeantemperatureTextBox
        '
        Me.TubesideenthalpyatmeantemperatureTextBox.Location = New System.Drawing.Point(201, 182)
        Me.TubesideenthalpyatmeantemperatureTextBox.Name = "TubesideenthalpyatmeantemperatureTextBox"
        Me.TubesideenthalpyatmeantemperatureTextBox.Size = New System.Drawing.Size(90, 20)
        Me.TubesideenthalpyatmeantemperatureTextBox.Enabled = False
        '
        'TubesideenthalpyatmeaentemperatureunitLabel
        '
        Me.TubesideenthalpyatmeaentemperatureunitLabel.Location = New System.Drawing.Point(297, 185)
        Me.TubesideenthalpyatmeaentemperatureunitLabel.Name = "TubesideenthalpyatmeaentemperatureunitLabel"
        Me.TubesideenthalpyatmeaentemperatureunitLabel.Size = New System.Drawing.Size(90, 18)
        Me.TubesideenthalpyatmeaentemperatureunitLabel.Text = ""
        Me.TubesideenthalpyatmeaentemperatureunitLabel.Enabled = False
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(10, 212)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(160, 18)
        Me.Label35.Text = "Specific heat capacity:"
        '
        'TubesidespecificheatcapacityTextBox
        '
        Me.TubesidespecificheatcapacityTextBox.Location = New System.Drawing.Point(176, 209)
        Me.TubesidespecificheatcapacityTextBox.Name = "TubesidespecificheatcapacityTextBox"
        Me.TubesidespecificheatcapacityTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'TubesidespecificheatcapacityunitLabel
        '
        Me.TubesidespecificheatcapacityunitLabel.Location = New System.Drawing.Point(272, 212)
        Me.TubesidespecificheatcapacityunitLabel.Name = "TubesidespecificheatcapacityunitLabel"
        Me.TubesidespecificheatcapacityunitLabel.Size = New System.Drawing.Size(90, 18)
        Me.TubesidespecificheatcapacityunitLabel.Text = ""
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(10, 239)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(160, 18)
        Me.Label37.Text = "Thermal conductivity:"
        '
        'TubesidethermalconductivityTextBox
        '
        Me.TubesidethermalconductivityTextBox.Location = New System.Drawing.Point(176, 236)
        Me.TubesidethermalconductivityTextBox.Name = "TubesidethermalconductivityTextBox"
        Me.TubesidethermalconductivityTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'TubesidethermalconductivityunitLabel
        '
        Me.TubesidethermalconductivityunitLabel.Location = New System.Drawing.Point(272, 239)
        Me.TubesidethermalconductivityunitLabel.Name = "TubesidethermalconductivityunitLabel"
        Me.TubesidethermalconductivityunitLabel.Size = New System.Drawing.Size(90, 18)
        Me.TubesidethermalconductivityunitLabel.Text = ""
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(10, 266)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(160, 18)
        Me.Label38.Text = "Viscosity:"
        '
        'TubesideviscocityTextBox
        '
        Me.TubesideviscocityTextBox.Location = New System.Drawing.Point(176, 263)
        Me.TubesideviscocityTextBox.Name = "TubesideviscocityTextBox"
        Me.TubesideviscocityTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'TubesideviscocityunitLabel
        '
        Me.TubesideviscocityunitLabel.Location = New System.Drawing.Point(272, 266)
        Me.TubesideviscocityunitLabel.Name = "TubesideviscocityunitLabel"
        Me.TubesideviscocityunitLabel.Size = New System.Drawing.Size(90, 18)
        Me.TubesideviscocityunitLabel.Text = ""
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(10, 293)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(160, 18)
        Me.Label39.Text = "Density:"
        '
        'TubesidedensityTextBox
        '
        Me.TubesidedensityTextBox.Location = New System.Drawing.Point(176, 290)
        Me.TubesidedensityTextBox.Name = "TubesidedensityTextBox"
        Me.TubesidedensityTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'TubesidedensityunitLabel
        '
        Me.TubesidedensityunitLabel.Location = New System.Drawing.Point(272, 293)
        Me.TubesidedensityunitLabel.Name = "TubesidedensityunitLabel"
        Me.TubesidedensityunitLabel.Size = New System.Drawing.Size(90, 18)
        Me.TubesidedensityunitLabel.Text = ""
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(10, 320)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(160, 18)
        Me.Label40.Text = "Prandtl number:"
        '
        'TubesidePrandtlnumberTextBox
        '
        Me.TubesidePrandtlnumberTextBox.Location = New System.Drawing.Point(176, 317)
        Me.TubesidePrandtlnumberTextBox.Name = "TubesidePrandtlnumberTextBox"
        Me.TubesidePrandtlnumberTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(272, 320)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(90, 18)
        Me.Label49.Text = "-"
        '
        'TubesidePrandtlnumbeCheckBox
        '
        Me.TubesidePrandtlnumbeCheckBox.AutoSize = True
        Me.TubesidePrandtlnumbeCheckBox.Location = New System.Drawing.Point(368, 317)
        Me.TubesidePrandtlnumbeCheckBox.Size = New System.Drawing.Size(124, 17)
        Me.TubesidePrandtlnumbeCheckBox.Name = "TubesidePrandtlnumbeCheckBox"
        Me.TubesidePrandtlnumbeCheckBox.Text = "Check to calculate"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(10, 347)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(160, 18)
        Me.Label50.Text = "Fouling factor:"
        '
        'TubesideFoulingfactorTextBox
        '
        Me.TubesideFoulingfactorTextBox.Location = New System.Drawing.Point(176, 344)
        Me.TubesideFoulingfactorTextBox.Name = "TubesideFoulingfactorTextBox"
        Me.TubesideFoulingfactorTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'TubesidefoulingfactorunitLabel
        '
        Me.TubesidefoulingfactorunitLabel.Location = New System.Drawing.Point(272, 347)
        Me.TubesidefoulingfactorunitLabel.Name = "TubesidefoulingfactorunitLabel"
        Me.TubesidefoulingfactorunitLabel.Size = New System.Drawing.Size(90, 18)
        Me.TubesidefoulingfactorunitLabel.Text = ""
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(10, 374)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(160, 18)
        Me.Label51.Text = "Viscosity at pipe wall:"
        '
        'TubesideviscocityatpipewallTextBox
        '
        Me.TubesideviscocityatpipewallTextBox.Location = New System.Drawing.Point(176, 371)
        Me.TubesideviscocityatpipewallTextBox.Name = "TubesideviscocityatpipewallTextBox"
        Me.TubesideviscocityatpipewallTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'TubesideviscocityatpipewallunitLabel
        '
        Me.TubesideviscocityatpipewallunitLabel.Location = New System.Drawing.Point(272, 374)
        Me.TubesideviscocityatpipewallunitLabel.Name = "TubesideviscocityatpipewallunitLabel"
        Me.TubesideviscocityatpipewallunitLabel.Size = New System.Drawing.Size(90, 18)
        Me.TubesideviscocityatpipewallunitLabel.Text = ""
        '
        'TubesideIgnoreviscCheckBox
        '
        Me.TubesideIgnoreviscCheckBox.AutoSize = True
        Me.TubesideIgnoreviscCheckBox.Location = New System.Drawing.Point(368, 371)
        Me.TubesideIgnoreviscCheckBox.Size = New System.Drawing.Size(219, 17)
        Me.TubesideIgnoreviscCheckBox.Name = "TubesideIgnoreviscCheckBox"
        Me.TubesideIgnoreviscCheckBox.Text = "Ignore the wall viscosity correction"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(10, 401)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(160, 18)
        Me.Label52.Text = "Specific gravity:"
        '
        'TubesidespecificgravityTextBox
        '
        Me.TubesidespecificgravityTextBox.Location = New System.Drawing.Point(176, 398)
        Me.TubesidespecificgravityTextBox.Name = "TubesidespecificgravityTextBox"
        Me.TubesidespecificgravityTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(272, 401)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(90, 18)
        Me.Label53.Text = "-"
        '
        'TubesidespecificgravityCheckBox
        '
        Me.TubesidespecificgravityCheckBox.AutoSize = True
        Me.TubesidespecificgravityCheckBox.Location = New System.Drawing.Point(368, 398)
        Me.TubesidespecificgravityCheckBox.Size = New System.Drawing.Size(124, 17)
        Me.TubesidespecificgravityCheckBox.Name = "TubesidespecificgravityCheckBox"
        Me.TubesidespecificgravityCheckBox.Text = "Check to calculate"
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(10, 428)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(400, 18)
        Me.Label54.Text = "Checked values are calculated from the other data."
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(416, 428)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(400, 18)
        Me.Label55.Text = "Latent heat or enthalpy applies to a condensing vapour."
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.TubesidecomponentTextBox)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.Tubesidephysicalestatedata3ComboBox)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.TubesidetemperatureinTextBox)
        Me.GroupBox4.Controls.Add(Me.TubesidetemperatureinunitLabel)
        Me.GroupBox4.Controls.Add(Me.TubesideIsothermalCheckBox)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.TubesidetemperatureoutTextBox)
        Me.GroupBox4.Controls.Add(Me.tubesidetemperatureoutunitLabel)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.TubesidemassflowrateTextBox)
        Me.GroupBox4.Controls.Add(Me.TubesidemassflowrateunitLabel)
        Me.GroupBox4.Controls.Add(Me.TubesidemassflowratecalculateCheckBox)
        Me.GroupBox4.Controls.Add(Me.TubeSideLatentHeatRadioButton)
        Me.GroupBox4.Controls.Add(Me.TubeSideLatentHeatTextBox)
        Me.GroupBox4.Controls.Add(Me.TubeSideLatentHeatUnitLabel)
        Me.GroupBox4.Controls.Add(Me.TubeSideEnthalpyRadioButton)
        Me.GroupBox4.Controls.Add(Me.TubesideenthalpyatmeantemperatureTextBox)
        Me.GroupBox4.Controls.Add(Me.TubesideenthalpyatmeaentemperatureunitLabel)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.TubesidespecificheatcapacityTextBox)
        Me.GroupBox4.Controls.Add(Me.TubesidespecificheatcapacityunitLabel)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.TubesidethermalconductivityTextBox)
        Me.GroupBox4.Controls.Add(Me.TubesidethermalconductivityunitLabel)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.TubesideviscocityTextBox)
        Me.GroupBox4.Controls.Add(Me.TubesideviscocityunitLabel)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.TubesidedensityTextBox)
        Me.GroupBox4.Controls.Add(Me.TubesidedensityunitLabel)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.TubesidePrandtlnumberTextBox)
        Me.GroupBox4.Controls.Add(Me.Label49)
        Me.GroupBox4.Controls.Add(Me.TubesidePrandtlnumbeCheckBox)
        Me.GroupBox4.Controls.Add(Me.Label50)
        Me.GroupBox4.Controls.Add(Me.TubesideFoulingfactorTextBox)
        Me.GroupBox4.Controls.Add(Me.TubesidefoulingfactorunitLabel)
        Me.GroupBox4.Controls.Add(Me.Label51)
        Me.GroupBox4.Controls.Add(Me.TubesideviscocityatpipewallTextBox)
        Me.GroupBox4.Controls.Add(Me.TubesideviscocityatpipewallunitLabel)
        Me.GroupBox4.Controls.Add(Me.TubesideIgnoreviscCheckBox)
        Me.GroupBox4.Controls.Add(Me.Label52)
        Me.GroupBox4.Controls.Add(Me.TubesidespecificgravityTextBox)
        Me.GroupBox4.Controls.Add(Me.Label53)
        Me.GroupBox4.Controls.Add(Me.TubesidespecificgravityCheckBox)
        Me.GroupBox4.Controls.Add(Me.Label54)
        Me.GroupBox4.Controls.Add(Me.Label55)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(960, 457)
        Me.GroupBox4.Text = "Tube side (heating medium)"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(10, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 18)
        Me.Label7.Text = "Component:"
        '
        'ComponentTextBox
        '
        Me.ComponentTextBox.Location = New System.Drawing.Point(126, 20)
        Me.ComponentTextBox.Name = "ComponentTextBox"
        Me.ComponentTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(332, 18)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 24)
        Me.Button3.Text = "Database"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(10, 50)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 18)
        Me.Label8.Text = "Description:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(126, 47)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(200, 20)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(332, 45)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 24)
        Me.Button2.Text = "User DB"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(10, 77)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(110, 18)
        Me.Label24.Text = "Molecular weight:"
        '
        'MolWtTextBox
        '
        Me.MolWtTextBox.Location = New System.Drawing.Point(126, 74)
        Me.MolWtTextBox.Name = "MolWtTextBox"
        Me.MolWtTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(222, 77)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(60, 18)
        Me.Label28.Text = "kg/kmol"
        '
        'ScheckifthecomponentisamixtureCheckBox
        '
        Me.ScheckifthecomponentisamixtureCheckBox.AutoSize = True
        Me.ScheckifthecomponentisamixtureCheckBox.Location = New System.Drawing.Point(288, 74)
        Me.ScheckifthecomponentisamixtureCheckBox.Size = New System.Drawing.Size(63, 17)
        Me.ScheckifthecomponentisamixtureCheckBox.Name = "ScheckifthecomponentisamixtureCheckBox"
        Me.ScheckifthecomponentisamixtureCheckBox.Text = "Mixture"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.ComponentTextBox)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.MolWtTextBox)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.ScheckifthecomponentisamixtureCheckBox)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(470, 106)
        Me.GroupBox3.Text = "Shell side (boiling) component"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(10, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(130, 18)
        Me.Label10.Text = "Inlet temperature:"
        '
        'STemperatureinTextBox
        '
        Me.STemperatureinTextBox.Location = New System.Drawing.Point(146, 20)
        Me.STemperatureinTextBox.Name = "STemperatureinTextBox"
        Me.STemperatureinTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'Stemperatureinunit
        '
        Me.Stemperatureinunit.Location = New System.Drawing.Point(242, 23)
        Me.Stemperatureinunit.Name = "Stemperatureinunit"
        Me.Stemperatureinunit.Size = New System.Drawing.Size(60, 18)
        Me.Stemperatureinunit.Text = ""
        '
        'SisithermalCheckBox
        '
        Me.SisithermalCheckBox.AutoSize = True
        Me.SisithermalCheckBox.Location = New System.Drawing.Point(308, 20)
        Me.SisithermalCheckBox.Size = New System.Drawing.Size(81, 17)
        Me.SisithermalCheckBox.Name = "SisithermalCheckBox"
        Me.SisithermalCheckBox.Text = "Isothermal"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(10, 50)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(130, 18)
        Me.Label11.Text = "Outlet temperature:"
        '
        'STemperatureoutTextBox
        '
        Me.STemperatureoutTextBox.Location = New System.Drawing.Point(146, 47)
        Me.STemperatureoutTextBox.Name = "STemperatureoutTextBox"
        Me.STemperatureoutTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'Stemperatureoutunit
        '
        Me.Stemperatureoutunit.Location = New System.Drawing.Point(242, 50)
        Me.Stemperatureoutunit.Name = "Stemperatureoutunit"
        Me.Stemperatureoutunit.Size = New System.Drawing.Size(60, 18)
        Me.Stemperatureoutunit.Text = ""
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(10, 77)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(130, 18)
        Me.Label12.Text = "Vapour mass flow:"
        '
        'SvapourmassflowrateTextBox
        '
        Me.SvapourmassflowrateTextBox.Location = New System.Drawing.Point(146, 74)
        Me.SvapourmassflowrateTextBox.Name = "SvapourmassflowrateTextBox"
        Me.SvapourmassflowrateTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'SvapourmassflowrateLabel
        '
        Me.SvapourmassflowrateLabel.Location = New System.Drawing.Point(242, 77)
        Me.SvapourmassflowrateLabel.Name = "SvapourmassflowrateLabel"
        Me.SvapourmassflowrateLabel.Size = New System.Drawing.Size(60, 18)
        Me.SvapourmassflowrateLabel.Text = ""
        '
        'SvapourmassflowCheckBox
        '
        Me.SvapourmassflowCheckBox.AutoSize = True
        Me.SvapourmassflowCheckBox.Location = New System.Drawing.Point(308, 74)
        Me.SvapourmassflowCheckBox.Size = New System.Drawing.Size(73, 17)
        Me.SvapourmassflowCheckBox.Name = "SvapourmassflowCheckBox"
        Me.SvapourmassflowCheckBox.Text = "Calculate"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(10, 104)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(130, 18)
        Me.Label13.Text = "Notes:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(146, 101)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(300, 20)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.STemperatureinTextBox)
        Me.GroupBox1.Controls.Add(Me.Stemperatureinunit)
        Me.GroupBox1.Controls.Add(Me.SisithermalCheckBox)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.STemperatureoutTextBox)
        Me.GroupBox1.Controls.Add(Me.Stemperatureoutunit)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.SvapourmassflowrateTextBox)
        Me.GroupBox1.Controls.Add(Me.SvapourmassflowrateLabel)
        Me.GroupBox1.Controls.Add(Me.SvapourmassflowCheckBox)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 115)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(470, 133)
        Me.GroupBox1.Text = "Temperatures and flow"
        '
        'SenterlatentheatdataRadioButton
        '
        Me.SenterlatentheatdataRadioButton.AutoSize = True
        Me.SenterlatentheatdataRadioButton.Location = New System.Drawing.Point(10, 20)
        Me.SenterlatentheatdataRadioButton.Size = New System.Drawing.Size(145, 17)
        Me.SenterlatentheatdataRadioButton.Name = "SenterlatentheatdataRadioButton"
        Me.SenterlatentheatdataRadioButton.Text = "Enter latent heat data"
        '
        'SenterenthalpydataRadioButton
        '
        Me.SenterenthalpydataRadioButton.AutoSize = True
        Me.SenterenthalpydataRadioButton.Location = New System.Drawing.Point(194, 20)
        Me.SenterenthalpydataRadioButton.Size = New System.Drawing.Size(133, 17)
        Me.SenterenthalpydataRadioButton.Name = "SenterenthalpydataRadioButton"
        Me.SenterenthalpydataRadioButton.Text = "Enter enthalpy data"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(10, 50)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(130, 18)
        Me.Label14.Text = "Boiling point:"
        '
        'SboilingpointextBox
        '
        Me.SboilingpointextBox.Location = New System.Drawing.Point(146, 47)
        Me.SboilingpointextBox.Name = "SboilingpointextBox"
        Me.SboilingpointextBox.Size = New System.Drawing.Size(90, 20)
        '
        'SboilingpointLabel
        '
        Me.SboilingpointLabel.Location = New System.Drawing.Point(242, 50)
        Me.SboilingpointLabel.Name = "SboilingpointLabel"
        Me.SboilingpointLabel.Size = New System.Drawing.Size(60, 18)
        Me.SboilingpointLabel.Text = ""
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(10, 77)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(130, 18)
        Me.Label15.Text = "Latent heat:"
        '
        'SlatentheatTextBox
        '
        Me.SlatentheatTextBox.Location = New System.Drawing.Point(146, 74)
        Me.SlatentheatTextBox.Name = "SlatentheatTextBox"
        Me.SlatentheatTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'slatentheatunitLabel
        '
        Me.slatentheatunitLabel.Location = New System.Drawing.Point(242, 77)
        Me.slatentheatunitLabel.Name = "slatentheatunitLabel"
        Me.slatentheatunitLabel.Size = New System.Drawing.Size(60, 18)
        Me.slatentheatunitLabel.Text = ""
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(10, 104)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(130, 18)
        Me.Label17.Text = "Enthalpy of liquid at"
        '
        'SEnthalpyliquidatinvisibleLabel
        '
        Me.SEnthalpyliquidatinvisibleLabel.Location = New System.Drawing.Point(146, 104)
        Me.SEnthalpyliquidatinvisibleLabel.Name = "SEnthalpyliquidatinvisibleLabel"
        Me.SEnthalpyliquidatinvisibleLabel.Size = New System.Drawing.Size(70, 18)
        Me.SEnthalpyliquidatinvisibleLabel.Text = ""
        '
        'SenthalpyuofliquidatTextBox
        '
        Me.SenthalpyuofliquidatTextBox.Location = New System.Drawing.Point(222, 101)
        Me.SenthalpyuofliquidatTextBox.Name = "SenthalpyuofliquidatTextBox"
        Me.SenthalpyuofliquidatTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'SenthalpyofliquidatLabel
        '
        Me.SenthalpyofliquidatLabel.Location = New System.Drawing.Point(318, 104)
        Me.SenthalpyofliquidatLabel.Name = "SenthalpyofliquidatLabel"
        Me.SenthalpyofliquidatLabel.Size = New System.Drawing.Size(60, 18)
        Me.SenthalpyofliquidatLabel.Text = ""
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(10, 131)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(130, 18)
        Me.Label18.Text = "Enthalpy of vapour at"
        '
        'SenthalpyofvapouratinvisibleLabel
        '
        Me.SenthalpyofvapouratinvisibleLabel.Location = New System.Drawing.Point(146, 131)
        Me.SenthalpyofvapouratinvisibleLabel.Name = "SenthalpyofvapouratinvisibleLabel"
        Me.SenthalpyofvapouratinvisibleLabel.Size = New System.Drawing.Size(70, 18)
        Me.SenthalpyofvapouratinvisibleLabel.Text = ""
        '
        'SenthalpyofvapouratTextBox
        '
        Me.SenthalpyofvapouratTextBox.Location = New System.Drawing.Point(222, 128)
        Me.SenthalpyofvapouratTextBox.Name = "SenthalpyofvapouratTextBox"
        Me.SenthalpyofvapouratTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'SenthalpyofvapouratLabel
        '
        Me.SenthalpyofvapouratLabel.Location = New System.Drawing.Point(318, 131)
        Me.SenthalpyofvapouratLabel.Name = "SenthalpyofvapouratLabel"
        Me.SenthalpyofvapouratLabel.Size = New System.Drawing.Size(60, 18)
        Me.SenthalpyofvapouratLabel.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SenterlatentheatdataRadioButton)
        Me.GroupBox2.Controls.Add(Me.SenterenthalpydataRadioButton)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.SboilingpointextBox)
        Me.GroupBox2.Controls.Add(Me.SboilingpointLabel)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.SlatentheatTextBox)
        Me.GroupBox2.Controls.Add(Me.slatentheatunitLabel)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.SEnthalpyliquidatinvisibleLabel)
        Me.GroupBox2.Controls.Add(Me.SenthalpyuofliquidatTextBox)
        Me.GroupBox2.Controls.Add(Me.SenthalpyofliquidatLabel)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.SenthalpyofvapouratinvisibleLabel)
        Me.GroupBox2.Controls.Add(Me.SenthalpyofvapouratTextBox)
        Me.GroupBox2.Controls.Add(Me.SenthalpyofvapouratLabel)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 250)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(470, 160)
        Me.GroupBox2.Text = "Latent heat or enthalpy"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(495, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(400, 18)
        Me.Label9.Text = "Physical properties of the shell side component"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(495, 45)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(140, 18)
        Me.Label19.Text = "Specific heat capacity:"
        '
        'SspecificheatcapacityTextBox
        '
        Me.SspecificheatcapacityTextBox.Location = New System.Drawing.Point(641, 42)
        Me.SspecificheatcapacityTextBox.Name = "SspecificheatcapacityTextBox"
        Me.SspecificheatcapacityTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'SspecifheatcapacityunitLabel
        '
        Me.SspecifheatcapacityunitLabel.Location = New System.Drawing.Point(737, 45)
        Me.SspecifheatcapacityunitLabel.Name = "SspecifheatcapacityunitLabel"
        Me.SspecifheatcapacityunitLabel.Size = New System.Drawing.Size(80, 18)
        Me.SspecifheatcapacityunitLabel.Text = ""
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(495, 72)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(140, 18)
        Me.Label20.Text = "Thermal conductivity:"
        '
        'SthermalconductivityTextBox
        '
        Me.SthermalconductivityTextBox.Location = New System.Drawing.Point(641, 69)
        Me.SthermalconductivityTextBox.Name = "SthermalconductivityTextBox"
        Me.SthermalconductivityTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'SthermalconductivityunitLabel
        '
        Me.SthermalconductivityunitLabel.Location = New System.Drawing.Point(737, 72)
        Me.SthermalconductivityunitLabel.Name = "SthermalconductivityunitLabel"
        Me.SthermalconductivityunitLabel.Size = New System.Drawing.Size(80, 18)
        Me.SthermalconductivityunitLabel.Text = ""
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(495, 99)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(140, 18)
        Me.Label21.Text = "Viscosity:"
        '
        'SviscocityTextBox
        '
        Me.SviscocityTextBox.Location = New System.Drawing.Point(641, 96)
        Me.SviscocityTextBox.Name = "SviscocityTextBox"
        Me.SviscocityTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'SviscocityunitLabel
        '
        Me.SviscocityunitLabel.Location = New System.Drawing.Point(737, 99)
        Me.SviscocityunitLabel.Name = "SviscocityunitLabel"
        Me.SviscocityunitLabel.Size = New System.Drawing.Size(80, 18)
        Me.SviscocityunitLabel.Text = ""
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(495, 126)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(140, 18)
        Me.Label22.Text = "Liquid density:"
        '
        'SliquiddensityTextBox
        '
        Me.SliquiddensityTextBox.Location = New System.Drawing.Point(641, 123)
        Me.SliquiddensityTextBox.Name = "SliquiddensityTextBox"
        Me.SliquiddensityTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'SliquiddensityunitLabel
        '
        Me.SliquiddensityunitLabel.Location = New System.Drawing.Point(737, 126)
        Me.SliquiddensityunitLabel.Name = "SliquiddensityunitLabel"
        Me.SliquiddensityunitLabel.Size = New System.Drawing.Size(80, 18)
        Me.SliquiddensityunitLabel.Text = ""
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(495, 153)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(140, 18)
        Me.Label23.Text = "Vapour density:"
        '
        'SvapourdensityTextBox
        '
        Me.SvapourdensityTextBox.Location = New System.Drawing.Point(641, 150)
        Me.SvapourdensityTextBox.Name = "SvapourdensityTextBox"
        Me.SvapourdensityTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(737, 153)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(80, 18)
        Me.Label29.Text = ""
        '
        'SOpenVapourDensityCalculatorCheckBox
        '
        Me.SOpenVapourDensityCalculatorCheckBox.AutoSize = True
        Me.SOpenVapourDensityCalculatorCheckBox.Location = New System.Drawing.Point(823, 150)
        Me.SOpenVapourDensityCalculatorCheckBox.Size = New System.Drawing.Size(78, 17)
        Me.SOpenVapourDensityCalculatorCheckBox.Name = "SOpenVapourDensityCalculatorCheckBox"
        Me.SOpenVapourDensityCalculatorCheckBox.Text = "Calculator"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(495, 180)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(140, 18)
        Me.Label25.Text = "Prandtl number:"
        '
        'SprandtlnumberTextBox
        '
        Me.SprandtlnumberTextBox.Location = New System.Drawing.Point(641, 177)
        Me.SprandtlnumberTextBox.Name = "SprandtlnumberTextBox"
        Me.SprandtlnumberTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'SChecktoCalculateprandtlnumberCheckBox
        '
        Me.SChecktoCalculateprandtlnumberCheckBox.AutoSize = True
        Me.SChecktoCalculateprandtlnumberCheckBox.Location = New System.Drawing.Point(737, 177)
        Me.SChecktoCalculateprandtlnumberCheckBox.Size = New System.Drawing.Size(73, 17)
        Me.SChecktoCalculateprandtlnumberCheckBox.Name = "SChecktoCalculateprandtlnumberCheckBox"
        Me.SChecktoCalculateprandtlnumberCheckBox.Text = "Calculate"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(495, 207)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(140, 18)
        Me.Label27.Text = "Fouling factor:"
        '
        'SfoulingfactorTextBox
        '
        Me.SfoulingfactorTextBox.Location = New System.Drawing.Point(641, 204)
        Me.SfoulingfactorTextBox.Name = "SfoulingfactorTextBox"
        Me.SfoulingfactorTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'SfoulingfactorunitLabel
        '
        Me.SfoulingfactorunitLabel.Location = New System.Drawing.Point(737, 207)
        Me.SfoulingfactorunitLabel.Name = "SfoulingfactorunitLabel"
        Me.SfoulingfactorunitLabel.Size = New System.Drawing.Size(80, 18)
        Me.SfoulingfactorunitLabel.Text = ""
        '
        'Fouling1Label
        '
        Me.Fouling1Label.Location = New System.Drawing.Point(823, 207)
        Me.Fouling1Label.Name = "Fouling1Label"
        Me.Fouling1Label.Size = New System.Drawing.Size(100, 18)
        Me.Fouling1Label.Text = "Fouling factors"
        Me.Fouling1Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Fouling1Label.ForeColor = System.Drawing.Color.Blue
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(495, 234)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(140, 18)
        Me.Label26.Text = "Surface tension:"
        '
        'SsurfacetensionTextBox
        '
        Me.SsurfacetensionTextBox.Location = New System.Drawing.Point(641, 231)
        Me.SsurfacetensionTextBox.Name = "SsurfacetensionTextBox"
        Me.SsurfacetensionTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'SsurfacetensionunitLabel
        '
        Me.SsurfacetensionunitLabel.Location = New System.Drawing.Point(737, 234)
        Me.SsurfacetensionunitLabel.Name = "SsurfacetensionunitLabel"
        Me.SsurfacetensionunitLabel.Size = New System.Drawing.Size(80, 18)
        Me.SsurfacetensionunitLabel.Text = ""
        '
        'openfouling2Label
        '
        Me.openfouling2Label.Location = New System.Drawing.Point(495, 261)
        Me.openfouling2Label.Name = "openfouling2Label"
        Me.openfouling2Label.Size = New System.Drawing.Size(300, 18)
        Me.openfouling2Label.Text = "Open the fouling factors table"
        Me.openfouling2Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.openfouling2Label.ForeColor = System.Drawing.Color.Blue
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(10, 23)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(400, 18)
        Me.Label58.Text = "Load the table of typical values to choose an assumed U."
        '
        'Data5LoadButton
        '
        Me.Data5LoadButton.Location = New System.Drawing.Point(416, 18)
        Me.Data5LoadButton.Name = "Data5LoadButton"
        Me.Data5LoadButton.Size = New System.Drawing.Size(150, 24)
        Me.Data5LoadButton.Text = "Load Table"
        Me.Data5LoadButton.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label58)
        Me.GroupBox7.Controls.Add(Me.Data5LoadButton)
        Me.GroupBox7.Location = New System.Drawing.Point(10, 5)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(960, 52)
        Me.GroupBox7.Text = "Typical overall heat transfer coefficients"
        '
        'DataGridView1
        '
        Me.DataGridView1.Location = New System.Drawing.Point(10, 80)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(960, 380)
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(10, 23)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(220, 18)
        Me.Label48.Text = "Assumed overall coefficient, Uo:"
        '
        'UoassTextBox
        '
        Me.UoassTextBox.Location = New System.Drawing.Point(236, 20)
        Me.UoassTextBox.Name = "UoassTextBox"
        Me.UoassTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'assumedoverallheattransfetuassunitLabel
        '
        Me.assumedoverallheattransfetuassunitLabel.Location = New System.Drawing.Point(332, 23)
        Me.assumedoverallheattransfetuassunitLabel.Name = "assumedoverallheattransfetuassunitLabel"
        Me.assumedoverallheattransfetuassunitLabel.Size = New System.Drawing.Size(90, 18)
        Me.assumedoverallheattransfetuassunitLabel.Text = ""
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(10, 50)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(400, 18)
        Me.Label56.Text = "See the typical values on the Data5 tab."
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(10, 77)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(400, 18)
        Me.Label57.Text = "The design iterates from this value."
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label48)
        Me.GroupBox6.Controls.Add(Me.UoassTextBox)
        Me.GroupBox6.Controls.Add(Me.assumedoverallheattransfetuassunitLabel)
        Me.GroupBox6.Controls.Add(Me.Label56)
        Me.GroupBox6.Controls.Add(Me.Label57)
        Me.GroupBox6.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(620, 106)
        Me.GroupBox6.Text = "Assumed overall heat transfer coefficient"
        '
        'AmendDutyCheckBox
        '
        Me.AmendDutyCheckBox.AutoSize = True
        Me.AmendDutyCheckBox.Location = New System.Drawing.Point(10, 20)
        Me.AmendDutyCheckBox.Size = New System.Drawing.Size(141, 17)
        Me.AmendDutyCheckBox.Name = "AmendDutyCheckBox"
        Me.AmendDutyCheckBox.Text = "Amend the heat duty"
        '
        'AmenddutyTextBox
        '
        Me.AmenddutyTextBox.Location = New System.Drawing.Point(173, 20)
        Me.AmenddutyTextBox.Name = "AmenddutyTextBox"
        Me.AmenddutyTextBox.Size = New System.Drawing.Size(90, 20)
        Me.AmenddutyTextBox.Enabled = False
        '
        'PleaseenterdutyLabel
        '
        Me.PleaseenterdutyLabel.Location = New System.Drawing.Point(269, 23)
        Me.PleaseenterdutyLabel.Name = "PleaseenterdutyLabel"
        Me.PleaseenterdutyLabel.Size = New System.Drawing.Size(200, 18)
        Me.PleaseenterdutyLabel.Text = "Please enter the duty"
        Me.PleaseenterdutyLabel.Enabled = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.AmendDutyCheckBox)
        Me.GroupBox8.Controls.Add(Me.AmenddutyTextBox)
        Me.GroupBox8.Controls.Add(Me.PleaseenterdutyLabel)
        Me.GroupBox8.Location = New System.Drawing.Point(10, 140)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(620, 52)
        Me.GroupBox8.Text = "Heat duty"
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(10, 23)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(200, 18)
        Me.Label61.Text = "Number of tube passes:"
        '
        'NooftubespassesTextBox
        '
        Me.NooftubespassesTextBox.Location = New System.Drawing.Point(216, 20)
        Me.NooftubespassesTextBox.Name = "NooftubespassesTextBox"
        Me.NooftubespassesTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(10, 50)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(200, 18)
        Me.Label62.Text = "Bundle diameter:"
        '
        'BundlediameterTextBox
        '
        Me.BundlediameterTextBox.Location = New System.Drawing.Point(216, 47)
        Me.BundlediameterTextBox.Name = "BundlediameterTextBox"
        Me.BundlediameterTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'BundlediameterunitLabel
        '
        Me.BundlediameterunitLabel.Location = New System.Drawing.Point(312, 50)
        Me.BundlediameterunitLabel.Name = "BundlediameterunitLabel"
        Me.BundlediameterunitLabel.Size = New System.Drawing.Size(90, 18)
        Me.BundlediameterunitLabel.Text = ""
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(10, 77)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(200, 18)
        Me.Label63.Text = "Tube outside diameter:"
        '
        'TubeoutsidediameterTextBox
        '
        Me.TubeoutsidediameterTextBox.Location = New System.Drawing.Point(216, 74)
        Me.TubeoutsidediameterTextBox.Name = "TubeoutsidediameterTextBox"
        Me.TubeoutsidediameterTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'TubeoutsidediameterunitLabel
        '
        Me.TubeoutsidediameterunitLabel.Location = New System.Drawing.Point(312, 77)
        Me.TubeoutsidediameterunitLabel.Name = "TubeoutsidediameterunitLabel"
        Me.TubeoutsidediameterunitLabel.Size = New System.Drawing.Size(90, 18)
        Me.TubeoutsidediameterunitLabel.Text = ""
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(10, 104)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(200, 18)
        Me.Label64.Text = "Tube inside diameter:"
        '
        'TubeinsidediameterTextBox
        '
        Me.TubeinsidediameterTextBox.Location = New System.Drawing.Point(216, 101)
        Me.TubeinsidediameterTextBox.Name = "TubeinsidediameterTextBox"
        Me.TubeinsidediameterTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'TubeinsidediameterLabel
        '
        Me.TubeinsidediameterLabel.Location = New System.Drawing.Point(312, 104)
        Me.TubeinsidediameterLabel.Name = "TubeinsidediameterLabel"
        Me.TubeinsidediameterLabel.Size = New System.Drawing.Size(90, 18)
        Me.TubeinsidediameterLabel.Text = ""
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(10, 131)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(200, 18)
        Me.Label65.Text = "Tube pitch:"
        '
        'TubepitchTextBox
        '
        Me.TubepitchTextBox.Location = New System.Drawing.Point(216, 128)
        Me.TubepitchTextBox.Name = "TubepitchTextBox"
        Me.TubepitchTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'TubepitchunitLabel
        '
        Me.TubepitchunitLabel.Location = New System.Drawing.Point(312, 131)
        Me.TubepitchunitLabel.Name = "TubepitchunitLabel"
        Me.TubepitchunitLabel.Size = New System.Drawing.Size(90, 18)
        Me.TubepitchunitLabel.Text = ""
        '
        'TubepitchCheckBox
        '
        Me.TubepitchCheckBox.AutoSize = True
        Me.TubepitchCheckBox.Location = New System.Drawing.Point(408, 128)
        Me.TubepitchCheckBox.Size = New System.Drawing.Size(134, 17)
        Me.TubepitchCheckBox.Name = "TubepitchCheckBox"
        Me.TubepitchCheckBox.Text = "Recommend a pitch"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(10, 158)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(200, 18)
        Me.Label36.Text = "Clearance between tubes:"
        '
        'CLTextBox
        '
        Me.CLTextBox.Location = New System.Drawing.Point(216, 155)
        Me.CLTextBox.Name = "CLTextBox"
        Me.CLTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'CLUnitLabel
        '
        Me.CLUnitLabel.Location = New System.Drawing.Point(312, 158)
        Me.CLUnitLabel.Name = "CLUnitLabel"
        Me.CLUnitLabel.Size = New System.Drawing.Size(90, 18)
        Me.CLUnitLabel.Text = ""
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(10, 185)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(200, 18)
        Me.Label66.Text = "Tube gauge (BWG):"
        '
        'TubegaugeTextBox
        '
        Me.TubegaugeTextBox.Location = New System.Drawing.Point(216, 182)
        Me.TubegaugeTextBox.Name = "TubegaugeTextBox"
        Me.TubegaugeTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(312, 185)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(90, 18)
        Me.Label83.Text = "BWG table"
        Me.Label83.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label83.ForeColor = System.Drawing.Color.Blue
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(10, 212)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(200, 18)
        Me.Label67.Text = "Tube thickness:"
        '
        'TubethicknessTextBox
        '
        Me.TubethicknessTextBox.Location = New System.Drawing.Point(216, 209)
        Me.TubethicknessTextBox.Name = "TubethicknessTextBox"
        Me.TubethicknessTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'TubethicknessunitLabel
        '
        Me.TubethicknessunitLabel.Location = New System.Drawing.Point(312, 212)
        Me.TubethicknessunitLabel.Name = "TubethicknessunitLabel"
        Me.TubethicknessunitLabel.Size = New System.Drawing.Size(90, 18)
        Me.TubethicknessunitLabel.Text = ""
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(10, 239)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(200, 18)
        Me.Label68.Text = "Tube length:"
        '
        'TubelengthTextBox
        '
        Me.TubelengthTextBox.Location = New System.Drawing.Point(216, 236)
        Me.TubelengthTextBox.Name = "TubelengthTextBox"
        Me.TubelengthTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'TubelengthunitLabel
        '
        Me.TubelengthunitLabel.Location = New System.Drawing.Point(312, 239)
        Me.TubelengthunitLabel.Name = "TubelengthunitLabel"
        Me.TubelengthunitLabel.Size = New System.Drawing.Size(90, 18)
        Me.TubelengthunitLabel.Text = ""
        '
        'TubelengthCheckBox
        '
        Me.TubelengthCheckBox.AutoSize = True
        Me.TubelengthCheckBox.Location = New System.Drawing.Point(408, 236)
        Me.TubelengthCheckBox.Size = New System.Drawing.Size(73, 17)
        Me.TubelengthCheckBox.Name = "TubelengthCheckBox"
        Me.TubelengthCheckBox.Text = "Calculate"
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(10, 266)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(200, 18)
        Me.Label72.Text = "Number of tubes:"
        '
        'numberoftubesTextBox
        '
        Me.numberoftubesTextBox.Location = New System.Drawing.Point(216, 263)
        Me.numberoftubesTextBox.Name = "numberoftubesTextBox"
        Me.numberoftubesTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(312, 266)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(90, 18)
        Me.Label71.Text = "tubes"
        '
        'numberoftubesCheckBox
        '
        Me.numberoftubesCheckBox.AutoSize = True
        Me.numberoftubesCheckBox.Location = New System.Drawing.Point(408, 263)
        Me.numberoftubesCheckBox.Size = New System.Drawing.Size(73, 17)
        Me.numberoftubesCheckBox.Name = "numberoftubesCheckBox"
        Me.numberoftubesCheckBox.Text = "Calculate"
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(10, 293)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(200, 18)
        Me.Label69.Text = "Tube material:"
        '
        'TubematerialofconstructionTextBox
        '
        Me.TubematerialofconstructionTextBox.Location = New System.Drawing.Point(216, 290)
        Me.TubematerialofconstructionTextBox.Name = "TubematerialofconstructionTextBox"
        Me.TubematerialofconstructionTextBox.Size = New System.Drawing.Size(150, 20)
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(10, 320)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(200, 18)
        Me.Label70.Text = "Tube material conductivity:"
        '
        'ThermalconductivityoftubematerialTextBox
        '
        Me.ThermalconductivityoftubematerialTextBox.Location = New System.Drawing.Point(216, 317)
        Me.ThermalconductivityoftubematerialTextBox.Name = "ThermalconductivityoftubematerialTextBox"
        Me.ThermalconductivityoftubematerialTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'ThermalconductivityoftubematerialunitLabel
        '
        Me.ThermalconductivityoftubematerialunitLabel.Location = New System.Drawing.Point(312, 320)
        Me.ThermalconductivityoftubematerialunitLabel.Name = "ThermalconductivityoftubematerialunitLabel"
        Me.ThermalconductivityoftubematerialunitLabel.Size = New System.Drawing.Size(90, 18)
        Me.ThermalconductivityoftubematerialunitLabel.Text = ""
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(408, 320)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(100, 18)
        Me.Label80.Text = "Materials table"
        Me.Label80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label80.ForeColor = System.Drawing.Color.Blue
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label61)
        Me.GroupBox9.Controls.Add(Me.NooftubespassesTextBox)
        Me.GroupBox9.Controls.Add(Me.Label62)
        Me.GroupBox9.Controls.Add(Me.BundlediameterTextBox)
        Me.GroupBox9.Controls.Add(Me.BundlediameterunitLabel)
        Me.GroupBox9.Controls.Add(Me.Label63)
        Me.GroupBox9.Controls.Add(Me.TubeoutsidediameterTextBox)
        Me.GroupBox9.Controls.Add(Me.TubeoutsidediameterunitLabel)
        Me.GroupBox9.Controls.Add(Me.Label64)
        Me.GroupBox9.Controls.Add(Me.TubeinsidediameterTextBox)
        Me.GroupBox9.Controls.Add(Me.TubeinsidediameterLabel)
        Me.GroupBox9.Controls.Add(Me.Label65)
        Me.GroupBox9.Controls.Add(Me.TubepitchTextBox)
        Me.GroupBox9.Controls.Add(Me.TubepitchunitLabel)
        Me.GroupBox9.Controls.Add(Me.TubepitchCheckBox)
        Me.GroupBox9.Controls.Add(Me.Label36)
        Me.GroupBox9.Controls.Add(Me.CLTextBox)
        Me.GroupBox9.Controls.Add(Me.CLUnitLabel)
        Me.GroupBox9.Controls.Add(Me.Label66)
        Me.GroupBox9.Controls.Add(Me.TubegaugeTextBox)
        Me.GroupBox9.Controls.Add(Me.Label83)
        Me.GroupBox9.Controls.Add(Me.Label67)
        Me.GroupBox9.Controls.Add(Me.TubethicknessTextBox)
        Me.GroupBox9.Controls.Add(Me.TubethicknessunitLabel)
        Me.GroupBox9.Controls.Add(Me.Label68)
        Me.GroupBox9.Controls.Add(Me.TubelengthTextBox)
        Me.GroupBox9.Controls.Add(Me.TubelengthunitLabel)
        Me.GroupBox9.Controls.Add(Me.TubelengthCheckBox)
        Me.GroupBox9.Controls.Add(Me.Label72)
        Me.GroupBox9.Controls.Add(Me.numberoftubesTextBox)
        Me.GroupBox9.Controls.Add(Me.Label71)
        Me.GroupBox9.Controls.Add(Me.numberoftubesCheckBox)
        Me.GroupBox9.Controls.Add(Me.Label69)
        Me.GroupBox9.Controls.Add(Me.TubematerialofconstructionTextBox)
        Me.GroupBox9.Controls.Add(Me.Label70)
        Me.GroupBox9.Controls.Add(Me.ThermalconductivityoftubematerialTextBox)
        Me.GroupBox9.Controls.Add(Me.ThermalconductivityoftubematerialunitLabel)
        Me.GroupBox9.Controls.Add(Me.Label80)
        Me.GroupBox9.Location = New System.Drawing.Point(10, 5)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(620, 349)
        Me.GroupBox9.Text = "Tube bundle"
        '
        'TubearrangementsquareRadioButton
        '
        Me.TubearrangementsquareRadioButton.AutoSize = True
        Me.TubearrangementsquareRadioButton.Location = New System.Drawing.Point(10, 20)
        Me.TubearrangementsquareRadioButton.Size = New System.Drawing.Size(92, 17)
        Me.TubearrangementsquareRadioButton.Name = "TubearrangementsquareRadioButton"
        Me.TubearrangementsquareRadioButton.Text = "Square pitch"
        '
        'TubearrangementtriangularRadioButton
        '
        Me.TubearrangementtriangularRadioButton.AutoSize = True
        Me.TubearrangementtriangularRadioButton.Location = New System.Drawing.Point(10, 47)
        Me.TubearrangementtriangularRadioButton.Size = New System.Drawing.Size(109, 17)
        Me.TubearrangementtriangularRadioButton.Name = "TubearrangementtriangularRadioButton"
        Me.TubearrangementtriangularRadioButton.Text = "Triangular pitch"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TubearrangementsquareRadioButton)
        Me.GroupBox11.Controls.Add(Me.TubearrangementtriangularRadioButton)
        Me.GroupBox11.Location = New System.Drawing.Point(645, 5)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(320, 79)
        Me.GroupBox11.Text = "Tube arrangement"
        '
        'SquareArrPictureBox
        '
        Me.SquareArrPictureBox.Location = New System.Drawing.Point(660, 100)
        Me.SquareArrPictureBox.Name = "SquareArrPictureBox"
        Me.SquareArrPictureBox.Size = New System.Drawing.Size(120, 90)
        Me.SquareArrPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.SquareArrPictureBox.Image = CType(resources.GetObject("SquareArrPictureBox.Image"), System.Drawing.Image)
        Me.SquareArrPictureBox.Visible = False
        '
        'TriangularArrPictureBox
        '
        Me.TriangularArrPictureBox.Location = New System.Drawing.Point(660, 100)
        Me.TriangularArrPictureBox.Name = "TriangularArrPictureBox"
        Me.TriangularArrPictureBox.Size = New System.Drawing.Size(120, 90)
        Me.TriangularArrPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.TriangularArrPictureBox.Image = CType(resources.GetObject("TriangularArrPictureBox.Image"), System.Drawing.Image)
        Me.TriangularArrPictureBox.Visible = False
        '
        'RecommendationLabel
        '
        Me.RecommendationLabel.Location = New System.Drawing.Point(10, 362)
        Me.RecommendationLabel.Name = "RecommendationLabel"
        Me.RecommendationLabel.Size = New System.Drawing.Size(955, 18)
        Me.RecommendationLabel.Text = ""
        '
        'SmostinskisCorrelationRadioButton
        '
        Me.SmostinskisCorrelationRadioButton.AutoSize = True
        Me.SmostinskisCorrelationRadioButton.Location = New System.Drawing.Point(10, 20)
        Me.SmostinskisCorrelationRadioButton.Size = New System.Drawing.Size(137, 17)
        Me.SmostinskisCorrelationRadioButton.Name = "SmostinskisCorrelationRadioButton"
        Me.SmostinskisCorrelationRadioButton.Text = "Mostinski correlation"
        '
        'SborishanskiCorrelationRadioButton
        '
        Me.SborishanskiCorrelationRadioButton.AutoSize = True
        Me.SborishanskiCorrelationRadioButton.Location = New System.Drawing.Point(10, 47)
        Me.SborishanskiCorrelationRadioButton.Size = New System.Drawing.Size(151, 17)
        Me.SborishanskiCorrelationRadioButton.Name = "SborishanskiCorrelationRadioButton"
        Me.SborishanskiCorrelationRadioButton.Text = "Borishanski correlation"
        '
        'CooperCorrelationRadioButton
        '
        Me.CooperCorrelationRadioButton.AutoSize = True
        Me.CooperCorrelationRadioButton.Location = New System.Drawing.Point(10, 74)
        Me.CooperCorrelationRadioButton.Size = New System.Drawing.Size(127, 17)
        Me.CooperCorrelationRadioButton.Name = "CooperCorrelationRadioButton"
        Me.CooperCorrelationRadioButton.Text = "Cooper correlation"
        '
        'ForsterZuberRadioButton
        '
        Me.ForsterZuberRadioButton.AutoSize = True
        Me.ForsterZuberRadioButton.Location = New System.Drawing.Point(10, 101)
        Me.ForsterZuberRadioButton.Size = New System.Drawing.Size(164, 17)
        Me.ForsterZuberRadioButton.Name = "ForsterZuberRadioButton"
        Me.ForsterZuberRadioButton.Text = "Forster-Zuber correlation"
        Me.ForsterZuberRadioButton.Enabled = False
        '
        'ShellEnterHTCRadioButton
        '
        Me.ShellEnterHTCRadioButton.AutoSize = True
        Me.ShellEnterHTCRadioButton.Location = New System.Drawing.Point(10, 128)
        Me.ShellEnterHTCRadioButton.Size = New System.Drawing.Size(117, 17)
        Me.ShellEnterHTCRadioButton.Name = "ShellEnterHTCRadioButton"
        Me.ShellEnterHTCRadioButton.Text = "Enter coefficient:"
        '
        'ShellEnterHTCTextBox
        '
        Me.ShellEnterHTCTextBox.Location = New System.Drawing.Point(166, 128)
        Me.ShellEnterHTCTextBox.Name = "ShellEnterHTCTextBox"
        Me.ShellEnterHTCTextBox.Size = New System.Drawing.Size(90, 20)
        Me.ShellEnterHTCTextBox.Enabled = False
        '
        'ShellEnterHTCUnitLabel
        '
        Me.ShellEnterHTCUnitLabel.Location = New System.Drawing.Point(262, 131)
        Me.ShellEnterHTCUnitLabel.Name = "ShellEnterHTCUnitLabel"
        Me.ShellEnterHTCUnitLabel.Size = New System.Drawing.Size(90, 18)
        Me.ShellEnterHTCUnitLabel.Text = ""
        Me.ShellEnterHTCUnitLabel.Enabled = False
        '
        'SchecifRefrigerantCheckBox
        '
        Me.SchecifRefrigerantCheckBox.AutoSize = True
        Me.SchecifRefrigerantCheckBox.Location = New System.Drawing.Point(10, 155)
        Me.SchecifRefrigerantCheckBox.Size = New System.Drawing.Size(198, 17)
        Me.SchecifRefrigerantCheckBox.Name = "SchecifRefrigerantCheckBox"
        Me.SchecifRefrigerantCheckBox.Text = "The component is a refrigerant"
        Me.SchecifRefrigerantCheckBox.Enabled = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.SmostinskisCorrelationRadioButton)
        Me.GroupBox10.Controls.Add(Me.SborishanskiCorrelationRadioButton)
        Me.GroupBox10.Controls.Add(Me.CooperCorrelationRadioButton)
        Me.GroupBox10.Controls.Add(Me.ForsterZuberRadioButton)
        Me.GroupBox10.Controls.Add(Me.ShellEnterHTCRadioButton)
        Me.GroupBox10.Controls.Add(Me.ShellEnterHTCTextBox)
        Me.GroupBox10.Controls.Add(Me.ShellEnterHTCUnitLabel)
        Me.GroupBox10.Controls.Add(Me.SchecifRefrigerantCheckBox)
        Me.GroupBox10.Location = New System.Drawing.Point(10, 5)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(470, 187)
        Me.GroupBox10.Text = "Shell side boiling coefficient"
        '
        'PalenSmallModifiedZuberCorrelationRadioButton
        '
        Me.PalenSmallModifiedZuberCorrelationRadioButton.AutoSize = True
        Me.PalenSmallModifiedZuberCorrelationRadioButton.Location = New System.Drawing.Point(10, 20)
        Me.PalenSmallModifiedZuberCorrelationRadioButton.Size = New System.Drawing.Size(178, 17)
        Me.PalenSmallModifiedZuberCorrelationRadioButton.Name = "PalenSmallModifiedZuberCorrelationRadioButton"
        Me.PalenSmallModifiedZuberCorrelationRadioButton.Text = "Palen-Small modified Zuber"
        '
        'ZuberRadioButton
        '
        Me.ZuberRadioButton.AutoSize = True
        Me.ZuberRadioButton.Location = New System.Drawing.Point(10, 47)
        Me.ZuberRadioButton.Size = New System.Drawing.Size(55, 17)
        Me.ZuberRadioButton.Name = "ZuberRadioButton"
        Me.ZuberRadioButton.Text = "Zuber"
        '
        'MostinskiRadioButton
        '
        Me.MostinskiRadioButton.AutoSize = True
        Me.MostinskiRadioButton.Location = New System.Drawing.Point(10, 74)
        Me.MostinskiRadioButton.Size = New System.Drawing.Size(72, 17)
        Me.MostinskiRadioButton.Name = "MostinskiRadioButton"
        Me.MostinskiRadioButton.Text = "Mostinski"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.PalenSmallModifiedZuberCorrelationRadioButton)
        Me.GroupBox12.Controls.Add(Me.ZuberRadioButton)
        Me.GroupBox12.Controls.Add(Me.MostinskiRadioButton)
        Me.GroupBox12.Location = New System.Drawing.Point(10, 200)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(470, 106)
        Me.GroupBox12.Text = "Maximum (critical) heat flux"
        '
        'TkernRadioButton
        '
        Me.TkernRadioButton.AutoSize = True
        Me.TkernRadioButton.Location = New System.Drawing.Point(10, 20)
        Me.TkernRadioButton.Size = New System.Drawing.Size(47, 17)
        Me.TkernRadioButton.Name = "TkernRadioButton"
        Me.TkernRadioButton.Text = "Kern"
        '
        'TGnielinskRadioButton
        '
        Me.TGnielinskRadioButton.AutoSize = True
        Me.TGnielinskRadioButton.Location = New System.Drawing.Point(10, 47)
        Me.TGnielinskRadioButton.Size = New System.Drawing.Size(75, 17)
        Me.TGnielinskRadioButton.Name = "TGnielinskRadioButton"
        Me.TGnielinskRadioButton.Text = "Gnielinski"
        '
        'TenternusseltnumberRadioButton
        '
        Me.TenternusseltnumberRadioButton.AutoSize = True
        Me.TenternusseltnumberRadioButton.Location = New System.Drawing.Point(10, 74)
        Me.TenternusseltnumberRadioButton.Size = New System.Drawing.Size(148, 17)
        Me.TenternusseltnumberRadioButton.Name = "TenternusseltnumberRadioButton"
        Me.TenternusseltnumberRadioButton.Text = "Enter Nusselt number:"
        '
        'TenternusseltnumberTextBox
        '
        Me.TenternusseltnumberTextBox.Location = New System.Drawing.Point(187, 74)
        Me.TenternusseltnumberTextBox.Name = "TenternusseltnumberTextBox"
        Me.TenternusseltnumberTextBox.Size = New System.Drawing.Size(90, 20)
        Me.TenternusseltnumberTextBox.Enabled = False
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(283, 77)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(90, 18)
        Me.Label73.Text = "-"
        '
        'EnterHeatTransferCoefficientRadioButton
        '
        Me.EnterHeatTransferCoefficientRadioButton.AutoSize = True
        Me.EnterHeatTransferCoefficientRadioButton.Location = New System.Drawing.Point(10, 101)
        Me.EnterHeatTransferCoefficientRadioButton.Size = New System.Drawing.Size(117, 17)
        Me.EnterHeatTransferCoefficientRadioButton.Name = "EnterHeatTransferCoefficientRadioButton"
        Me.EnterHeatTransferCoefficientRadioButton.Text = "Enter coefficient:"
        '
        'TubeHeatTransferCoeTextBox
        '
        Me.TubeHeatTransferCoeTextBox.Location = New System.Drawing.Point(166, 101)
        Me.TubeHeatTransferCoeTextBox.Name = "TubeHeatTransferCoeTextBox"
        Me.TubeHeatTransferCoeTextBox.Size = New System.Drawing.Size(90, 20)
        Me.TubeHeatTransferCoeTextBox.Enabled = False
        '
        'HeatTransferCoeUnitLabel
        '
        Me.HeatTransferCoeUnitLabel.Location = New System.Drawing.Point(262, 104)
        Me.HeatTransferCoeUnitLabel.Name = "HeatTransferCoeUnitLabel"
        Me.HeatTransferCoeUnitLabel.Size = New System.Drawing.Size(90, 18)
        Me.HeatTransferCoeUnitLabel.Text = ""
        Me.HeatTransferCoeUnitLabel.Enabled = False
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(10, 131)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(160, 18)
        Me.Label74.Text = "Film coefficients:"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(176, 131)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(150, 18)
        Me.Label16.Text = "Film coefficients table"
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        '
        'GroupBox
        '
        Me.GroupBox.Controls.Add(Me.TkernRadioButton)
        Me.GroupBox.Controls.Add(Me.TGnielinskRadioButton)
        Me.GroupBox.Controls.Add(Me.TenternusseltnumberRadioButton)
        Me.GroupBox.Controls.Add(Me.TenternusseltnumberTextBox)
        Me.GroupBox.Controls.Add(Me.Label73)
        Me.GroupBox.Controls.Add(Me.EnterHeatTransferCoefficientRadioButton)
        Me.GroupBox.Controls.Add(Me.TubeHeatTransferCoeTextBox)
        Me.GroupBox.Controls.Add(Me.HeatTransferCoeUnitLabel)
        Me.GroupBox.Controls.Add(Me.Label74)
        Me.GroupBox.Controls.Add(Me.Label16)
        Me.GroupBox.Location = New System.Drawing.Point(495, 5)
        Me.GroupBox.Name = "GroupBox"
        Me.GroupBox.Size = New System.Drawing.Size(470, 160)
        Me.GroupBox.Text = "Tube side coefficient"
        '
        'AdditionalInfoCheckBox
        '
        Me.AdditionalInfoCheckBox.AutoSize = True
        Me.AdditionalInfoCheckBox.Location = New System.Drawing.Point(10, 20)
        Me.AdditionalInfoCheckBox.Size = New System.Drawing.Size(179, 17)
        Me.AdditionalInfoCheckBox.Name = "AdditionalInfoCheckBox"
        Me.AdditionalInfoCheckBox.Text = "Enter additional information"
        '
        'TwLabel
        '
        Me.TwLabel.Location = New System.Drawing.Point(10, 50)
        Me.TwLabel.Name = "TwLabel"
        Me.TwLabel.Size = New System.Drawing.Size(160, 18)
        Me.TwLabel.Text = "Wall temperature:"
        Me.TwLabel.Enabled = False
        '
        'TwTextBox
        '
        Me.TwTextBox.Location = New System.Drawing.Point(176, 47)
        Me.TwTextBox.Name = "TwTextBox"
        Me.TwTextBox.Size = New System.Drawing.Size(90, 20)
        Me.TwTextBox.Enabled = False
        '
        'TwUnitLabel
        '
        Me.TwUnitLabel.Location = New System.Drawing.Point(272, 50)
        Me.TwUnitLabel.Name = "TwUnitLabel"
        Me.TwUnitLabel.Size = New System.Drawing.Size(90, 18)
        Me.TwUnitLabel.Text = ""
        Me.TwUnitLabel.Enabled = False
        '
        'EstimateTwCheckBox
        '
        Me.EstimateTwCheckBox.AutoSize = True
        Me.EstimateTwCheckBox.Location = New System.Drawing.Point(368, 47)
        Me.EstimateTwCheckBox.Size = New System.Drawing.Size(70, 17)
        Me.EstimateTwCheckBox.Name = "EstimateTwCheckBox"
        Me.EstimateTwCheckBox.Text = "Estimate"
        Me.EstimateTwCheckBox.Enabled = False
        '
        'TsatLabel
        '
        Me.TsatLabel.Location = New System.Drawing.Point(10, 77)
        Me.TsatLabel.Name = "TsatLabel"
        Me.TsatLabel.Size = New System.Drawing.Size(160, 18)
        Me.TsatLabel.Text = "Saturation temperature:"
        Me.TsatLabel.Enabled = False
        '
        'TsatTextBox
        '
        Me.TsatTextBox.Location = New System.Drawing.Point(176, 74)
        Me.TsatTextBox.Name = "TsatTextBox"
        Me.TsatTextBox.Size = New System.Drawing.Size(90, 20)
        Me.TsatTextBox.Enabled = False
        '
        'TsatUnitLabel
        '
        Me.TsatUnitLabel.Location = New System.Drawing.Point(272, 77)
        Me.TsatUnitLabel.Name = "TsatUnitLabel"
        Me.TsatUnitLabel.Size = New System.Drawing.Size(90, 18)
        Me.TsatUnitLabel.Text = ""
        Me.TsatUnitLabel.Enabled = False
        '
        'VapPressureLabel
        '
        Me.VapPressureLabel.Location = New System.Drawing.Point(10, 104)
        Me.VapPressureLabel.Name = "VapPressureLabel"
        Me.VapPressureLabel.Size = New System.Drawing.Size(160, 18)
        Me.VapPressureLabel.Text = "Vapour pressure at Tw:"
        Me.VapPressureLabel.Enabled = False
        '
        'VapPressureTextBox
        '
        Me.VapPressureTextBox.Location = New System.Drawing.Point(176, 101)
        Me.VapPressureTextBox.Name = "VapPressureTextBox"
        Me.VapPressureTextBox.Size = New System.Drawing.Size(90, 20)
        Me.VapPressureTextBox.Enabled = False
        '
        'VapPressureUnitLabel
        '
        Me.VapPressureUnitLabel.Location = New System.Drawing.Point(272, 104)
        Me.VapPressureUnitLabel.Name = "VapPressureUnitLabel"
        Me.VapPressureUnitLabel.Size = New System.Drawing.Size(90, 18)
        Me.VapPressureUnitLabel.Text = ""
        Me.VapPressureUnitLabel.Enabled = False
        '
        'PsatLabel
        '
        Me.PsatLabel.Location = New System.Drawing.Point(10, 131)
        Me.PsatLabel.Name = "PsatLabel"
        Me.PsatLabel.Size = New System.Drawing.Size(160, 18)
        Me.PsatLabel.Text = "Saturation pressure:"
        Me.PsatLabel.Enabled = False
        '
        'PsatTextBox
        '
        Me.PsatTextBox.Location = New System.Drawing.Point(176, 128)
        Me.PsatTextBox.Name = "PsatTextBox"
        Me.PsatTextBox.Size = New System.Drawing.Size(90, 20)
        Me.PsatTextBox.Enabled = False
        '
        'PsatUnitLabel
        '
        Me.PsatUnitLabel.Location = New System.Drawing.Point(272, 131)
        Me.PsatUnitLabel.Name = "PsatUnitLabel"
        Me.PsatUnitLabel.Size = New System.Drawing.Size(90, 18)
        Me.PsatUnitLabel.Text = ""
        Me.PsatUnitLabel.Enabled = False
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(10, 158)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(400, 18)
        Me.Label85.Text = "Tsat and Psat start from the shell side data."
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(10, 185)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(400, 18)
        Me.Label86.Text = "Forster-Zuber needs this information."
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.AdditionalInfoCheckBox)
        Me.GroupBox14.Controls.Add(Me.TwLabel)
        Me.GroupBox14.Controls.Add(Me.TwTextBox)
        Me.GroupBox14.Controls.Add(Me.TwUnitLabel)
        Me.GroupBox14.Controls.Add(Me.EstimateTwCheckBox)
        Me.GroupBox14.Controls.Add(Me.TsatLabel)
        Me.GroupBox14.Controls.Add(Me.TsatTextBox)
        Me.GroupBox14.Controls.Add(Me.TsatUnitLabel)
        Me.GroupBox14.Controls.Add(Me.VapPressureLabel)
        Me.GroupBox14.Controls.Add(Me.VapPressureTextBox)
        Me.GroupBox14.Controls.Add(Me.VapPressureUnitLabel)
        Me.GroupBox14.Controls.Add(Me.PsatLabel)
        Me.GroupBox14.Controls.Add(Me.PsatTextBox)
        Me.GroupBox14.Controls.Add(Me.PsatUnitLabel)
        Me.GroupBox14.Controls.Add(Me.Label85)
        Me.GroupBox14.Controls.Add(Me.Label86)
        Me.GroupBox14.Location = New System.Drawing.Point(495, 170)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(470, 214)
        Me.GroupBox14.Text = "Additional information (Forster-Zuber)"
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(10, 23)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(280, 18)
        Me.Label75.Text = "Maximum number of iterations:"
        '
        'maximumnumberofiterationsTextBox
        '
        Me.maximumnumberofiterationsTextBox.Location = New System.Drawing.Point(296, 20)
        Me.maximumnumberofiterationsTextBox.Name = "maximumnumberofiterationsTextBox"
        Me.maximumnumberofiterationsTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(10, 50)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(280, 18)
        Me.Label76.Text = "Reduce shell diameter by (per step):"
        '
        'reduceshelldiameterfactorTextBox
        '
        Me.reduceshelldiameterfactorTextBox.Location = New System.Drawing.Point(296, 47)
        Me.reduceshelldiameterfactorTextBox.Name = "reduceshelldiameterfactorTextBox"
        Me.reduceshelldiameterfactorTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'RedShelldiamunitlabel
        '
        Me.RedShelldiamunitlabel.Location = New System.Drawing.Point(392, 50)
        Me.RedShelldiamunitlabel.Name = "RedShelldiamunitlabel"
        Me.RedShelldiamunitlabel.Size = New System.Drawing.Size(90, 18)
        Me.RedShelldiamunitlabel.Text = ""
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(10, 77)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(280, 18)
        Me.Label77.Text = "Reduce height to liquid level by (per step):"
        '
        'reduceheighttoliquidlevelhfactorTextBox
        '
        Me.reduceheighttoliquidlevelhfactorTextBox.Location = New System.Drawing.Point(296, 74)
        Me.reduceheighttoliquidlevelhfactorTextBox.Name = "reduceheighttoliquidlevelhfactorTextBox"
        Me.reduceheighttoliquidlevelhfactorTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'ReducHtoLlevelUnitLabel
        '
        Me.ReducHtoLlevelUnitLabel.Location = New System.Drawing.Point(392, 77)
        Me.ReducHtoLlevelUnitLabel.Name = "ReducHtoLlevelUnitLabel"
        Me.ReducHtoLlevelUnitLabel.Size = New System.Drawing.Size(90, 18)
        Me.ReducHtoLlevelUnitLabel.Text = ""
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(10, 104)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(280, 18)
        Me.Label78.Text = "Clearance from tube bundle to liquid level:"
        '
        'clearencebetweentubebundletoliquidlevelTextBox
        '
        Me.clearencebetweentubebundletoliquidlevelTextBox.Location = New System.Drawing.Point(296, 101)
        Me.clearencebetweentubebundletoliquidlevelTextBox.Name = "clearencebetweentubebundletoliquidlevelTextBox"
        Me.clearencebetweentubebundletoliquidlevelTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'ClearenceTubeBundletoLLevelunitLabel
        '
        Me.ClearenceTubeBundletoLLevelunitLabel.Location = New System.Drawing.Point(392, 104)
        Me.ClearenceTubeBundletoLLevelunitLabel.Name = "ClearenceTubeBundletoLLevelunitLabel"
        Me.ClearenceTubeBundletoLLevelunitLabel.Size = New System.Drawing.Size(90, 18)
        Me.ClearenceTubeBundletoLLevelunitLabel.Text = ""
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(10, 131)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(280, 18)
        Me.Label79.Text = "Freeboard (recommended):"
        '
        'freeboardfbrecommendrangeTextBox
        '
        Me.freeboardfbrecommendrangeTextBox.Location = New System.Drawing.Point(296, 128)
        Me.freeboardfbrecommendrangeTextBox.Name = "freeboardfbrecommendrangeTextBox"
        Me.freeboardfbrecommendrangeTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'FreeboardunitLabel
        '
        Me.FreeboardunitLabel.Location = New System.Drawing.Point(392, 131)
        Me.FreeboardunitLabel.Name = "FreeboardunitLabel"
        Me.FreeboardunitLabel.Size = New System.Drawing.Size(90, 18)
        Me.FreeboardunitLabel.Text = ""
        '
        'IterationsettingresetButton
        '
        Me.IterationsettingresetButton.Location = New System.Drawing.Point(10, 153)
        Me.IterationsettingresetButton.Name = "IterationsettingresetButton"
        Me.IterationsettingresetButton.Size = New System.Drawing.Size(180, 24)
        Me.IterationsettingresetButton.Text = "Reset Iteration Settings"
        Me.IterationsettingresetButton.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label75)
        Me.GroupBox13.Controls.Add(Me.maximumnumberofiterationsTextBox)
        Me.GroupBox13.Controls.Add(Me.Label76)
        Me.GroupBox13.Controls.Add(Me.reduceshelldiameterfactorTextBox)
        Me.GroupBox13.Controls.Add(Me.RedShelldiamunitlabel)
        Me.GroupBox13.Controls.Add(Me.Label77)
        Me.GroupBox13.Controls.Add(Me.reduceheighttoliquidlevelhfactorTextBox)
        Me.GroupBox13.Controls.Add(Me.ReducHtoLlevelUnitLabel)
        Me.GroupBox13.Controls.Add(Me.Label78)
        Me.GroupBox13.Controls.Add(Me.clearencebetweentubebundletoliquidlevelTextBox)
        Me.GroupBox13.Controls.Add(Me.ClearenceTubeBundletoLLevelunitLabel)
        Me.GroupBox13.Controls.Add(Me.Label79)
        Me.GroupBox13.Controls.Add(Me.freeboardfbrecommendrangeTextBox)
        Me.GroupBox13.Controls.Add(Me.FreeboardunitLabel)
        Me.GroupBox13.Controls.Add(Me.IterationsettingresetButton)
        Me.GroupBox13.Location = New System.Drawing.Point(10, 5)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(620, 187)
        Me.GroupBox13.Text = "Iteration settings"
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(10, 23)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(280, 18)
        Me.Label84.Text = "Accept calculated U within:"
        '
        'UwithinTextBox
        '
        Me.UwithinTextBox.Location = New System.Drawing.Point(296, 20)
        Me.UwithinTextBox.Name = "UwithinTextBox"
        Me.UwithinTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(392, 23)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(90, 18)
        Me.Label87.Text = "%"
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(10, 50)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(280, 18)
        Me.Label88.Text = "Overdesign:"
        '
        'OverdesignTextBox
        '
        Me.OverdesignTextBox.Location = New System.Drawing.Point(296, 47)
        Me.OverdesignTextBox.Name = "OverdesignTextBox"
        Me.OverdesignTextBox.Size = New System.Drawing.Size(90, 20)
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(392, 50)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(90, 18)
        Me.Label89.Text = "%"
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(10, 77)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(400, 18)
        Me.Label90.Text = "Defaults come from the calculation settings."
        '
        'ReloadSettingsButton
        '
        Me.ReloadSettingsButton.Location = New System.Drawing.Point(10, 99)
        Me.ReloadSettingsButton.Name = "ReloadSettingsButton"
        Me.ReloadSettingsButton.Size = New System.Drawing.Size(150, 24)
        Me.ReloadSettingsButton.Text = "Reload Settings"
        Me.ReloadSettingsButton.UseVisualStyleBackColor = True
        '
        'SettingsButton
        '
        Me.SettingsButton.Location = New System.Drawing.Point(166, 99)
        Me.SettingsButton.Name = "SettingsButton"
        Me.SettingsButton.Size = New System.Drawing.Size(150, 24)
        Me.SettingsButton.Text = "Calculation Settings"
        Me.SettingsButton.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label84)
        Me.GroupBox15.Controls.Add(Me.UwithinTextBox)
        Me.GroupBox15.Controls.Add(Me.Label87)
        Me.GroupBox15.Controls.Add(Me.Label88)
        Me.GroupBox15.Controls.Add(Me.OverdesignTextBox)
        Me.GroupBox15.Controls.Add(Me.Label89)
        Me.GroupBox15.Controls.Add(Me.Label90)
        Me.GroupBox15.Controls.Add(Me.ReloadSettingsButton)
        Me.GroupBox15.Controls.Add(Me.SettingsButton)
        Me.GroupBox15.Location = New System.Drawing.Point(10, 200)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(620, 133)
        Me.GroupBox15.Text = "Design margins"
        '
        'InstalledCheckBox
        '
        Me.InstalledCheckBox.AutoSize = True
        Me.InstalledCheckBox.Location = New System.Drawing.Point(10, 20)
        Me.InstalledCheckBox.Size = New System.Drawing.Size(143, 17)
        Me.InstalledCheckBox.Name = "InstalledCheckBox"
        Me.InstalledCheckBox.Text = "Vertical weir installed"
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(10, 50)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(170, 18)
        Me.Label59.Text = "Weir height above top tube:"
        '
        'WeirHtTextBox
        '
        Me.WeirHtTextBox.Location = New System.Drawing.Point(186, 47)
        Me.WeirHtTextBox.Name = "WeirHtTextBox"
        Me.WeirHtTextBox.Size = New System.Drawing.Size(60, 20)
        '
        'WeirHtUnitLabel
        '
        Me.WeirHtUnitLabel.Location = New System.Drawing.Point(252, 50)
        Me.WeirHtUnitLabel.Name = "WeirHtUnitLabel"
        Me.WeirHtUnitLabel.Size = New System.Drawing.Size(50, 18)
        Me.WeirHtUnitLabel.Text = ""
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(10, 77)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(300, 18)
        Me.Label60.Text = "Recommended 50 - 150 mm (2 - 6 in)."
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(10, 104)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(300, 18)
        Me.Label81.Text = "The liquid level clearance follows it."
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.InstalledCheckBox)
        Me.GroupBox16.Controls.Add(Me.Label59)
        Me.GroupBox16.Controls.Add(Me.WeirHtTextBox)
        Me.GroupBox16.Controls.Add(Me.WeirHtUnitLabel)
        Me.GroupBox16.Controls.Add(Me.Label60)
        Me.GroupBox16.Controls.Add(Me.Label81)
        Me.GroupBox16.Location = New System.Drawing.Point(645, 5)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(320, 133)
        Me.GroupBox16.Text = "Vertical weir"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(660, 160)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(120, 90)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        '
        'DemoLabel
        '
        Me.DemoLabel.Location = New System.Drawing.Point(10, 348)
        Me.DemoLabel.Name = "DemoLabel"
        Me.DemoLabel.Size = New System.Drawing.Size(600, 18)
        Me.DemoLabel.Text = "Demo version: the results are the stored answers of the chosen example."
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(10, 375)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(450, 18)
        Me.Label82.Text = "Press Results to check the input and see the results."
        '
        'Data8NextButton
        '
        Me.Data8NextButton.Location = New System.Drawing.Point(466, 370)
        Me.Data8NextButton.Name = "Data8NextButton"
        Me.Data8NextButton.Size = New System.Drawing.Size(150, 24)
        Me.Data8NextButton.Text = "Results"
        Me.Data8NextButton.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabP1)
        Me.TabControl1.Controls.Add(Me.TabP2)
        Me.TabControl1.Controls.Add(Me.TabP3)
        Me.TabControl1.Controls.Add(Me.TabP4)
        Me.TabControl1.Controls.Add(Me.TabP5)
        Me.TabControl1.Controls.Add(Me.TabP6)
        Me.TabControl1.Controls.Add(Me.TabP7)
        Me.TabControl1.Controls.Add(Me.TabP8)
        Me.TabControl1.Controls.Add(Me.TabP9)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(990, 520)
        '
        'TabP1
        '
        Me.TabP1.Controls.Add(Me.Label1)
        Me.TabP1.Controls.Add(Me.Label2)
        Me.TabP1.Controls.Add(Me.FrontendstationaryheadComboBox)
        Me.TabP1.Controls.Add(Me.FrontLabel)
        Me.TabP1.Controls.Add(Me.Label3)
        Me.TabP1.Controls.Add(Me.ShellLabel)
        Me.TabP1.Controls.Add(Me.Label4)
        Me.TabP1.Controls.Add(Me.TEMA_KTypeLabel)
        Me.TabP1.Controls.Add(Me.Label5)
        Me.TabP1.Controls.Add(Me.rearendstationaryheadComboBox)
        Me.TabP1.Controls.Add(Me.RearEndLabel)
        Me.TabP1.Controls.Add(Me.Label6)
        Me.TabP1.Controls.Add(Me.ReboilerTypeLabel)
        Me.TabP1.Controls.Add(Me.APictureBox)
        Me.TabP1.Controls.Add(Me.BPictureBox)
        Me.TabP1.Controls.Add(Me.CPictureBox)
        Me.TabP1.Controls.Add(Me.KPictureBox)
        Me.TabP1.Controls.Add(Me.LPictureBox)
        Me.TabP1.Controls.Add(Me.MPictureBox)
        Me.TabP1.Controls.Add(Me.NPictureBox)
        Me.TabP1.Controls.Add(Me.PPictureBox)
        Me.TabP1.Controls.Add(Me.SPictureBox)
        Me.TabP1.Controls.Add(Me.TPictureBox)
        Me.TabP1.Controls.Add(Me.UPictureBox)
        Me.TabP1.Controls.Add(Me.WPictureBox)
        Me.TabP1.Location = New System.Drawing.Point(4, 22)
        Me.TabP1.Name = "TabP1"
        Me.TabP1.Size = New System.Drawing.Size(982, 494)
        Me.TabP1.Text = "Data1 - Heads"
        Me.TabP1.UseVisualStyleBackColor = True
        '
        'TabP2
        '
        Me.TabP2.Controls.Add(Me.GroupBox5)
        Me.TabP2.Controls.Add(Me.Button1)
        Me.TabP2.Location = New System.Drawing.Point(4, 22)
        Me.TabP2.Name = "TabP2"
        Me.TabP2.Size = New System.Drawing.Size(982, 494)
        Me.TabP2.Text = "Data2 - Pressures"
        Me.TabP2.UseVisualStyleBackColor = True
        '
        'TabP3
        '
        Me.TabP3.Controls.Add(Me.GroupBox4)
        Me.TabP3.Location = New System.Drawing.Point(4, 22)
        Me.TabP3.Name = "TabP3"
        Me.TabP3.Size = New System.Drawing.Size(982, 494)
        Me.TabP3.Text = "Data3 - Tube side"
        Me.TabP3.UseVisualStyleBackColor = True
        '
        'TabP4
        '
        Me.TabP4.Controls.Add(Me.GroupBox3)
        Me.TabP4.Controls.Add(Me.GroupBox1)
        Me.TabP4.Controls.Add(Me.GroupBox2)
        Me.TabP4.Controls.Add(Me.Label9)
        Me.TabP4.Controls.Add(Me.Label19)
        Me.TabP4.Controls.Add(Me.SspecificheatcapacityTextBox)
        Me.TabP4.Controls.Add(Me.SspecifheatcapacityunitLabel)
        Me.TabP4.Controls.Add(Me.Label20)
        Me.TabP4.Controls.Add(Me.SthermalconductivityTextBox)
        Me.TabP4.Controls.Add(Me.SthermalconductivityunitLabel)
        Me.TabP4.Controls.Add(Me.Label21)
        Me.TabP4.Controls.Add(Me.SviscocityTextBox)
        Me.TabP4.Controls.Add(Me.SviscocityunitLabel)
        Me.TabP4.Controls.Add(Me.Label22)
        Me.TabP4.Controls.Add(Me.SliquiddensityTextBox)
        Me.TabP4.Controls.Add(Me.SliquiddensityunitLabel)
        Me.TabP4.Controls.Add(Me.Label23)
        Me.TabP4.Controls.Add(Me.SvapourdensityTextBox)
        Me.TabP4.Controls.Add(Me.Label29)
        Me.TabP4.Controls.Add(Me.SOpenVapourDensityCalculatorCheckBox)
        Me.TabP4.Controls.Add(Me.Label25)
        Me.TabP4.Controls.Add(Me.SprandtlnumberTextBox)
        Me.TabP4.Controls.Add(Me.SChecktoCalculateprandtlnumberCheckBox)
        Me.TabP4.Controls.Add(Me.Label27)
        Me.TabP4.Controls.Add(Me.SfoulingfactorTextBox)
        Me.TabP4.Controls.Add(Me.SfoulingfactorunitLabel)
        Me.TabP4.Controls.Add(Me.Fouling1Label)
        Me.TabP4.Controls.Add(Me.Label26)
        Me.TabP4.Controls.Add(Me.SsurfacetensionTextBox)
        Me.TabP4.Controls.Add(Me.SsurfacetensionunitLabel)
        Me.TabP4.Controls.Add(Me.openfouling2Label)
        Me.TabP4.Location = New System.Drawing.Point(4, 22)
        Me.TabP4.Name = "TabP4"
        Me.TabP4.Size = New System.Drawing.Size(982, 494)
        Me.TabP4.Text = "Data4 - Shell side"
        Me.TabP4.UseVisualStyleBackColor = True
        '
        'TabP5
        '
        Me.TabP5.Controls.Add(Me.GroupBox7)
        Me.TabP5.Controls.Add(Me.DataGridView1)
        Me.TabP5.Location = New System.Drawing.Point(4, 22)
        Me.TabP5.Name = "TabP5"
        Me.TabP5.Size = New System.Drawing.Size(982, 494)
        Me.TabP5.Text = "Data5 - Typical U"
        Me.TabP5.UseVisualStyleBackColor = True
        '
        'TabP6
        '
        Me.TabP6.Controls.Add(Me.GroupBox6)
        Me.TabP6.Controls.Add(Me.GroupBox8)
        Me.TabP6.Location = New System.Drawing.Point(4, 22)
        Me.TabP6.Name = "TabP6"
        Me.TabP6.Size = New System.Drawing.Size(982, 494)
        Me.TabP6.Text = "Data6 - Assumed U"
        Me.TabP6.UseVisualStyleBackColor = True
        '
        'TabP7
        '
        Me.TabP7.Controls.Add(Me.GroupBox9)
        Me.TabP7.Controls.Add(Me.GroupBox11)
        Me.TabP7.Controls.Add(Me.SquareArrPictureBox)
        Me.TabP7.Controls.Add(Me.TriangularArrPictureBox)
        Me.TabP7.Controls.Add(Me.RecommendationLabel)
        Me.TabP7.Location = New System.Drawing.Point(4, 22)
        Me.TabP7.Name = "TabP7"
        Me.TabP7.Size = New System.Drawing.Size(982, 494)
        Me.TabP7.Text = "Data7 - Tubes"
        Me.TabP7.UseVisualStyleBackColor = True
        '
        'TabP8
        '
        Me.TabP8.Controls.Add(Me.GroupBox10)
        Me.TabP8.Controls.Add(Me.GroupBox12)
        Me.TabP8.Controls.Add(Me.GroupBox)
        Me.TabP8.Controls.Add(Me.GroupBox14)
        Me.TabP8.Location = New System.Drawing.Point(4, 22)
        Me.TabP8.Name = "TabP8"
        Me.TabP8.Size = New System.Drawing.Size(982, 494)
        Me.TabP8.Text = "Data8 - Correlations"
        Me.TabP8.UseVisualStyleBackColor = True
        '
        'TabP9
        '
        Me.TabP9.Controls.Add(Me.GroupBox13)
        Me.TabP9.Controls.Add(Me.GroupBox15)
        Me.TabP9.Controls.Add(Me.GroupBox16)
        Me.TabP9.Controls.Add(Me.PictureBox1)
        Me.TabP9.Controls.Add(Me.DemoLabel)
        Me.TabP9.Controls.Add(Me.Label82)
        Me.TabP9.Controls.Add(Me.Data8NextButton)
        Me.TabP9.Location = New System.Drawing.Point(4, 22)
        Me.TabP9.Name = "TabP9"
        Me.TabP9.Size = New System.Drawing.Size(982, 494)
        Me.TabP9.Text = "Data9 - Iteration"
        Me.TabP9.UseVisualStyleBackColor = True
        '
        'BackButton
        '
        Me.BackButton.Location = New System.Drawing.Point(738, 534)
        Me.BackButton.Name = "BackButton"
        Me.BackButton.Size = New System.Drawing.Size(120, 26)
        Me.BackButton.Text = "Back"
        Me.BackButton.UseVisualStyleBackColor = True
        '
        'NextButton
        '
        Me.NextButton.Location = New System.Drawing.Point(868, 534)
        Me.NextButton.Name = "NextButton"
        Me.NextButton.Size = New System.Drawing.Size(120, 26)
        Me.NextButton.Text = "Next"
        Me.NextButton.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 568)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1006, 22)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel6})
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Text = "Kettle Reboiler Design"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Text = "Demo version"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Text = "Enter the data tab by tab"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Text = "Next and Back move between the tabs"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Text = "Results are on the last tab"
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Text = ""
        '
        'Data1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1006, 590)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.BackButton)
        Me.Controls.Add(Me.NextButton)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "Data1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kettle Reboiler Design Data"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TriangularArrPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SquareArrPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.APictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox.ResumeLayout(False)
        Me.GroupBox.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabP9.ResumeLayout(False)
        Me.TabP9.PerformLayout()
        Me.TabP8.ResumeLayout(False)
        Me.TabP8.PerformLayout()
        Me.TabP7.ResumeLayout(False)
        Me.TabP7.PerformLayout()
        Me.TabP6.ResumeLayout(False)
        Me.TabP6.PerformLayout()
        Me.TabP5.ResumeLayout(False)
        Me.TabP5.PerformLayout()
        Me.TabP4.ResumeLayout(False)
        Me.TabP4.PerformLayout()
        Me.TabP3.ResumeLayout(False)
        Me.TabP3.PerformLayout()
        Me.TabP2.ResumeLayout(False)
        Me.TabP2.PerformLayout()
        Me.TabP1.ResumeLayout(False)
        Me.TabP1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabP1 As System.Windows.Forms.TabPage
    Friend WithEvents TabP4 As System.Windows.Forms.TabPage
    Friend WithEvents TabP3 As System.Windows.Forms.TabPage
    Friend WithEvents TabP2 As System.Windows.Forms.TabPage
    Friend WithEvents TabP6 As System.Windows.Forms.TabPage
    Friend WithEvents TabP7 As System.Windows.Forms.TabPage
    Friend WithEvents TabP8 As System.Windows.Forms.TabPage
    Friend WithEvents TabP9 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FrontendstationaryheadComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents rearendstationaryheadComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NextButton As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents WPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents CPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents KPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents APictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents BPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents TPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents PPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents NPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents MPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents LPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents UPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComponentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SenterlatentheatdataRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SenterenthalpydataRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ScheckifthecomponentisamixtureCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SvapourmassflowrateLabel As System.Windows.Forms.Label
    Friend WithEvents SvapourmassflowrateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SvapourmassflowCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents SisithermalCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Stemperatureoutunit As System.Windows.Forms.Label
    Friend WithEvents Stemperatureinunit As System.Windows.Forms.Label
    Friend WithEvents STemperatureoutTextBox As System.Windows.Forms.TextBox
    Friend WithEvents STemperatureinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents SenthalpyofvapouratLabel As System.Windows.Forms.Label
    Friend WithEvents SenthalpyofvapouratTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents SenthalpyofliquidatLabel As System.Windows.Forms.Label
    Friend WithEvents SenthalpyuofliquidatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents slatentheatunitLabel As System.Windows.Forms.Label
    Friend WithEvents SlatentheatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents SboilingpointLabel As System.Windows.Forms.Label
    Friend WithEvents SboilingpointextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents SChecktoCalculateprandtlnumberCheckBox As System.Windows.Forms.CheckBox

End Class
