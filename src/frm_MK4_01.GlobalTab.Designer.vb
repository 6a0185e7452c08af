Partial Class frm_MK4_01
    Inherits System.Windows.Forms.Form
#Region "Windows 폼 디자이너에 필요한 코드입니다."

    Friend WithEvents lab설정 As System.Windows.Forms.Label
    Friend WithEvents lab_ver As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Btn_Open As System.Windows.Forms.Button
    Friend WithEvents btn_save_as As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents OpenFileD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Btn_send As System.Windows.Forms.Button
    Friend WithEvents Btn_read As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents tab_메인 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Cmb_midi_out As System.Windows.Forms.ComboBox
    Friend WithEvents lab_midi_out As System.Windows.Forms.Label
    Friend WithEvents CMB_receive_channel As System.Windows.Forms.ComboBox
    Friend WithEvents lab_midi_receive_ch As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents cmb_PC_Number As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_PC_List As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents CMB_XPDL_global_min_v As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents CMB_control_on_v As System.Windows.Forms.ComboBox
    Friend WithEvents CMB_XPDL_global_max_v As System.Windows.Forms.ComboBox
    Friend WithEvents CMB_control_off_v As System.Windows.Forms.ComboBox
    Friend WithEvents CMB_XPDL_global_number As System.Windows.Forms.ComboBox
    Friend WithEvents CMB_CC_Number As System.Windows.Forms.ComboBox
    Friend WithEvents CMB_XPDL_global_channel As System.Windows.Forms.ComboBox
    Friend WithEvents CMB_CC_channel As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents CMB_CC_List As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lab_CMB_CC_channel As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents CMB_Util_Lick_less As System.Windows.Forms.ComboBox
    Friend WithEvents CMB_Util_operate_Mode As System.Windows.Forms.ComboBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents CMB_Util_IA_max_page As System.Windows.Forms.ComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
#End Region

End Class
