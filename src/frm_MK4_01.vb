<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_MK4_01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for components that are not controls; disposing the container disposes everything
    ''' added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets handlers declared with a Handles clause bind to these controls, and
    ''' assigning a new object to the field moves those handlers to it automatically.
    ''' </summary>
    Friend WithEvents btn_midi_포트설정 As System.Windows.Forms.Button
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents com_midi_in As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_outputdevice As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_inputdevice As System.Windows.Forms.ComboBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Dump As System.Windows.Forms.TabPage
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents page As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The PreSet_ check boxes are separate fields rather than an array, so code that treats them
    ''' as a group must name or look up each one.
    ''' </summary>
    Friend WithEvents PreSet_00 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A ContextMenuStrip appears only when assigned to a control's ContextMenuStrip property or
    ''' shown explicitly.
    ''' </summary>
    Friend WithEvents BankCopy As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PresetCopyToToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SongCopy As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' One ToolTip component can serve many controls, with each control's text set through
    ''' SetToolTip.
    ''' </summary>
    Friend WithEvents Effect_tooltip As System.Windows.Forms.ToolTip
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Rtext As System.Windows.Forms.RichTextBox
    Friend WithEvents PreSet_11 As System.Windows.Forms.CheckBox
    Friend WithEvents PreSet_13 As System.Windows.Forms.CheckBox
    Friend WithEvents PreSet_14 As System.Windows.Forms.CheckBox
    Friend WithEvents PreSet_10 As System.Windows.Forms.CheckBox
    Friend WithEvents PreSet_12 As System.Windows.Forms.CheckBox
    Friend WithEvents PreSet_09 As System.Windows.Forms.CheckBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CMB_F8 As System.Windows.Forms.ComboBox
    Friend WithEvents CMB_F7 As System.Windows.Forms.ComboBox
    Friend WithEvents CMB_L5 As System.Windows.Forms.ComboBox
    Friend WithEvents CMB_L6 As System.Windows.Forms.ComboBox

    ' Presets are banks 0 to PI_Bank_COUNT - 1; the global preset is the bank after them.
    Const PI_Bank_COUNT = 248
    ''' <summary>
    ''' Both constants are 248, so presets 0 to 247 sit below the global bank at 248; changing the
    ''' preset count without changing this value would make the global bank overlap a preset or
    ''' leave a gap.
    ''' </summary>
    Const PI_Global_Bank_NO = 248

End Class
