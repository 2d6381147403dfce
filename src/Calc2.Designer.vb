<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Calc2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Calc2))
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.DsLabel = New System.Windows.Forms.Label()
        Me.HtLabel = New System.Windows.Forms.Label()
        Me.FbtextLabel = New System.Windows.Forms.Label()
        Me.DBLabel = New System.Windows.Forms.Label()
        Me.VapourVelocityLabel = New System.Windows.Forms.Label()
        Me.LiquidSurfaceAreaLabel = New System.Windows.Forms.Label()
        Me.FbLabel = New System.Windows.Forms.Label()
        Me.HLabel = New System.Windows.Forms.Label()
        Me.ShelldiameterLabel = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.MaximumallowablevelocityshellsideLabel2 = New System.Windows.Forms.Label()
        Me.MaximumallowablevelocityshellsideLabel1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Resultsscreen2bottomListBox = New System.Windows.Forms.ListBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label20 = New System.Windows.Forms.Label()
        Me.AddCaseButton = New System.Windows.Forms.Button()
        Me.CalculateButton = New System.Windows.Forms.Button()
        Me.BackButton = New System.Windows.Forms.Button()
        Me.NextButton = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.MsgLabel = New System.Windows.Forms.Label()
        Me.OversurfaceLabel = New System.Windows.Forms.Label()
        Me.RequiredUUnitLabel = New System.Windows.Forms.Label()
        Me.OverdesignLabel = New System.Windows.Forms.Label()
        Me.RequiredULabel = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.tubesidepressuredropmaxLabel = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.tubepressuredroplabel = New System.Windows.Forms.Label()
        Me.DirtfactorLabel2 = New System.Windows.Forms.Label()
        Me.MaximumLabel2 = New System.Windows.Forms.Label()
        Me.PressuredropfrictionfactorTextBox = New System.Windows.Forms.TextBox()
        Me.PressuredropfrictionfactorLabel = New System.Windows.Forms.Label()
        Me.MaximumLabel1 = New System.Windows.Forms.Label()
        Me.CalculatedLabel2 = New System.Windows.Forms.Label()
        Me.CalculatedLabel1 = New System.Windows.Forms.Label()
        Me.DirtfactorLabel1 = New System.Windows.Forms.Label()
        Me.AssumedLabel2 = New System.Windows.Forms.Label()
        Me.AssumedLabel1 = New System.Windows.Forms.Label()
        Me.FouledLabel2 = New System.Windows.Forms.Label()
        Me.FouledLabel1 = New System.Windows.Forms.Label()
        Me.CleanLabel2 = New System.Windows.Forms.Label()
        Me.CleanLabel1 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.HeatfluxLabel2 = New System.Windows.Forms.Label()
        Me.HeatfluxLabel1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MaximumcriticalheatfluxLabel2 = New System.Windows.Forms.Label()
        Me.MaximumcriticalheatfluxLabel1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.HeattransfercoefficientLabel3 = New System.Windows.Forms.Label()
        Me.HeattransfercoefficientLabel2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabP1 = New System.Windows.Forms.TabPage()
        Me.WeirHeightLabel = New System.Windows.Forms.Label()
        Me.WeirHtLabel = New System.Windows.Forms.Label()
        Me.NVNLabel = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LSALabel = New System.Windows.Forms.Label()
        Me.iterationPictureBox = New System.Windows.Forms.PictureBox()
        Me.VapVelLabel = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabP2 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.UnknowntemperatureLabel1 = New System.Windows.Forms.Label()
        Me.NooftubepassesLabel = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.UnknownmassflowLabel2 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.UnkowntemperatureLabel = New System.Windows.Forms.Label()
        Me.UnkownmassflowLabel = New System.Windows.Forms.Label()
        Me.calculatedtubelengthLabel2 = New System.Windows.Forms.Label()
        Me.UnknownmassflowLabel1 = New System.Windows.Forms.Label()
        Me.NumberoftubesLabel1 = New System.Windows.Forms.Label()
        Me.CalculatedtubelengthLabel1 = New System.Windows.Forms.Label()
        Me.TubesidevolumetricflowLabel2 = New System.Windows.Forms.Label()
        Me.NumberoftubesTextBox = New System.Windows.Forms.TextBox()
        Me.TubesideheattransfercoeffficientLabel2 = New System.Windows.Forms.Label()
        Me.NooftubeadjustCheckBox = New System.Windows.Forms.CheckBox()
        Me.NumberoftubesperpassLabel1 = New System.Windows.Forms.Label()
        Me.NumberoftubesLabel = New System.Windows.Forms.Label()
        Me.LMTDLabel2 = New System.Windows.Forms.Label()
        Me.AreaperpassLabel2 = New System.Windows.Forms.Label()
        Me.TubesideprandtlnumberLabel1 = New System.Windows.Forms.Label()
        Me.CalculatedtubelengthLabel = New System.Windows.Forms.Label()
        Me.TubecrosssectionalareaLabel2 = New System.Windows.Forms.Label()
        Me.NumberoftubesperpassLabel = New System.Windows.Forms.Label()
        Me.TubesidereynoldsnumberLabel1 = New System.Windows.Forms.Label()
        Me.AreaofonetubeLabel2 = New System.Windows.Forms.Label()
        Me.TubesidemassfluxLabel1 = New System.Windows.Forms.Label()
        Me.AreaLabel2 = New System.Windows.Forms.Label()
        Me.TubesidevolumetricflowLabel1 = New System.Windows.Forms.Label()
        Me.TubesideheattranssfercoefficinetLabel1 = New System.Windows.Forms.Label()
        Me.LMTDLabel1 = New System.Windows.Forms.Label()
        Me.AreaperpassLabel1 = New System.Windows.Forms.Label()
        Me.TubecrosssectionalareaLabel1 = New System.Windows.Forms.Label()
        Me.TubesidemassfluxLabel2 = New System.Windows.Forms.Label()
        Me.AreaofonetubeLabel1 = New System.Windows.Forms.Label()
        Me.AreaLabel1 = New System.Windows.Forms.Label()
        Me.TubesidevelocityLabel2 = New System.Windows.Forms.Label()
        Me.DutyUnitLabel = New System.Windows.Forms.Label()
        Me.DutyLabel1 = New System.Windows.Forms.Label()
        Me.TubesideprandtlnumberLabel = New System.Windows.Forms.Label()
        Me.TubesidevolumetricflowLabel = New System.Windows.Forms.Label()
        Me.TubesidevelocityLabel1 = New System.Windows.Forms.Label()
        Me.DutyLabel = New System.Windows.Forms.Label()
        Me.TubesidereynoldsnumberLabel = New System.Windows.Forms.Label()
        Me.TubesidemassfluxLabel = New System.Windows.Forms.Label()
        Me.AreaLabell = New System.Windows.Forms.Label()
        Me.TubesidevelocityLabel = New System.Windows.Forms.Label()
        Me.TubesideheattransfercoefficientLabel = New System.Windows.Forms.Label()
        Me.AreaofonetubeLabel = New System.Windows.Forms.Label()
        Me.LmtdLabel = New System.Windows.Forms.Label()
        Me.TubecrosssectionalareaLabel = New System.Windows.Forms.Label()
        Me.AreaperpassLabel = New System.Windows.Forms.Label()
        Me.TabP3 = New System.Windows.Forms.TabPage()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SummaryButton = New System.Windows.Forms.Button()
        Me.DemoLabel = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.GroupBox3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabP1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.iterationPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabP2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabP3.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'NoteLabel
        '
        Me.NoteLabel.BackColor = System.Drawing.Color.NavajoWhite
        Me.NoteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel.ForeColor = System.Drawing.Color.Red
        Me.NoteLabel.Location = New System.Drawing.Point(96, 331)
        Me.NoteLabel.Name = "NoteLabel"
        Me.NoteLabel.Size = New System.Drawing.Size(250, 23)
        Me.NoteLabel.TabIndex = 2
        Me.NoteLabel.Text = "Select an Iterations (for the optimum Shell Diameter)"
        Me.NoteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NoteLabel.Visible = False
        '
        'DsLabel
        '
        Me.DsLabel.AutoSize = True
        Me.DsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DsLabel.Location = New System.Drawing.Point(671, 198)
        Me.DsLabel.Name = "DsLabel"
        Me.DsLabel.Size = New System.Drawing.Size(13, 13)
        Me.DsLabel.TabIndex = 6
        Me.DsLabel.Text = "0"
        '
        'HtLabel
        '
        Me.HtLabel.AutoSize = True
        Me.HtLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HtLabel.Location = New System.Drawing.Point(671, 262)
        Me.HtLabel.Name = "HtLabel"
        Me.HtLabel.Size = New System.Drawing.Size(13, 13)
        Me.HtLabel.TabIndex = 5
        Me.HtLabel.Text = "0"
        '
        'FbtextLabel
        '
        Me.FbtextLabel.AutoSize = True
        Me.FbtextLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FbtextLabel.Location = New System.Drawing.Point(671, 240)
        Me.FbtextLabel.Name = "FbtextLabel"
        Me.FbtextLabel.Size = New System.Drawing.Size(13, 13)
        Me.FbtextLabel.TabIndex = 4
        Me.FbtextLabel.Text = "0"
        '
        'DBLabel
        '
        Me.DBLabel.AutoSize = True
        Me.DBLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DBLabel.Location = New System.Drawing.Point(671, 219)
        Me.DBLabel.Name = "DBLabel"
        Me.DBLabel.Size = New System.Drawing.Size(13, 13)
        Me.DBLabel.TabIndex = 2
        Me.DBLabel.Text = "0"
        '
        'VapourVelocityLabel
        '
        Me.VapourVelocityLabel.BackColor = System.Drawing.Color.NavajoWhite
        Me.VapourVelocityLabel.ForeColor = System.Drawing.Color.Maroon
        Me.VapourVelocityLabel.Location = New System.Drawing.Point(457, 287)
        Me.VapourVelocityLabel.Name = "VapourVelocityLabel"
        Me.VapourVelocityLabel.Size = New System.Drawing.Size(130, 15)
        Me.VapourVelocityLabel.TabIndex = 9
        Me.VapourVelocityLabel.Text = "Vap Vel (Vapour Velocity)"
        Me.VapourVelocityLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LiquidSurfaceAreaLabel
        '
        Me.LiquidSurfaceAreaLabel.BackColor = System.Drawing.Color.NavajoWhite
        Me.LiquidSurfaceAreaLabel.ForeColor = System.Drawing.Color.Maroon
        Me.LiquidSurfaceAreaLabel.Location = New System.Drawing.Point(457, 338)
        Me.LiquidSurfaceAreaLabel.Name = "LiquidSurfaceAreaLabel"
        Me.LiquidSurfaceAreaLabel.Size = New System.Drawing.Size(135, 17)
        Me.LiquidSurfaceAreaLabel.TabIndex = 8
        Me.LiquidSurfaceAreaLabel.Text = "LSA (Liquid Surface Area)"
        Me.LiquidSurfaceAreaLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FbLabel
        '
        Me.FbLabel.AutoSize = True
        Me.FbLabel.BackColor = System.Drawing.Color.NavajoWhite
        Me.FbLabel.ForeColor = System.Drawing.Color.Maroon
        Me.FbLabel.Location = New System.Drawing.Point(457, 241)
        Me.FbLabel.Name = "FbLabel"
        Me.FbLabel.Size = New System.Drawing.Size(19, 13)
        Me.FbLabel.TabIndex = 7
        Me.FbLabel.Text = "Fb"
        Me.FbLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HLabel
        '
        Me.HLabel.AutoSize = True
        Me.HLabel.BackColor = System.Drawing.Color.NavajoWhite
        Me.HLabel.ForeColor = System.Drawing.Color.Maroon
        Me.HLabel.Location = New System.Drawing.Point(457, 263)
        Me.HLabel.Name = "HLabel"
        Me.HLabel.Size = New System.Drawing.Size(15, 13)
        Me.HLabel.TabIndex = 6
        Me.HLabel.Text = "H"
        Me.HLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShelldiameterLabel
        '
        Me.ShelldiameterLabel.BackColor = System.Drawing.Color.NavajoWhite
        Me.ShelldiameterLabel.ForeColor = System.Drawing.Color.Maroon
        Me.ShelldiameterLabel.Location = New System.Drawing.Point(457, 195)
        Me.ShelldiameterLabel.Name = "ShelldiameterLabel"
        Me.ShelldiameterLabel.Size = New System.Drawing.Size(99, 20)
        Me.ShelldiameterLabel.TabIndex = 5
        Me.ShelldiameterLabel.Text = "Ds (Shell Diameter)"
        Me.ShelldiameterLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.NavajoWhite
        Me.Label15.ForeColor = System.Drawing.Color.Maroon
        Me.Label15.Location = New System.Drawing.Point(457, 363)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(169, 15)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "NVN (Number of Vapour Nozzles)"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MaximumallowablevelocityshellsideLabel2
        '
        Me.MaximumallowablevelocityshellsideLabel2.AutoSize = True
        Me.MaximumallowablevelocityshellsideLabel2.Location = New System.Drawing.Point(713, 314)
        Me.MaximumallowablevelocityshellsideLabel2.Name = "MaximumallowablevelocityshellsideLabel2"
        Me.MaximumallowablevelocityshellsideLabel2.Size = New System.Drawing.Size(10, 13)
        Me.MaximumallowablevelocityshellsideLabel2.TabIndex = 12
        Me.MaximumallowablevelocityshellsideLabel2.Text = "-"
        '
        'MaximumallowablevelocityshellsideLabel1
        '
        Me.MaximumallowablevelocityshellsideLabel1.AutoSize = True
        Me.MaximumallowablevelocityshellsideLabel1.Location = New System.Drawing.Point(671, 314)
        Me.MaximumallowablevelocityshellsideLabel1.Name = "MaximumallowablevelocityshellsideLabel1"
        Me.MaximumallowablevelocityshellsideLabel1.Size = New System.Drawing.Size(13, 13)
        Me.MaximumallowablevelocityshellsideLabel1.TabIndex = 11
        Me.MaximumallowablevelocityshellsideLabel1.Text = "0"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(457, 314)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(208, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Maximum Allawable Velocity (Shell Side)"
        '
        'Resultsscreen2bottomListBox
        '
        Me.Resultsscreen2bottomListBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Resultsscreen2bottomListBox.FormattingEnabled = True
        Me.Resultsscreen2bottomListBox.Location = New System.Drawing.Point(3, 364)
        Me.Resultsscreen2bottomListBox.Name = "Resultsscreen2bottomListBox"
        Me.Resultsscreen2bottomListBox.Size = New System.Drawing.Size(422, 82)
        Me.Resultsscreen2bottomListBox.TabIndex = 5
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipTitle = "Calculate"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Black
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(152, 181)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(15, 15)
        Me.Label20.TabIndex = 42
        Me.Label20.Text = "?"
        Me.ToolTip1.SetToolTip(Me.Label20, "For information on Over Design and Over Surface Please consult the help file")
        '
        'AddCaseButton
        '
        Me.AddCaseButton.Enabled = False
        Me.AddCaseButton.Image = My.Resources.Resources.add
        Me.AddCaseButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AddCaseButton.Location = New System.Drawing.Point(725, 489)
        Me.AddCaseButton.Name = "AddCaseButton"
        Me.AddCaseButton.Size = New System.Drawing.Size(49, 42)
        Me.AddCaseButton.TabIndex = 142
        Me.ToolTip1.SetToolTip(Me.AddCaseButton, "Add to Case List!")
        Me.AddCaseButton.UseVisualStyleBackColor = True
        '
        'CalculateButton
        '
        Me.CalculateButton.Image = CType(resources.GetObject("CalculateButton.Image"), System.Drawing.Image)
        Me.CalculateButton.Location = New System.Drawing.Point(12, 489)
        Me.CalculateButton.Name = "CalculateButton"
        Me.CalculateButton.Size = New System.Drawing.Size(49, 43)
        Me.CalculateButton.TabIndex = 39
        Me.ToolTip1.SetToolTip(Me.CalculateButton, "Refresh Summary")
        Me.CalculateButton.UseVisualStyleBackColor = True
        '
        'BackButton
        '
        Me.BackButton.Image = CType(resources.GetObject("BackButton.Image"), System.Drawing.Image)
        Me.BackButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BackButton.Location = New System.Drawing.Point(331, 494)
        Me.BackButton.Name = "BackButton"
        Me.BackButton.Size = New System.Drawing.Size(49, 38)
        Me.BackButton.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.BackButton, "Back")
        Me.BackButton.UseVisualStyleBackColor = True
        '
        'NextButton
        '
        Me.NextButton.Image = CType(resources.GetObject("NextButton.Image"), System.Drawing.Image)
        Me.NextButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.NextButton.Location = New System.Drawing.Point(402, 493)
        Me.NextButton.Name = "NextButton"
        Me.NextButton.Size = New System.Drawing.Size(49, 38)
        Me.NextButton.TabIndex = 37
        Me.ToolTip1.SetToolTip(Me.NextButton, "Next")
        Me.NextButton.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.NavajoWhite
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.MsgLabel)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.OversurfaceLabel)
        Me.GroupBox3.Controls.Add(Me.RequiredUUnitLabel)
        Me.GroupBox3.Controls.Add(Me.OverdesignLabel)
        Me.GroupBox3.Controls.Add(Me.RequiredULabel)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.tubesidepressuredropmaxLabel)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.tubepressuredroplabel)
        Me.GroupBox3.Controls.Add(Me.DirtfactorLabel2)
        Me.GroupBox3.Controls.Add(Me.MaximumLabel2)
        Me.GroupBox3.Controls.Add(Me.PressuredropfrictionfactorTextBox)
        Me.GroupBox3.Controls.Add(Me.PressuredropfrictionfactorLabel)
        Me.GroupBox3.Controls.Add(Me.MaximumLabel1)
        Me.GroupBox3.Controls.Add(Me.CalculatedLabel2)
        Me.GroupBox3.Controls.Add(Me.CalculatedLabel1)
        Me.GroupBox3.Controls.Add(Me.DirtfactorLabel1)
        Me.GroupBox3.Controls.Add(Me.AssumedLabel2)
        Me.GroupBox3.Controls.Add(Me.AssumedLabel1)
        Me.GroupBox3.Controls.Add(Me.FouledLabel2)
        Me.GroupBox3.Controls.Add(Me.FouledLabel1)
        Me.GroupBox3.Controls.Add(Me.CleanLabel2)
        Me.GroupBox3.Controls.Add(Me.CleanLabel1)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.HeatfluxLabel2)
        Me.GroupBox3.Controls.Add(Me.HeatfluxLabel1)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.MaximumcriticalheatfluxLabel2)
        Me.GroupBox3.Controls.Add(Me.MaximumcriticalheatfluxLabel1)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.HeattransfercoefficientLabel3)
        Me.GroupBox3.Controls.Add(Me.HeattransfercoefficientLabel2)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(753, 440)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(537, 243)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(185, 13)
        Me.Label22.TabIndex = 45
        Me.Label22.Text = "Any adjustments require re-calculation"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 243)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(137, 13)
        Me.Label21.TabIndex = 44
        Me.Label21.Text = "Advisory Design notes:"
        '
        'MsgLabel
        '
        Me.MsgLabel.AutoSize = True
        Me.MsgLabel.Location = New System.Drawing.Point(6, 268)
        Me.MsgLabel.Name = "MsgLabel"
        Me.MsgLabel.Size = New System.Drawing.Size(10, 13)
        Me.MsgLabel.TabIndex = 43
        Me.MsgLabel.Text = "."
        '
        'OversurfaceLabel
        '
        Me.OversurfaceLabel.AutoSize = True
        Me.OversurfaceLabel.Location = New System.Drawing.Point(252, 198)
        Me.OversurfaceLabel.Name = "OversurfaceLabel"
        Me.OversurfaceLabel.Size = New System.Drawing.Size(13, 13)
        Me.OversurfaceLabel.TabIndex = 3
        Me.OversurfaceLabel.Text = "1"
        '
        'RequiredUUnitLabel
        '
        Me.RequiredUUnitLabel.AutoSize = True
        Me.RequiredUUnitLabel.Location = New System.Drawing.Point(303, 121)
        Me.RequiredUUnitLabel.Name = "RequiredUUnitLabel"
        Me.RequiredUUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.RequiredUUnitLabel.TabIndex = 41
        Me.RequiredUUnitLabel.Text = "-"
        '
        'OverdesignLabel
        '
        Me.OverdesignLabel.AutoSize = True
        Me.OverdesignLabel.Location = New System.Drawing.Point(252, 172)
        Me.OverdesignLabel.Name = "OverdesignLabel"
        Me.OverdesignLabel.Size = New System.Drawing.Size(13, 13)
        Me.OverdesignLabel.TabIndex = 2
        Me.OverdesignLabel.Text = "1"
        '
        'RequiredULabel
        '
        Me.RequiredULabel.AutoSize = True
        Me.RequiredULabel.Location = New System.Drawing.Point(252, 121)
        Me.RequiredULabel.Name = "RequiredULabel"
        Me.RequiredULabel.Size = New System.Drawing.Size(13, 13)
        Me.RequiredULabel.TabIndex = 40
        Me.RequiredULabel.Text = "1"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 121)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(50, 13)
        Me.Label17.TabIndex = 39
        Me.Label17.Text = "Required"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 198)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(70, 13)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Over Surface"
        '
        'tubesidepressuredropmaxLabel
        '
        Me.tubesidepressuredropmaxLabel.AutoSize = True
        Me.tubesidepressuredropmaxLabel.Location = New System.Drawing.Point(540, 191)
        Me.tubesidepressuredropmaxLabel.Name = "tubesidepressuredropmaxLabel"
        Me.tubesidepressuredropmaxLabel.Size = New System.Drawing.Size(13, 13)
        Me.tubesidepressuredropmaxLabel.TabIndex = 38
        Me.tubesidepressuredropmaxLabel.Text = "1"
        Me.tubesidepressuredropmaxLabel.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 172)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(66, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Over Design"
        '
        'tubepressuredroplabel
        '
        Me.tubepressuredroplabel.AutoSize = True
        Me.tubepressuredroplabel.Location = New System.Drawing.Point(540, 161)
        Me.tubepressuredroplabel.Name = "tubepressuredroplabel"
        Me.tubepressuredroplabel.Size = New System.Drawing.Size(13, 13)
        Me.tubepressuredroplabel.TabIndex = 37
        Me.tubepressuredroplabel.Text = "1"
        Me.tubepressuredroplabel.Visible = False
        '
        'DirtfactorLabel2
        '
        Me.DirtfactorLabel2.AutoSize = True
        Me.DirtfactorLabel2.Location = New System.Drawing.Point(303, 146)
        Me.DirtfactorLabel2.Name = "DirtfactorLabel2"
        Me.DirtfactorLabel2.Size = New System.Drawing.Size(10, 13)
        Me.DirtfactorLabel2.TabIndex = 30
        Me.DirtfactorLabel2.Text = "-"
        '
        'MaximumLabel2
        '
        Me.MaximumLabel2.AutoSize = True
        Me.MaximumLabel2.Location = New System.Drawing.Point(681, 191)
        Me.MaximumLabel2.Name = "MaximumLabel2"
        Me.MaximumLabel2.Size = New System.Drawing.Size(10, 13)
        Me.MaximumLabel2.TabIndex = 29
        Me.MaximumLabel2.Text = "-"
        '
        'PressuredropfrictionfactorTextBox
        '
        Me.PressuredropfrictionfactorTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.PressuredropfrictionfactorTextBox.Location = New System.Drawing.Point(590, 214)
        Me.PressuredropfrictionfactorTextBox.Name = "PressuredropfrictionfactorTextBox"
        Me.PressuredropfrictionfactorTextBox.ReadOnly = True
        Me.PressuredropfrictionfactorTextBox.Size = New System.Drawing.Size(74, 20)
        Me.PressuredropfrictionfactorTextBox.TabIndex = 36
        Me.PressuredropfrictionfactorTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PressuredropfrictionfactorLabel
        '
        Me.PressuredropfrictionfactorLabel.AutoSize = True
        Me.PressuredropfrictionfactorLabel.Location = New System.Drawing.Point(399, 221)
        Me.PressuredropfrictionfactorLabel.Name = "PressuredropfrictionfactorLabel"
        Me.PressuredropfrictionfactorLabel.Size = New System.Drawing.Size(136, 13)
        Me.PressuredropfrictionfactorLabel.TabIndex = 7
        Me.PressuredropfrictionfactorLabel.Text = "Pressure drop friction factor"
        '
        'MaximumLabel1
        '
        Me.MaximumLabel1.AutoSize = True
        Me.MaximumLabel1.Location = New System.Drawing.Point(630, 191)
        Me.MaximumLabel1.Name = "MaximumLabel1"
        Me.MaximumLabel1.Size = New System.Drawing.Size(13, 13)
        Me.MaximumLabel1.TabIndex = 28
        Me.MaximumLabel1.Text = "1"
        '
        'CalculatedLabel2
        '
        Me.CalculatedLabel2.AutoSize = True
        Me.CalculatedLabel2.Location = New System.Drawing.Point(681, 161)
        Me.CalculatedLabel2.Name = "CalculatedLabel2"
        Me.CalculatedLabel2.Size = New System.Drawing.Size(10, 13)
        Me.CalculatedLabel2.TabIndex = 27
        Me.CalculatedLabel2.Text = "-"
        '
        'CalculatedLabel1
        '
        Me.CalculatedLabel1.AutoSize = True
        Me.CalculatedLabel1.Location = New System.Drawing.Point(630, 161)
        Me.CalculatedLabel1.Name = "CalculatedLabel1"
        Me.CalculatedLabel1.Size = New System.Drawing.Size(13, 13)
        Me.CalculatedLabel1.TabIndex = 26
        Me.CalculatedLabel1.Text = "1"
        '
        'DirtfactorLabel1
        '
        Me.DirtfactorLabel1.AutoSize = True
        Me.DirtfactorLabel1.Location = New System.Drawing.Point(252, 146)
        Me.DirtfactorLabel1.Name = "DirtfactorLabel1"
        Me.DirtfactorLabel1.Size = New System.Drawing.Size(13, 13)
        Me.DirtfactorLabel1.TabIndex = 24
        Me.DirtfactorLabel1.Text = "1"
        '
        'AssumedLabel2
        '
        Me.AssumedLabel2.AutoSize = True
        Me.AssumedLabel2.Location = New System.Drawing.Point(303, 97)
        Me.AssumedLabel2.Name = "AssumedLabel2"
        Me.AssumedLabel2.Size = New System.Drawing.Size(10, 13)
        Me.AssumedLabel2.TabIndex = 23
        Me.AssumedLabel2.Text = "-"
        '
        'AssumedLabel1
        '
        Me.AssumedLabel1.AutoSize = True
        Me.AssumedLabel1.Location = New System.Drawing.Point(252, 97)
        Me.AssumedLabel1.Name = "AssumedLabel1"
        Me.AssumedLabel1.Size = New System.Drawing.Size(13, 13)
        Me.AssumedLabel1.TabIndex = 22
        Me.AssumedLabel1.Text = "1"
        '
        'FouledLabel2
        '
        Me.FouledLabel2.AutoSize = True
        Me.FouledLabel2.Location = New System.Drawing.Point(303, 73)
        Me.FouledLabel2.Name = "FouledLabel2"
        Me.FouledLabel2.Size = New System.Drawing.Size(10, 13)
        Me.FouledLabel2.TabIndex = 21
        Me.FouledLabel2.Text = "-"
        '
        'FouledLabel1
        '
        Me.FouledLabel1.AutoSize = True
        Me.FouledLabel1.Location = New System.Drawing.Point(252, 73)
        Me.FouledLabel1.Name = "FouledLabel1"
        Me.FouledLabel1.Size = New System.Drawing.Size(13, 13)
        Me.FouledLabel1.TabIndex = 20
        Me.FouledLabel1.Text = "1"
        '
        'CleanLabel2
        '
        Me.CleanLabel2.AutoSize = True
        Me.CleanLabel2.Location = New System.Drawing.Point(303, 50)
        Me.CleanLabel2.Name = "CleanLabel2"
        Me.CleanLabel2.Size = New System.Drawing.Size(10, 13)
        Me.CleanLabel2.TabIndex = 19
        Me.CleanLabel2.Text = "-"
        '
        'CleanLabel1
        '
        Me.CleanLabel1.AutoSize = True
        Me.CleanLabel1.Location = New System.Drawing.Point(252, 50)
        Me.CleanLabel1.Name = "CleanLabel1"
        Me.CleanLabel1.Size = New System.Drawing.Size(13, 13)
        Me.CleanLabel1.TabIndex = 18
        Me.CleanLabel1.Text = "1"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(399, 191)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 13)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "Maximum"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(399, 161)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 13)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "Calculated"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(384, 133)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(126, 13)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "Tube Side Pressure Drop"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 146)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Dirt Factor"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(5, 97)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 13)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Assumed"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(5, 73)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Fouled"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Clean"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(161, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Overall Heat Transfer Coefficient"
        '
        'HeatfluxLabel2
        '
        Me.HeatfluxLabel2.AutoSize = True
        Me.HeatfluxLabel2.Location = New System.Drawing.Point(682, 91)
        Me.HeatfluxLabel2.Name = "HeatfluxLabel2"
        Me.HeatfluxLabel2.Size = New System.Drawing.Size(10, 13)
        Me.HeatfluxLabel2.TabIndex = 8
        Me.HeatfluxLabel2.Text = "-"
        '
        'HeatfluxLabel1
        '
        Me.HeatfluxLabel1.AutoSize = True
        Me.HeatfluxLabel1.Location = New System.Drawing.Point(631, 91)
        Me.HeatfluxLabel1.Name = "HeatfluxLabel1"
        Me.HeatfluxLabel1.Size = New System.Drawing.Size(13, 13)
        Me.HeatfluxLabel1.TabIndex = 7
        Me.HeatfluxLabel1.Text = "1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(385, 91)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 13)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Heat Flux"
        '
        'MaximumcriticalheatfluxLabel2
        '
        Me.MaximumcriticalheatfluxLabel2.AutoSize = True
        Me.MaximumcriticalheatfluxLabel2.Location = New System.Drawing.Point(682, 69)
        Me.MaximumcriticalheatfluxLabel2.Name = "MaximumcriticalheatfluxLabel2"
        Me.MaximumcriticalheatfluxLabel2.Size = New System.Drawing.Size(10, 13)
        Me.MaximumcriticalheatfluxLabel2.TabIndex = 5
        Me.MaximumcriticalheatfluxLabel2.Text = "-"
        '
        'MaximumcriticalheatfluxLabel1
        '
        Me.MaximumcriticalheatfluxLabel1.AutoSize = True
        Me.MaximumcriticalheatfluxLabel1.Location = New System.Drawing.Point(631, 69)
        Me.MaximumcriticalheatfluxLabel1.Name = "MaximumcriticalheatfluxLabel1"
        Me.MaximumcriticalheatfluxLabel1.Size = New System.Drawing.Size(13, 13)
        Me.MaximumcriticalheatfluxLabel1.TabIndex = 4
        Me.MaximumcriticalheatfluxLabel1.Text = "1"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(384, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(137, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Maximum Critical Heat Flux"
        '
        'HeattransfercoefficientLabel3
        '
        Me.HeattransfercoefficientLabel3.AutoSize = True
        Me.HeattransfercoefficientLabel3.Location = New System.Drawing.Point(682, 50)
        Me.HeattransfercoefficientLabel3.Name = "HeattransfercoefficientLabel3"
        Me.HeattransfercoefficientLabel3.Size = New System.Drawing.Size(10, 13)
        Me.HeattransfercoefficientLabel3.TabIndex = 2
        Me.HeattransfercoefficientLabel3.Text = "-"
        '
        'HeattransfercoefficientLabel2
        '
        Me.HeattransfercoefficientLabel2.AutoSize = True
        Me.HeattransfercoefficientLabel2.Location = New System.Drawing.Point(631, 50)
        Me.HeattransfercoefficientLabel2.Name = "HeattransfercoefficientLabel2"
        Me.HeattransfercoefficientLabel2.Size = New System.Drawing.Size(13, 13)
        Me.HeattransfercoefficientLabel2.TabIndex = 1
        Me.HeattransfercoefficientLabel2.Text = "1"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(384, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(255, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Heat Transfer Coefficient  (Nucleate, Pool Boiling)"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabP1)
        Me.TabControl1.Controls.Add(Me.TabP2)
        Me.TabControl1.Controls.Add(Me.TabP3)
        Me.TabControl1.Location = New System.Drawing.Point(4, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(773, 475)
        Me.TabControl1.TabIndex = 7
        '
        'TabP1
        '
        Me.TabP1.BackColor = System.Drawing.Color.NavajoWhite
        Me.TabP1.Controls.Add(Me.WeirHeightLabel)
        Me.TabP1.Controls.Add(Me.WeirHtLabel)
        Me.TabP1.Controls.Add(Me.NVNLabel)
        Me.TabP1.Controls.Add(Me.Resultsscreen2bottomListBox)
        Me.TabP1.Controls.Add(Me.DataGridView1)
        Me.TabP1.Controls.Add(Me.LSALabel)
        Me.TabP1.Controls.Add(Me.iterationPictureBox)
        Me.TabP1.Controls.Add(Me.NoteLabel)
        Me.TabP1.Controls.Add(Me.MaximumallowablevelocityshellsideLabel1)
        Me.TabP1.Controls.Add(Me.VapVelLabel)
        Me.TabP1.Controls.Add(Me.PictureBox1)
        Me.TabP1.Controls.Add(Me.Label3)
        Me.TabP1.Controls.Add(Me.MaximumallowablevelocityshellsideLabel2)
        Me.TabP1.Controls.Add(Me.ShelldiameterLabel)
        Me.TabP1.Controls.Add(Me.Label1)
        Me.TabP1.Controls.Add(Me.FbLabel)
        Me.TabP1.Controls.Add(Me.HLabel)
        Me.TabP1.Controls.Add(Me.DsLabel)
        Me.TabP1.Controls.Add(Me.LiquidSurfaceAreaLabel)
        Me.TabP1.Controls.Add(Me.Label15)
        Me.TabP1.Controls.Add(Me.HtLabel)
        Me.TabP1.Controls.Add(Me.VapourVelocityLabel)
        Me.TabP1.Controls.Add(Me.DBLabel)
        Me.TabP1.Controls.Add(Me.FbtextLabel)
        Me.TabP1.Location = New System.Drawing.Point(4, 22)
        Me.TabP1.Name = "TabP1"
        Me.TabP1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabP1.Size = New System.Drawing.Size(765, 449)
        Me.TabP1.TabIndex = 3
        Me.TabP1.Text = "Results 1"
        '
        'WeirHeightLabel
        '
        Me.WeirHeightLabel.AutoSize = True
        Me.WeirHeightLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeirHeightLabel.Location = New System.Drawing.Point(671, 392)
        Me.WeirHeightLabel.Name = "WeirHeightLabel"
        Me.WeirHeightLabel.Size = New System.Drawing.Size(13, 13)
        Me.WeirHeightLabel.TabIndex = 51
        Me.WeirHeightLabel.Text = "0"
        Me.WeirHeightLabel.Visible = False
        '
        'WeirHtLabel
        '
        Me.WeirHtLabel.BackColor = System.Drawing.Color.NavajoWhite
        Me.WeirHtLabel.ForeColor = System.Drawing.Color.Maroon
        Me.WeirHtLabel.Location = New System.Drawing.Point(457, 388)
        Me.WeirHtLabel.Name = "WeirHtLabel"
        Me.WeirHtLabel.Size = New System.Drawing.Size(110, 21)
        Me.WeirHtLabel.TabIndex = 49
        Me.WeirHtLabel.Text = "Overflow Weir Height"
        Me.WeirHtLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.WeirHtLabel.Visible = False
        '
        'NVNLabel
        '
        Me.NVNLabel.AutoSize = True
        Me.NVNLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NVNLabel.Location = New System.Drawing.Point(671, 364)
        Me.NVNLabel.Name = "NVNLabel"
        Me.NVNLabel.Size = New System.Drawing.Size(13, 13)
        Me.NVNLabel.TabIndex = 48
        Me.NVNLabel.Text = "0"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.BlanchedAlmond
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7})
        Me.DataGridView1.GridColor = System.Drawing.Color.Tomato
        Me.DataGridView1.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(419, 314)
        Me.DataGridView1.TabIndex = 43
        '
        'Column1
        '
        Me.Column1.HeaderText = "No."
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.ToolTipText = "Iteration Number"
        Me.Column1.Width = 49
        '
        'Column2
        '
        Me.Column2.HeaderText = "Ds"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.ToolTipText = "Shell Diameter"
        Me.Column2.Width = 45
        '
        'Column3
        '
        Me.Column3.HeaderText = "H"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 40
        '
        'Column4
        '
        Me.Column4.HeaderText = "Fb"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 44
        '
        'Column5
        '
        Me.Column5.HeaderText = "LSA"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.ToolTipText = "Liquid Surface Area"
        Me.Column5.Width = 52
        '
        'Column6
        '
        Me.Column6.HeaderText = "Vap Vel"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.ToolTipText = "Vapour Velocity"
        Me.Column6.Width = 69
        '
        'Column7
        '
        Me.Column7.HeaderText = "NVN"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.ToolTipText = "No. of Vapour Nozzels"
        Me.Column7.Width = 55
        '
        'LSALabel
        '
        Me.LSALabel.AutoSize = True
        Me.LSALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LSALabel.Location = New System.Drawing.Point(671, 339)
        Me.LSALabel.Name = "LSALabel"
        Me.LSALabel.Size = New System.Drawing.Size(13, 13)
        Me.LSALabel.TabIndex = 47
        Me.LSALabel.Text = "0"
        '
        'iterationPictureBox
        '
        Me.iterationPictureBox.BackColor = System.Drawing.Color.NavajoWhite
        Me.iterationPictureBox.Image = CType(resources.GetObject("iterationPictureBox.Image"), System.Drawing.Image)
        Me.iterationPictureBox.Location = New System.Drawing.Point(6, 326)
        Me.iterationPictureBox.Name = "iterationPictureBox"
        Me.iterationPictureBox.Size = New System.Drawing.Size(32, 32)
        Me.iterationPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.iterationPictureBox.TabIndex = 38
        Me.iterationPictureBox.TabStop = False
        Me.iterationPictureBox.Visible = False
        '
        'VapVelLabel
        '
        Me.VapVelLabel.AutoSize = True
        Me.VapVelLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VapVelLabel.Location = New System.Drawing.Point(671, 287)
        Me.VapVelLabel.Name = "VapVelLabel"
        Me.VapVelLabel.Size = New System.Drawing.Size(13, 13)
        Me.VapVelLabel.TabIndex = 46
        Me.VapVelLabel.Text = "0"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.bundle1
        Me.PictureBox1.Location = New System.Drawing.Point(431, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(331, 185)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.NavajoWhite
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(457, 219)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 15)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Db (Bundle Diameter)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabP2
        '
        Me.TabP2.BackColor = System.Drawing.Color.NavajoWhite
        Me.TabP2.Controls.Add(Me.GroupBox5)
        Me.TabP2.Location = New System.Drawing.Point(4, 22)
        Me.TabP2.Name = "TabP2"
        Me.TabP2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabP2.Size = New System.Drawing.Size(765, 449)
        Me.TabP2.TabIndex = 2
        Me.TabP2.Text = "Results 2"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.NavajoWhite
        Me.GroupBox5.Controls.Add(Me.UnknowntemperatureLabel1)
        Me.GroupBox5.Controls.Add(Me.NooftubepassesLabel)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.UnknownmassflowLabel2)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.UnkowntemperatureLabel)
        Me.GroupBox5.Controls.Add(Me.UnkownmassflowLabel)
        Me.GroupBox5.Controls.Add(Me.calculatedtubelengthLabel2)
        Me.GroupBox5.Controls.Add(Me.UnknownmassflowLabel1)
        Me.GroupBox5.Controls.Add(Me.NumberoftubesLabel1)
        Me.GroupBox5.Controls.Add(Me.CalculatedtubelengthLabel1)
        Me.GroupBox5.Controls.Add(Me.TubesidevolumetricflowLabel2)
        Me.GroupBox5.Controls.Add(Me.NumberoftubesTextBox)
        Me.GroupBox5.Controls.Add(Me.TubesideheattransfercoeffficientLabel2)
        Me.GroupBox5.Controls.Add(Me.NooftubeadjustCheckBox)
        Me.GroupBox5.Controls.Add(Me.NumberoftubesperpassLabel1)
        Me.GroupBox5.Controls.Add(Me.NumberoftubesLabel)
        Me.GroupBox5.Controls.Add(Me.LMTDLabel2)
        Me.GroupBox5.Controls.Add(Me.AreaperpassLabel2)
        Me.GroupBox5.Controls.Add(Me.TubesideprandtlnumberLabel1)
        Me.GroupBox5.Controls.Add(Me.CalculatedtubelengthLabel)
        Me.GroupBox5.Controls.Add(Me.TubecrosssectionalareaLabel2)
        Me.GroupBox5.Controls.Add(Me.NumberoftubesperpassLabel)
        Me.GroupBox5.Controls.Add(Me.TubesidereynoldsnumberLabel1)
        Me.GroupBox5.Controls.Add(Me.AreaofonetubeLabel2)
        Me.GroupBox5.Controls.Add(Me.TubesidemassfluxLabel1)
        Me.GroupBox5.Controls.Add(Me.AreaLabel2)
        Me.GroupBox5.Controls.Add(Me.TubesidevolumetricflowLabel1)
        Me.GroupBox5.Controls.Add(Me.TubesideheattranssfercoefficinetLabel1)
        Me.GroupBox5.Controls.Add(Me.LMTDLabel1)
        Me.GroupBox5.Controls.Add(Me.AreaperpassLabel1)
        Me.GroupBox5.Controls.Add(Me.TubecrosssectionalareaLabel1)
        Me.GroupBox5.Controls.Add(Me.TubesidemassfluxLabel2)
        Me.GroupBox5.Controls.Add(Me.AreaofonetubeLabel1)
        Me.GroupBox5.Controls.Add(Me.AreaLabel1)
        Me.GroupBox5.Controls.Add(Me.TubesidevelocityLabel2)
        Me.GroupBox5.Controls.Add(Me.DutyUnitLabel)
        Me.GroupBox5.Controls.Add(Me.DutyLabel1)
        Me.GroupBox5.Controls.Add(Me.TubesideprandtlnumberLabel)
        Me.GroupBox5.Controls.Add(Me.TubesidevolumetricflowLabel)
        Me.GroupBox5.Controls.Add(Me.TubesidevelocityLabel1)
        Me.GroupBox5.Controls.Add(Me.DutyLabel)
        Me.GroupBox5.Controls.Add(Me.TubesidereynoldsnumberLabel)
        Me.GroupBox5.Controls.Add(Me.TubesidemassfluxLabel)
        Me.GroupBox5.Controls.Add(Me.AreaLabell)
        Me.GroupBox5.Controls.Add(Me.TubesidevelocityLabel)
        Me.GroupBox5.Controls.Add(Me.TubesideheattransfercoefficientLabel)
        Me.GroupBox5.Controls.Add(Me.AreaofonetubeLabel)
        Me.GroupBox5.Controls.Add(Me.LmtdLabel)
        Me.GroupBox5.Controls.Add(Me.TubecrosssectionalareaLabel)
        Me.GroupBox5.Controls.Add(Me.AreaperpassLabel)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(753, 440)
        Me.GroupBox5.TabIndex = 10
        Me.GroupBox5.TabStop = False
        '
        'UnknowntemperatureLabel1
        '
        Me.UnknowntemperatureLabel1.AutoSize = True
        Me.UnknowntemperatureLabel1.Location = New System.Drawing.Point(224, 321)
        Me.UnknowntemperatureLabel1.Name = "UnknowntemperatureLabel1"
        Me.UnknowntemperatureLabel1.Size = New System.Drawing.Size(13, 13)
        Me.UnknowntemperatureLabel1.TabIndex = 40
        Me.UnknowntemperatureLabel1.Text = "1"
        Me.UnknowntemperatureLabel1.Visible = False
        '
        'NooftubepassesLabel
        '
        Me.NooftubepassesLabel.AutoSize = True
        Me.NooftubepassesLabel.Location = New System.Drawing.Point(611, 177)
        Me.NooftubepassesLabel.Name = "NooftubepassesLabel"
        Me.NooftubepassesLabel.Size = New System.Drawing.Size(13, 13)
        Me.NooftubepassesLabel.TabIndex = 45
        Me.NooftubepassesLabel.Text = "1"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(393, 177)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(116, 13)
        Me.Label16.TabIndex = 44
        Me.Label16.Text = "Number of tube passes"
        '
        'UnknownmassflowLabel2
        '
        Me.UnknownmassflowLabel2.AutoSize = True
        Me.UnknownmassflowLabel2.Location = New System.Drawing.Point(296, 346)
        Me.UnknownmassflowLabel2.Name = "UnknownmassflowLabel2"
        Me.UnknownmassflowLabel2.Size = New System.Drawing.Size(10, 13)
        Me.UnknownmassflowLabel2.TabIndex = 28
        Me.UnknownmassflowLabel2.Text = "I"
        Me.UnknownmassflowLabel2.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(393, 154)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 13)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "(Rounded up to nearest zero)"
        '
        'UnkowntemperatureLabel
        '
        Me.UnkowntemperatureLabel.AutoSize = True
        Me.UnkowntemperatureLabel.Location = New System.Drawing.Point(6, 321)
        Me.UnkowntemperatureLabel.Name = "UnkowntemperatureLabel"
        Me.UnkowntemperatureLabel.Size = New System.Drawing.Size(110, 13)
        Me.UnkowntemperatureLabel.TabIndex = 9
        Me.UnkowntemperatureLabel.Text = "Unkown Temperature"
        Me.UnkowntemperatureLabel.Visible = False
        '
        'UnkownmassflowLabel
        '
        Me.UnkownmassflowLabel.AutoSize = True
        Me.UnkownmassflowLabel.Location = New System.Drawing.Point(6, 346)
        Me.UnkownmassflowLabel.Name = "UnkownmassflowLabel"
        Me.UnkownmassflowLabel.Size = New System.Drawing.Size(10, 13)
        Me.UnkownmassflowLabel.TabIndex = 8
        Me.UnkownmassflowLabel.Text = "-"
        Me.UnkownmassflowLabel.Visible = False
        '
        'calculatedtubelengthLabel2
        '
        Me.calculatedtubelengthLabel2.AutoSize = True
        Me.calculatedtubelengthLabel2.Location = New System.Drawing.Point(683, 208)
        Me.calculatedtubelengthLabel2.Name = "calculatedtubelengthLabel2"
        Me.calculatedtubelengthLabel2.Size = New System.Drawing.Size(10, 13)
        Me.calculatedtubelengthLabel2.TabIndex = 42
        Me.calculatedtubelengthLabel2.Text = "I"
        '
        'UnknownmassflowLabel1
        '
        Me.UnknownmassflowLabel1.AutoSize = True
        Me.UnknownmassflowLabel1.Location = New System.Drawing.Point(224, 346)
        Me.UnknownmassflowLabel1.Name = "UnknownmassflowLabel1"
        Me.UnknownmassflowLabel1.Size = New System.Drawing.Size(13, 13)
        Me.UnknownmassflowLabel1.TabIndex = 19
        Me.UnknownmassflowLabel1.Text = "1"
        Me.UnknownmassflowLabel1.Visible = False
        '
        'NumberoftubesLabel1
        '
        Me.NumberoftubesLabel1.AutoSize = True
        Me.NumberoftubesLabel1.Location = New System.Drawing.Point(611, 111)
        Me.NumberoftubesLabel1.Name = "NumberoftubesLabel1"
        Me.NumberoftubesLabel1.Size = New System.Drawing.Size(13, 13)
        Me.NumberoftubesLabel1.TabIndex = 37
        Me.NumberoftubesLabel1.Text = "1"
        '
        'CalculatedtubelengthLabel1
        '
        Me.CalculatedtubelengthLabel1.AutoSize = True
        Me.CalculatedtubelengthLabel1.Location = New System.Drawing.Point(611, 208)
        Me.CalculatedtubelengthLabel1.Name = "CalculatedtubelengthLabel1"
        Me.CalculatedtubelengthLabel1.Size = New System.Drawing.Size(13, 13)
        Me.CalculatedtubelengthLabel1.TabIndex = 39
        Me.CalculatedtubelengthLabel1.Text = "1"
        '
        'TubesidevolumetricflowLabel2
        '
        Me.TubesidevolumetricflowLabel2.AutoSize = True
        Me.TubesidevolumetricflowLabel2.Location = New System.Drawing.Point(296, 188)
        Me.TubesidevolumetricflowLabel2.Name = "TubesidevolumetricflowLabel2"
        Me.TubesidevolumetricflowLabel2.Size = New System.Drawing.Size(10, 13)
        Me.TubesidevolumetricflowLabel2.TabIndex = 34
        Me.TubesidevolumetricflowLabel2.Text = "I"
        '
        'NumberoftubesTextBox
        '
        Me.NumberoftubesTextBox.Location = New System.Drawing.Point(556, 108)
        Me.NumberoftubesTextBox.Name = "NumberoftubesTextBox"
        Me.NumberoftubesTextBox.Size = New System.Drawing.Size(50, 20)
        Me.NumberoftubesTextBox.TabIndex = 6
        Me.NumberoftubesTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumberoftubesTextBox.Visible = False
        '
        'TubesideheattransfercoeffficientLabel2
        '
        Me.TubesideheattransfercoeffficientLabel2.AutoSize = True
        Me.TubesideheattransfercoeffficientLabel2.Location = New System.Drawing.Point(296, 162)
        Me.TubesideheattransfercoeffficientLabel2.Name = "TubesideheattransfercoeffficientLabel2"
        Me.TubesideheattransfercoeffficientLabel2.Size = New System.Drawing.Size(10, 13)
        Me.TubesideheattransfercoeffficientLabel2.TabIndex = 26
        Me.TubesideheattransfercoeffficientLabel2.Text = "I"
        '
        'NooftubeadjustCheckBox
        '
        Me.NooftubeadjustCheckBox.AutoSize = True
        Me.NooftubeadjustCheckBox.Location = New System.Drawing.Point(495, 110)
        Me.NooftubeadjustCheckBox.Name = "NooftubeadjustCheckBox"
        Me.NooftubeadjustCheckBox.Size = New System.Drawing.Size(55, 17)
        Me.NooftubeadjustCheckBox.TabIndex = 5
        Me.NooftubeadjustCheckBox.Text = "Adjust"
        Me.NooftubeadjustCheckBox.UseVisualStyleBackColor = True
        '
        'NumberoftubesperpassLabel1
        '
        Me.NumberoftubesperpassLabel1.AutoSize = True
        Me.NumberoftubesperpassLabel1.Location = New System.Drawing.Point(611, 141)
        Me.NumberoftubesperpassLabel1.Name = "NumberoftubesperpassLabel1"
        Me.NumberoftubesperpassLabel1.Size = New System.Drawing.Size(13, 13)
        Me.NumberoftubesperpassLabel1.TabIndex = 38
        Me.NumberoftubesperpassLabel1.Text = "1"
        '
        'NumberoftubesLabel
        '
        Me.NumberoftubesLabel.AutoSize = True
        Me.NumberoftubesLabel.Location = New System.Drawing.Point(393, 111)
        Me.NumberoftubesLabel.Name = "NumberoftubesLabel"
        Me.NumberoftubesLabel.Size = New System.Drawing.Size(85, 13)
        Me.NumberoftubesLabel.TabIndex = 4
        Me.NumberoftubesLabel.Text = "Number of tubes"
        '
        'LMTDLabel2
        '
        Me.LMTDLabel2.AutoSize = True
        Me.LMTDLabel2.Location = New System.Drawing.Point(296, 137)
        Me.LMTDLabel2.Name = "LMTDLabel2"
        Me.LMTDLabel2.Size = New System.Drawing.Size(10, 13)
        Me.LMTDLabel2.TabIndex = 25
        Me.LMTDLabel2.Text = "I"
        '
        'AreaperpassLabel2
        '
        Me.AreaperpassLabel2.AutoSize = True
        Me.AreaperpassLabel2.Location = New System.Drawing.Point(296, 111)
        Me.AreaperpassLabel2.Name = "AreaperpassLabel2"
        Me.AreaperpassLabel2.Size = New System.Drawing.Size(10, 13)
        Me.AreaperpassLabel2.TabIndex = 24
        Me.AreaperpassLabel2.Text = "I"
        '
        'TubesideprandtlnumberLabel1
        '
        Me.TubesideprandtlnumberLabel1.AutoSize = True
        Me.TubesideprandtlnumberLabel1.Location = New System.Drawing.Point(224, 283)
        Me.TubesideprandtlnumberLabel1.Name = "TubesideprandtlnumberLabel1"
        Me.TubesideprandtlnumberLabel1.Size = New System.Drawing.Size(13, 13)
        Me.TubesideprandtlnumberLabel1.TabIndex = 36
        Me.TubesideprandtlnumberLabel1.Text = "1"
        '
        'CalculatedtubelengthLabel
        '
        Me.CalculatedtubelengthLabel.AutoSize = True
        Me.CalculatedtubelengthLabel.Location = New System.Drawing.Point(393, 208)
        Me.CalculatedtubelengthLabel.Name = "CalculatedtubelengthLabel"
        Me.CalculatedtubelengthLabel.Size = New System.Drawing.Size(68, 13)
        Me.CalculatedtubelengthLabel.TabIndex = 8
        Me.CalculatedtubelengthLabel.Text = "Tube Length"
        '
        'TubecrosssectionalareaLabel2
        '
        Me.TubecrosssectionalareaLabel2.AutoSize = True
        Me.TubecrosssectionalareaLabel2.Location = New System.Drawing.Point(296, 86)
        Me.TubecrosssectionalareaLabel2.Name = "TubecrosssectionalareaLabel2"
        Me.TubecrosssectionalareaLabel2.Size = New System.Drawing.Size(10, 13)
        Me.TubecrosssectionalareaLabel2.TabIndex = 23
        Me.TubecrosssectionalareaLabel2.Text = "I"
        '
        'NumberoftubesperpassLabel
        '
        Me.NumberoftubesperpassLabel.AutoSize = True
        Me.NumberoftubesperpassLabel.Location = New System.Drawing.Point(393, 141)
        Me.NumberoftubesperpassLabel.Name = "NumberoftubesperpassLabel"
        Me.NumberoftubesperpassLabel.Size = New System.Drawing.Size(128, 13)
        Me.NumberoftubesperpassLabel.TabIndex = 7
        Me.NumberoftubesperpassLabel.Text = "Number of tubes per pass"
        '
        'TubesidereynoldsnumberLabel1
        '
        Me.TubesidereynoldsnumberLabel1.AutoSize = True
        Me.TubesidereynoldsnumberLabel1.Location = New System.Drawing.Point(224, 259)
        Me.TubesidereynoldsnumberLabel1.Name = "TubesidereynoldsnumberLabel1"
        Me.TubesidereynoldsnumberLabel1.Size = New System.Drawing.Size(13, 13)
        Me.TubesidereynoldsnumberLabel1.TabIndex = 35
        Me.TubesidereynoldsnumberLabel1.Text = "1"
        '
        'AreaofonetubeLabel2
        '
        Me.AreaofonetubeLabel2.AutoSize = True
        Me.AreaofonetubeLabel2.Location = New System.Drawing.Point(296, 62)
        Me.AreaofonetubeLabel2.Name = "AreaofonetubeLabel2"
        Me.AreaofonetubeLabel2.Size = New System.Drawing.Size(10, 13)
        Me.AreaofonetubeLabel2.TabIndex = 22
        Me.AreaofonetubeLabel2.Text = "I"
        '
        'TubesidemassfluxLabel1
        '
        Me.TubesidemassfluxLabel1.AutoSize = True
        Me.TubesidemassfluxLabel1.Location = New System.Drawing.Point(224, 235)
        Me.TubesidemassfluxLabel1.Name = "TubesidemassfluxLabel1"
        Me.TubesidemassfluxLabel1.Size = New System.Drawing.Size(13, 13)
        Me.TubesidemassfluxLabel1.TabIndex = 34
        Me.TubesidemassfluxLabel1.Text = "1"
        '
        'AreaLabel2
        '
        Me.AreaLabel2.AutoSize = True
        Me.AreaLabel2.Location = New System.Drawing.Point(296, 38)
        Me.AreaLabel2.Name = "AreaLabel2"
        Me.AreaLabel2.Size = New System.Drawing.Size(10, 13)
        Me.AreaLabel2.TabIndex = 21
        Me.AreaLabel2.Text = "I"
        '
        'TubesidevolumetricflowLabel1
        '
        Me.TubesidevolumetricflowLabel1.AutoSize = True
        Me.TubesidevolumetricflowLabel1.Location = New System.Drawing.Point(224, 188)
        Me.TubesidevolumetricflowLabel1.Name = "TubesidevolumetricflowLabel1"
        Me.TubesidevolumetricflowLabel1.Size = New System.Drawing.Size(13, 13)
        Me.TubesidevolumetricflowLabel1.TabIndex = 20
        Me.TubesidevolumetricflowLabel1.Text = "1"
        '
        'TubesideheattranssfercoefficinetLabel1
        '
        Me.TubesideheattranssfercoefficinetLabel1.AutoSize = True
        Me.TubesideheattranssfercoefficinetLabel1.Location = New System.Drawing.Point(224, 162)
        Me.TubesideheattranssfercoefficinetLabel1.Name = "TubesideheattranssfercoefficinetLabel1"
        Me.TubesideheattranssfercoefficinetLabel1.Size = New System.Drawing.Size(13, 13)
        Me.TubesideheattranssfercoefficinetLabel1.TabIndex = 17
        Me.TubesideheattranssfercoefficinetLabel1.Text = "1"
        '
        'LMTDLabel1
        '
        Me.LMTDLabel1.AutoSize = True
        Me.LMTDLabel1.Location = New System.Drawing.Point(224, 137)
        Me.LMTDLabel1.Name = "LMTDLabel1"
        Me.LMTDLabel1.Size = New System.Drawing.Size(13, 13)
        Me.LMTDLabel1.TabIndex = 16
        Me.LMTDLabel1.Text = "1"
        '
        'AreaperpassLabel1
        '
        Me.AreaperpassLabel1.AutoSize = True
        Me.AreaperpassLabel1.Location = New System.Drawing.Point(224, 111)
        Me.AreaperpassLabel1.Name = "AreaperpassLabel1"
        Me.AreaperpassLabel1.Size = New System.Drawing.Size(13, 13)
        Me.AreaperpassLabel1.TabIndex = 15
        Me.AreaperpassLabel1.Text = "1"
        '
        'TubecrosssectionalareaLabel1
        '
        Me.TubecrosssectionalareaLabel1.AutoSize = True
        Me.TubecrosssectionalareaLabel1.Location = New System.Drawing.Point(224, 86)
        Me.TubecrosssectionalareaLabel1.Name = "TubecrosssectionalareaLabel1"
        Me.TubecrosssectionalareaLabel1.Size = New System.Drawing.Size(13, 13)
        Me.TubecrosssectionalareaLabel1.TabIndex = 14
        Me.TubecrosssectionalareaLabel1.Text = "1"
        '
        'TubesidemassfluxLabel2
        '
        Me.TubesidemassfluxLabel2.AutoSize = True
        Me.TubesidemassfluxLabel2.Location = New System.Drawing.Point(296, 235)
        Me.TubesidemassfluxLabel2.Name = "TubesidemassfluxLabel2"
        Me.TubesidemassfluxLabel2.Size = New System.Drawing.Size(10, 13)
        Me.TubesidemassfluxLabel2.TabIndex = 30
        Me.TubesidemassfluxLabel2.Text = "I"
        '
        'AreaofonetubeLabel1
        '
        Me.AreaofonetubeLabel1.AutoSize = True
        Me.AreaofonetubeLabel1.Location = New System.Drawing.Point(224, 62)
        Me.AreaofonetubeLabel1.Name = "AreaofonetubeLabel1"
        Me.AreaofonetubeLabel1.Size = New System.Drawing.Size(13, 13)
        Me.AreaofonetubeLabel1.TabIndex = 13
        Me.AreaofonetubeLabel1.Text = "1"
        '
        'AreaLabel1
        '
        Me.AreaLabel1.AutoSize = True
        Me.AreaLabel1.Location = New System.Drawing.Point(224, 38)
        Me.AreaLabel1.Name = "AreaLabel1"
        Me.AreaLabel1.Size = New System.Drawing.Size(13, 13)
        Me.AreaLabel1.TabIndex = 12
        Me.AreaLabel1.Text = "1"
        '
        'TubesidevelocityLabel2
        '
        Me.TubesidevelocityLabel2.AutoSize = True
        Me.TubesidevelocityLabel2.Location = New System.Drawing.Point(296, 213)
        Me.TubesidevelocityLabel2.Name = "TubesidevelocityLabel2"
        Me.TubesidevelocityLabel2.Size = New System.Drawing.Size(10, 13)
        Me.TubesidevelocityLabel2.TabIndex = 29
        Me.TubesidevelocityLabel2.Text = "I"
        '
        'DutyUnitLabel
        '
        Me.DutyUnitLabel.AutoSize = True
        Me.DutyUnitLabel.Location = New System.Drawing.Point(296, 16)
        Me.DutyUnitLabel.Name = "DutyUnitLabel"
        Me.DutyUnitLabel.Size = New System.Drawing.Size(10, 13)
        Me.DutyUnitLabel.TabIndex = 11
        Me.DutyUnitLabel.Text = "I"
        '
        'DutyLabel1
        '
        Me.DutyLabel1.AutoSize = True
        Me.DutyLabel1.Location = New System.Drawing.Point(224, 16)
        Me.DutyLabel1.Name = "DutyLabel1"
        Me.DutyLabel1.Size = New System.Drawing.Size(13, 13)
        Me.DutyLabel1.TabIndex = 10
        Me.DutyLabel1.Text = "1"
        '
        'TubesideprandtlnumberLabel
        '
        Me.TubesideprandtlnumberLabel.AutoSize = True
        Me.TubesideprandtlnumberLabel.Location = New System.Drawing.Point(6, 283)
        Me.TubesideprandtlnumberLabel.Name = "TubesideprandtlnumberLabel"
        Me.TubesideprandtlnumberLabel.Size = New System.Drawing.Size(130, 13)
        Me.TubesideprandtlnumberLabel.TabIndex = 3
        Me.TubesideprandtlnumberLabel.Text = "Tube side Prandtl Number"
        '
        'TubesidevolumetricflowLabel
        '
        Me.TubesidevolumetricflowLabel.AutoSize = True
        Me.TubesidevolumetricflowLabel.Location = New System.Drawing.Point(6, 188)
        Me.TubesidevolumetricflowLabel.Name = "TubesidevolumetricflowLabel"
        Me.TubesidevolumetricflowLabel.Size = New System.Drawing.Size(128, 13)
        Me.TubesidevolumetricflowLabel.TabIndex = 9
        Me.TubesidevolumetricflowLabel.Text = "Tube side Volumetric flow"
        '
        'TubesidevelocityLabel1
        '
        Me.TubesidevelocityLabel1.AutoSize = True
        Me.TubesidevelocityLabel1.Location = New System.Drawing.Point(224, 213)
        Me.TubesidevelocityLabel1.Name = "TubesidevelocityLabel1"
        Me.TubesidevelocityLabel1.Size = New System.Drawing.Size(13, 13)
        Me.TubesidevelocityLabel1.TabIndex = 18
        Me.TubesidevelocityLabel1.Text = "1"
        '
        'DutyLabel
        '
        Me.DutyLabel.AutoSize = True
        Me.DutyLabel.Location = New System.Drawing.Point(6, 16)
        Me.DutyLabel.Name = "DutyLabel"
        Me.DutyLabel.Size = New System.Drawing.Size(29, 13)
        Me.DutyLabel.TabIndex = 0
        Me.DutyLabel.Text = "Duty"
        '
        'TubesidereynoldsnumberLabel
        '
        Me.TubesidereynoldsnumberLabel.AutoSize = True
        Me.TubesidereynoldsnumberLabel.Location = New System.Drawing.Point(6, 259)
        Me.TubesidereynoldsnumberLabel.Name = "TubesidereynoldsnumberLabel"
        Me.TubesidereynoldsnumberLabel.Size = New System.Drawing.Size(141, 13)
        Me.TubesidereynoldsnumberLabel.TabIndex = 2
        Me.TubesidereynoldsnumberLabel.Text = "Tube side Reynolds Number"
        '
        'TubesidemassfluxLabel
        '
        Me.TubesidemassfluxLabel.AutoSize = True
        Me.TubesidemassfluxLabel.Location = New System.Drawing.Point(6, 235)
        Me.TubesidemassfluxLabel.Name = "TubesidemassfluxLabel"
        Me.TubesidemassfluxLabel.Size = New System.Drawing.Size(104, 13)
        Me.TubesidemassfluxLabel.TabIndex = 1
        Me.TubesidemassfluxLabel.Text = "Tube side Mass Flux"
        '
        'AreaLabell
        '
        Me.AreaLabell.AutoSize = True
        Me.AreaLabell.Location = New System.Drawing.Point(6, 38)
        Me.AreaLabell.Name = "AreaLabell"
        Me.AreaLabell.Size = New System.Drawing.Size(29, 13)
        Me.AreaLabell.TabIndex = 1
        Me.AreaLabell.Text = "Area"
        '
        'TubesidevelocityLabel
        '
        Me.TubesidevelocityLabel.AutoSize = True
        Me.TubesidevelocityLabel.Location = New System.Drawing.Point(6, 213)
        Me.TubesidevelocityLabel.Name = "TubesidevelocityLabel"
        Me.TubesidevelocityLabel.Size = New System.Drawing.Size(94, 13)
        Me.TubesidevelocityLabel.TabIndex = 0
        Me.TubesidevelocityLabel.Text = "Tube side Velocity"
        '
        'TubesideheattransfercoefficientLabel
        '
        Me.TubesideheattransfercoefficientLabel.AutoSize = True
        Me.TubesideheattransfercoefficientLabel.Location = New System.Drawing.Point(6, 162)
        Me.TubesideheattransfercoefficientLabel.Name = "TubesideheattransfercoefficientLabel"
        Me.TubesideheattransfercoefficientLabel.Size = New System.Drawing.Size(171, 13)
        Me.TubesideheattransfercoefficientLabel.TabIndex = 6
        Me.TubesideheattransfercoefficientLabel.Text = "Tube side Heat transfer Coefficient"
        '
        'AreaofonetubeLabel
        '
        Me.AreaofonetubeLabel.AutoSize = True
        Me.AreaofonetubeLabel.Location = New System.Drawing.Point(6, 62)
        Me.AreaofonetubeLabel.Name = "AreaofonetubeLabel"
        Me.AreaofonetubeLabel.Size = New System.Drawing.Size(86, 13)
        Me.AreaofonetubeLabel.TabIndex = 2
        Me.AreaofonetubeLabel.Text = "Area of one tube"
        '
        'LmtdLabel
        '
        Me.LmtdLabel.AutoSize = True
        Me.LmtdLabel.Location = New System.Drawing.Point(6, 134)
        Me.LmtdLabel.Name = "LmtdLabel"
        Me.LmtdLabel.Size = New System.Drawing.Size(209, 13)
        Me.LmtdLabel.TabIndex = 5
        Me.LmtdLabel.Text = "Log Mean Temperature Difference (LMTD)"
        '
        'TubecrosssectionalareaLabel
        '
        Me.TubecrosssectionalareaLabel.AutoSize = True
        Me.TubecrosssectionalareaLabel.Location = New System.Drawing.Point(6, 86)
        Me.TubecrosssectionalareaLabel.Name = "TubecrosssectionalareaLabel"
        Me.TubecrosssectionalareaLabel.Size = New System.Drawing.Size(134, 13)
        Me.TubecrosssectionalareaLabel.TabIndex = 3
        Me.TubecrosssectionalareaLabel.Text = "Tubes cross sectional area"
        '
        'AreaperpassLabel
        '
        Me.AreaperpassLabel.AutoSize = True
        Me.AreaperpassLabel.Location = New System.Drawing.Point(6, 111)
        Me.AreaperpassLabel.Name = "AreaperpassLabel"
        Me.AreaperpassLabel.Size = New System.Drawing.Size(72, 13)
        Me.AreaperpassLabel.TabIndex = 4
        Me.AreaperpassLabel.Text = "Area per pass"
        '
        'TabP3
        '
        Me.TabP3.BackColor = System.Drawing.Color.NavajoWhite
        Me.TabP3.Controls.Add(Me.GroupBox3)
        Me.TabP3.Location = New System.Drawing.Point(4, 22)
        Me.TabP3.Name = "TabP3"
        Me.TabP3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabP3.Size = New System.Drawing.Size(765, 449)
        Me.TabP3.TabIndex = 0
        Me.TabP3.Text = "Results 3"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel6})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 535)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(781, 22)
        Me.StatusStrip1.TabIndex = 141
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
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(80, 17)
        Me.ToolStripStatusLabel4.Text = "Demo Version"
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
        Me.ToolStripStatusLabel6.Text = "© 2009 - 2018 Syribex Brinerel MSc. BEng Chemical Engineering AMIChemE - GarreTor"
        '
        'SummaryButton
        '
        Me.SummaryButton.Image = My.Resources.Resources.report_go
        Me.SummaryButton.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SummaryButton.Location = New System.Drawing.Point(585, 489)
        Me.SummaryButton.Name = "SummaryButton"
        Me.SummaryButton.Size = New System.Drawing.Size(49, 43)
        Me.SummaryButton.TabIndex = 143
        Me.SummaryButton.UseVisualStyleBackColor = True
        '
        'DemoLabel
        '
        Me.DemoLabel.AutoSize = True
        Me.DemoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemoLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.DemoLabel.Location = New System.Drawing.Point(457, 511)
        Me.DemoLabel.Name = "DemoLabel"
        Me.DemoLabel.Size = New System.Drawing.Size(122, 20)
        Me.DemoLabel.TabIndex = 144
        Me.DemoLabel.Text = "Demo Version"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Crimson
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.Location = New System.Drawing.Point(67, 493)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(258, 39)
        Me.Label82.TabIndex = 147
        Me.Label82.Text = "This Demo version doesn't allow any input changes - " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and is se" & _
            "t up to work only with the input from the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "example select" & _
            "ed on main screen"
        '
        'Calc2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Tan
        Me.ClientSize = New System.Drawing.Size(781, 557)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.DemoLabel)
        Me.Controls.Add(Me.SummaryButton)
        Me.Controls.Add(Me.AddCaseButton)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.CalculateButton)
        Me.Controls.Add(Me.BackButton)
        Me.Controls.Add(Me.NextButton)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Calc2"
        Me.Text = "Results Screen"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabP1.ResumeLayout(False)
        Me.TabP1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iterationPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabP2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabP3.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MaximumallowablevelocityshellsideLabel2 As System.Windows.Forms.Label
    Friend WithEvents MaximumallowablevelocityshellsideLabel1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents VapourVelocityLabel As System.Windows.Forms.Label
    Friend WithEvents LiquidSurfaceAreaLabel As System.Windows.Forms.Label
    Friend WithEvents FbLabel As System.Windows.Forms.Label
    Friend WithEvents HLabel As System.Windows.Forms.Label
    Friend WithEvents ShelldiameterLabel As System.Windows.Forms.Label
    Friend WithEvents Resultsscreen2bottomListBox As System.Windows.Forms.ListBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents MaximumcriticalheatfluxLabel2 As System.Windows.Forms.Label
    Friend WithEvents MaximumcriticalheatfluxLabel1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents HeattransfercoefficientLabel3 As System.Windows.Forms.Label
    Friend WithEvents HeattransfercoefficientLabel2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MaximumLabel2 As System.Windows.Forms.Label
    Friend WithEvents MaximumLabel1 As System.Windows.Forms.Label
    Friend WithEvents CalculatedLabel2 As System.Windows.Forms.Label
    Friend WithEvents CalculatedLabel1 As System.Windows.Forms.Label
    Friend WithEvents DirtfactorLabel1 As System.Windows.Forms.Label
    Friend WithEvents AssumedLabel2 As System.Windows.Forms.Label
    Friend WithEvents AssumedLabel1 As System.Windows.Forms.Label
    Friend WithEvents FouledLabel2 As System.Windows.Forms.Label
    Friend WithEvents FouledLabel1 As System.Windows.Forms.Label
    Friend WithEvents CleanLabel2 As System.Windows.Forms.Label
    Friend WithEvents CleanLabel1 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents HeatfluxLabel2 As System.Windows.Forms.Label
    Friend WithEvents HeatfluxLabel1 As System.Windows.Forms.Label
    Friend WithEvents DsLabel As System.Windows.Forms.Label
    Friend WithEvents HtLabel As System.Windows.Forms.Label
    Friend WithEvents FbtextLabel As System.Windows.Forms.Label
    Friend WithEvents DBLabel As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabP3 As System.Windows.Forms.TabPage
    Friend WithEvents TabP2 As System.Windows.Forms.TabPage
    Friend WithEvents calculatedtubelengthLabel2 As System.Windows.Forms.Label
    Friend WithEvents UnknowntemperatureLabel1 As System.Windows.Forms.Label
    Friend WithEvents CalculatedtubelengthLabel1 As System.Windows.Forms.Label
    Friend WithEvents NumberoftubesperpassLabel1 As System.Windows.Forms.Label
    Friend WithEvents NumberoftubesLabel1 As System.Windows.Forms.Label
    Friend WithEvents TubesideprandtlnumberLabel1 As System.Windows.Forms.Label
    Friend WithEvents TubesidereynoldsnumberLabel1 As System.Windows.Forms.Label
    Friend WithEvents TubesidemassfluxLabel1 As System.Windows.Forms.Label
    Friend WithEvents UnkowntemperatureLabel As System.Windows.Forms.Label
    Friend WithEvents CalculatedtubelengthLabel As System.Windows.Forms.Label
    Friend WithEvents NumberoftubesperpassLabel As System.Windows.Forms.Label
    Friend WithEvents NumberoftubesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TubesidemassfluxLabel2 As System.Windows.Forms.Label
    Friend WithEvents NooftubeadjustCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TubesidevelocityLabel2 As System.Windows.Forms.Label
    Friend WithEvents NumberoftubesLabel As System.Windows.Forms.Label
    Friend WithEvents TubesideprandtlnumberLabel As System.Windows.Forms.Label
    Friend WithEvents TubesidevelocityLabel1 As System.Windows.Forms.Label
    Friend WithEvents TubesidereynoldsnumberLabel As System.Windows.Forms.Label
    Friend WithEvents TubesidemassfluxLabel As System.Windows.Forms.Label
    Friend WithEvents TubesidevelocityLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents PressuredropfrictionfactorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TubesidevolumetricflowLabel2 As System.Windows.Forms.Label
    Friend WithEvents UnknownmassflowLabel2 As System.Windows.Forms.Label
    Friend WithEvents TubesideheattransfercoeffficientLabel2 As System.Windows.Forms.Label
    Friend WithEvents LMTDLabel2 As System.Windows.Forms.Label
    Friend WithEvents AreaperpassLabel2 As System.Windows.Forms.Label
    Friend WithEvents TubecrosssectionalareaLabel2 As System.Windows.Forms.Label
    Friend WithEvents AreaofonetubeLabel2 As System.Windows.Forms.Label
    Friend WithEvents AreaLabel2 As System.Windows.Forms.Label
    Friend WithEvents TubesidevolumetricflowLabel1 As System.Windows.Forms.Label
    Friend WithEvents UnknownmassflowLabel1 As System.Windows.Forms.Label
    Friend WithEvents TubesideheattranssfercoefficinetLabel1 As System.Windows.Forms.Label
    Friend WithEvents LMTDLabel1 As System.Windows.Forms.Label
    Friend WithEvents AreaperpassLabel1 As System.Windows.Forms.Label
    Friend WithEvents TubecrosssectionalareaLabel1 As System.Windows.Forms.Label
    Friend WithEvents AreaofonetubeLabel1 As System.Windows.Forms.Label
    Friend WithEvents AreaLabel1 As System.Windows.Forms.Label
    Friend WithEvents DutyUnitLabel As System.Windows.Forms.Label
    Friend WithEvents DutyLabel1 As System.Windows.Forms.Label
    Friend WithEvents TubesidevolumetricflowLabel As System.Windows.Forms.Label
    Friend WithEvents UnkownmassflowLabel As System.Windows.Forms.Label
    Friend WithEvents DutyLabel As System.Windows.Forms.Label
    Friend WithEvents PressuredropfrictionfactorLabel As System.Windows.Forms.Label
    Friend WithEvents AreaLabell As System.Windows.Forms.Label
    Friend WithEvents TubesideheattransfercoefficientLabel As System.Windows.Forms.Label
    Friend WithEvents AreaofonetubeLabel As System.Windows.Forms.Label
    Friend WithEvents LmtdLabel As System.Windows.Forms.Label
    Friend WithEvents TubecrosssectionalareaLabel As System.Windows.Forms.Label
    Friend WithEvents AreaperpassLabel As System.Windows.Forms.Label
    Friend WithEvents DirtfactorLabel2 As System.Windows.Forms.Label
    Friend WithEvents iterationPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents BackButton As System.Windows.Forms.Button
    Friend WithEvents NextButton As System.Windows.Forms.Button
    Friend WithEvents CalculateButton As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NVNLabel As System.Windows.Forms.Label
    Friend WithEvents LSALabel As System.Windows.Forms.Label
    Friend WithEvents VapVelLabel As System.Windows.Forms.Label
    Friend WithEvents NooftubepassesLabel As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AddCaseButton As System.Windows.Forms.Button
    Friend WithEvents tubesidepressuredropmaxLabel As System.Windows.Forms.Label
    Friend WithEvents tubepressuredroplabel As System.Windows.Forms.Label
    Friend WithEvents RequiredUUnitLabel As System.Windows.Forms.Label
    Friend WithEvents RequiredULabel As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TabP1 As System.Windows.Forms.TabPage
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents OversurfaceLabel As System.Windows.Forms.Label
    Friend WithEvents OverdesignLabel As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents MsgLabel As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents SummaryButton As System.Windows.Forms.Button
    Friend WithEvents WeirHtLabel As System.Windows.Forms.Label
    Friend WithEvents WeirHeightLabel As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents DemoLabel As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
End Class
