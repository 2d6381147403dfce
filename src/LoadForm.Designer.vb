<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoadForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LoadForm))
        Me.LoadButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.projectsListBox = New System.Windows.Forms.ListBox()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.DeleteProjectButton = New System.Windows.Forms.Button()
        Me.Loadfile1RadioButton = New System.Windows.Forms.RadioButton()
        Me.Loadfile2RadioButton = New System.Windows.Forms.RadioButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DemoLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LoadButton
        '
        Me.LoadButton.Enabled = False
        Me.LoadButton.Image = CType(resources.GetObject("LoadButton.Image"), System.Drawing.Image)
        Me.LoadButton.Location = New System.Drawing.Point(268, 49)
        Me.LoadButton.Name = "LoadButton"
        Me.LoadButton.Size = New System.Drawing.Size(48, 39)
        Me.LoadButton.TabIndex = 23
        Me.LoadButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "List of Projects"
        '
        'projectsListBox
        '
        Me.projectsListBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.projectsListBox.Enabled = False
        Me.projectsListBox.ForeColor = System.Drawing.Color.White
        Me.projectsListBox.FormattingEnabled = True
        Me.projectsListBox.HorizontalScrollbar = True
        Me.projectsListBox.Location = New System.Drawing.Point(12, 49)
        Me.projectsListBox.Name = "projectsListBox"
        Me.projectsListBox.Size = New System.Drawing.Size(250, 173)
        Me.projectsListBox.TabIndex = 25
        '
        'CloseButton
        '
        Me.CloseButton.Image = CType(resources.GetObject("CloseButton.Image"), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(268, 183)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(48, 39)
        Me.CloseButton.TabIndex = 28
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'DeleteProjectButton
        '
        Me.DeleteProjectButton.Enabled = False
        Me.DeleteProjectButton.Image = CType(resources.GetObject("DeleteProjectButton.Image"), System.Drawing.Image)
        Me.DeleteProjectButton.Location = New System.Drawing.Point(268, 94)
        Me.DeleteProjectButton.Name = "DeleteProjectButton"
        Me.DeleteProjectButton.Size = New System.Drawing.Size(48, 39)
        Me.DeleteProjectButton.TabIndex = 29
        Me.DeleteProjectButton.UseVisualStyleBackColor = True
        '
        'Loadfile1RadioButton
        '
        Me.Loadfile1RadioButton.AutoSize = True
        Me.Loadfile1RadioButton.Location = New System.Drawing.Point(12, 12)
        Me.Loadfile1RadioButton.Name = "Loadfile1RadioButton"
        Me.Loadfile1RadioButton.Size = New System.Drawing.Size(274, 17)
        Me.Loadfile1RadioButton.TabIndex = 34
        Me.Loadfile1RadioButton.Text = "List of Projects (Available under default saving folder)"
        Me.Loadfile1RadioButton.UseVisualStyleBackColor = True
        '
        'Loadfile2RadioButton
        '
        Me.Loadfile2RadioButton.AutoSize = True
        Me.Loadfile2RadioButton.Location = New System.Drawing.Point(12, 228)
        Me.Loadfile2RadioButton.Name = "Loadfile2RadioButton"
        Me.Loadfile2RadioButton.Size = New System.Drawing.Size(271, 17)
        Me.Loadfile2RadioButton.TabIndex = 35
        Me.Loadfile2RadioButton.Text = "Click below to load a project from a different location"
        Me.Loadfile2RadioButton.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(15, 261)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 39)
        Me.Button1.TabIndex = 36
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DemoLabel
        '
        Me.DemoLabel.AutoSize = True
        Me.DemoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DemoLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.DemoLabel.Location = New System.Drawing.Point(194, 297)
        Me.DemoLabel.Name = "DemoLabel"
        Me.DemoLabel.Size = New System.Drawing.Size(122, 20)
        Me.DemoLabel.TabIndex = 145
        Me.DemoLabel.Text = "Demo Version"
        '
        'LoadForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Tan
        Me.ClientSize = New System.Drawing.Size(328, 326)
        Me.Controls.Add(Me.DemoLabel)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Loadfile2RadioButton)
        Me.Controls.Add(Me.Loadfile1RadioButton)
        Me.Controls.Add(Me.DeleteProjectButton)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.projectsListBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LoadButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LoadForm"
        Me.Text = "Load Project"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LoadButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents projectsListBox As System.Windows.Forms.ListBox
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents DeleteProjectButton As System.Windows.Forms.Button
    Friend WithEvents Loadfile1RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Loadfile2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DemoLabel As System.Windows.Forms.Label
End Class
