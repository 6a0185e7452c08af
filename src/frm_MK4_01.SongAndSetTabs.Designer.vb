Partial Class frm_MK4_01
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmb_pc6_number As System.Windows.Forms.ComboBox

    Friend WithEvents Label77 As System.Windows.Forms.Label

    Friend WithEvents Label75 As System.Windows.Forms.Label

    Friend WithEvents Label73 As System.Windows.Forms.Label

    Friend WithEvents Label76 As System.Windows.Forms.Label

    Friend WithEvents Label74 As System.Windows.Forms.Label

    Friend WithEvents LA_ef_18 As System.Windows.Forms.Label

    Friend WithEvents LA_ef_20 As System.Windows.Forms.Label

    Friend WithEvents LA_ef_16 As System.Windows.Forms.Label

    Friend WithEvents LA_ef_21 As System.Windows.Forms.Label

    Friend WithEvents LA_ef_17 As System.Windows.Forms.Label

    Friend WithEvents LA_ef_19 As System.Windows.Forms.Label

    Friend WithEvents LA_ef_22 As System.Windows.Forms.Label

    Friend WithEvents Label85 As System.Windows.Forms.Label

    Friend WithEvents Panel13 As System.Windows.Forms.Panel

    Friend WithEvents lab입력갯수 As System.Windows.Forms.Label

    Friend WithEvents txt_preset_title As System.Windows.Forms.TextBox

    Friend WithEvents Label4 As System.Windows.Forms.Label

    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    Friend WithEvents S입력갯수 As System.Windows.Forms.Label

    Friend WithEvents txt_song_title As System.Windows.Forms.TextBox

    Friend WithEvents Label3 As System.Windows.Forms.Label

    Friend WithEvents list_available_preset As System.Windows.Forms.ListBox

    Friend WithEvents Label2 As System.Windows.Forms.Label

    Friend WithEvents List_Preset_in_song As System.Windows.Forms.ListBox

    Friend WithEvents Label1 As System.Windows.Forms.Label

    Friend WithEvents list_songs As System.Windows.Forms.ListBox

    Friend WithEvents Label16 As System.Windows.Forms.Label

    Friend WithEvents list_available_songs As System.Windows.Forms.ListBox

    Friend WithEvents Label17 As System.Windows.Forms.Label

    Friend WithEvents list_song_set_list As System.Windows.Forms.ListBox

    Friend WithEvents Label87 As System.Windows.Forms.Label

    Friend WithEvents list_Set_list As System.Windows.Forms.ListBox

    Friend WithEvents Label6 As System.Windows.Forms.Label

    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox

    Friend WithEvents Label7 As System.Windows.Forms.Label

    Friend WithEvents Panel2 As System.Windows.Forms.Panel

    Friend WithEvents Label8 As System.Windows.Forms.Label

    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox

    Friend WithEvents Label9 As System.Windows.Forms.Label

    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox

    Friend WithEvents Label10 As System.Windows.Forms.Label

    Friend WithEvents ListBox7 As System.Windows.Forms.ListBox

    Friend WithEvents Label11 As System.Windows.Forms.Label

    Friend WithEvents ListBox8 As System.Windows.Forms.ListBox

    Friend WithEvents Label12 As System.Windows.Forms.Label

    Friend WithEvents Panel14 As System.Windows.Forms.Panel

    Friend WithEvents Label13 As System.Windows.Forms.Label

    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox

    Friend WithEvents Label14 As System.Windows.Forms.Label

    Friend WithEvents ListBox9 As System.Windows.Forms.ListBox

    Friend WithEvents Label15 As System.Windows.Forms.Label

    Friend WithEvents ListBox10 As System.Windows.Forms.ListBox

    Friend WithEvents Bank값 As System.Windows.Forms.Label

    Friend WithEvents lab_09 As System.Windows.Forms.Label

    Friend WithEvents lab_08 As System.Windows.Forms.Label

    Friend WithEvents btn송리스트초기화 As System.Windows.Forms.Button

    Friend WithEvents lab_select_preset_name As System.Windows.Forms.Label

    Friend WithEvents P_진행 As System.Windows.Forms.Panel

    Friend WithEvents pro진행율 As System.Windows.Forms.ProgressBar

    Friend WithEvents Tim진행 As System.Windows.Forms.Timer

    Friend WithEvents lab진행율 As System.Windows.Forms.Label

    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

    Friend WithEvents btn_device As System.Windows.Forms.Button

    Friend WithEvents P_Device_select As System.Windows.Forms.Panel


End Class
