<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mainform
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mainform))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewCaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportFromMsExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculationSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewReboilerSpecsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddRemoveComponentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetLocationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FoulingFactorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaterialsThermalConductivitiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BWGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OverallHeatTransferCoefficientsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FilmHeatTransferCoefficientsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartSoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetUnitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SiUnitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.USUnitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewUnitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnitsConverterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefaultUnitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SIUnitsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishUSUnitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisitGarreTorcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisitGarreTornetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisitWelrenorcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BUYNOWToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GarretorcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GarretornetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WelrenorcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ExampleComboBox = New System.Windows.Forms.ComboBox()
        Me.CaseListCheckBox = New System.Windows.Forms.CheckBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.RevisionnumberTextBox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.versionLabel = New System.Windows.Forms.Label()
        Me.ItemdescriptionTextBox = New System.Windows.Forms.TextBox()
        Me.ItemtagTextBox = New System.Windows.Forms.TextBox()
        Me.EngineerTextBox = New System.Windows.Forms.TextBox()
        Me.ProjectnameTextBox = New System.Windows.Forms.TextBox()
        Me.ProjectnoTextBox = New System.Windows.Forms.TextBox()
        Me.companyTextBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.UnitsConverterButton = New System.Windows.Forms.Button()
        Me.MainexitsoftwareButton = New System.Windows.Forms.Button()
        Me.MainabouButton = New System.Windows.Forms.Button()
        Me.MainhelpButton = New System.Windows.Forms.Button()
        Me.MainimportexcelspreadsheetButton = New System.Windows.Forms.Button()
        Me.MainloadButton = New System.Windows.Forms.Button()
        Me.MainsaveButton = New System.Windows.Forms.Button()
        Me.MaindatabseButton = New System.Windows.Forms.Button()
        Me.MainstartButton = New System.Windows.Forms.Button()
        Me.MainunitsButton = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.openfouling2Label = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.SettingsButton = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.DatabaseToolStripMenuItem, Me.StartToolStripMenuItem, Me.SetUnitsToolStripMenuItem, Me.HelpToolStripMenuItem, Me.BUYNOWToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(522, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewCaseToolStripMenuItem, Me.LoadToolStripMenuItem, Me.SaveToolStripMenuItem, Me.ImportFromMsExcelToolStripMenuItem, Me.CalculationSettingsToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewCaseToolStripMenuItem
        '
        Me.NewCaseToolStripMenuItem.Name = "NewCaseToolStripMenuItem"
        Me.NewCaseToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.NewCaseToolStripMenuItem.Text = "New Case"
        '
        'LoadToolStripMenuItem
        '
        Me.LoadToolStripMenuItem.Name = "LoadToolStripMenuItem"
        Me.LoadToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.LoadToolStripMenuItem.Text = "Load"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'ImportFromMsExcelToolStripMenuItem
        '
        Me.ImportFromMsExcelToolStripMenuItem.Name = "ImportFromMsExcelToolStripMenuItem"
        Me.ImportFromMsExcelToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ImportFromMsExcelToolStripMenuItem.Text = "Import from Ms Excel"
        '
        'CalculationSettingsToolStripMenuItem
        '
        Me.CalculationSettingsToolStripMenuItem.Name = "CalculationSettingsToolStripMenuItem"
        Me.CalculationSettingsToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.CalculationSettingsToolStripMenuItem.Text = "Calculation Settings"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'DatabaseToolStripMenuItem
        '
        Me.DatabaseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UserToolStripMenuItem, Me.SoftwareToolStripMenuItem, Me.FoulingFactorsToolStripMenuItem, Me.MaterialsThermalConductivitiesToolStripMenuItem, Me.BWGToolStripMenuItem, Me.OverallHeatTransferCoefficientsToolStripMenuItem, Me.FilmHeatTransferCoefficientsToolStripMenuItem})
        Me.DatabaseToolStripMenuItem.Name = "DatabaseToolStripMenuItem"
        Me.DatabaseToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.DatabaseToolStripMenuItem.Text = "Database"
        '
        'UserToolStripMenuItem
        '
        Me.UserToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewToolStripMenuItem, Me.ViewReboilerSpecsToolStripMenuItem, Me.AddRemoveComponentsToolStripMenuItem})
        Me.UserToolStripMenuItem.Name = "UserToolStripMenuItem"
        Me.UserToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.UserToolStripMenuItem.Text = "User"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.ViewToolStripMenuItem.Text = "View Components"
        '
        'ViewReboilerSpecsToolStripMenuItem
        '
        Me.ViewReboilerSpecsToolStripMenuItem.Name = "ViewReboilerSpecsToolStripMenuItem"
        Me.ViewReboilerSpecsToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.ViewReboilerSpecsToolStripMenuItem.Text = "Add/View Reboiler Specs"
        '
        'AddRemoveComponentsToolStripMenuItem
        '
        Me.AddRemoveComponentsToolStripMenuItem.Name = "AddRemoveComponentsToolStripMenuItem"
        Me.AddRemoveComponentsToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.AddRemoveComponentsToolStripMenuItem.Text = "Add Components"
        '
        'SoftwareToolStripMenuItem
        '
        Me.SoftwareToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewToolStripMenuItem1, Me.SetLocationToolStripMenuItem})
        Me.SoftwareToolStripMenuItem.Name = "SoftwareToolStripMenuItem"
        Me.SoftwareToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.SoftwareToolStripMenuItem.Text = "Software"
        '
        'ViewToolStripMenuItem1
        '
        Me.ViewToolStripMenuItem1.Name = "ViewToolStripMenuItem1"
        Me.ViewToolStripMenuItem1.Size = New System.Drawing.Size(139, 22)
        Me.ViewToolStripMenuItem1.Text = "View"
        '
        'SetLocationToolStripMenuItem
        '
        Me.SetLocationToolStripMenuItem.Name = "SetLocationToolStripMenuItem"
        Me.SetLocationToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.SetLocationToolStripMenuItem.Text = "Set Location"
        '
        'FoulingFactorsToolStripMenuItem
        '
        Me.FoulingFactorsToolStripMenuItem.Name = "FoulingFactorsToolStripMenuItem"
        Me.FoulingFactorsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.FoulingFactorsToolStripMenuItem.Text = "Fouling Factors"
        '
        'MaterialsThermalConductivitiesToolStripMenuItem
        '
        Me.MaterialsThermalConductivitiesToolStripMenuItem.Name = "MaterialsThermalConductivitiesToolStripMenuItem"
        Me.MaterialsThermalConductivitiesToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.MaterialsThermalConductivitiesToolStripMenuItem.Text = "Materials Thermal Conductivity"
        '
        'BWGToolStripMenuItem
        '
        Me.BWGToolStripMenuItem.Name = "BWGToolStripMenuItem"
        Me.BWGToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.BWGToolStripMenuItem.Text = "BWG"
        '
        'OverallHeatTransferCoefficientsToolStripMenuItem
        '
        Me.OverallHeatTransferCoefficientsToolStripMenuItem.Name = "OverallHeatTransferCoefficientsToolStripMenuItem"
        Me.OverallHeatTransferCoefficientsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.OverallHeatTransferCoefficientsToolStripMenuItem.Text = "Overall Heat Transfer Coefficients"
        '
        'FilmHeatTransferCoefficientsToolStripMenuItem
        '
        Me.FilmHeatTransferCoefficientsToolStripMenuItem.Name = "FilmHeatTransferCoefficientsToolStripMenuItem"
        Me.FilmHeatTransferCoefficientsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.FilmHeatTransferCoefficientsToolStripMenuItem.Text = "Film Heat Transfer Coefficients"
        '
        'StartToolStripMenuItem
        '
        Me.StartToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartSoftwareToolStripMenuItem})
        Me.StartToolStripMenuItem.Name = "StartToolStripMenuItem"
        Me.StartToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.StartToolStripMenuItem.Text = "Start"
        '
        'StartSoftwareToolStripMenuItem
        '
        Me.StartSoftwareToolStripMenuItem.Name = "StartSoftwareToolStripMenuItem"
        Me.StartSoftwareToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.StartSoftwareToolStripMenuItem.Text = "Start Software"
        '
        'SetUnitsToolStripMenuItem
        '
        Me.SetUnitsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SiUnitsToolStripMenuItem, Me.USUnitsToolStripMenuItem, Me.ViewUnitsToolStripMenuItem, Me.UnitsConverterToolStripMenuItem, Me.DefaultUnitsToolStripMenuItem})
        Me.SetUnitsToolStripMenuItem.Name = "SetUnitsToolStripMenuItem"
        Me.SetUnitsToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.SetUnitsToolStripMenuItem.Text = "Units"
        '
        'SiUnitsToolStripMenuItem
        '
        Me.SiUnitsToolStripMenuItem.Name = "SiUnitsToolStripMenuItem"
        Me.SiUnitsToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.SiUnitsToolStripMenuItem.Text = "Set to SI Units"
        '
        'USUnitsToolStripMenuItem
        '
        Me.USUnitsToolStripMenuItem.Name = "USUnitsToolStripMenuItem"
        Me.USUnitsToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.USUnitsToolStripMenuItem.Text = "Set to English (U.S) Units"
        '
        'ViewUnitsToolStripMenuItem
        '
        Me.ViewUnitsToolStripMenuItem.Name = "ViewUnitsToolStripMenuItem"
        Me.ViewUnitsToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.ViewUnitsToolStripMenuItem.Text = "View Units"
        '
        'UnitsConverterToolStripMenuItem
        '
        Me.UnitsConverterToolStripMenuItem.Name = "UnitsConverterToolStripMenuItem"
        Me.UnitsConverterToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.UnitsConverterToolStripMenuItem.Text = "Units Converter"
        '
        'DefaultUnitsToolStripMenuItem
        '
        Me.DefaultUnitsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SIUnitsToolStripMenuItem1, Me.EnglishUSUnitsToolStripMenuItem})
        Me.DefaultUnitsToolStripMenuItem.Name = "DefaultUnitsToolStripMenuItem"
        Me.DefaultUnitsToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.DefaultUnitsToolStripMenuItem.Text = "Software Default Units"
        '
        'SIUnitsToolStripMenuItem1
        '
        Me.SIUnitsToolStripMenuItem1.Name = "SIUnitsToolStripMenuItem1"
        Me.SIUnitsToolStripMenuItem1.Size = New System.Drawing.Size(170, 22)
        Me.SIUnitsToolStripMenuItem1.Text = "SI Units"
        '
        'EnglishUSUnitsToolStripMenuItem
        '
        Me.EnglishUSUnitsToolStripMenuItem.Name = "EnglishUSUnitsToolStripMenuItem"
        Me.EnglishUSUnitsToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.EnglishUSUnitsToolStripMenuItem.Text = "English (U.S) Units"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpFileToolStripMenuItem, Me.AboutToolStripMenuItem, Me.VisitGarreTorcomToolStripMenuItem, Me.VisitGarreTornetToolStripMenuItem, Me.VisitWelrenorcomToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'HelpFileToolStripMenuItem
        '
        Me.HelpFileToolStripMenuItem.Name = "HelpFileToolStripMenuItem"
        Me.HelpFileToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.HelpFileToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'VisitGarreTorcomToolStripMenuItem
        '
        Me.VisitGarreTorcomToolStripMenuItem.Name = "VisitGarreTorcomToolStripMenuItem"
        Me.VisitGarreTorcomToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.VisitGarreTorcomToolStripMenuItem.Text = "Visit vendorsite.example"
        '
        'VisitGarreTornetToolStripMenuItem
        '
        Me.VisitGarreTornetToolStripMenuItem.Name = "VisitGarreTornetToolStripMenuItem"
        Me.VisitGarreTornetToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.VisitGarreTornetToolStripMenuItem.Text = "Visit vendorportal.example"
        '
        'VisitWelrenorcomToolStripMenuItem
        '
        Me.VisitWelrenorcomToolStripMenuItem.Name = "VisitWelrenorcomToolStripMenuItem"
        Me.VisitWelrenorcomToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.VisitWelrenorcomToolStripMenuItem.Text = "Visit productsite.example"
        '
        'BUYNOWToolStripMenuItem
        '
        Me.BUYNOWToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GarretorcomToolStripMenuItem, Me.GarretornetToolStripMenuItem, Me.WelrenorcomToolStripMenuItem})
        Me.BUYNOWToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.BUYNOWToolStripMenuItem.Name = "BUYNOWToolStripMenuItem"
        Me.BUYNOWToolStripMenuItem.Size = New System.Drawing.Size(73, 20)
        Me.BUYNOWToolStripMenuItem.Text = "BUY NOW"
        '
        'GarretorcomToolStripMenuItem
        '
        Me.GarretorcomToolStripMenuItem.Name = "GarretorcomToolStripMenuItem"
        Me.GarretorcomToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.GarretorcomToolStripMenuItem.Text = "vendorsite.example"
        '
        'GarretornetToolStripMenuItem
        '
        Me.GarretornetToolStripMenuItem.Name = "GarretornetToolStripMenuItem"
        Me.GarretornetToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.GarretornetToolStripMenuItem.Text = "vendorportal.example"
        '
        'WelrenorcomToolStripMenuItem
        '
        Me.WelrenorcomToolStripMenuItem.Name = "WelrenorcomToolStripMenuItem"
        Me.WelrenorcomToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.WelrenorcomToolStripMenuItem.Text = "productsite.example"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(0, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(522, 29)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Kettle Reboiler Design - v3.0"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkRed
        Me.Label2.Location = New System.Drawing.Point(299, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(159, 25)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Demo Version"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Tan
        Me.GroupBox1.Controls.Add(Me.Panel4)
        Me.GroupBox1.Controls.Add(Me.CaseListCheckBox)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.RevisionnumberTextBox)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.versionLabel)
        Me.GroupBox1.Controls.Add(Me.ItemdescriptionTextBox)
        Me.GroupBox1.Controls.Add(Me.ItemtagTextBox)
        Me.GroupBox1.Controls.Add(Me.EngineerTextBox)
        Me.GroupBox1.Controls.Add(Me.ProjectnameTextBox)
        Me.GroupBox1.Controls.Add(Me.ProjectnoTextBox)
        Me.GroupBox1.Controls.Add(Me.companyTextBox)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(67, 208)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(372, 279)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.OldLace
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.ExampleComboBox)
        Me.Panel4.Location = New System.Drawing.Point(5, 11)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(361, 31)
        Me.Panel4.TabIndex = 58
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Firebrick
        Me.Label11.Location = New System.Drawing.Point(3, 5)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(165, 15)
        Me.Label11.TabIndex = 56
        Me.Label11.Text = "Select a Demo Example:"
        '
        'ExampleComboBox
        '
        Me.ExampleComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ExampleComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExampleComboBox.ForeColor = System.Drawing.Color.Firebrick
        Me.ExampleComboBox.FormattingEnabled = True
        Me.ExampleComboBox.Items.AddRange(New Object() {"Demo Example 1 - SI Units", "Demo Example 2 - SI Units", "Demo Example 3 - US Units", "Demo Example 4 - US Units", "Demo Example 5 - SI Units"})
        Me.ExampleComboBox.Location = New System.Drawing.Point(168, 4)
        Me.ExampleComboBox.Name = "ExampleComboBox"
        Me.ExampleComboBox.Size = New System.Drawing.Size(190, 21)
        Me.ExampleComboBox.TabIndex = 57
        '
        'CaseListCheckBox
        '
        Me.CaseListCheckBox.AutoSize = True
        Me.CaseListCheckBox.Location = New System.Drawing.Point(119, 258)
        Me.CaseListCheckBox.Name = "CaseListCheckBox"
        Me.CaseListCheckBox.Size = New System.Drawing.Size(112, 17)
        Me.CaseListCheckBox.TabIndex = 17
        Me.CaseListCheckBox.Text = "Create a Case List"
        Me.CaseListCheckBox.UseVisualStyleBackColor = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.NavajoWhite
        Me.DateTimePicker1.Location = New System.Drawing.Point(119, 229)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(247, 20)
        Me.DateTimePicker1.TabIndex = 16
        '
        'RevisionnumberTextBox
        '
        Me.RevisionnumberTextBox.BackColor = System.Drawing.Color.NavajoWhite
        Me.RevisionnumberTextBox.Location = New System.Drawing.Point(119, 203)
        Me.RevisionnumberTextBox.Name = "RevisionnumberTextBox"
        Me.RevisionnumberTextBox.Size = New System.Drawing.Size(71, 20)
        Me.RevisionnumberTextBox.TabIndex = 15
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(7, 208)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 13)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Revision Number"
        '
        'versionLabel
        '
        Me.versionLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.versionLabel.BackColor = System.Drawing.Color.Black
        Me.versionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.versionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.versionLabel.ForeColor = System.Drawing.Color.White
        Me.versionLabel.Location = New System.Drawing.Point(0, 258)
        Me.versionLabel.Name = "versionLabel"
        Me.versionLabel.Size = New System.Drawing.Size(82, 22)
        Me.versionLabel.TabIndex = 55
        Me.versionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemdescriptionTextBox
        '
        Me.ItemdescriptionTextBox.BackColor = System.Drawing.Color.NavajoWhite
        Me.ItemdescriptionTextBox.Location = New System.Drawing.Point(119, 177)
        Me.ItemdescriptionTextBox.Name = "ItemdescriptionTextBox"
        Me.ItemdescriptionTextBox.Size = New System.Drawing.Size(247, 20)
        Me.ItemdescriptionTextBox.TabIndex = 13
        '
        'ItemtagTextBox
        '
        Me.ItemtagTextBox.BackColor = System.Drawing.Color.NavajoWhite
        Me.ItemtagTextBox.Location = New System.Drawing.Point(119, 151)
        Me.ItemtagTextBox.Name = "ItemtagTextBox"
        Me.ItemtagTextBox.Size = New System.Drawing.Size(247, 20)
        Me.ItemtagTextBox.TabIndex = 11
        '
        'EngineerTextBox
        '
        Me.EngineerTextBox.BackColor = System.Drawing.Color.NavajoWhite
        Me.EngineerTextBox.Location = New System.Drawing.Point(119, 125)
        Me.EngineerTextBox.Name = "EngineerTextBox"
        Me.EngineerTextBox.Size = New System.Drawing.Size(247, 20)
        Me.EngineerTextBox.TabIndex = 10
        '
        'ProjectnameTextBox
        '
        Me.ProjectnameTextBox.BackColor = System.Drawing.Color.NavajoWhite
        Me.ProjectnameTextBox.Location = New System.Drawing.Point(119, 99)
        Me.ProjectnameTextBox.Name = "ProjectnameTextBox"
        Me.ProjectnameTextBox.Size = New System.Drawing.Size(247, 20)
        Me.ProjectnameTextBox.TabIndex = 9
        '
        'ProjectnoTextBox
        '
        Me.ProjectnoTextBox.BackColor = System.Drawing.Color.NavajoWhite
        Me.ProjectnoTextBox.Location = New System.Drawing.Point(119, 73)
        Me.ProjectnoTextBox.Name = "ProjectnoTextBox"
        Me.ProjectnoTextBox.Size = New System.Drawing.Size(247, 20)
        Me.ProjectnoTextBox.TabIndex = 8
        '
        'companyTextBox
        '
        Me.companyTextBox.BackColor = System.Drawing.Color.NavajoWhite
        Me.companyTextBox.Location = New System.Drawing.Point(119, 47)
        Me.companyTextBox.Name = "companyTextBox"
        Me.companyTextBox.Size = New System.Drawing.Size(247, 20)
        Me.companyTextBox.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(7, 154)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 13)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Item Tag"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 235)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Date"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(7, 180)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(83, 13)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Item Description"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Engineer"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 102)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Project Name"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 76)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Project No."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Company"
        '
        'UnitsConverterButton
        '
        Me.UnitsConverterButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.UnitsConverterButton.BackgroundImage = My.Resources.Resources.units_0002
        Me.UnitsConverterButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.UnitsConverterButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UnitsConverterButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UnitsConverterButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitsConverterButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UnitsConverterButton.Location = New System.Drawing.Point(6, 391)
        Me.UnitsConverterButton.Name = "UnitsConverterButton"
        Me.UnitsConverterButton.Size = New System.Drawing.Size(47, 37)
        Me.UnitsConverterButton.TabIndex = 55
        Me.ToolTip1.SetToolTip(Me.UnitsConverterButton, "Units Converter")
        Me.UnitsConverterButton.UseVisualStyleBackColor = False
        '
        'MainexitsoftwareButton
        '
        Me.MainexitsoftwareButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MainexitsoftwareButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainexitsoftwareButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainexitsoftwareButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainexitsoftwareButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MainexitsoftwareButton.Image = CType(resources.GetObject("MainexitsoftwareButton.Image"), System.Drawing.Image)
        Me.MainexitsoftwareButton.Location = New System.Drawing.Point(10, 393)
        Me.MainexitsoftwareButton.Name = "MainexitsoftwareButton"
        Me.MainexitsoftwareButton.Size = New System.Drawing.Size(50, 41)
        Me.MainexitsoftwareButton.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.MainexitsoftwareButton, "Exit Software")
        Me.MainexitsoftwareButton.UseVisualStyleBackColor = False
        '
        'MainabouButton
        '
        Me.MainabouButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MainabouButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainabouButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainabouButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainabouButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MainabouButton.Image = CType(resources.GetObject("MainabouButton.Image"), System.Drawing.Image)
        Me.MainabouButton.Location = New System.Drawing.Point(10, 347)
        Me.MainabouButton.Name = "MainabouButton"
        Me.MainabouButton.Size = New System.Drawing.Size(50, 41)
        Me.MainabouButton.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.MainabouButton, "About")
        Me.MainabouButton.UseVisualStyleBackColor = False
        '
        'MainhelpButton
        '
        Me.MainhelpButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MainhelpButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainhelpButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainhelpButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainhelpButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MainhelpButton.Image = CType(resources.GetObject("MainhelpButton.Image"), System.Drawing.Image)
        Me.MainhelpButton.Location = New System.Drawing.Point(10, 300)
        Me.MainhelpButton.Name = "MainhelpButton"
        Me.MainhelpButton.Size = New System.Drawing.Size(50, 41)
        Me.MainhelpButton.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.MainhelpButton, "Help")
        Me.MainhelpButton.UseVisualStyleBackColor = False
        '
        'MainimportexcelspreadsheetButton
        '
        Me.MainimportexcelspreadsheetButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MainimportexcelspreadsheetButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainimportexcelspreadsheetButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainimportexcelspreadsheetButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainimportexcelspreadsheetButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MainimportexcelspreadsheetButton.Image = CType(resources.GetObject("MainimportexcelspreadsheetButton.Image"), System.Drawing.Image)
        Me.MainimportexcelspreadsheetButton.Location = New System.Drawing.Point(10, 253)
        Me.MainimportexcelspreadsheetButton.Name = "MainimportexcelspreadsheetButton"
        Me.MainimportexcelspreadsheetButton.Size = New System.Drawing.Size(50, 41)
        Me.MainimportexcelspreadsheetButton.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.MainimportexcelspreadsheetButton, "Import from MsExcel")
        Me.MainimportexcelspreadsheetButton.UseVisualStyleBackColor = False
        '
        'MainloadButton
        '
        Me.MainloadButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MainloadButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainloadButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainloadButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainloadButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MainloadButton.Image = CType(resources.GetObject("MainloadButton.Image"), System.Drawing.Image)
        Me.MainloadButton.Location = New System.Drawing.Point(10, 135)
        Me.MainloadButton.Name = "MainloadButton"
        Me.MainloadButton.Size = New System.Drawing.Size(50, 41)
        Me.MainloadButton.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.MainloadButton, "Load")
        Me.MainloadButton.UseVisualStyleBackColor = False
        '
        'MainsaveButton
        '
        Me.MainsaveButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MainsaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainsaveButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainsaveButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainsaveButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MainsaveButton.Image = CType(resources.GetObject("MainsaveButton.Image"), System.Drawing.Image)
        Me.MainsaveButton.Location = New System.Drawing.Point(10, 182)
        Me.MainsaveButton.Name = "MainsaveButton"
        Me.MainsaveButton.Size = New System.Drawing.Size(50, 41)
        Me.MainsaveButton.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.MainsaveButton, "Save")
        Me.MainsaveButton.UseVisualStyleBackColor = False
        '
        'MaindatabseButton
        '
        Me.MaindatabseButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaindatabseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MaindatabseButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MaindatabseButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaindatabseButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaindatabseButton.Image = CType(resources.GetObject("MaindatabseButton.Image"), System.Drawing.Image)
        Me.MaindatabseButton.Location = New System.Drawing.Point(6, 347)
        Me.MaindatabseButton.Name = "MaindatabseButton"
        Me.MaindatabseButton.Size = New System.Drawing.Size(47, 37)
        Me.MaindatabseButton.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.MaindatabseButton, "Import from Database")
        Me.MaindatabseButton.UseVisualStyleBackColor = False
        '
        'MainstartButton
        '
        Me.MainstartButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MainstartButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainstartButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainstartButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainstartButton.ForeColor = System.Drawing.Color.SaddleBrown
        Me.MainstartButton.Image = CType(resources.GetObject("MainstartButton.Image"), System.Drawing.Image)
        Me.MainstartButton.Location = New System.Drawing.Point(10, 5)
        Me.MainstartButton.Name = "MainstartButton"
        Me.MainstartButton.Size = New System.Drawing.Size(50, 41)
        Me.MainstartButton.TabIndex = 1
        Me.MainstartButton.Text = "Start"
        Me.ToolTip1.SetToolTip(Me.MainstartButton, "Start!")
        Me.MainstartButton.UseVisualStyleBackColor = False
        '
        'MainunitsButton
        '
        Me.MainunitsButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MainunitsButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainunitsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainunitsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainunitsButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MainunitsButton.Location = New System.Drawing.Point(10, 52)
        Me.MainunitsButton.Name = "MainunitsButton"
        Me.MainunitsButton.Size = New System.Drawing.Size(50, 41)
        Me.MainunitsButton.TabIndex = 0
        Me.MainunitsButton.Text = "Units"
        Me.ToolTip1.SetToolTip(Me.MainunitsButton, "Units of measurements")
        Me.MainunitsButton.UseVisualStyleBackColor = False
        '
        'openfouling2Label
        '
        Me.openfouling2Label.BackColor = System.Drawing.Color.Black
        Me.openfouling2Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.openfouling2Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.openfouling2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.openfouling2Label.ForeColor = System.Drawing.Color.White
        Me.openfouling2Label.Location = New System.Drawing.Point(6, 274)
        Me.openfouling2Label.Name = "openfouling2Label"
        Me.openfouling2Label.Size = New System.Drawing.Size(47, 37)
        Me.openfouling2Label.TabIndex = 50
        Me.openfouling2Label.Text = "F"
        Me.openfouling2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.openfouling2Label, "Open Fouling Factors Database")
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.Location = New System.Drawing.Point(6, 98)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(47, 37)
        Me.Label80.TabIndex = 51
        Me.Label80.Text = "K"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label80, "Check Material Thermal conductivity")
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Red
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.White
        Me.Label83.Location = New System.Drawing.Point(6, 231)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(47, 37)
        Me.Label83.TabIndex = 52
        Me.Label83.Text = "BWG"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label83, "BWG")
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.SteelBlue
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(6, 143)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(47, 37)
        Me.Label14.TabIndex = 53
        Me.Label14.Text = "U"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label14, "Overall Heat Transfer Coefficients")
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.DarkBlue
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(6, 187)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 37)
        Me.Label15.TabIndex = 54
        Me.Label15.Text = "h"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label15, "Film Heat Transfer Coefficients")
        '
        'SettingsButton
        '
        Me.SettingsButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SettingsButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SettingsButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SettingsButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SettingsButton.ForeColor = System.Drawing.Color.Black
        Me.SettingsButton.Image = My.Resources.Resources.bullet_gear
        Me.SettingsButton.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SettingsButton.Location = New System.Drawing.Point(6, 7)
        Me.SettingsButton.Name = "SettingsButton"
        Me.SettingsButton.Size = New System.Drawing.Size(47, 37)
        Me.SettingsButton.TabIndex = 56
        Me.SettingsButton.Text = "Calc"
        Me.SettingsButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.SettingsButton, "Calculation Settings")
        Me.SettingsButton.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.ForeColor = System.Drawing.Color.Bisque
        Me.Label12.Location = New System.Drawing.Point(3, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(340, 13)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "Copyright © 2009-2018 J. Sample "
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.ForeColor = System.Drawing.Color.Bisque
        Me.Label13.Location = New System.Drawing.Point(3, 27)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(170, 13)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Sample Vendor Ltd"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.ForeColor = System.Drawing.Color.Bisque
        Me.LinkLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LinkLabel1.Location = New System.Drawing.Point(179, 27)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(142, 13)
        Me.LinkLabel1.TabIndex = 10
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.vendorsite.example"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel2.ForeColor = System.Drawing.Color.Bisque
        Me.LinkLabel2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LinkLabel2.Location = New System.Drawing.Point(3, 44)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(137, 13)
        Me.LinkLabel2.TabIndex = 11
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "http://www.vendorportal.example"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Black
        Me.PictureBox2.Image = My.Resources.Resources.logo
        Me.PictureBox2.Location = New System.Drawing.Point(381, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(136, 57)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(117, 58)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(262, 144)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.LinkLabel3)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.LinkLabel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 493)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(522, 68)
        Me.Panel1.TabIndex = 56
        '
        'LinkLabel3
        '
        Me.LinkLabel3.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel3.ForeColor = System.Drawing.Color.Bisque
        Me.LinkLabel3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LinkLabel3.Location = New System.Drawing.Point(143, 44)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(215, 13)
        Me.LinkLabel3.TabIndex = 12
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "https://www.productsite.example"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Snow
        Me.Panel2.Controls.Add(Me.UnitsConverterButton)
        Me.Panel2.Controls.Add(Me.SettingsButton)
        Me.Panel2.Controls.Add(Me.MaindatabseButton)
        Me.Panel2.Controls.Add(Me.openfouling2Label)
        Me.Panel2.Controls.Add(Me.Label80)
        Me.Panel2.Controls.Add(Me.Label83)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 53)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(60, 440)
        Me.Panel2.TabIndex = 57
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Controls.Add(Me.MainunitsButton)
        Me.Panel3.Controls.Add(Me.MainabouButton)
        Me.Panel3.Controls.Add(Me.MainexitsoftwareButton)
        Me.Panel3.Controls.Add(Me.MainloadButton)
        Me.Panel3.Controls.Add(Me.MainsaveButton)
        Me.Panel3.Controls.Add(Me.MainimportexcelspreadsheetButton)
        Me.Panel3.Controls.Add(Me.MainhelpButton)
        Me.Panel3.Controls.Add(Me.MainstartButton)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel3.Location = New System.Drawing.Point(454, 53)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(68, 440)
        Me.Panel3.TabIndex = 58
        '
        'Mainform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(522, 561)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Mainform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kettle Reboiler Design - v3.0 - DEMO VERSION"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportFromMsExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddRemoveComponentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoftwareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartSoftwareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetUnitsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SiUnitsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents USUnitsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisitGarreTorcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisitGarreTornetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RevisionnumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ItemdescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemtagTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EngineerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProjectnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProjectnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents companyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MainexitsoftwareButton As System.Windows.Forms.Button
    Friend WithEvents MainabouButton As System.Windows.Forms.Button
    Friend WithEvents MainhelpButton As System.Windows.Forms.Button
    Friend WithEvents MainimportexcelspreadsheetButton As System.Windows.Forms.Button
    Friend WithEvents MainloadButton As System.Windows.Forms.Button
    Friend WithEvents MainsaveButton As System.Windows.Forms.Button
    Friend WithEvents MaindatabseButton As System.Windows.Forms.Button
    Friend WithEvents MainstartButton As System.Windows.Forms.Button
    Friend WithEvents MainunitsButton As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents SetLocationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents ViewUnitsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewReboilerSpecsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewCaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CaseListCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FoulingFactorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaterialsThermalConductivitiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BWGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OverallHeatTransferCoefficientsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FilmHeatTransferCoefficientsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents openfouling2Label As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents UnitsConverterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnitsConverterButton As System.Windows.Forms.Button
    Friend WithEvents versionLabel As System.Windows.Forms.Label
    Friend WithEvents DefaultUnitsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SIUnitsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishUSUnitsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculationSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents SettingsButton As System.Windows.Forms.Button
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents VisitWelrenorcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExampleComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents BUYNOWToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GarretorcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GarretornetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WelrenorcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
