' Declares the designer fields of a Windows Forms form: text boxes, labels, radio buttons, check
' boxes, picture boxes, a tab page, group boxes, buttons and a data grid view. The class is
' Partial, so these declarations merge with the form's other partial parts into one Data1 type
' that inherits Form. The Imports line lets this file call Directory's shared members without
' qualifying them.
Imports System.IO.Directory

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Data1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Typed as the IContainer interface, so any component container can be stored here. Under the
    ''' designer pattern marked by the attribute above, components placed in it are disposed with
    ''' the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Each WithEvents field wires Handles-clause event handlers to whatever control it currently
    ''' holds. Assigning a new control detaches the handlers from the old one and attaches them to
    ''' the new one, and setting a field to Nothing leaves its handlers unattached.
    ''' </summary>
    Friend WithEvents TubeSideLatentHeatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TubeSideEnthalpyRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TubeSideLatentHeatRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SquareArrPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents TriangularArrPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents CLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents CLUnitLabel As System.Windows.Forms.Label
    Friend WithEvents EstimateTwCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TwTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TwLabel As System.Windows.Forms.Label
    Friend WithEvents TabP5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents TwUnitLabel As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents AdditionalInfoCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PsatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VapPressureTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PsatUnitLabel As System.Windows.Forms.Label
    Friend WithEvents VapPressureUnitLabel As System.Windows.Forms.Label
    Friend WithEvents PsatLabel As System.Windows.Forms.Label
    Friend WithEvents VapPressureLabel As System.Windows.Forms.Label
    Friend WithEvents TsatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TsatUnitLabel As System.Windows.Forms.Label
    Friend WithEvents TsatLabel As System.Windows.Forms.Label
    Friend WithEvents ForsterZuberRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents CooperCorrelationRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MolWtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents OverdesignTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents UwithinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend access lets any code in the same assembly read, replace or reconfigure these
    ''' controls, not only this form's own code.
    ''' </summary>
    Friend WithEvents ReloadSettingsButton As System.Windows.Forms.Button
    Friend WithEvents SettingsButton As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents ShellEnterHTCRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ShellEnterHTCUnitLabel As System.Windows.Forms.Label
    Friend WithEvents ShellEnterHTCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents WeirHtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WeirHtUnitLabel As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents InstalledCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DemoLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaration order here has no effect on layout or tab order; those depend on property values
    ''' set elsewhere, not on these field declarations.
    ''' </summary>
    Friend WithEvents Label82 As System.Windows.Forms.Label
End Class
