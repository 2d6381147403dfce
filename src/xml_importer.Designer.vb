<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xml_importer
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
        Me.OpenButton = New System.Windows.Forms.Button()
        Me.FileTextBox = New System.Windows.Forms.TextBox()
        Me.SIRadioButton = New System.Windows.Forms.RadioButton()
        Me.USRadioButton = New System.Windows.Forms.RadioButton()
        Me.ComponentLabel = New System.Windows.Forms.Label()
        Me.ComponentListBox = New System.Windows.Forms.ListBox()
        Me.MolWtLabel = New System.Windows.Forms.Label()
        Me.MolWtUnitLabel = New System.Windows.Forms.Label()
        Me.MolWtListBox = New System.Windows.Forms.ListBox()
        Me.DenLLabel = New System.Windows.Forms.Label()
        Me.DenLUnitLabel = New System.Windows.Forms.Label()
        Me.DenLListBox = New System.Windows.Forms.ListBox()
        Me.CpLabel = New System.Windows.Forms.Label()
        Me.cpunitLabel = New System.Windows.Forms.Label()
        Me.CpListBox = New System.Windows.Forms.ListBox()
        Me.ViscLLabel = New System.Windows.Forms.Label()
        Me.ViscLUnitLabel = New System.Windows.Forms.Label()
        Me.ViscLListBox = New System.Windows.Forms.ListBox()
        Me.KLabel = New System.Windows.Forms.Label()
        Me.KUnitLabel = New System.Windows.Forms.Label()
        Me.KListBox = New System.Windows.Forms.ListBox()
        Me.ViscVLabel = New System.Windows.Forms.Label()
        Me.ViscVUnitLabel = New System.Windows.Forms.Label()
        Me.ViscVListBox = New System.Windows.Forms.ListBox()
        Me.STLabel = New System.Windows.Forms.Label()
        Me.STUnitLabel = New System.Windows.Forms.Label()
        Me.STListBox = New System.Windows.Forms.ListBox()
        Me.GCpLabel = New System.Windows.Forms.Label()
        Me.GCpUnitLabel = New System.Windows.Forms.Label()
        Me.GCpListBox = New System.Windows.Forms.ListBox()
        Me.KvLabel = New System.Windows.Forms.Label()
        Me.KvUnitLabel = New System.Windows.Forms.Label()
        Me.KvListBox = New System.Windows.Forms.ListBox()
        Me.HvLabel = New System.Windows.Forms.Label()
        Me.HvUnitLabel = New System.Windows.Forms.Label()
        Me.HvListBox = New System.Windows.Forms.ListBox()
        Me.PcLabel = New System.Windows.Forms.Label()
        Me.PcUnitLabel = New System.Windows.Forms.Label()
        Me.PcListBox = New System.Windows.Forms.ListBox()
        Me.TcLabel = New System.Windows.Forms.Label()
        Me.TcUnitLabel = New System.Windows.Forms.Label()
        Me.TcListBox = New System.Windows.Forms.ListBox()
        Me.VcLabel = New System.Windows.Forms.Label()
        Me.VcUnitLabel = New System.Windows.Forms.Label()
        Me.VcListBox = New System.Windows.Forms.ListBox()
        Me.KcLabel = New System.Windows.Forms.Label()
        Me.KcListBox = New System.Windows.Forms.ListBox()
        Me.AcLabel = New System.Windows.Forms.Label()
        Me.AcListBox = New System.Windows.Forms.ListBox()
        Me.BpLabel = New System.Windows.Forms.Label()
        Me.BpUnitLabel = New System.Windows.Forms.Label()
        Me.BpListBox = New System.Windows.Forms.ListBox()
        Me.MpLabel = New System.Windows.Forms.Label()
        Me.MpUnitLabel = New System.Windows.Forms.Label()
        Me.MpListBox = New System.Windows.Forms.ListBox()
        Me.VPLabel = New System.Windows.Forms.Label()
        Me.VPUnitLabel = New System.Windows.Forms.Label()
        Me.VPListBox = New System.Windows.Forms.ListBox()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'OpenButton
        '
        Me.OpenButton.Location = New System.Drawing.Point(12, 10)
        Me.OpenButton.Name = "OpenButton"
        Me.OpenButton.Size = New System.Drawing.Size(150, 26)
        Me.OpenButton.TabIndex = 0
        Me.OpenButton.Text = "Open Property File"
        Me.OpenButton.UseVisualStyleBackColor = True
        '
        'FileTextBox
        '
        Me.FileTextBox.Location = New System.Drawing.Point(170, 13)
        Me.FileTextBox.Name = "FileTextBox"
        Me.FileTextBox.Size = New System.Drawing.Size(560, 20)
        Me.FileTextBox.TabIndex = 1
        Me.FileTextBox.ReadOnly = True
        '
        'SIRadioButton
        '
        Me.SIRadioButton.AutoSize = True
        Me.SIRadioButton.Location = New System.Drawing.Point(750, 14)
        Me.SIRadioButton.Size = New System.Drawing.Size(63, 17)
        Me.SIRadioButton.Name = "SIRadioButton"
        Me.SIRadioButton.TabIndex = 2
        Me.SIRadioButton.Text = "SI Units"
        '
        'USRadioButton
        '
        Me.USRadioButton.AutoSize = True
        Me.USRadioButton.Location = New System.Drawing.Point(830, 14)
        Me.USRadioButton.Size = New System.Drawing.Size(68, 17)
        Me.USRadioButton.Name = "USRadioButton"
        Me.USRadioButton.TabIndex = 3
        Me.USRadioButton.Text = "US Units"
        '
        'ComponentLabel
        '
        Me.ComponentLabel.AutoSize = True
        Me.ComponentLabel.Location = New System.Drawing.Point(12, 48)
        Me.ComponentLabel.Size = New System.Drawing.Size(69, 13)
        Me.ComponentLabel.Name = "ComponentLabel"
        Me.ComponentLabel.TabIndex = 4
        Me.ComponentLabel.Text = "Component"
        '
        'ComponentListBox
        '
        Me.ComponentListBox.FormattingEnabled = True
        Me.ComponentListBox.Location = New System.Drawing.Point(12, 88)
        Me.ComponentListBox.Name = "ComponentListBox"
        Me.ComponentListBox.Size = New System.Drawing.Size(150, 368)
        Me.ComponentListBox.TabIndex = 5
        '
        'MolWtLabel
        '
        Me.MolWtLabel.AutoSize = True
        Me.MolWtLabel.Location = New System.Drawing.Point(172, 48)
        Me.MolWtLabel.Size = New System.Drawing.Size(99, 13)
        Me.MolWtLabel.Name = "MolWtLabel"
        Me.MolWtLabel.TabIndex = 6
        Me.MolWtLabel.Text = "Molecular weight"
        '
        'MolWtUnitLabel
        '
        Me.MolWtUnitLabel.AutoSize = True
        Me.MolWtUnitLabel.Location = New System.Drawing.Point(172, 66)
        Me.MolWtUnitLabel.Size = New System.Drawing.Size(121, 13)
        Me.MolWtUnitLabel.Name = "MolWtUnitLabel"
        Me.MolWtUnitLabel.TabIndex = 7
        Me.MolWtUnitLabel.Text = "-"
        '
        'MolWtListBox
        '
        Me.MolWtListBox.FormattingEnabled = True
        Me.MolWtListBox.Location = New System.Drawing.Point(172, 88)
        Me.MolWtListBox.Name = "MolWtListBox"
        Me.MolWtListBox.Size = New System.Drawing.Size(118, 95)
        Me.MolWtListBox.TabIndex = 8
        '
        'DenLLabel
        '
        Me.DenLLabel.AutoSize = True
        Me.DenLLabel.Location = New System.Drawing.Point(297, 48)
        Me.DenLLabel.Size = New System.Drawing.Size(82, 13)
        Me.DenLLabel.Name = "DenLLabel"
        Me.DenLLabel.TabIndex = 9
        Me.DenLLabel.Text = "Liquid density"
        '
        'DenLUnitLabel
        '
        Me.DenLUnitLabel.AutoSize = True
        Me.DenLUnitLabel.Location = New System.Drawing.Point(297, 66)
        Me.DenLUnitLabel.Size = New System.Drawing.Size(121, 13)
        Me.DenLUnitLabel.Name = "DenLUnitLabel"
        Me.DenLUnitLabel.TabIndex = 10
        Me.DenLUnitLabel.Text = "-"
        '
        'DenLListBox
        '
        Me.DenLListBox.FormattingEnabled = True
        Me.DenLListBox.Location = New System.Drawing.Point(297, 88)
        Me.DenLListBox.Name = "DenLListBox"
        Me.DenLListBox.Size = New System.Drawing.Size(118, 95)
        Me.DenLListBox.TabIndex = 11
        '
        'CpLabel
        '
        Me.CpLabel.AutoSize = True
        Me.CpLabel.Location = New System.Drawing.Point(422, 48)
        Me.CpLabel.Size = New System.Drawing.Size(81, 13)
        Me.CpLabel.Name = "CpLabel"
        Me.CpLabel.TabIndex = 12
        Me.CpLabel.Text = "Heat capacity"
        '
        'cpunitLabel
        '
        Me.cpunitLabel.AutoSize = True
        Me.cpunitLabel.Location = New System.Drawing.Point(422, 66)
        Me.cpunitLabel.Size = New System.Drawing.Size(121, 13)
        Me.cpunitLabel.Name = "cpunitLabel"
        Me.cpunitLabel.TabIndex = 13
        Me.cpunitLabel.Text = "-"
        '
        'CpListBox
        '
        Me.CpListBox.FormattingEnabled = True
        Me.CpListBox.Location = New System.Drawing.Point(422, 88)
        Me.CpListBox.Name = "CpListBox"
        Me.CpListBox.Size = New System.Drawing.Size(118, 95)
        Me.CpListBox.TabIndex = 14
        '
        'ViscLLabel
        '
        Me.ViscLLabel.AutoSize = True
        Me.ViscLLabel.Location = New System.Drawing.Point(547, 48)
        Me.ViscLLabel.Size = New System.Drawing.Size(90, 13)
        Me.ViscLLabel.Name = "ViscLLabel"
        Me.ViscLLabel.TabIndex = 15
        Me.ViscLLabel.Text = "Liquid viscosity"
        '
        'ViscLUnitLabel
        '
        Me.ViscLUnitLabel.AutoSize = True
        Me.ViscLUnitLabel.Location = New System.Drawing.Point(547, 66)
        Me.ViscLUnitLabel.Size = New System.Drawing.Size(121, 13)
        Me.ViscLUnitLabel.Name = "ViscLUnitLabel"
        Me.ViscLUnitLabel.TabIndex = 16
        Me.ViscLUnitLabel.Text = "-"
        '
        'ViscLListBox
        '
        Me.ViscLListBox.FormattingEnabled = True
        Me.ViscLListBox.Location = New System.Drawing.Point(547, 88)
        Me.ViscLListBox.Name = "ViscLListBox"
        Me.ViscLListBox.Size = New System.Drawing.Size(118, 95)
        Me.ViscLListBox.TabIndex = 17
        '
        'KLabel
        '
        Me.KLabel.AutoSize = True
        Me.KLabel.Location = New System.Drawing.Point(672, 48)
        Me.KLabel.Size = New System.Drawing.Size(120, 13)
        Me.KLabel.Name = "KLabel"
        Me.KLabel.TabIndex = 18
        Me.KLabel.Text = "Liquid thermal cond."
        '
        'KUnitLabel
        '
        Me.KUnitLabel.AutoSize = True
        Me.KUnitLabel.Location = New System.Drawing.Point(672, 66)
        Me.KUnitLabel.Size = New System.Drawing.Size(121, 13)
        Me.KUnitLabel.Name = "KUnitLabel"
        Me.KUnitLabel.TabIndex = 19
        Me.KUnitLabel.Text = "-"
        '
        'KListBox
        '
        Me.KListBox.FormattingEnabled = True
        Me.KListBox.Location = New System.Drawing.Point(672, 88)
        Me.KListBox.Name = "KListBox"
        Me.KListBox.Size = New System.Drawing.Size(118, 95)
        Me.KListBox.TabIndex = 20
        '
        'ViscVLabel
        '
        Me.ViscVLabel.AutoSize = True
        Me.ViscVLabel.Location = New System.Drawing.Point(797, 48)
        Me.ViscVLabel.Size = New System.Drawing.Size(98, 13)
        Me.ViscVLabel.Name = "ViscVLabel"
        Me.ViscVLabel.TabIndex = 21
        Me.ViscVLabel.Text = "Vapour viscosity"
        '
        'ViscVUnitLabel
        '
        Me.ViscVUnitLabel.AutoSize = True
        Me.ViscVUnitLabel.Location = New System.Drawing.Point(797, 66)
        Me.ViscVUnitLabel.Size = New System.Drawing.Size(128, 13)
        Me.ViscVUnitLabel.Name = "ViscVUnitLabel"
        Me.ViscVUnitLabel.TabIndex = 22
        Me.ViscVUnitLabel.Text = "-"
        '
        'ViscVListBox
        '
        Me.ViscVListBox.FormattingEnabled = True
        Me.ViscVListBox.Location = New System.Drawing.Point(797, 88)
        Me.ViscVListBox.Name = "ViscVListBox"
        Me.ViscVListBox.Size = New System.Drawing.Size(118, 95)
        Me.ViscVListBox.TabIndex = 23
        '
        'STLabel
        '
        Me.STLabel.AutoSize = True
        Me.STLabel.Location = New System.Drawing.Point(172, 188)
        Me.STLabel.Size = New System.Drawing.Size(92, 13)
        Me.STLabel.Name = "STLabel"
        Me.STLabel.TabIndex = 24
        Me.STLabel.Text = "Surface tension"
        '
        'STUnitLabel
        '
        Me.STUnitLabel.AutoSize = True
        Me.STUnitLabel.Location = New System.Drawing.Point(172, 206)
        Me.STUnitLabel.Size = New System.Drawing.Size(121, 13)
        Me.STUnitLabel.Name = "STUnitLabel"
        Me.STUnitLabel.TabIndex = 25
        Me.STUnitLabel.Text = "-"
        '
        'STListBox
        '
        Me.STListBox.FormattingEnabled = True
        Me.STListBox.Location = New System.Drawing.Point(172, 228)
        Me.STListBox.Name = "STListBox"
        Me.STListBox.Size = New System.Drawing.Size(118, 95)
        Me.STListBox.TabIndex = 26
        '
        'GCpLabel
        '
        Me.GCpLabel.AutoSize = True
        Me.GCpLabel.Location = New System.Drawing.Point(297, 188)
        Me.GCpLabel.Size = New System.Drawing.Size(121, 13)
        Me.GCpLabel.Name = "GCpLabel"
        Me.GCpLabel.TabIndex = 27
        Me.GCpLabel.Text = "Ideal gas heat capacity"
        '
        'GCpUnitLabel
        '
        Me.GCpUnitLabel.AutoSize = True
        Me.GCpUnitLabel.Location = New System.Drawing.Point(297, 206)
        Me.GCpUnitLabel.Size = New System.Drawing.Size(121, 13)
        Me.GCpUnitLabel.Name = "GCpUnitLabel"
        Me.GCpUnitLabel.TabIndex = 28
        Me.GCpUnitLabel.Text = "-"
        '
        'GCpListBox
        '
        Me.GCpListBox.FormattingEnabled = True
        Me.GCpListBox.Location = New System.Drawing.Point(297, 228)
        Me.GCpListBox.Name = "GCpListBox"
        Me.GCpListBox.Size = New System.Drawing.Size(118, 95)
        Me.GCpListBox.TabIndex = 29
        '
        'KvLabel
        '
        Me.KvLabel.AutoSize = True
        Me.KvLabel.Location = New System.Drawing.Point(422, 188)
        Me.KvLabel.Size = New System.Drawing.Size(121, 13)
        Me.KvLabel.Name = "KvLabel"
        Me.KvLabel.TabIndex = 30
        Me.KvLabel.Text = "Vapour thermal cond."
        '
        'KvUnitLabel
        '
        Me.KvUnitLabel.AutoSize = True
        Me.KvUnitLabel.Location = New System.Drawing.Point(422, 206)
        Me.KvUnitLabel.Size = New System.Drawing.Size(121, 13)
        Me.KvUnitLabel.Name = "KvUnitLabel"
        Me.KvUnitLabel.TabIndex = 31
        Me.KvUnitLabel.Text = "-"
        '
        'KvListBox
        '
        Me.KvListBox.FormattingEnabled = True
        Me.KvListBox.Location = New System.Drawing.Point(422, 228)
        Me.KvListBox.Name = "KvListBox"
        Me.KvListBox.Size = New System.Drawing.Size(118, 95)
        Me.KvListBox.TabIndex = 32
        '
        'HvLabel
        '
        Me.HvLabel.AutoSize = True
        Me.HvLabel.Location = New System.Drawing.Point(547, 188)
        Me.HvLabel.Size = New System.Drawing.Size(119, 13)
        Me.HvLabel.Name = "HvLabel"
        Me.HvLabel.TabIndex = 33
        Me.HvLabel.Text = "Heat of vaporization"
        '
        'HvUnitLabel
        '
        Me.HvUnitLabel.AutoSize = True
        Me.HvUnitLabel.Location = New System.Drawing.Point(547, 206)
        Me.HvUnitLabel.Size = New System.Drawing.Size(121, 13)
        Me.HvUnitLabel.Name = "HvUnitLabel"
        Me.HvUnitLabel.TabIndex = 34
        Me.HvUnitLabel.Text = "-"
        '
        'HvListBox
        '
        Me.HvListBox.FormattingEnabled = True
        Me.HvListBox.Location = New System.Drawing.Point(547, 228)
        Me.HvListBox.Name = "HvListBox"
        Me.HvListBox.Size = New System.Drawing.Size(118, 95)
        Me.HvListBox.TabIndex = 35
        '
        'PcLabel
        '
        Me.PcLabel.AutoSize = True
        Me.PcLabel.Location = New System.Drawing.Point(672, 188)
        Me.PcLabel.Size = New System.Drawing.Size(97, 13)
        Me.PcLabel.Name = "PcLabel"
        Me.PcLabel.TabIndex = 36
        Me.PcLabel.Text = "Critical pressure"
        '
        'PcUnitLabel
        '
        Me.PcUnitLabel.AutoSize = True
        Me.PcUnitLabel.Location = New System.Drawing.Point(672, 206)
        Me.PcUnitLabel.Size = New System.Drawing.Size(121, 13)
        Me.PcUnitLabel.Name = "PcUnitLabel"
        Me.PcUnitLabel.TabIndex = 37
        Me.PcUnitLabel.Text = "-"
        '
        'PcListBox
        '
        Me.PcListBox.FormattingEnabled = True
        Me.PcListBox.Location = New System.Drawing.Point(672, 228)
        Me.PcListBox.Name = "PcListBox"
        Me.PcListBox.Size = New System.Drawing.Size(118, 95)
        Me.PcListBox.TabIndex = 38
        '
        'TcLabel
        '
        Me.TcLabel.AutoSize = True
        Me.TcLabel.Location = New System.Drawing.Point(797, 188)
        Me.TcLabel.Size = New System.Drawing.Size(118, 13)
        Me.TcLabel.Name = "TcLabel"
        Me.TcLabel.TabIndex = 39
        Me.TcLabel.Text = "Critical temperature"
        '
        'TcUnitLabel
        '
        Me.TcUnitLabel.AutoSize = True
        Me.TcUnitLabel.Location = New System.Drawing.Point(797, 206)
        Me.TcUnitLabel.Size = New System.Drawing.Size(128, 13)
        Me.TcUnitLabel.Name = "TcUnitLabel"
        Me.TcUnitLabel.TabIndex = 40
        Me.TcUnitLabel.Text = "-"
        '
        'TcListBox
        '
        Me.TcListBox.FormattingEnabled = True
        Me.TcListBox.Location = New System.Drawing.Point(797, 228)
        Me.TcListBox.Name = "TcListBox"
        Me.TcListBox.Size = New System.Drawing.Size(118, 95)
        Me.TcListBox.TabIndex = 41
        '
        'VcLabel
        '
        Me.VcLabel.AutoSize = True
        Me.VcLabel.Location = New System.Drawing.Point(172, 328)
        Me.VcLabel.Size = New System.Drawing.Size(89, 13)
        Me.VcLabel.Name = "VcLabel"
        Me.VcLabel.TabIndex = 42
        Me.VcLabel.Text = "Critical volume"
        '
        'VcUnitLabel
        '
        Me.VcUnitLabel.AutoSize = True
        Me.VcUnitLabel.Location = New System.Drawing.Point(172, 346)
        Me.VcUnitLabel.Size = New System.Drawing.Size(121, 13)
        Me.VcUnitLabel.Name = "VcUnitLabel"
        Me.VcUnitLabel.TabIndex = 43
        Me.VcUnitLabel.Text = "-"
        '
        'VcListBox
        '
        Me.VcListBox.FormattingEnabled = True
        Me.VcListBox.Location = New System.Drawing.Point(172, 368)
        Me.VcListBox.Name = "VcListBox"
        Me.VcListBox.Size = New System.Drawing.Size(118, 95)
        Me.VcListBox.TabIndex = 44
        '
        'KcLabel
        '
        Me.KcLabel.AutoSize = True
        Me.KcLabel.Location = New System.Drawing.Point(297, 328)
        Me.KcLabel.Size = New System.Drawing.Size(121, 13)
        Me.KcLabel.Name = "KcLabel"
        Me.KcLabel.TabIndex = 45
        Me.KcLabel.Text = "Compressibility factor"
        '
        'KcListBox
        '
        Me.KcListBox.FormattingEnabled = True
        Me.KcListBox.Location = New System.Drawing.Point(297, 368)
        Me.KcListBox.Name = "KcListBox"
        Me.KcListBox.Size = New System.Drawing.Size(118, 95)
        Me.KcListBox.TabIndex = 46
        '
        'AcLabel
        '
        Me.AcLabel.AutoSize = True
        Me.AcLabel.Location = New System.Drawing.Point(422, 328)
        Me.AcLabel.Size = New System.Drawing.Size(87, 13)
        Me.AcLabel.Name = "AcLabel"
        Me.AcLabel.TabIndex = 47
        Me.AcLabel.Text = "Acentric factor"
        '
        'AcListBox
        '
        Me.AcListBox.FormattingEnabled = True
        Me.AcListBox.Location = New System.Drawing.Point(422, 368)
        Me.AcListBox.Name = "AcListBox"
        Me.AcListBox.Size = New System.Drawing.Size(118, 95)
        Me.AcListBox.TabIndex = 48
        '
        'BpLabel
        '
        Me.BpLabel.AutoSize = True
        Me.BpLabel.Location = New System.Drawing.Point(547, 328)
        Me.BpLabel.Size = New System.Drawing.Size(74, 13)
        Me.BpLabel.Name = "BpLabel"
        Me.BpLabel.TabIndex = 49
        Me.BpLabel.Text = "Boiling point"
        '
        'BpUnitLabel
        '
        Me.BpUnitLabel.AutoSize = True
        Me.BpUnitLabel.Location = New System.Drawing.Point(547, 346)
        Me.BpUnitLabel.Size = New System.Drawing.Size(121, 13)
        Me.BpUnitLabel.Name = "BpUnitLabel"
        Me.BpUnitLabel.TabIndex = 50
        Me.BpUnitLabel.Text = "-"
        '
        'BpListBox
        '
        Me.BpListBox.FormattingEnabled = True
        Me.BpListBox.Location = New System.Drawing.Point(547, 368)
        Me.BpListBox.Name = "BpListBox"
        Me.BpListBox.Size = New System.Drawing.Size(118, 95)
        Me.BpListBox.TabIndex = 51
        '
        'MpLabel
        '
        Me.MpLabel.AutoSize = True
        Me.MpLabel.Location = New System.Drawing.Point(672, 328)
        Me.MpLabel.Size = New System.Drawing.Size(76, 13)
        Me.MpLabel.Name = "MpLabel"
        Me.MpLabel.TabIndex = 52
        Me.MpLabel.Text = "Melting point"
        '
        'MpUnitLabel
        '
        Me.MpUnitLabel.AutoSize = True
        Me.MpUnitLabel.Location = New System.Drawing.Point(672, 346)
        Me.MpUnitLabel.Size = New System.Drawing.Size(121, 13)
        Me.MpUnitLabel.Name = "MpUnitLabel"
        Me.MpUnitLabel.TabIndex = 53
        Me.MpUnitLabel.Text = "-"
        '
        'MpListBox
        '
        Me.MpListBox.FormattingEnabled = True
        Me.MpListBox.Location = New System.Drawing.Point(672, 368)
        Me.MpListBox.Name = "MpListBox"
        Me.MpListBox.Size = New System.Drawing.Size(118, 95)
        Me.MpListBox.TabIndex = 54
        '
        'VPLabel
        '
        Me.VPLabel.AutoSize = True
        Me.VPLabel.Location = New System.Drawing.Point(797, 328)
        Me.VPLabel.Size = New System.Drawing.Size(99, 13)
        Me.VPLabel.Name = "VPLabel"
        Me.VPLabel.TabIndex = 55
        Me.VPLabel.Text = "Vapour pressure"
        '
        'VPUnitLabel
        '
        Me.VPUnitLabel.AutoSize = True
        Me.VPUnitLabel.Location = New System.Drawing.Point(797, 346)
        Me.VPUnitLabel.Size = New System.Drawing.Size(128, 13)
        Me.VPUnitLabel.Name = "VPUnitLabel"
        Me.VPUnitLabel.TabIndex = 56
        Me.VPUnitLabel.Text = "-"
        '
        'VPListBox
        '
        Me.VPListBox.FormattingEnabled = True
        Me.VPListBox.Location = New System.Drawing.Point(797, 368)
        Me.VPListBox.Name = "VPListBox"
        Me.VPListBox.Size = New System.Drawing.Size(118, 95)
        Me.VPListBox.TabIndex = 57
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(792, 464)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(100, 26)
        Me.CloseButton.TabIndex = 58
        Me.CloseButton.Text = "Close"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Property files (*.xml)|*.xml|All files (*.*)|*.*"
        '
        'xml_importer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(930, 500)
        Me.Controls.Add(Me.OpenButton)
        Me.Controls.Add(Me.FileTextBox)
        Me.Controls.Add(Me.SIRadioButton)
        Me.Controls.Add(Me.USRadioButton)
        Me.Controls.Add(Me.ComponentLabel)
        Me.Controls.Add(Me.ComponentListBox)
        Me.Controls.Add(Me.MolWtLabel)
        Me.Controls.Add(Me.MolWtUnitLabel)
        Me.Controls.Add(Me.MolWtListBox)
        Me.Controls.Add(Me.DenLLabel)
        Me.Controls.Add(Me.DenLUnitLabel)
        Me.Controls.Add(Me.DenLListBox)
        Me.Controls.Add(Me.CpLabel)
        Me.Controls.Add(Me.cpunitLabel)
        Me.Controls.Add(Me.CpListBox)
        Me.Controls.Add(Me.ViscLLabel)
        Me.Controls.Add(Me.ViscLUnitLabel)
        Me.Controls.Add(Me.ViscLListBox)
        Me.Controls.Add(Me.KLabel)
        Me.Controls.Add(Me.KUnitLabel)
        Me.Controls.Add(Me.KListBox)
        Me.Controls.Add(Me.ViscVLabel)
        Me.Controls.Add(Me.ViscVUnitLabel)
        Me.Controls.Add(Me.ViscVListBox)
        Me.Controls.Add(Me.STLabel)
        Me.Controls.Add(Me.STUnitLabel)
        Me.Controls.Add(Me.STListBox)
        Me.Controls.Add(Me.GCpLabel)
        Me.Controls.Add(Me.GCpUnitLabel)
        Me.Controls.Add(Me.GCpListBox)
        Me.Controls.Add(Me.KvLabel)
        Me.Controls.Add(Me.KvUnitLabel)
        Me.Controls.Add(Me.KvListBox)
        Me.Controls.Add(Me.HvLabel)
        Me.Controls.Add(Me.HvUnitLabel)
        Me.Controls.Add(Me.HvListBox)
        Me.Controls.Add(Me.PcLabel)
        Me.Controls.Add(Me.PcUnitLabel)
        Me.Controls.Add(Me.PcListBox)
        Me.Controls.Add(Me.TcLabel)
        Me.Controls.Add(Me.TcUnitLabel)
        Me.Controls.Add(Me.TcListBox)
        Me.Controls.Add(Me.VcLabel)
        Me.Controls.Add(Me.VcUnitLabel)
        Me.Controls.Add(Me.VcListBox)
        Me.Controls.Add(Me.KcLabel)
        Me.Controls.Add(Me.KcListBox)
        Me.Controls.Add(Me.AcLabel)
        Me.Controls.Add(Me.AcListBox)
        Me.Controls.Add(Me.BpLabel)
        Me.Controls.Add(Me.BpUnitLabel)
        Me.Controls.Add(Me.BpListBox)
        Me.Controls.Add(Me.MpLabel)
        Me.Controls.Add(Me.MpUnitLabel)
        Me.Controls.Add(Me.MpListBox)
        Me.Controls.Add(Me.VPLabel)
        Me.Controls.Add(Me.VPUnitLabel)
        Me.Controls.Add(Me.VPListBox)
        Me.Controls.Add(Me.CloseButton)
        Me.Name = "xml_importer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import from Database"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OpenButton As System.Windows.Forms.Button
    Friend WithEvents FileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SIRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents USRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ComponentLabel As System.Windows.Forms.Label
    Friend WithEvents ComponentListBox As System.Windows.Forms.ListBox
    Friend WithEvents MolWtLabel As System.Windows.Forms.Label
    Friend WithEvents MolWtUnitLabel As System.Windows.Forms.Label
    Friend WithEvents MolWtListBox As System.Windows.Forms.ListBox
    Friend WithEvents DenLLabel As System.Windows.Forms.Label
    Friend WithEvents DenLUnitLabel As System.Windows.Forms.Label
    Friend WithEvents DenLListBox As System.Windows.Forms.ListBox
    Friend WithEvents CpLabel As System.Windows.Forms.Label
    Friend WithEvents cpunitLabel As System.Windows.Forms.Label
    Friend WithEvents CpListBox As System.Windows.Forms.ListBox
    Friend WithEvents ViscLLabel As System.Windows.Forms.Label
    Friend WithEvents ViscLUnitLabel As System.Windows.Forms.Label
    Friend WithEvents ViscLListBox As System.Windows.Forms.ListBox
    Friend WithEvents KLabel As System.Windows.Forms.Label
    Friend WithEvents KUnitLabel As System.Windows.Forms.Label
    Friend WithEvents KListBox As System.Windows.Forms.ListBox
    Friend WithEvents ViscVLabel As System.Windows.Forms.Label
    Friend WithEvents ViscVUnitLabel As System.Windows.Forms.Label
    Friend WithEvents ViscVListBox As System.Windows.Forms.ListBox
    Friend WithEvents STLabel As System.Windows.Forms.Label
    Friend WithEvents STUnitLabel As System.Windows.Forms.Label
    Friend WithEvents STListBox As System.Windows.Forms.ListBox
    Friend WithEvents GCpLabel As System.Windows.Forms.Label
    Friend WithEvents GCpUnitLabel As System.Windows.Forms.Label
    Friend WithEvents GCpListBox As System.Windows.Forms.ListBox
    Friend WithEvents KvLabel As System.Windows.Forms.Label
    Friend WithEvents KvUnitLabel As System.Windows.Forms.Label
    Friend WithEvents KvListBox As System.Windows.Forms.ListBox
    Friend WithEvents HvLabel As System.Windows.Forms.Label
    Friend WithEvents HvUnitLabel As System.Windows.Forms.Label
    Friend WithEvents HvListBox As System.Windows.Forms.ListBox
    Friend WithEvents PcLabel As System.Windows.Forms.Label
    Friend WithEvents PcUnitLabel As System.Windows.Forms.Label
    Friend WithEvents PcListBox As System.Windows.Forms.ListBox
    Friend WithEvents TcLabel As System.Windows.Forms.Label
    Friend WithEvents TcUnitLabel As System.Windows.Forms.Label
    Friend WithEvents TcListBox As System.Windows.Forms.ListBox
    Friend WithEvents VcLabel As System.Windows.Forms.Label
    Friend WithEvents VcUnitLabel As System.Windows.Forms.Label
    Friend WithEvents VcListBox As System.Windows.Forms.ListBox
    Friend WithEvents KcLabel As System.Windows.Forms.Label
    Friend WithEvents KcListBox As System.Windows.Forms.ListBox
    Friend WithEvents AcLabel As System.Windows.Forms.Label
    Friend WithEvents AcListBox As System.Windows.Forms.ListBox
    Friend WithEvents BpLabel As System.Windows.Forms.Label
    Friend WithEvents BpUnitLabel As System.Windows.Forms.Label
    Friend WithEvents BpListBox As System.Windows.Forms.ListBox
    Friend WithEvents MpLabel As System.Windows.Forms.Label
    Friend WithEvents MpUnitLabel As System.Windows.Forms.Label
    Friend WithEvents MpListBox As System.Windows.Forms.ListBox
    Friend WithEvents VPLabel As System.Windows.Forms.Label
    Friend WithEvents VPUnitLabel As System.Windows.Forms.Label
    Friend WithEvents VPListBox As System.Windows.Forms.ListBox
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
