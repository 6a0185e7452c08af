Partial Class frm_MK4_01
    Inherits System.Windows.Forms.Form

    '참고: 다음 프로시저는 Windows 폼 디자이너에 필요합니다.
    '수정하려면 Windows 폼 디자이너를 사용하십시오.  
    '코드 편집기는 사용하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lab_ver = New System.Windows.Forms.Label
        Me.OpenFileD = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileD = New System.Windows.Forms.SaveFileDialog
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Bank값 = New System.Windows.Forms.Label
        Me.lab_09 = New System.Windows.Forms.Label
        Me.lab_08 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.lab_midi_out = New System.Windows.Forms.Label
        Me.lab_midi_receive_ch = New System.Windows.Forms.Label
        Me.Cmb_midi_out = New System.Windows.Forms.ComboBox
        Me.CMB_receive_channel = New System.Windows.Forms.ComboBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.CMB_XPDL_global_channel = New System.Windows.Forms.ComboBox
        Me.CMB_XPDL_global_number = New System.Windows.Forms.ComboBox
        Me.CMB_XPDL_global_max_v = New System.Windows.Forms.ComboBox
        Me.CMB_XPDL_global_min_v = New System.Windows.Forms.ComboBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.cmb_PC_List = New System.Windows.Forms.ComboBox
        Me.cmb_PC_Number = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.lab_CMB_CC_channel = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.CMB_control_on_v = New System.Windows.Forms.ComboBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.CMB_CC_List = New System.Windows.Forms.ComboBox
        Me.CMB_control_off_v = New System.Windows.Forms.ComboBox
        Me.CMB_CC_channel = New System.Windows.Forms.ComboBox
        Me.CMB_CC_Number = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.P_진행 = New System.Windows.Forms.Panel
        Me.lab진행율 = New System.Windows.Forms.Label
        Me.pro진행율 = New System.Windows.Forms.ProgressBar
        Me.tab_메인 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label39 = New System.Windows.Forms.Label
        Me.CMB_Util_IA_max_page = New System.Windows.Forms.ComboBox
        Me.CMB_Util_Lick_less = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.CMB_F8 = New System.Windows.Forms.ComboBox
        Me.CMB_F7 = New System.Windows.Forms.ComboBox
        Me.CMB_L5 = New System.Windows.Forms.ComboBox
        Me.CMB_L6 = New System.Windows.Forms.ComboBox
        Me.CMB_Util_operate_Mode = New System.Windows.Forms.ComboBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.PreSet_11 = New System.Windows.Forms.CheckBox
        Me.PreSet_13 = New System.Windows.Forms.CheckBox
        Me.PreSet_14 = New System.Windows.Forms.CheckBox
        Me.PreSet_00 = New System.Windows.Forms.CheckBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.lab_select_preset_name = New System.Windows.Forms.Label
        Me.lab입력갯수 = New System.Windows.Forms.Label
        Me.txt_preset_title = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.cmb_Xpdl_Begin_value = New System.Windows.Forms.ComboBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.cmb_Xpdl_Max_value = New System.Windows.Forms.ComboBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.cmb_Xpdl_select = New System.Windows.Forms.ComboBox
        Me.cmb_Xpdl_Min_value = New System.Windows.Forms.ComboBox
        Me.cmb_Xpdl_channel = New System.Windows.Forms.ComboBox
        Me.cmb_Xpdl_number = New System.Windows.Forms.ComboBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.cmb_pc6_number = New System.Windows.Forms.ComboBox
        Me.cmb_pc4_number = New System.Windows.Forms.ComboBox
        Me.cmb_pc1_number = New System.Windows.Forms.ComboBox
        Me.cmb_pc5_number = New System.Windows.Forms.ComboBox
        Me.cmb_pc2_number = New System.Windows.Forms.ComboBox
        Me.cmb_pc3_number = New System.Windows.Forms.ComboBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.PreSet_10 = New System.Windows.Forms.CheckBox
        Me.PreSet_12 = New System.Windows.Forms.CheckBox
        Me.PreSet_09 = New System.Windows.Forms.CheckBox
        Me.LA_ef_18 = New System.Windows.Forms.Label
        Me.LA_ef_20 = New System.Windows.Forms.Label
        Me.LA_ef_16 = New System.Windows.Forms.Label
        Me.LA_ef_08 = New System.Windows.Forms.Label
        Me.LA_ef_04 = New System.Windows.Forms.Label
        Me.LA_ef_07 = New System.Windows.Forms.Label
        Me.LA_ef_03 = New System.Windows.Forms.Label
        Me.LA_ef_06 = New System.Windows.Forms.Label
        Me.LA_ef_02 = New System.Windows.Forms.Label
        Me.LA_ef_21 = New System.Windows.Forms.Label
        Me.LA_ef_17 = New System.Windows.Forms.Label
        Me.LA_ef_05 = New System.Windows.Forms.Label
        Me.LA_ef_19 = New System.Windows.Forms.Label
        Me.LA_ef_22 = New System.Windows.Forms.Label
        Me.LA_ef_15 = New System.Windows.Forms.Label
        Me.LA_ef_01 = New System.Windows.Forms.Label
        Me.PreSet_16 = New System.Windows.Forms.CheckBox
        Me.PreSet_08 = New System.Windows.Forms.CheckBox
        Me.PreSet_15 = New System.Windows.Forms.CheckBox
        Me.PreSet_07 = New System.Windows.Forms.CheckBox
        Me.PreSet_22 = New System.Windows.Forms.CheckBox
        Me.PreSet_06 = New System.Windows.Forms.CheckBox
        Me.PreSet_21 = New System.Windows.Forms.CheckBox
        Me.PreSet_05 = New System.Windows.Forms.CheckBox
        Me.PreSet_20 = New System.Windows.Forms.CheckBox
        Me.PreSet_04 = New System.Windows.Forms.CheckBox
        Me.PreSet_19 = New System.Windows.Forms.CheckBox
        Me.PreSet_18 = New System.Windows.Forms.CheckBox
        Me.PreSet_03 = New System.Windows.Forms.CheckBox
        Me.PreSet_17 = New System.Windows.Forms.CheckBox
        Me.PreSet_02 = New System.Windows.Forms.CheckBox
        Me.PreSet_01 = New System.Windows.Forms.CheckBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.List_preset = New System.Windows.Forms.ListBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.btn송리스트초기화 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.S입력갯수 = New System.Windows.Forms.Label
        Me.txt_song_title = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.list_available_preset = New System.Windows.Forms.ListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.List_Preset_in_song = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.list_songs = New System.Windows.Forms.ListBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label16 = New System.Windows.Forms.Label
        Me.list_available_songs = New System.Windows.Forms.ListBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.list_song_set_list = New System.Windows.Forms.ListBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.list_Set_list = New System.Windows.Forms.ListBox
        Me.Dump = New System.Windows.Forms.TabPage
        Me.Rtext = New System.Windows.Forms.RichTextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.page = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ListBox5 = New System.Windows.Forms.ListBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ListBox6 = New System.Windows.Forms.ListBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.ListBox7 = New System.Windows.Forms.ListBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.ListBox8 = New System.Windows.Forms.ListBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.ListBox9 = New System.Windows.Forms.ListBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.ListBox10 = New System.Windows.Forms.ListBox
        Me.Tim진행 = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.btn_device = New System.Windows.Forms.Button
        Me.P_Device_select = New System.Windows.Forms.Panel
        Me.btn_midi_포트설정 = New System.Windows.Forms.Button
        Me.Label88 = New System.Windows.Forms.Label
        Me.com_midi_in = New System.Windows.Forms.ComboBox
        Me.cmb_outputdevice = New System.Windows.Forms.ComboBox
        Me.cmb_inputdevice = New System.Windows.Forms.ComboBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.BankCopy = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PresetCopyToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SongCopy = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Effect_tooltip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Btn_read = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.btn_save_as = New System.Windows.Forms.Button
        Me.Btn_send = New System.Windows.Forms.Button
        Me.Btn_Open = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.lab설정 = New System.Windows.Forms.Label
        Me.Panel3.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.P_진행.SuspendLayout()
        Me.tab_메인.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Dump.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.P_Device_select.SuspendLayout()
        Me.BankCopy.SuspendLayout()
        Me.SongCopy.SuspendLayout()
        Me.SuspendLayout()
        '
        'lab_ver
        '
        Me.lab_ver.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lab_ver.AutoSize = True
        Me.lab_ver.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lab_ver.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lab_ver.Location = New System.Drawing.Point(8, 399)
        Me.lab_ver.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lab_ver.Name = "lab_ver"
        Me.lab_ver.Size = New System.Drawing.Size(390, 12)
        Me.lab_ver.TabIndex = 6
        Me.lab_ver.Text = "MK4 Edit  2015. 6. 8  만든이   EvdaRel   belvino  dormelix@daum.net "
        '
        'OpenFileD
        '
        Me.OpenFileD.FileName = "OpenFileDialog1"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Bank값)
        Me.Panel3.Controls.Add(Me.lab_09)
        Me.Panel3.Controls.Add(Me.lab_08)
        Me.Panel3.Controls.Add(Me.Label33)
        Me.Panel3.Controls.Add(Me.Panel8)
        Me.Panel3.Controls.Add(Me.Panel7)
        Me.Panel3.Controls.Add(Me.Label32)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.Label28)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.Label27)
        Me.Panel3.Location = New System.Drawing.Point(4, 5)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(786, 280)
        Me.Panel3.TabIndex = 10
        '
        'Bank값
        '
        Me.Bank값.AutoSize = True
        Me.Bank값.Location = New System.Drawing.Point(716, 83)
        Me.Bank값.Name = "Bank값"
        Me.Bank값.Size = New System.Drawing.Size(55, 13)
        Me.Bank값.TabIndex = 35
        Me.Bank값.Text = "Label29"
        Me.Bank값.Visible = False
        '
        'lab_09
        '
        Me.lab_09.AutoSize = True
        Me.lab_09.Location = New System.Drawing.Point(716, 53)
        Me.lab_09.Name = "lab_09"
        Me.lab_09.Size = New System.Drawing.Size(55, 13)
        Me.lab_09.TabIndex = 35
        Me.lab_09.Text = "Label29"
        Me.lab_09.Visible = False
        '
        'lab_08
        '
        Me.lab_08.AutoSize = True
        Me.lab_08.Location = New System.Drawing.Point(716, 20)
        Me.lab_08.Name = "lab_08"
        Me.lab_08.Size = New System.Drawing.Size(55, 13)
        Me.lab_08.TabIndex = 35
        Me.lab_08.Text = "Label29"
        Me.lab_08.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label33.Location = New System.Drawing.Point(46, 188)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(48, 15)
        Me.Label33.TabIndex = 31
        Me.Label33.Text = "XPDL"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Honeydew
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Controls.Add(Me.lab_midi_out)
        Me.Panel8.Controls.Add(Me.lab_midi_receive_ch)
        Me.Panel8.Controls.Add(Me.Cmb_midi_out)
        Me.Panel8.Controls.Add(Me.CMB_receive_channel)
        Me.Panel8.Location = New System.Drawing.Point(27, 24)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(367, 72)
        Me.Panel8.TabIndex = 34
        '
        'lab_midi_out
        '
        Me.lab_midi_out.AutoSize = True
        Me.lab_midi_out.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lab_midi_out.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lab_midi_out.Location = New System.Drawing.Point(15, 9)
        Me.lab_midi_out.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lab_midi_out.Name = "lab_midi_out"
        Me.lab_midi_out.Size = New System.Drawing.Size(106, 13)
        Me.lab_midi_out.TabIndex = 0
        Me.lab_midi_out.Text = "MIDI Out/Thru"
        '
        'lab_midi_receive_ch
        '
        Me.lab_midi_receive_ch.AutoSize = True
        Me.lab_midi_receive_ch.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lab_midi_receive_ch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lab_midi_receive_ch.Location = New System.Drawing.Point(209, 9)
        Me.lab_midi_receive_ch.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lab_midi_receive_ch.Name = "lab_midi_receive_ch"
        Me.lab_midi_receive_ch.Size = New System.Drawing.Size(128, 13)
        Me.lab_midi_receive_ch.TabIndex = 0
        Me.lab_midi_receive_ch.Text = "Receive Channel"
        '
        'Cmb_midi_out
        '
        Me.Cmb_midi_out.BackColor = System.Drawing.Color.Honeydew
        Me.Cmb_midi_out.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Cmb_midi_out.FormattingEnabled = True
        Me.Cmb_midi_out.Location = New System.Drawing.Point(14, 29)
        Me.Cmb_midi_out.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Cmb_midi_out.Name = "Cmb_midi_out"
        Me.Cmb_midi_out.Size = New System.Drawing.Size(82, 29)
        Me.Cmb_midi_out.TabIndex = 3
        Me.Cmb_midi_out.Text = "OUT"
        '
        'CMB_receive_channel
        '
        Me.CMB_receive_channel.BackColor = System.Drawing.Color.Honeydew
        Me.CMB_receive_channel.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CMB_receive_channel.FormattingEnabled = True
        Me.CMB_receive_channel.Location = New System.Drawing.Point(211, 29)
        Me.CMB_receive_channel.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CMB_receive_channel.Name = "CMB_receive_channel"
        Me.CMB_receive_channel.Size = New System.Drawing.Size(82, 29)
        Me.CMB_receive_channel.TabIndex = 3
        Me.CMB_receive_channel.Text = "1"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Honeydew
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.Label19)
        Me.Panel7.Controls.Add(Me.Label18)
        Me.Panel7.Controls.Add(Me.Label24)
        Me.Panel7.Controls.Add(Me.Label26)
        Me.Panel7.Controls.Add(Me.CMB_XPDL_global_channel)
        Me.Panel7.Controls.Add(Me.CMB_XPDL_global_number)
        Me.Panel7.Controls.Add(Me.CMB_XPDL_global_max_v)
        Me.Panel7.Controls.Add(Me.CMB_XPDL_global_min_v)
        Me.Panel7.Location = New System.Drawing.Point(27, 194)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(669, 72)
        Me.Panel7.TabIndex = 34
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(146, 9)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(62, 13)
        Me.Label19.TabIndex = 17
        Me.Label19.Text = "Number"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(16, 9)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(66, 13)
        Me.Label18.TabIndex = 20
        Me.Label18.Text = "Channel"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(276, 8)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(82, 13)
        Me.Label24.TabIndex = 18
        Me.Label24.Text = "MAX Value"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(404, 9)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(78, 13)
        Me.Label26.TabIndex = 15
        Me.Label26.Text = "MIN Value"
        '
        'CMB_XPDL_global_channel
        '
        Me.CMB_XPDL_global_channel.BackColor = System.Drawing.Color.Honeydew
        Me.CMB_XPDL_global_channel.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CMB_XPDL_global_channel.FormattingEnabled = True
        Me.CMB_XPDL_global_channel.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16"})
        Me.CMB_XPDL_global_channel.Location = New System.Drawing.Point(16, 29)
        Me.CMB_XPDL_global_channel.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CMB_XPDL_global_channel.Name = "CMB_XPDL_global_channel"
        Me.CMB_XPDL_global_channel.Size = New System.Drawing.Size(82, 29)
        Me.CMB_XPDL_global_channel.TabIndex = 30
        Me.CMB_XPDL_global_channel.Text = "1"
        '
        'CMB_XPDL_global_number
        '
        Me.CMB_XPDL_global_number.BackColor = System.Drawing.Color.Honeydew
        Me.CMB_XPDL_global_number.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CMB_XPDL_global_number.FormattingEnabled = True
        Me.CMB_XPDL_global_number.Location = New System.Drawing.Point(146, 29)
        Me.CMB_XPDL_global_number.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CMB_XPDL_global_number.Name = "CMB_XPDL_global_number"
        Me.CMB_XPDL_global_number.Size = New System.Drawing.Size(82, 29)
        Me.CMB_XPDL_global_number.TabIndex = 26
        Me.CMB_XPDL_global_number.Text = "127"
        '
        'CMB_XPDL_global_max_v
        '
        Me.CMB_XPDL_global_max_v.BackColor = System.Drawing.Color.Honeydew
        Me.CMB_XPDL_global_max_v.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CMB_XPDL_global_max_v.FormattingEnabled = True
        Me.CMB_XPDL_global_max_v.Location = New System.Drawing.Point(276, 28)
        Me.CMB_XPDL_global_max_v.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CMB_XPDL_global_max_v.Name = "CMB_XPDL_global_max_v"
        Me.CMB_XPDL_global_max_v.Size = New System.Drawing.Size(82, 29)
        Me.CMB_XPDL_global_max_v.TabIndex = 27
        Me.CMB_XPDL_global_max_v.Text = "127"
        '
        'CMB_XPDL_global_min_v
        '
        Me.CMB_XPDL_global_min_v.BackColor = System.Drawing.Color.Honeydew
        Me.CMB_XPDL_global_min_v.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CMB_XPDL_global_min_v.FormattingEnabled = True
        Me.CMB_XPDL_global_min_v.Location = New System.Drawing.Point(406, 29)
        Me.CMB_XPDL_global_min_v.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CMB_XPDL_global_min_v.Name = "CMB_XPDL_global_min_v"
        Me.CMB_XPDL_global_min_v.Size = New System.Drawing.Size(82, 29)
        Me.CMB_XPDL_global_min_v.TabIndex = 22
        Me.CMB_XPDL_global_min_v.Text = "127"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label32.Location = New System.Drawing.Point(423, 15)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(235, 15)
        Me.Label32.TabIndex = 4
        Me.Label32.Text = "PROGRAM CHANGE CHANNEL"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Honeydew
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.Label20)
        Me.Panel6.Controls.Add(Me.Label31)
        Me.Panel6.Controls.Add(Me.cmb_PC_List)
        Me.Panel6.Controls.Add(Me.cmb_PC_Number)
        Me.Panel6.Location = New System.Drawing.Point(410, 24)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(286, 72)
        Me.Panel6.TabIndex = 33
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(22, 9)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(57, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "PC List"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(145, 9)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(66, 13)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Channel"
        '
        'cmb_PC_List
        '
        Me.cmb_PC_List.BackColor = System.Drawing.Color.Honeydew
        Me.cmb_PC_List.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmb_PC_List.FormattingEnabled = True
        Me.cmb_PC_List.Items.AddRange(New Object() {"PC1", "PC2", "PC3", "PC4", "PC5", "PC6"})
        Me.cmb_PC_List.Location = New System.Drawing.Point(21, 27)
        Me.cmb_PC_List.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmb_PC_List.Name = "cmb_PC_List"
        Me.cmb_PC_List.Size = New System.Drawing.Size(82, 29)
        Me.cmb_PC_List.TabIndex = 3
        Me.cmb_PC_List.Text = "PC1"
        '
        'cmb_PC_Number
        '
        Me.cmb_PC_Number.BackColor = System.Drawing.Color.Honeydew
        Me.cmb_PC_Number.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmb_PC_Number.FormattingEnabled = True
        Me.cmb_PC_Number.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16"})
        Me.cmb_PC_Number.Location = New System.Drawing.Point(147, 27)
        Me.cmb_PC_Number.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmb_PC_Number.Name = "cmb_PC_Number"
        Me.cmb_PC_Number.Size = New System.Drawing.Size(82, 29)
        Me.cmb_PC_Number.TabIndex = 3
        Me.cmb_PC_Number.Text = "1"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label28.Location = New System.Drawing.Point(46, 101)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(153, 15)
        Me.Label28.TabIndex = 32
        Me.Label28.Text = "CONTROL CHANGE"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Honeydew
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Label21)
        Me.Panel4.Controls.Add(Me.lab_CMB_CC_channel)
        Me.Panel4.Controls.Add(Me.Label30)
        Me.Panel4.Controls.Add(Me.Label22)
        Me.Panel4.Controls.Add(Me.CMB_control_on_v)
        Me.Panel4.Controls.Add(Me.Label23)
        Me.Panel4.Controls.Add(Me.CMB_CC_List)
        Me.Panel4.Controls.Add(Me.CMB_control_off_v)
        Me.Panel4.Controls.Add(Me.CMB_CC_channel)
        Me.Panel4.Controls.Add(Me.CMB_CC_Number)
        Me.Panel4.Location = New System.Drawing.Point(27, 108)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(669, 72)
        Me.Panel4.TabIndex = 4
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(15, 11)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(57, 13)
        Me.Label21.TabIndex = 21
        Me.Label21.Text = "CC List"
        '
        'lab_CMB_CC_channel
        '
        Me.lab_CMB_CC_channel.AutoSize = True
        Me.lab_CMB_CC_channel.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lab_CMB_CC_channel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.lab_CMB_CC_channel.Location = New System.Drawing.Point(145, 11)
        Me.lab_CMB_CC_channel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lab_CMB_CC_channel.Name = "lab_CMB_CC_channel"
        Me.lab_CMB_CC_channel.Size = New System.Drawing.Size(66, 13)
        Me.lab_CMB_CC_channel.TabIndex = 19
        Me.lab_CMB_CC_channel.Text = "Channel"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(275, 10)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(62, 13)
        Me.Label30.TabIndex = 16
        Me.Label30.Text = "Number"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(529, 10)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(84, 13)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "OFF VALUE"
        '
        'CMB_control_on_v
        '
        Me.CMB_control_on_v.BackColor = System.Drawing.Color.Honeydew
        Me.CMB_control_on_v.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CMB_control_on_v.FormattingEnabled = True
        Me.CMB_control_on_v.Location = New System.Drawing.Point(405, 31)
        Me.CMB_control_on_v.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CMB_control_on_v.Name = "CMB_control_on_v"
        Me.CMB_control_on_v.Size = New System.Drawing.Size(82, 29)
        Me.CMB_control_on_v.TabIndex = 23
        Me.CMB_control_on_v.Text = "127"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(403, 11)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(78, 13)
        Me.Label23.TabIndex = 14
        Me.Label23.Text = "ON VALUE"
        '
        'CMB_CC_List
        '
        Me.CMB_CC_List.BackColor = System.Drawing.Color.Honeydew
        Me.CMB_CC_List.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CMB_CC_List.FormattingEnabled = True
        Me.CMB_CC_List.Items.AddRange(New Object() {"CC 1", "CC 2", "CC 3", "CC 4", "CC 5", "CC 6", "CC 7", "CC 8", "CC A", "CC B", "CC C", "CC D", "CC E", "CC F", "CC G", "CC H"})
        Me.CMB_CC_List.Location = New System.Drawing.Point(15, 31)
        Me.CMB_CC_List.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CMB_CC_List.Name = "CMB_CC_List"
        Me.CMB_CC_List.Size = New System.Drawing.Size(82, 29)
        Me.CMB_CC_List.TabIndex = 28
        Me.CMB_CC_List.Text = "CC 1"
        '
        'CMB_control_off_v
        '
        Me.CMB_control_off_v.BackColor = System.Drawing.Color.Honeydew
        Me.CMB_control_off_v.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CMB_control_off_v.FormattingEnabled = True
        Me.CMB_control_off_v.Location = New System.Drawing.Point(535, 30)
        Me.CMB_control_off_v.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CMB_control_off_v.Name = "CMB_control_off_v"
        Me.CMB_control_off_v.Size = New System.Drawing.Size(82, 29)
        Me.CMB_control_off_v.TabIndex = 24
        Me.CMB_control_off_v.Text = "127"
        '
        'CMB_CC_channel
        '
        Me.CMB_CC_channel.BackColor = System.Drawing.Color.Honeydew
        Me.CMB_CC_channel.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CMB_CC_channel.FormattingEnabled = True
        Me.CMB_CC_channel.Location = New System.Drawing.Point(145, 31)
        Me.CMB_CC_channel.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CMB_CC_channel.Name = "CMB_CC_channel"
        Me.CMB_CC_channel.Size = New System.Drawing.Size(82, 29)
        Me.CMB_CC_channel.TabIndex = 29
        Me.CMB_CC_channel.Text = "1"
        '
        'CMB_CC_Number
        '
        Me.CMB_CC_Number.BackColor = System.Drawing.Color.Honeydew
        Me.CMB_CC_Number.Font = New System.Drawing.Font("굴림", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CMB_CC_Number.FormattingEnabled = True
        Me.CMB_CC_Number.Location = New System.Drawing.Point(275, 30)
        Me.CMB_CC_Number.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CMB_CC_Number.Name = "CMB_CC_Number"
        Me.CMB_CC_Number.Size = New System.Drawing.Size(82, 29)
        Me.CMB_CC_Number.TabIndex = 25
        Me.CMB_CC_Number.Text = "1"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label27.Location = New System.Drawing.Point(6, 5)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(107, 19)
        Me.Label27.TabIndex = 4
        Me.Label27.Text = "Global MIDI"
        '
        'P_진행
        '
        Me.P_진행.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.P_진행.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P_진행.Controls.Add(Me.lab진행율)
        Me.P_진행.Controls.Add(Me.pro진행율)
        Me.P_진행.Location = New System.Drawing.Point(329, 543)
        Me.P_진행.Name = "P_진행"
        Me.P_진행.Size = New System.Drawing.Size(390, 99)
        Me.P_진행.TabIndex = 36
        Me.P_진행.Visible = False
        '
        'lab진행율
        '
        Me.lab진행율.AutoSize = True
        Me.lab진행율.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lab진행율.Location = New System.Drawing.Point(84, 16)
        Me.lab진행율.Name = "lab진행율"
        Me.lab진행율.Size = New System.Drawing.Size(90, 19)
        Me.lab진행율.TabIndex = 1
        Me.lab진행율.Text = "Wait........"
        '
        'pro진행율
        '
        Me.pro진행율.Location = New System.Drawing.Point(26, 47)
        Me.pro진행율.Name = "pro진행율"
        Me.pro진행율.Size = New System.Drawing.Size(333, 29)
        Me.pro진행율.TabIndex = 0
        Me.pro진행율.Visible = False
        '
        'tab_메인
        '
        Me.tab_메인.Controls.Add(Me.TabPage1)
        Me.tab_메인.Controls.Add(Me.TabPage2)
        Me.tab_메인.Controls.Add(Me.TabPage3)
        Me.tab_메인.Controls.Add(Me.TabPage4)
        Me.tab_메인.Controls.Add(Me.Dump)
        Me.tab_메인.Enabled = False
        Me.tab_메인.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.tab_메인.Location = New System.Drawing.Point(13, 64)
        Me.tab_메인.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.tab_메인.Name = "tab_메인"
        Me.tab_메인.SelectedIndex = 0
        Me.tab_메인.Size = New System.Drawing.Size(802, 442)
        Me.tab_메인.TabIndex = 12
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Panel5)
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Controls.Add(Me.lab_ver)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TabPage1.Size = New System.Drawing.Size(794, 415)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "  Global Setting  "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel5.Controls.Add(Me.Label39)
        Me.Panel5.Controls.Add(Me.CMB_Util_IA_max_page)
        Me.Panel5.Controls.Add(Me.CMB_Util_Lick_less)
        Me.Panel5.Controls.Add(Me.Label36)
        Me.Panel5.Controls.Add(Me.Panel9)
        Me.Panel5.Controls.Add(Me.CMB_Util_operate_Mode)
        Me.Panel5.Controls.Add(Me.Label40)
        Me.Panel5.Controls.Add(Me.Label37)
        Me.Panel5.Controls.Add(Me.Label38)
        Me.Panel5.Location = New System.Drawing.Point(4, 293)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(786, 118)
        Me.Panel5.TabIndex = 10
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label39.Location = New System.Drawing.Point(6, 5)
        Me.Label39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(56, 19)
        Me.Label39.TabIndex = 5
        Me.Label39.Text = "Utility"
        '
        'CMB_Util_IA_max_page
        '
        Me.CMB_Util_IA_max_page.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.CMB_Util_IA_max_page.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CMB_Util_IA_max_page.FormattingEnabled = True
        Me.CMB_Util_IA_max_page.Items.AddRange(New Object() {"2", "3", "4"})
        Me.CMB_Util_IA_max_page.Location = New System.Drawing.Point(33, 88)
        Me.CMB_Util_IA_max_page.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CMB_Util_IA_max_page.Name = "CMB_Util_IA_max_page"
        Me.CMB_Util_IA_max_page.Size = New System.Drawing.Size(98, 23)
        Me.CMB_Util_IA_max_page.TabIndex = 3
        Me.CMB_Util_IA_max_page.Text = "2"
        '
        'CMB_Util_Lick_less
        '
        Me.CMB_Util_Lick_less.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.CMB_Util_Lick_less.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CMB_Util_Lick_less.FormattingEnabled = True
        Me.CMB_Util_Lick_less.Items.AddRange(New Object() {"OFF", "L1-L4", "L1-L5", "L1-L6"})
        Me.CMB_Util_Lick_less.Location = New System.Drawing.Point(166, 45)
        Me.CMB_Util_Lick_less.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CMB_Util_Lick_less.Name = "CMB_Util_Lick_less"
        Me.CMB_Util_Lick_less.Size = New System.Drawing.Size(82, 23)
        Me.CMB_Util_Lick_less.TabIndex = 3
        Me.CMB_Util_Lick_less.Text = "OFF"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label36.Location = New System.Drawing.Point(423, 30)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(98, 15)
        Me.Label36.TabIndex = 4
        Me.Label36.Text = "Switch Type"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Honeydew
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label35)
        Me.Panel9.Controls.Add(Me.Label34)
        Me.Panel9.Controls.Add(Me.Label5)
        Me.Panel9.Controls.Add(Me.Label25)
        Me.Panel9.Controls.Add(Me.CMB_F8)
        Me.Panel9.Controls.Add(Me.CMB_F7)
        Me.Panel9.Controls.Add(Me.CMB_L5)
        Me.Panel9.Controls.Add(Me.CMB_L6)
        Me.Panel9.Location = New System.Drawing.Point(290, 40)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(476, 65)
        Me.Panel9.TabIndex = 33
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(384, 9)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(23, 13)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "F8"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(270, 9)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(23, 13)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "F7"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(156, 9)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(23, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "L6"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(41, 9)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 13)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "L5"
        '
        'CMB_F8
        '
        Me.CMB_F8.BackColor = System.Drawing.Color.White
        Me.CMB_F8.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CMB_F8.FormattingEnabled = True
        Me.CMB_F8.Items.AddRange(New Object() {"Latched", "Momentary"})
        Me.CMB_F8.Location = New System.Drawing.Point(350, 32)
        Me.CMB_F8.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CMB_F8.Name = "CMB_F8"
        Me.CMB_F8.Size = New System.Drawing.Size(106, 24)
        Me.CMB_F8.TabIndex = 3
        Me.CMB_F8.Text = "Latched"
        '
        'CMB_F7
        '
        Me.CMB_F7.BackColor = System.Drawing.Color.White
        Me.CMB_F7.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CMB_F7.FormattingEnabled = True
        Me.CMB_F7.Items.AddRange(New Object() {"Latched", "Momentary"})
        Me.CMB_F7.Location = New System.Drawing.Point(235, 32)
        Me.CMB_F7.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CMB_F7.Name = "CMB_F7"
        Me.CMB_F7.Size = New System.Drawing.Size(106, 24)
        Me.CMB_F7.TabIndex = 3
        Me.CMB_F7.Text = "Latched"
        '
        'CMB_L5
        '
        Me.CMB_L5.BackColor = System.Drawing.Color.White
        Me.CMB_L5.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CMB_L5.FormattingEnabled = True
        Me.CMB_L5.Items.AddRange(New Object() {"Latched", "Momentary"})
        Me.CMB_L5.Location = New System.Drawing.Point(5, 32)
        Me.CMB_L5.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CMB_L5.Name = "CMB_L5"
        Me.CMB_L5.Size = New System.Drawing.Size(106, 24)
        Me.CMB_L5.TabIndex = 3
        Me.CMB_L5.Text = "Latched"
        '
        'CMB_L6
        '
        Me.CMB_L6.BackColor = System.Drawing.Color.White
        Me.CMB_L6.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CMB_L6.FormattingEnabled = True
        Me.CMB_L6.Items.AddRange(New Object() {"Latched", "Momentary"})
        Me.CMB_L6.Location = New System.Drawing.Point(119, 32)
        Me.CMB_L6.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CMB_L6.Name = "CMB_L6"
        Me.CMB_L6.Size = New System.Drawing.Size(106, 24)
        Me.CMB_L6.TabIndex = 3
        Me.CMB_L6.Text = "Latched"
        '
        'CMB_Util_operate_Mode
        '
        Me.CMB_Util_operate_Mode.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.CMB_Util_operate_Mode.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CMB_Util_operate_Mode.FormattingEnabled = True
        Me.CMB_Util_operate_Mode.Items.AddRange(New Object() {"Preset", "Song", "Set 1", "Set 2", "Set 3", "Set 4", "Set 5", "Set 6", "Set 7", "Set 8", "Set 9"})
        Me.CMB_Util_operate_Mode.Location = New System.Drawing.Point(33, 45)
        Me.CMB_Util_operate_Mode.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CMB_Util_operate_Mode.Name = "CMB_Util_operate_Mode"
        Me.CMB_Util_operate_Mode.Size = New System.Drawing.Size(98, 23)
        Me.CMB_Util_operate_Mode.TabIndex = 3
        Me.CMB_Util_operate_Mode.Text = "Preset"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(29, 73)
        Me.Label40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(96, 13)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "IA Max Page"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(163, 30)
        Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(84, 13)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "Click-Less"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(23, 30)
        Me.Label38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(108, 13)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "Operate Mode"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.PreSet_11)
        Me.TabPage2.Controls.Add(Me.PreSet_13)
        Me.TabPage2.Controls.Add(Me.PreSet_14)
        Me.TabPage2.Controls.Add(Me.PreSet_00)
        Me.TabPage2.Controls.Add(Me.Label85)
        Me.TabPage2.Controls.Add(Me.Panel13)
        Me.TabPage2.Controls.Add(Me.Label84)
        Me.TabPage2.Controls.Add(Me.Panel12)
        Me.TabPage2.Controls.Add(Me.Label71)
        Me.TabPage2.Controls.Add(Me.Panel11)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.Panel10)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.List_preset)
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TabPage2.Size = New System.Drawing.Size(794, 415)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "  Preset Setting  "
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'PreSet_11
        '
        Me.PreSet_11.AutoSize = True
        Me.PreSet_11.BackColor = System.Drawing.Color.White
        Me.PreSet_11.Location = New System.Drawing.Point(687, 98)
        Me.PreSet_11.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PreSet_11.Name = "PreSet_11"
        Me.PreSet_11.Size = New System.Drawing.Size(15, 14)
        Me.PreSet_11.TabIndex = 40
        Me.PreSet_11.UseVisualStyleBackColor = False
        Me.PreSet_11.Visible = False
        '
        'PreSet_13
        '
        Me.PreSet_13.AutoSize = True
        Me.PreSet_13.BackColor = System.Drawing.Color.White
        Me.PreSet_13.Location = New System.Drawing.Point(648, 91)
        Me.PreSet_13.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PreSet_13.Name = "PreSet_13"
        Me.PreSet_13.Size = New System.Drawing.Size(15, 14)
        Me.PreSet_13.TabIndex = 40
        Me.PreSet_13.UseVisualStyleBackColor = False
        Me.PreSet_13.Visible = False
        '
        'PreSet_14
        '
        Me.PreSet_14.AutoSize = True
        Me.PreSet_14.BackColor = System.Drawing.Color.White
        Me.PreSet_14.Location = New System.Drawing.Point(618, 91)
        Me.PreSet_14.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PreSet_14.Name = "PreSet_14"
        Me.PreSet_14.Size = New System.Drawing.Size(15, 14)
        Me.PreSet_14.TabIndex = 40
        Me.PreSet_14.UseVisualStyleBackColor = False
        Me.PreSet_14.Visible = False
        '
        'PreSet_00
        '
        Me.PreSet_00.AutoSize = True
        Me.PreSet_00.BackColor = System.Drawing.Color.White
        Me.PreSet_00.Location = New System.Drawing.Point(753, 105)
        Me.PreSet_00.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PreSet_00.Name = "PreSet_00"
        Me.PreSet_00.Size = New System.Drawing.Size(15, 14)
        Me.PreSet_00.TabIndex = 40
        Me.PreSet_00.UseVisualStyleBackColor = False
        Me.PreSet_00.Visible = False
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label85.Location = New System.Drawing.Point(238, 29)
        Me.Label85.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(92, 15)
        Me.Label85.TabIndex = 38
        Me.Label85.Text = "Preset Title"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Honeydew
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.lab_select_preset_name)
        Me.Panel13.Controls.Add(Me.lab입력갯수)
        Me.Panel13.Controls.Add(Me.txt_preset_title)
        Me.Panel13.Location = New System.Drawing.Point(206, 38)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(562, 45)
        Me.Panel13.TabIndex = 39
        '
        'lab_select_preset_name
        '
        Me.lab_select_preset_name.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lab_select_preset_name.ForeColor = System.Drawing.Color.Purple
        Me.lab_select_preset_name.Location = New System.Drawing.Point(13, 16)
        Me.lab_select_preset_name.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lab_select_preset_name.Name = "lab_select_preset_name"
        Me.lab_select_preset_name.Size = New System.Drawing.Size(125, 15)
        Me.lab_select_preset_name.TabIndex = 39
        Me.lab_select_preset_name.Text = "Preset Title"
        Me.lab_select_preset_name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lab입력갯수
        '
        Me.lab입력갯수.AutoSize = True
        Me.lab입력갯수.Location = New System.Drawing.Point(375, 18)
        Me.lab입력갯수.Name = "lab입력갯수"
        Me.lab입력갯수.Size = New System.Drawing.Size(34, 13)
        Me.lab입력갯수.TabIndex = 1
        Me.lab입력갯수.Text = "0/16"
        Me.lab입력갯수.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_preset_title
        '
        Me.txt_preset_title.Location = New System.Drawing.Point(152, 12)
        Me.txt_preset_title.MaxLength = 16
        Me.txt_preset_title.Name = "txt_preset_title"
        Me.txt_preset_title.Size = New System.Drawing.Size(195, 22)
        Me.txt_preset_title.TabIndex = 0
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label84.Location = New System.Drawing.Point(521, 225)
        Me.Label84.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(48, 15)
        Me.Label84.TabIndex = 37
        Me.Label84.Text = "XPDL"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Honeydew
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel12.Controls.Add(Me.Label78)
        Me.Panel12.Controls.Add(Me.Label79)
        Me.Panel12.Controls.Add(Me.Label80)
        Me.Panel12.Controls.Add(Me.Label81)
        Me.Panel12.Controls.Add(Me.cmb_Xpdl_Begin_value)
        Me.Panel12.Controls.Add(Me.Label82)
        Me.Panel12.Controls.Add(Me.cmb_Xpdl_Max_value)
        Me.Panel12.Controls.Add(Me.Label83)
        Me.Panel12.Controls.Add(Me.cmb_Xpdl_select)
        Me.Panel12.Controls.Add(Me.cmb_Xpdl_Min_value)
        Me.Panel12.Controls.Add(Me.cmb_Xpdl_channel)
        Me.Panel12.Controls.Add(Me.cmb_Xpdl_number)
        Me.Panel12.Location = New System.Drawing.Point(500, 232)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(284, 169)
        Me.Panel12.TabIndex = 36
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Olive
        Me.Label78.Location = New System.Drawing.Point(18, 11)
        Me.Label78.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(52, 13)
        Me.Label78.TabIndex = 21
        Me.Label78.Text = "Select"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Olive
        Me.Label79.Location = New System.Drawing.Point(145, 11)
        Me.Label79.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(66, 13)
        Me.Label79.TabIndex = 19
        Me.Label79.Text = "Channel"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Olive
        Me.Label80.Location = New System.Drawing.Point(22, 59)
        Me.Label80.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(62, 13)
        Me.Label80.TabIndex = 16
        Me.Label80.Text = "Number"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Olive
        Me.Label81.Location = New System.Drawing.Point(16, 109)
        Me.Label81.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(78, 13)
        Me.Label81.TabIndex = 13
        Me.Label81.Text = "MIN Value"
        '
        'cmb_Xpdl_Begin_value
        '
        Me.cmb_Xpdl_Begin_value.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.cmb_Xpdl_Begin_value.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmb_Xpdl_Begin_value.FormattingEnabled = True
        Me.cmb_Xpdl_Begin_value.Location = New System.Drawing.Point(146, 127)
        Me.cmb_Xpdl_Begin_value.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmb_Xpdl_Begin_value.Name = "cmb_Xpdl_Begin_value"
        Me.cmb_Xpdl_Begin_value.Size = New System.Drawing.Size(82, 23)
        Me.cmb_Xpdl_Begin_value.TabIndex = 23
        Me.cmb_Xpdl_Begin_value.Text = "127"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Olive
        Me.Label82.Location = New System.Drawing.Point(144, 111)
        Me.Label82.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(93, 13)
        Me.Label82.TabIndex = 14
        Me.Label82.Text = "Begin Value"
        '
        'cmb_Xpdl_Max_value
        '
        Me.cmb_Xpdl_Max_value.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.cmb_Xpdl_Max_value.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmb_Xpdl_Max_value.FormattingEnabled = True
        Me.cmb_Xpdl_Max_value.Location = New System.Drawing.Point(145, 76)
        Me.cmb_Xpdl_Max_value.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmb_Xpdl_Max_value.Name = "cmb_Xpdl_Max_value"
        Me.cmb_Xpdl_Max_value.Size = New System.Drawing.Size(82, 23)
        Me.cmb_Xpdl_Max_value.TabIndex = 23
        Me.cmb_Xpdl_Max_value.Text = "127"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Olive
        Me.Label83.Location = New System.Drawing.Point(143, 60)
        Me.Label83.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(82, 13)
        Me.Label83.TabIndex = 14
        Me.Label83.Text = "MAX Value"
        '
        'cmb_Xpdl_select
        '
        Me.cmb_Xpdl_select.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.cmb_Xpdl_select.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmb_Xpdl_select.FormattingEnabled = True
        Me.cmb_Xpdl_select.Items.AddRange(New Object() {"Global", "Preset"})
        Me.cmb_Xpdl_select.Location = New System.Drawing.Point(18, 26)
        Me.cmb_Xpdl_select.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmb_Xpdl_select.Name = "cmb_Xpdl_select"
        Me.cmb_Xpdl_select.Size = New System.Drawing.Size(82, 23)
        Me.cmb_Xpdl_select.TabIndex = 28
        Me.cmb_Xpdl_select.Text = "Global"
        '
        'cmb_Xpdl_Min_value
        '
        Me.cmb_Xpdl_Min_value.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.cmb_Xpdl_Min_value.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmb_Xpdl_Min_value.FormattingEnabled = True
        Me.cmb_Xpdl_Min_value.Location = New System.Drawing.Point(18, 127)
        Me.cmb_Xpdl_Min_value.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmb_Xpdl_Min_value.Name = "cmb_Xpdl_Min_value"
        Me.cmb_Xpdl_Min_value.Size = New System.Drawing.Size(82, 23)
        Me.cmb_Xpdl_Min_value.TabIndex = 24
        Me.cmb_Xpdl_Min_value.Text = "127"
        '
        'cmb_Xpdl_channel
        '
        Me.cmb_Xpdl_channel.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.cmb_Xpdl_channel.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmb_Xpdl_channel.FormattingEnabled = True
        Me.cmb_Xpdl_channel.Location = New System.Drawing.Point(145, 26)
        Me.cmb_Xpdl_channel.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmb_Xpdl_channel.Name = "cmb_Xpdl_channel"
        Me.cmb_Xpdl_channel.Size = New System.Drawing.Size(82, 23)
        Me.cmb_Xpdl_channel.TabIndex = 29
        Me.cmb_Xpdl_channel.Text = "1"
        '
        'cmb_Xpdl_number
        '
        Me.cmb_Xpdl_number.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.cmb_Xpdl_number.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmb_Xpdl_number.FormattingEnabled = True
        Me.cmb_Xpdl_number.Location = New System.Drawing.Point(18, 76)
        Me.cmb_Xpdl_number.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmb_Xpdl_number.Name = "cmb_Xpdl_number"
        Me.cmb_Xpdl_number.Size = New System.Drawing.Size(82, 23)
        Me.cmb_Xpdl_number.TabIndex = 25
        Me.cmb_Xpdl_number.Text = "0"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label71.Location = New System.Drawing.Point(236, 225)
        Me.Label71.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(190, 15)
        Me.Label71.TabIndex = 37
        Me.Label71.Text = "Program Change Number"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Honeydew
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel11.Controls.Add(Me.Label77)
        Me.Panel11.Controls.Add(Me.Label75)
        Me.Panel11.Controls.Add(Me.Label73)
        Me.Panel11.Controls.Add(Me.Label76)
        Me.Panel11.Controls.Add(Me.Label74)
        Me.Panel11.Controls.Add(Me.Label72)
        Me.Panel11.Controls.Add(Me.cmb_pc6_number)
        Me.Panel11.Controls.Add(Me.cmb_pc4_number)
        Me.Panel11.Controls.Add(Me.cmb_pc1_number)
        Me.Panel11.Controls.Add(Me.cmb_pc5_number)
        Me.Panel11.Controls.Add(Me.cmb_pc2_number)
        Me.Panel11.Controls.Add(Me.cmb_pc3_number)
        Me.Panel11.Location = New System.Drawing.Point(206, 232)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(268, 169)
        Me.Panel11.TabIndex = 36
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Olive
        Me.Label77.Location = New System.Drawing.Point(149, 114)
        Me.Label77.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(87, 12)
        Me.Label77.TabIndex = 21
        Me.Label77.Text = "PC6 Number"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Olive
        Me.Label75.Location = New System.Drawing.Point(149, 62)
        Me.Label75.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(87, 12)
        Me.Label75.TabIndex = 21
        Me.Label75.Text = "PC4 Number"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Olive
        Me.Label73.Location = New System.Drawing.Point(149, 12)
        Me.Label73.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(87, 12)
        Me.Label73.TabIndex = 21
        Me.Label73.Text = "PC2 Number"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Olive
        Me.Label76.Location = New System.Drawing.Point(28, 113)
        Me.Label76.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(87, 12)
        Me.Label76.TabIndex = 21
        Me.Label76.Text = "PC5 Number"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Olive
        Me.Label74.Location = New System.Drawing.Point(28, 61)
        Me.Label74.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(87, 12)
        Me.Label74.TabIndex = 21
        Me.Label74.Text = "PC3 Number"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Olive
        Me.Label72.Location = New System.Drawing.Point(28, 11)
        Me.Label72.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(87, 12)
        Me.Label72.TabIndex = 21
        Me.Label72.Text = "PC1 Number"
        '
        'cmb_pc6_number
        '
        Me.cmb_pc6_number.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.cmb_pc6_number.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmb_pc6_number.FormattingEnabled = True
        Me.cmb_pc6_number.Location = New System.Drawing.Point(151, 127)
        Me.cmb_pc6_number.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmb_pc6_number.Name = "cmb_pc6_number"
        Me.cmb_pc6_number.Size = New System.Drawing.Size(82, 23)
        Me.cmb_pc6_number.TabIndex = 23
        Me.cmb_pc6_number.Text = "127"
        '
        'cmb_pc4_number
        '
        Me.cmb_pc4_number.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.cmb_pc4_number.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmb_pc4_number.FormattingEnabled = True
        Me.cmb_pc4_number.Location = New System.Drawing.Point(150, 76)
        Me.cmb_pc4_number.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmb_pc4_number.Name = "cmb_pc4_number"
        Me.cmb_pc4_number.Size = New System.Drawing.Size(82, 23)
        Me.cmb_pc4_number.TabIndex = 23
        Me.cmb_pc4_number.Text = "127"
        '
        'cmb_pc1_number
        '
        Me.cmb_pc1_number.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.cmb_pc1_number.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmb_pc1_number.FormattingEnabled = True
        Me.cmb_pc1_number.Location = New System.Drawing.Point(28, 26)
        Me.cmb_pc1_number.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmb_pc1_number.Name = "cmb_pc1_number"
        Me.cmb_pc1_number.Size = New System.Drawing.Size(90, 23)
        Me.cmb_pc1_number.TabIndex = 28
        Me.cmb_pc1_number.Text = "1"
        '
        'cmb_pc5_number
        '
        Me.cmb_pc5_number.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.cmb_pc5_number.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmb_pc5_number.FormattingEnabled = True
        Me.cmb_pc5_number.Location = New System.Drawing.Point(28, 127)
        Me.cmb_pc5_number.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmb_pc5_number.Name = "cmb_pc5_number"
        Me.cmb_pc5_number.Size = New System.Drawing.Size(90, 23)
        Me.cmb_pc5_number.TabIndex = 24
        Me.cmb_pc5_number.Text = "1"
        '
        'cmb_pc2_number
        '
        Me.cmb_pc2_number.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.cmb_pc2_number.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmb_pc2_number.FormattingEnabled = True
        Me.cmb_pc2_number.Location = New System.Drawing.Point(150, 26)
        Me.cmb_pc2_number.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmb_pc2_number.Name = "cmb_pc2_number"
        Me.cmb_pc2_number.Size = New System.Drawing.Size(82, 23)
        Me.cmb_pc2_number.TabIndex = 29
        Me.cmb_pc2_number.Text = "1"
        '
        'cmb_pc3_number
        '
        Me.cmb_pc3_number.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.cmb_pc3_number.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmb_pc3_number.FormattingEnabled = True
        Me.cmb_pc3_number.Location = New System.Drawing.Point(28, 76)
        Me.cmb_pc3_number.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.cmb_pc3_number.Name = "cmb_pc3_number"
        Me.cmb_pc3_number.Size = New System.Drawing.Size(90, 23)
        Me.cmb_pc3_number.TabIndex = 25
        Me.cmb_pc3_number.Text = "1"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label42.Location = New System.Drawing.Point(236, 96)
        Me.Label42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(108, 15)
        Me.Label42.TabIndex = 34
        Me.Label42.Text = "Combinations"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Honeydew
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.PreSet_10)
        Me.Panel10.Controls.Add(Me.PreSet_12)
        Me.Panel10.Controls.Add(Me.PreSet_09)
        Me.Panel10.Controls.Add(Me.LA_ef_18)
        Me.Panel10.Controls.Add(Me.LA_ef_20)
        Me.Panel10.Controls.Add(Me.LA_ef_16)
        Me.Panel10.Controls.Add(Me.LA_ef_08)
        Me.Panel10.Controls.Add(Me.LA_ef_04)
        Me.Panel10.Controls.Add(Me.LA_ef_07)
        Me.Panel10.Controls.Add(Me.LA_ef_03)
        Me.Panel10.Controls.Add(Me.LA_ef_06)
        Me.Panel10.Controls.Add(Me.LA_ef_02)
        Me.Panel10.Controls.Add(Me.LA_ef_21)
        Me.Panel10.Controls.Add(Me.LA_ef_17)
        Me.Panel10.Controls.Add(Me.LA_ef_05)
        Me.Panel10.Controls.Add(Me.LA_ef_19)
        Me.Panel10.Controls.Add(Me.LA_ef_22)
        Me.Panel10.Controls.Add(Me.LA_ef_15)
        Me.Panel10.Controls.Add(Me.LA_ef_01)
        Me.Panel10.Controls.Add(Me.PreSet_16)
        Me.Panel10.Controls.Add(Me.PreSet_08)
        Me.Panel10.Controls.Add(Me.PreSet_15)
        Me.Panel10.Controls.Add(Me.PreSet_07)
        Me.Panel10.Controls.Add(Me.PreSet_22)
        Me.Panel10.Controls.Add(Me.PreSet_06)
        Me.Panel10.Controls.Add(Me.PreSet_21)
        Me.Panel10.Controls.Add(Me.PreSet_05)
        Me.Panel10.Controls.Add(Me.PreSet_20)
        Me.Panel10.Controls.Add(Me.PreSet_04)
        Me.Panel10.Controls.Add(Me.PreSet_19)
        Me.Panel10.Controls.Add(Me.PreSet_18)
        Me.Panel10.Controls.Add(Me.PreSet_03)
        Me.Panel10.Controls.Add(Me.PreSet_17)
        Me.Panel10.Controls.Add(Me.PreSet_02)
        Me.Panel10.Controls.Add(Me.PreSet_01)
        Me.Panel10.Location = New System.Drawing.Point(206, 105)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(578, 107)
        Me.Panel10.TabIndex = 35
        '
        'PreSet_10
        '
        Me.PreSet_10.AutoSize = True
        Me.PreSet_10.BackColor = System.Drawing.Color.White
        Me.PreSet_10.Location = New System.Drawing.Point(497, -5)
        Me.PreSet_10.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PreSet_10.Name = "PreSet_10"
        Me.PreSet_10.Size = New System.Drawing.Size(15, 14)
        Me.PreSet_10.TabIndex = 40
        Me.PreSet_10.UseVisualStyleBackColor = False
        Me.PreSet_10.Visible = False
        '
        'PreSet_12
        '
        Me.PreSet_12.AutoSize = True
        Me.PreSet_12.BackColor = System.Drawing.Color.White
        Me.PreSet_12.Location = New System.Drawing.Point(455, -5)
        Me.PreSet_12.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PreSet_12.Name = "PreSet_12"
        Me.PreSet_12.Size = New System.Drawing.Size(15, 14)
        Me.PreSet_12.TabIndex = 40
        Me.PreSet_12.UseVisualStyleBackColor = False
        Me.PreSet_12.Visible = False
        '
        'PreSet_09
        '
        Me.PreSet_09.AutoSize = True
        Me.PreSet_09.BackColor = System.Drawing.Color.White
        Me.PreSet_09.Location = New System.Drawing.Point(516, -5)
        Me.PreSet_09.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PreSet_09.Name = "PreSet_09"
        Me.PreSet_09.Size = New System.Drawing.Size(15, 14)
        Me.PreSet_09.TabIndex = 40
        Me.PreSet_09.UseVisualStyleBackColor = False
        Me.PreSet_09.Visible = False
        '
        'LA_ef_18
        '
        Me.LA_ef_18.AutoSize = True
        Me.LA_ef_18.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LA_ef_18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LA_ef_18.Location = New System.Drawing.Point(233, 58)
        Me.LA_ef_18.Name = "LA_ef_18"
        Me.LA_ef_18.Size = New System.Drawing.Size(36, 15)
        Me.LA_ef_18.TabIndex = 35
        Me.LA_ef_18.Text = "CC D"
        '
        'LA_ef_20
        '
        Me.LA_ef_20.AutoSize = True
        Me.LA_ef_20.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LA_ef_20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LA_ef_20.Location = New System.Drawing.Point(376, 58)
        Me.LA_ef_20.Name = "LA_ef_20"
        Me.LA_ef_20.Size = New System.Drawing.Size(33, 15)
        Me.LA_ef_20.TabIndex = 35
        Me.LA_ef_20.Text = "CC F"
        '
        'LA_ef_16
        '
        Me.LA_ef_16.AutoSize = True
        Me.LA_ef_16.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LA_ef_16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LA_ef_16.Location = New System.Drawing.Point(97, 58)
        Me.LA_ef_16.Name = "LA_ef_16"
        Me.LA_ef_16.Size = New System.Drawing.Size(35, 15)
        Me.LA_ef_16.TabIndex = 35
        Me.LA_ef_16.Text = "CC B"
        '
        'LA_ef_08
        '
        Me.LA_ef_08.AutoSize = True
        Me.LA_ef_08.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LA_ef_08.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.LA_ef_08.Location = New System.Drawing.Point(517, 13)
        Me.LA_ef_08.Name = "LA_ef_08"
        Me.LA_ef_08.Size = New System.Drawing.Size(23, 13)
        Me.LA_ef_08.TabIndex = 34
        Me.LA_ef_08.Text = "F8"
        '
        'LA_ef_04
        '
        Me.LA_ef_04.AutoSize = True
        Me.LA_ef_04.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LA_ef_04.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.LA_ef_04.Location = New System.Drawing.Point(237, 13)
        Me.LA_ef_04.Name = "LA_ef_04"
        Me.LA_ef_04.Size = New System.Drawing.Size(23, 13)
        Me.LA_ef_04.TabIndex = 34
        Me.LA_ef_04.Text = "L4"
        '
        'LA_ef_07
        '
        Me.LA_ef_07.AutoSize = True
        Me.LA_ef_07.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LA_ef_07.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.LA_ef_07.Location = New System.Drawing.Point(447, 13)
        Me.LA_ef_07.Name = "LA_ef_07"
        Me.LA_ef_07.Size = New System.Drawing.Size(23, 13)
        Me.LA_ef_07.TabIndex = 34
        Me.LA_ef_07.Text = "F7"
        '
        'LA_ef_03
        '
        Me.LA_ef_03.AutoSize = True
        Me.LA_ef_03.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LA_ef_03.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.LA_ef_03.Location = New System.Drawing.Point(167, 13)
        Me.LA_ef_03.Name = "LA_ef_03"
        Me.LA_ef_03.Size = New System.Drawing.Size(23, 13)
        Me.LA_ef_03.TabIndex = 34
        Me.LA_ef_03.Text = "L3"
        '
        'LA_ef_06
        '
        Me.LA_ef_06.AutoSize = True
        Me.LA_ef_06.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LA_ef_06.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.LA_ef_06.Location = New System.Drawing.Point(377, 13)
        Me.LA_ef_06.Name = "LA_ef_06"
        Me.LA_ef_06.Size = New System.Drawing.Size(23, 13)
        Me.LA_ef_06.TabIndex = 34
        Me.LA_ef_06.Text = "L6"
        '
        'LA_ef_02
        '
        Me.LA_ef_02.AutoSize = True
        Me.LA_ef_02.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LA_ef_02.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.LA_ef_02.Location = New System.Drawing.Point(97, 13)
        Me.LA_ef_02.Name = "LA_ef_02"
        Me.LA_ef_02.Size = New System.Drawing.Size(23, 13)
        Me.LA_ef_02.TabIndex = 34
        Me.LA_ef_02.Text = "L2"
        '
        'LA_ef_21
        '
        Me.LA_ef_21.AutoSize = True
        Me.LA_ef_21.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LA_ef_21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LA_ef_21.Location = New System.Drawing.Point(445, 58)
        Me.LA_ef_21.Name = "LA_ef_21"
        Me.LA_ef_21.Size = New System.Drawing.Size(36, 15)
        Me.LA_ef_21.TabIndex = 34
        Me.LA_ef_21.Text = "CC G"
        '
        'LA_ef_17
        '
        Me.LA_ef_17.AutoSize = True
        Me.LA_ef_17.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LA_ef_17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LA_ef_17.Location = New System.Drawing.Point(165, 58)
        Me.LA_ef_17.Name = "LA_ef_17"
        Me.LA_ef_17.Size = New System.Drawing.Size(35, 15)
        Me.LA_ef_17.TabIndex = 34
        Me.LA_ef_17.Text = "CC C"
        '
        'LA_ef_05
        '
        Me.LA_ef_05.AutoSize = True
        Me.LA_ef_05.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LA_ef_05.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.LA_ef_05.Location = New System.Drawing.Point(307, 13)
        Me.LA_ef_05.Name = "LA_ef_05"
        Me.LA_ef_05.Size = New System.Drawing.Size(23, 13)
        Me.LA_ef_05.TabIndex = 34
        Me.LA_ef_05.Text = "L5"
        '
        'LA_ef_19
        '
        Me.LA_ef_19.AutoSize = True
        Me.LA_ef_19.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LA_ef_19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LA_ef_19.Location = New System.Drawing.Point(304, 58)
        Me.LA_ef_19.Name = "LA_ef_19"
        Me.LA_ef_19.Size = New System.Drawing.Size(33, 15)
        Me.LA_ef_19.TabIndex = 34
        Me.LA_ef_19.Text = "CC E"
        '
        'LA_ef_22
        '
        Me.LA_ef_22.AutoSize = True
        Me.LA_ef_22.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LA_ef_22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LA_ef_22.Location = New System.Drawing.Point(516, 58)
        Me.LA_ef_22.Name = "LA_ef_22"
        Me.LA_ef_22.Size = New System.Drawing.Size(36, 15)
        Me.LA_ef_22.TabIndex = 34
        Me.LA_ef_22.Text = "CC H"
        '
        'LA_ef_15
        '
        Me.LA_ef_15.AutoSize = True
        Me.LA_ef_15.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LA_ef_15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LA_ef_15.Location = New System.Drawing.Point(22, 58)
        Me.LA_ef_15.Name = "LA_ef_15"
        Me.LA_ef_15.Size = New System.Drawing.Size(35, 15)
        Me.LA_ef_15.TabIndex = 34
        Me.LA_ef_15.Text = "CC A"
        '
        'LA_ef_01
        '
        Me.LA_ef_01.AutoSize = True
        Me.LA_ef_01.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.LA_ef_01.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.LA_ef_01.Location = New System.Drawing.Point(27, 13)
        Me.LA_ef_01.Name = "LA_ef_01"
        Me.LA_ef_01.Size = New System.Drawing.Size(23, 13)
        Me.LA_ef_01.TabIndex = 34
        Me.LA_ef_01.Text = "L1"
        '
        'PreSet_16
        '
        Me.PreSet_16.AutoSize = True
        Me.PreSet_16.BackColor = System.Drawing.Color.White
        Me.PreSet_16.Location = New System.Drawing.Point(100, 75)
        Me.PreSet_16.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PreSet_16.Name = "PreSet_16"
        Me.PreSet_16.Size = New System.Drawing.Size(15, 14)
        Me.PreSet_16.TabIndex = 25
        Me.PreSet_16.UseVisualStyleBackColor = False
        '
        'PreSet_08
        '
        Me.PreSet_08.AutoSize = True
        Me.PreSet_08.BackColor = System.Drawing.Color.White
        Me.PreSet_08.Location = New System.Drawing.Point(521, 31)
        Me.PreSet_08.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PreSet_08.Name = "PreSet_08"
        Me.PreSet_08.Size = New System.Drawing.Size(15, 14)
        Me.PreSet_08.TabIndex = 24
        Me.PreSet_08.UseVisualStyleBackColor = False
        '
        'PreSet_15
        '
        Me.PreSet_15.AutoSize = True
        Me.PreSet_15.BackColor = System.Drawing.Color.White
        Me.PreSet_15.Location = New System.Drawing.Point(29, 75)
        Me.PreSet_15.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PreSet_15.Name = "PreSet_15"
        Me.PreSet_15.Size = New System.Drawing.Size(15, 14)
        Me.PreSet_15.TabIndex = 21
        Me.PreSet_15.UseVisualStyleBackColor = False
        '
        'PreSet_07
        '
        Me.PreSet_07.AutoSize = True
        Me.PreSet_07.BackColor = System.Drawing.Color.White
        Me.PreSet_07.Location = New System.Drawing.Point(451, 31)
        Me.PreSet_07.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PreSet_07.Name = "PreSet_07"
        Me.PreSet_07.Size = New System.Drawing.Size(15, 14)
        Me.PreSet_07.TabIndex = 20
        Me.PreSet_07.UseVisualStyleBackColor = False
        '
        'PreSet_22
        '
        Me.PreSet_22.AutoSize = True
        Me.PreSet_22.BackColor = System.Drawing.Color.White
        Me.PreSet_22.Location = New System.Drawing.Point(522, 75)
        Me.PreSet_22.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PreSet_22.Name = "PreSet_22"
        Me.PreSet_22.Size = New System.Drawing.Size(15, 14)
        Me.PreSet_22.TabIndex = 30
        Me.PreSet_22.UseVisualStyleBackColor = False
        '
        'PreSet_06
        '
        Me.PreSet_06.AutoSize = True
        Me.PreSet_06.BackColor = System.Drawing.Color.White
        Me.PreSet_06.Location = New System.Drawing.Point(382, 31)
        Me.PreSet_06.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PreSet_06.Name = "PreSet_06"
        Me.PreSet_06.Size = New System.Drawing.Size(15, 14)
        Me.PreSet_06.TabIndex = 32
        Me.PreSet_06.UseVisualStyleBackColor = False
        '
        'PreSet_21
        '
        Me.PreSet_21.AutoSize = True
        Me.PreSet_21.BackColor = System.Drawing.Color.White
        Me.PreSet_21.Location = New System.Drawing.Point(452, 75)
        Me.PreSet_21.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PreSet_21.Name = "PreSet_21"
        Me.PreSet_21.Size = New System.Drawing.Size(15, 14)
        Me.PreSet_21.TabIndex = 26
        Me.PreSet_21.UseVisualStyleBackColor = False
        '
        'PreSet_05
        '
        Me.PreSet_05.AutoSize = True
        Me.PreSet_05.BackColor = System.Drawing.Color.White
        Me.PreSet_05.Location = New System.Drawing.Point(311, 31)
        Me.PreSet_05.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PreSet_05.Name = "PreSet_05"
        Me.PreSet_05.Size = New System.Drawing.Size(15, 14)
        Me.PreSet_05.TabIndex = 28
        Me.PreSet_05.UseVisualStyleBackColor = False
        '
        'PreSet_20
        '
        Me.PreSet_20.AutoSize = True
        Me.PreSet_20.BackColor = System.Drawing.Color.White
        Me.PreSet_20.Location = New System.Drawing.Point(383, 75)
        Me.PreSet_20.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PreSet_20.Name = "PreSet_20"
        Me.PreSet_20.Size = New System.Drawing.Size(15, 14)
        Me.PreSet_20.TabIndex = 6
        Me.PreSet_20.UseVisualStyleBackColor = False
        '
        'PreSet_04
        '
        Me.PreSet_04.AutoSize = True
        Me.PreSet_04.BackColor = System.Drawing.Color.White
        Me.PreSet_04.Location = New System.Drawing.Point(241, 31)
        Me.PreSet_04.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PreSet_04.Name = "PreSet_04"
        Me.PreSet_04.Size = New System.Drawing.Size(15, 14)
        Me.PreSet_04.TabIndex = 8
        Me.PreSet_04.UseVisualStyleBackColor = False
        '
        'PreSet_19
        '
        Me.PreSet_19.AutoSize = True
        Me.PreSet_19.BackColor = System.Drawing.Color.White
        Me.PreSet_19.Location = New System.Drawing.Point(311, 75)
        Me.PreSet_19.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PreSet_19.Name = "PreSet_19"
        Me.PreSet_19.Size = New System.Drawing.Size(15, 14)
        Me.PreSet_19.TabIndex = 5
        Me.PreSet_19.UseVisualStyleBackColor = False
        '
        'PreSet_18
        '
        Me.PreSet_18.AutoSize = True
        Me.PreSet_18.BackColor = System.Drawing.Color.White
        Me.PreSet_18.Location = New System.Drawing.Point(240, 75)
        Me.PreSet_18.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PreSet_18.Name = "PreSet_18"
        Me.PreSet_18.Size = New System.Drawing.Size(15, 14)
        Me.PreSet_18.TabIndex = 4
        Me.PreSet_18.UseVisualStyleBackColor = False
        '
        'PreSet_03
        '
        Me.PreSet_03.AutoSize = True
        Me.PreSet_03.BackColor = System.Drawing.Color.White
        Me.PreSet_03.Location = New System.Drawing.Point(172, 31)
        Me.PreSet_03.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PreSet_03.Name = "PreSet_03"
        Me.PreSet_03.Size = New System.Drawing.Size(15, 14)
        Me.PreSet_03.TabIndex = 16
        Me.PreSet_03.UseVisualStyleBackColor = False
        '
        'PreSet_17
        '
        Me.PreSet_17.AutoSize = True
        Me.PreSet_17.BackColor = System.Drawing.Color.White
        Me.PreSet_17.Location = New System.Drawing.Point(172, 75)
        Me.PreSet_17.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PreSet_17.Name = "PreSet_17"
        Me.PreSet_17.Size = New System.Drawing.Size(15, 14)
        Me.PreSet_17.TabIndex = 11
        Me.PreSet_17.UseVisualStyleBackColor = False
        '
        'PreSet_02
        '
        Me.PreSet_02.AutoSize = True
        Me.PreSet_02.BackColor = System.Drawing.Color.White
        Me.PreSet_02.Location = New System.Drawing.Point(100, 31)
        Me.PreSet_02.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PreSet_02.Name = "PreSet_02"
        Me.PreSet_02.Size = New System.Drawing.Size(15, 14)
        Me.PreSet_02.TabIndex = 10
        Me.PreSet_02.UseVisualStyleBackColor = False
        '
        'PreSet_01
        '
        Me.PreSet_01.AutoSize = True
        Me.PreSet_01.BackColor = System.Drawing.Color.White
        Me.PreSet_01.Location = New System.Drawing.Point(30, 31)
        Me.PreSet_01.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PreSet_01.Name = "PreSet_01"
        Me.PreSet_01.Size = New System.Drawing.Size(15, 14)
        Me.PreSet_01.TabIndex = 12
        Me.PreSet_01.UseVisualStyleBackColor = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label41.Location = New System.Drawing.Point(34, 16)
        Me.Label41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(78, 19)
        Me.Label41.TabIndex = 5
        Me.Label41.Text = "Presets"
        '
        'List_preset
        '
        Me.List_preset.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.List_preset.FormattingEnabled = True
        Me.List_preset.ItemHeight = 17
        Me.List_preset.Location = New System.Drawing.Point(32, 38)
        Me.List_preset.Name = "List_preset"
        Me.List_preset.Size = New System.Drawing.Size(151, 361)
        Me.List_preset.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.btn송리스트초기화)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.Panel1)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.list_available_preset)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.List_Preset_in_song)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.list_songs)
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(794, 415)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "        Songs        "
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'btn송리스트초기화
        '
        Me.btn송리스트초기화.Location = New System.Drawing.Point(537, 372)
        Me.btn송리스트초기화.Name = "btn송리스트초기화"
        Me.btn송리스트초기화.Size = New System.Drawing.Size(79, 29)
        Me.btn송리스트초기화.TabIndex = 42
        Me.btn송리스트초기화.Text = "송리스트초기화"
        Me.btn송리스트초기화.UseVisualStyleBackColor = True
        Me.btn송리스트초기화.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label4.Location = New System.Drawing.Point(45, 348)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 15)
        Me.Label4.TabIndex = 40
        Me.Label4.Text = "Song Title"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Honeydew
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.S입력갯수)
        Me.Panel1.Controls.Add(Me.txt_song_title)
        Me.Panel1.Location = New System.Drawing.Point(32, 357)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(331, 45)
        Me.Panel1.TabIndex = 41
        '
        'S입력갯수
        '
        Me.S입력갯수.AutoSize = True
        Me.S입력갯수.Location = New System.Drawing.Point(229, 16)
        Me.S입력갯수.Name = "S입력갯수"
        Me.S입력갯수.Size = New System.Drawing.Size(34, 13)
        Me.S입력갯수.TabIndex = 1
        Me.S입력갯수.Text = "0/16"
        Me.S입력갯수.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_song_title
        '
        Me.txt_song_title.Location = New System.Drawing.Point(9, 13)
        Me.txt_song_title.Name = "txt_song_title"
        Me.txt_song_title.Size = New System.Drawing.Size(195, 22)
        Me.txt_song_title.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label3.Location = New System.Drawing.Point(534, 18)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(165, 19)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Available Presets"
        '
        'list_available_preset
        '
        Me.list_available_preset.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.list_available_preset.FormattingEnabled = True
        Me.list_available_preset.ItemHeight = 17
        Me.list_available_preset.Location = New System.Drawing.Point(538, 40)
        Me.list_available_preset.Name = "list_available_preset"
        Me.list_available_preset.Size = New System.Drawing.Size(172, 293)
        Me.list_available_preset.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.Location = New System.Drawing.Point(280, 18)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(177, 19)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Preset In the Song"
        '
        'List_Preset_in_song
        '
        Me.List_Preset_in_song.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.List_Preset_in_song.FormattingEnabled = True
        Me.List_Preset_in_song.ItemHeight = 17
        Me.List_Preset_in_song.Location = New System.Drawing.Point(285, 40)
        Me.List_Preset_in_song.Name = "List_Preset_in_song"
        Me.List_Preset_in_song.Size = New System.Drawing.Size(172, 293)
        Me.List_Preset_in_song.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(67, 18)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 19)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Songs"
        '
        'list_songs
        '
        Me.list_songs.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.list_songs.FormattingEnabled = True
        Me.list_songs.ItemHeight = 17
        Me.list_songs.Location = New System.Drawing.Point(38, 40)
        Me.list_songs.Name = "list_songs"
        Me.list_songs.Size = New System.Drawing.Size(163, 293)
        Me.list_songs.TabIndex = 6
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Honeydew
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.list_available_songs)
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.list_song_set_list)
        Me.TabPage4.Controls.Add(Me.Label87)
        Me.TabPage4.Controls.Add(Me.list_Set_list)
        Me.TabPage4.Location = New System.Drawing.Point(4, 23)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(794, 415)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "        Setlists        "
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label16.Location = New System.Drawing.Point(557, 50)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(153, 19)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "Available Songs"
        '
        'list_available_songs
        '
        Me.list_available_songs.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.list_available_songs.FormattingEnabled = True
        Me.list_available_songs.ItemHeight = 17
        Me.list_available_songs.Location = New System.Drawing.Point(561, 72)
        Me.list_available_songs.Name = "list_available_songs"
        Me.list_available_songs.Size = New System.Drawing.Size(172, 293)
        Me.list_available_songs.TabIndex = 9
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label17.Location = New System.Drawing.Point(303, 50)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(186, 19)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "Song in the Set List"
        '
        'list_song_set_list
        '
        Me.list_song_set_list.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.list_song_set_list.FormattingEnabled = True
        Me.list_song_set_list.ItemHeight = 17
        Me.list_song_set_list.Location = New System.Drawing.Point(308, 72)
        Me.list_song_set_list.Name = "list_song_set_list"
        Me.list_song_set_list.Size = New System.Drawing.Size(172, 293)
        Me.list_song_set_list.TabIndex = 8
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label87.Location = New System.Drawing.Point(90, 50)
        Me.Label87.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(74, 19)
        Me.Label87.TabIndex = 12
        Me.Label87.Text = "Setlists"
        '
        'list_Set_list
        '
        Me.list_Set_list.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.list_Set_list.FormattingEnabled = True
        Me.list_Set_list.ItemHeight = 17
        Me.list_Set_list.Location = New System.Drawing.Point(61, 72)
        Me.list_Set_list.Name = "list_Set_list"
        Me.list_Set_list.Size = New System.Drawing.Size(163, 293)
        Me.list_Set_list.TabIndex = 10
        '
        'Dump
        '
        Me.Dump.Controls.Add(Me.Rtext)
        Me.Dump.Controls.Add(Me.Button2)
        Me.Dump.Controls.Add(Me.Button4)
        Me.Dump.Controls.Add(Me.page)
        Me.Dump.Location = New System.Drawing.Point(4, 23)
        Me.Dump.Name = "Dump"
        Me.Dump.Size = New System.Drawing.Size(794, 415)
        Me.Dump.TabIndex = 4
        Me.Dump.Text = "Dump"
        Me.Dump.UseVisualStyleBackColor = True
        '
        'Rtext
        '
        Me.Rtext.Location = New System.Drawing.Point(7, 46)
        Me.Rtext.Name = "Rtext"
        Me.Rtext.Size = New System.Drawing.Size(785, 366)
        Me.Rtext.TabIndex = 8
        Me.Rtext.Text = ""
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(257, 16)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(105, 22)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "전체 "
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(112, 16)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(74, 22)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "확인"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'page
        '
        Me.page.BackColor = System.Drawing.Color.White
        Me.page.Location = New System.Drawing.Point(12, 17)
        Me.page.Name = "page"
        Me.page.Size = New System.Drawing.Size(84, 22)
        Me.page.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label6.Location = New System.Drawing.Point(534, 18)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(165, 19)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Available Presets"
        '
        'ListBox5
        '
        Me.ListBox5.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.ItemHeight = 17
        Me.ListBox5.Items.AddRange(New Object() {"0 : Global Preset", "1 : Preset 001", "2 : Preset 002", "3 : Preset 003", "4 : Preset 004", "5 : Preset 005", "6 : Preset 006", "1 : Preset 007"})
        Me.ListBox5.Location = New System.Drawing.Point(538, 40)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(172, 293)
        Me.ListBox5.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label7.Location = New System.Drawing.Point(45, 348)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(92, 15)
        Me.Label7.TabIndex = 40
        Me.Label7.Text = "Preset Title"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Honeydew
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.TextBox3)
        Me.Panel2.Location = New System.Drawing.Point(32, 357)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(251, 45)
        Me.Panel2.TabIndex = 41
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(210, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "0/16"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(9, 13)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(195, 21)
        Me.TextBox3.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label9.Location = New System.Drawing.Point(280, 18)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(177, 19)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Preset In the Song"
        '
        'ListBox6
        '
        Me.ListBox6.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.ItemHeight = 17
        Me.ListBox6.Items.AddRange(New Object() {"0 : Global Preset", "1 : Preset 001", "2 : Preset 002", "3 : Preset 003", "4 : Preset 004", "5 : Preset 005", "6 : Preset 006", "1 : Preset 007"})
        Me.ListBox6.Location = New System.Drawing.Point(285, 40)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(172, 293)
        Me.ListBox6.TabIndex = 6
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label10.Location = New System.Drawing.Point(67, 18)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(66, 19)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Songs"
        '
        'ListBox7
        '
        Me.ListBox7.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ListBox7.FormattingEnabled = True
        Me.ListBox7.ItemHeight = 17
        Me.ListBox7.Items.AddRange(New Object() {"0 : Global Preset", "1 : Preset 001", "2 : Preset 002", "3 : Preset 003", "4 : Preset 004", "5 : Preset 005", "6 : Preset 006", "1 : Preset 007"})
        Me.ListBox7.Location = New System.Drawing.Point(38, 40)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.Size = New System.Drawing.Size(163, 293)
        Me.ListBox7.TabIndex = 6
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label11.Location = New System.Drawing.Point(534, 18)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(165, 19)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Available Presets"
        '
        'ListBox8
        '
        Me.ListBox8.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ListBox8.FormattingEnabled = True
        Me.ListBox8.ItemHeight = 17
        Me.ListBox8.Items.AddRange(New Object() {"0 : Global Preset", "1 : Preset 001", "2 : Preset 002", "3 : Preset 003", "4 : Preset 004", "5 : Preset 005", "6 : Preset 006", "1 : Preset 007"})
        Me.ListBox8.Location = New System.Drawing.Point(538, 40)
        Me.ListBox8.Name = "ListBox8"
        Me.ListBox8.Size = New System.Drawing.Size(172, 293)
        Me.ListBox8.TabIndex = 6
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label12.Location = New System.Drawing.Point(45, 348)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(92, 15)
        Me.Label12.TabIndex = 40
        Me.Label12.Text = "Preset Title"
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Honeydew
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label13)
        Me.Panel14.Controls.Add(Me.TextBox4)
        Me.Panel14.Location = New System.Drawing.Point(32, 357)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(251, 45)
        Me.Panel14.TabIndex = 41
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(210, 17)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 12)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "0/16"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(9, 13)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(195, 21)
        Me.TextBox4.TabIndex = 0
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.Location = New System.Drawing.Point(280, 18)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(177, 19)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "Preset In the Song"
        '
        'ListBox9
        '
        Me.ListBox9.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ListBox9.FormattingEnabled = True
        Me.ListBox9.ItemHeight = 17
        Me.ListBox9.Items.AddRange(New Object() {"0 : Global Preset", "1 : Preset 001", "2 : Preset 002", "3 : Preset 003", "4 : Preset 004", "5 : Preset 005", "6 : Preset 006", "1 : Preset 007"})
        Me.ListBox9.Location = New System.Drawing.Point(285, 40)
        Me.ListBox9.Name = "ListBox9"
        Me.ListBox9.Size = New System.Drawing.Size(172, 293)
        Me.ListBox9.TabIndex = 6
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label15.Location = New System.Drawing.Point(67, 18)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 19)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "Songs"
        '
        'ListBox10
        '
        Me.ListBox10.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ListBox10.FormattingEnabled = True
        Me.ListBox10.ItemHeight = 17
        Me.ListBox10.Items.AddRange(New Object() {"0 : Global Preset", "1 : Preset 001", "2 : Preset 002", "3 : Preset 003", "4 : Preset 004", "5 : Preset 005", "6 : Preset 006", "1 : Preset 007"})
        Me.ListBox10.Location = New System.Drawing.Point(38, 40)
        Me.ListBox10.Name = "ListBox10"
        Me.ListBox10.Size = New System.Drawing.Size(163, 293)
        Me.ListBox10.TabIndex = 6
        '
        'Tim진행
        '
        Me.Tim진행.Interval = 800
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.ValidateNames = False
        '
        'btn_device
        '
        Me.btn_device.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_device.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_device.Location = New System.Drawing.Point(714, 65)
        Me.btn_device.Name = "btn_device"
        Me.btn_device.Size = New System.Drawing.Size(100, 19)
        Me.btn_device.TabIndex = 13
        Me.btn_device.Text = "Device Select"
        Me.btn_device.UseVisualStyleBackColor = True
        '
        'P_Device_select
        '
        Me.P_Device_select.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.P_Device_select.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P_Device_select.Controls.Add(Me.btn_midi_포트설정)
        Me.P_Device_select.Controls.Add(Me.Label88)
        Me.P_Device_select.Controls.Add(Me.com_midi_in)
        Me.P_Device_select.Controls.Add(Me.cmb_outputdevice)
        Me.P_Device_select.Controls.Add(Me.cmb_inputdevice)
        Me.P_Device_select.Controls.Add(Me.Label86)
        Me.P_Device_select.Controls.Add(Me.Label29)
        Me.P_Device_select.Location = New System.Drawing.Point(760, 3)
        Me.P_Device_select.Name = "P_Device_select"
        Me.P_Device_select.Size = New System.Drawing.Size(604, 173)
        Me.P_Device_select.TabIndex = 37
        Me.P_Device_select.Visible = False
        '
        'btn_midi_포트설정
        '
        Me.btn_midi_포트설정.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn_midi_포트설정.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.btn_midi_포트설정.Location = New System.Drawing.Point(221, 126)
        Me.btn_midi_포트설정.Name = "btn_midi_포트설정"
        Me.btn_midi_포트설정.Size = New System.Drawing.Size(137, 32)
        Me.btn_midi_포트설정.TabIndex = 21
        Me.btn_midi_포트설정.Text = "OK"
        Me.btn_midi_포트설정.UseVisualStyleBackColor = False
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label88.Location = New System.Drawing.Point(229, 20)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(119, 16)
        Me.Label88.TabIndex = 20
        Me.Label88.Text = "Device Select"
        '
        'com_midi_in
        '
        Me.com_midi_in.FormattingEnabled = True
        Me.com_midi_in.Location = New System.Drawing.Point(592, 76)
        Me.com_midi_in.Name = "com_midi_in"
        Me.com_midi_in.Size = New System.Drawing.Size(147, 40)
        Me.com_midi_in.TabIndex = 19
        Me.com_midi_in.Visible = False
        '
        'cmb_outputdevice
        '
        Me.cmb_outputdevice.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmb_outputdevice.FormattingEnabled = True
        Me.cmb_outputdevice.Location = New System.Drawing.Point(358, 73)
        Me.cmb_outputdevice.Name = "cmb_outputdevice"
        Me.cmb_outputdevice.Size = New System.Drawing.Size(222, 20)
        Me.cmb_outputdevice.TabIndex = 18
        '
        'cmb_inputdevice
        '
        Me.cmb_inputdevice.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.cmb_inputdevice.FormattingEnabled = True
        Me.cmb_inputdevice.Location = New System.Drawing.Point(66, 73)
        Me.cmb_inputdevice.Name = "cmb_inputdevice"
        Me.cmb_inputdevice.Size = New System.Drawing.Size(195, 20)
        Me.cmb_inputdevice.TabIndex = 17
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label86.Location = New System.Drawing.Point(305, 76)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(41, 12)
        Me.Label86.TabIndex = 15
        Me.Label86.Text = "Output"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label29.Location = New System.Drawing.Point(23, 76)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(32, 12)
        Me.Label29.TabIndex = 16
        Me.Label29.Text = "Input"
        '
        'BankCopy
        '
        Me.BankCopy.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PresetCopyToToolStripMenuItem})
        Me.BankCopy.Name = "ContextMenuStrip1"
        Me.BankCopy.Size = New System.Drawing.Size(160, 26)
        '
        'PresetCopyToToolStripMenuItem
        '
        Me.PresetCopyToToolStripMenuItem.Name = "PresetCopyToToolStripMenuItem"
        Me.PresetCopyToToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.PresetCopyToToolStripMenuItem.Text = "Preset Copy To "
        '
        'SongCopy
        '
        Me.SongCopy.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.SongCopy.Name = "ContextMenuStrip1"
        Me.SongCopy.Size = New System.Drawing.Size(160, 26)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.ToolStripMenuItem1.Text = "Preset Copy To "
        '
        'Effect_tooltip
        '
        Me.Effect_tooltip.ToolTipTitle = "Effect_name"
        '
        'Btn_read
        '
        Me.Btn_read.BackColor = System.Drawing.Color.Transparent
        Me.Btn_read.BackgroundImage = My.Resources.Resources.btn_Receive
        Me.Btn_read.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Btn_read.Location = New System.Drawing.Point(11, 8)
        Me.Btn_read.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Btn_read.Name = "Btn_read"
        Me.Btn_read.Size = New System.Drawing.Size(175, 48)
        Me.Btn_read.TabIndex = 8
        Me.Btn_read.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.BackgroundImage = My.Resources.Resources.btn_close
        Me.Button5.Location = New System.Drawing.Point(681, 514)
        Me.Button5.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(129, 44)
        Me.Button5.TabIndex = 7
        Me.Button5.UseVisualStyleBackColor = False
        '
        'btn_save_as
        '
        Me.btn_save_as.BackColor = System.Drawing.Color.Transparent
        Me.btn_save_as.BackgroundImage = My.Resources.Resources.btn_SaveAs
        Me.btn_save_as.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn_save_as.Enabled = False
        Me.btn_save_as.Location = New System.Drawing.Point(519, 514)
        Me.btn_save_as.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btn_save_as.Name = "btn_save_as"
        Me.btn_save_as.Size = New System.Drawing.Size(131, 44)
        Me.btn_save_as.TabIndex = 7
        Me.btn_save_as.UseVisualStyleBackColor = False
        '
        'Btn_send
        '
        Me.Btn_send.BackColor = System.Drawing.Color.Transparent
        Me.Btn_send.BackgroundImage = My.Resources.Resources.btn_Send
        Me.Btn_send.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Btn_send.Enabled = False
        Me.Btn_send.Location = New System.Drawing.Point(640, 8)
        Me.Btn_send.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Btn_send.Name = "Btn_send"
        Me.Btn_send.Size = New System.Drawing.Size(175, 48)
        Me.Btn_send.TabIndex = 8
        Me.Btn_send.UseVisualStyleBackColor = False
        '
        'Btn_Open
        '
        Me.Btn_Open.BackColor = System.Drawing.Color.Transparent
        Me.Btn_Open.BackgroundImage = My.Resources.Resources.btn_open
        Me.Btn_Open.Location = New System.Drawing.Point(171, 514)
        Me.Btn_Open.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Btn_Open.Name = "Btn_Open"
        Me.Btn_Open.Size = New System.Drawing.Size(129, 44)
        Me.Btn_Open.TabIndex = 7
        Me.Btn_Open.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.BackgroundImage = My.Resources.Resources.btn_stop
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button1.Location = New System.Drawing.Point(13, 514)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(129, 44)
        Me.Button1.TabIndex = 7
        Me.Button1.UseVisualStyleBackColor = False
        '
        'lab설정
        '
        Me.lab설정.BackColor = System.Drawing.Color.Transparent
        Me.lab설정.Font = New System.Drawing.Font("굴림", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lab설정.Image = My.Resources.Resources.title1
        Me.lab설정.Location = New System.Drawing.Point(195, 3)
        Me.lab설정.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.lab설정.Name = "lab설정"
        Me.lab설정.Size = New System.Drawing.Size(419, 57)
        Me.lab설정.TabIndex = 0
        Me.lab설정.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frm_MK4_01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(19.0!, 32.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(824, 562)
        Me.Controls.Add(Me.P_Device_select)
        Me.Controls.Add(Me.btn_device)
        Me.Controls.Add(Me.P_진행)
        Me.Controls.Add(Me.tab_메인)
        Me.Controls.Add(Me.Btn_read)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.btn_save_as)
        Me.Controls.Add(Me.Btn_send)
        Me.Controls.Add(Me.Btn_Open)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lab설정)
        Me.Font = New System.Drawing.Font("굴림", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Margin = New System.Windows.Forms.Padding(8)
        Me.Name = "frm_MK4_01"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EFX 62M EDIT 2016"
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.P_진행.ResumeLayout(False)
        Me.P_진행.PerformLayout()
        Me.tab_메인.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.Dump.ResumeLayout(False)
        Me.Dump.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.P_Device_select.ResumeLayout(False)
        Me.P_Device_select.PerformLayout()
        Me.BankCopy.ResumeLayout(False)
        Me.SongCopy.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
