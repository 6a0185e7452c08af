Partial Public Class frm_MK4_01
    Inherits System.Windows.Forms.Form

    '-------------------------------------------------------------------------------
    'mFRM_시작.vb
    '-------------------------------------------------------------------------------
    Private Sub frm_MK4_01_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub
    Private Sub frm_시작_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Blanks every slot, 0 to 100, of both port-name arrays so that names from an earlier scan
        ' cannot linger. The loop's last index must match the arrays' upper bound of 100.
        Dim k As Integer
        k = 0
        Do
            GB_MIDI_Input(k) = "" : GB_MIDI_Output(k) = "" : k = k + 1
        Loop Until k > 100

        cmb_inputdevice.Items.Clear()
        cmb_outputdevice.Items.Clear()

        ' These two calls matter for the arrays they fill, not for the combos. Both combos are
        ' cleared again just below and refilled from GB_MIDI_Input and GB_MIDI_Output, with "None"
        ' at index 0.
        MidiInputDeviceComboSet(cmb_inputdevice)
        MidiOutputDeviceComboSet(cmb_outputdevice)
        Dim k1 As Integer
        cmb_inputdevice.Items.Clear()
        cmb_outputdevice.Items.Clear()
        cmb_inputdevice.Items.Add("None")
        cmb_outputdevice.Items.Add("None")
        ' Only slots 0 to 50 are looked at, and blank slots are skipped. With no gaps, the port at
        ' array index k appears at combo index k+1.
        k1 = 0
        Do
            If Trim$(GB_MIDI_Input(k1)) <> "" Then cmb_inputdevice.Items.Add(GB_MIDI_Input(k1))
            If Trim$(GB_MIDI_Output(k1)) <> "" Then cmb_outputdevice.Items.Add(GB_MIDI_Output(k1))
            k1 = k1 + 1
        Loop Until k1 > 50


        '기본적으로 럭셀버스 드라이버가 설치되어 있으면 바로 연결
        If cmb_inputdevice.Items.Count > 1 And cmb_outputdevice.Items.Count > 1 Then '럭셀버스 드라이버가 2채널로 되어 있슴
            ' Index 1 is the first real port. When only an input exists, output Items(0) is
            ' "None", which MidiDeviceNameSet ignores, so the output port stays as it was.
            MidiDeviceNameSet(cmb_inputdevice.Items(1), cmb_outputdevice.Items(1))
        ElseIf (cmb_inputdevice.Items.Count > 1) Then
            MidiDeviceNameSet(cmb_inputdevice.Items(1), cmb_outputdevice.Items(0))
        End If


        P_진행.Top = 233 : P_진행.Left = 229
        P_진행.BringToFront()
        P_Device_select.Top = 192 : P_Device_select.Left = 100
        ' Loads the saved port names from Device.dat into PS_input_Device and PS_Output_Device.
        ' The call on the next line then overrides the automatic pick above, but only for a name
        ' that matches a present port.
        Device선택하기()
        cmb_outputdevice.Text = PS_Output_Device : cmb_inputdevice.Text = PS_input_Device

        MidiDeviceNameSet(PS_input_Device, PS_Output_Device)
        ' Both combos end up showing "None", their first entry, whichever ports the module now
        ' holds.
        cmb_inputdevice.Text = cmb_inputdevice.Items(0)
        cmb_outputdevice.Text = cmb_outputdevice.Items(0)

        Me.Text = "2016. V2.0.05   user@example.com MIDERO"

        ' This must be built before 버턴초기화 runs, because that method unchecks every entry of PB_선택.
        PB_선택 = New CheckBox() {PreSet_00, PreSet_01, PreSet_02, PreSet_03, PreSet_04, PreSet_05, PreSet_06,
                                  PreSet_07, PreSet_08, PreSet_09, PreSet_10, PreSet_11, PreSet_12, PreSet_13,
                                  PreSet_14, PreSet_15, PreSet_16, PreSet_17, PreSet_18, PreSet_19, PreSet_20,
                                  PreSet_21, PreSet_22}

        ' Has 23 entries, 0 to 22, one per effect slot. Index 0 and 9 to 14 are Nothing, so any
        ' use must check for Nothing first, as Effect_이름읽어오기 does.
        LAB_Effectname = New Label() {Nothing, LA_ef_01, LA_ef_02, LA_ef_03, LA_ef_04, LA_ef_05, LA_ef_06, LA_ef_07, LA_ef_08,
                                      Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                      LA_ef_15, LA_ef_16, LA_ef_17, LA_ef_18, LA_ef_19, LA_ef_20, LA_ef_21, LA_ef_22}

        버턴초기화()

        ' For rows 0 to 15, columns 1 to 4 hold bits 0 to 3 of the row number, and column 0 is
        ' always 0. For example, row 13 (binary 1101) has 1 in columns 1, 3 and 4.
        PI_Bit(0, 0) = 0 : PI_Bit(0, 1) = 0 : PI_Bit(0, 2) = 0 : PI_Bit(0, 3) = 0 : PI_Bit(0, 4) = 0
        PI_Bit(1, 0) = 0 : PI_Bit(1, 1) = 1 : PI_Bit(1, 2) = 0 : PI_Bit(1, 3) = 0 : PI_Bit(1, 4) = 0
        PI_Bit(2, 0) = 0 : PI_Bit(2, 1) = 0 : PI_Bit(2, 2) = 1 : PI_Bit(2, 3) = 0 : PI_Bit(2, 4) = 0
        PI_Bit(3, 0) = 0 : PI_Bit(3, 1) = 1 : PI_Bit(3, 2) = 1 : PI_Bit(3, 3) = 0 : PI_Bit(3, 4) = 0
        PI_Bit(4, 0) = 0 : PI_Bit(4, 1) = 0 : PI_Bit(4, 2) = 0 : PI_Bit(4, 3) = 1 : PI_Bit(4, 4) = 0
        PI_Bit(5, 0) = 0 : PI_Bit(5, 1) = 1 : PI_Bit(5, 2) = 0 : PI_Bit(5, 3) = 1 : PI_Bit(5, 4) = 0
        PI_Bit(6, 0) = 0 : PI_Bit(6, 1) = 0 : PI_Bit(6, 2) = 1 : PI_Bit(6, 3) = 1 : PI_Bit(6, 4) = 0
        PI_Bit(7, 0) = 0 : PI_Bit(7, 1) = 1 : PI_Bit(7, 2) = 1 : PI_Bit(7, 3) = 1 : PI_Bit(7, 4) = 0
        PI_Bit(8, 0) = 0 : PI_Bit(8, 1) = 0 : PI_Bit(8, 2) = 0 : PI_Bit(8, 3) = 0 : PI_Bit(8, 4) = 1
        PI_Bit(9, 0) = 0 : PI_Bit(9, 1) = 1 : PI_Bit(9, 2) = 0 : PI_Bit(9, 3) = 0 : PI_Bit(9, 4) = 1
        PI_Bit(10, 0) = 0 : PI_Bit(10, 1) = 0 : PI_Bit(10, 2) = 1 : PI_Bit(10, 3) = 0 : PI_Bit(10, 4) = 1
        PI_Bit(11, 0) = 0 : PI_Bit(11, 1) = 1 : PI_Bit(11, 2) = 1 : PI_Bit(11, 3) = 0 : PI_Bit(11, 4) = 1
        PI_Bit(12, 0) = 0 : PI_Bit(12, 1) = 0 : PI_Bit(12, 2) = 0 : PI_Bit(12, 3) = 1 : PI_Bit(12, 4) = 1
        PI_Bit(13, 0) = 0 : PI_Bit(13, 1) = 1 : PI_Bit(13, 2) = 0 : PI_Bit(13, 3) = 1 : PI_Bit(13, 4) = 1
        PI_Bit(14, 0) = 0 : PI_Bit(14, 1) = 0 : PI_Bit(14, 2) = 1 : PI_Bit(14, 3) = 1 : PI_Bit(14, 4) = 1
        PI_Bit(15, 0) = 0 : PI_Bit(15, 1) = 1 : PI_Bit(15, 2) = 1 : PI_Bit(15, 3) = 1 : PI_Bit(15, 4) = 1


        ' Zeroes banks 0 to 365 and indexes 0 to 74 of each, so GI_Bank_date must be dimensioned
        ' to at least (365, 74) or this loop throws.
        Dim iCount As Integer = 0, iCount1 As Integer
        iCount = 0
        Do
            iCount1 = 0
            Do
                GI_Bank_date(iCount, iCount1) = 0
                iCount1 = iCount1 + 1
            Loop Until iCount1 > 74
            iCount = iCount + 1
        Loop Until iCount > 365

        PB_기본폼이정렬이되었는가 = True

        ' Removing the DUMP page leaves the four pages that the startup test expects by title.
        tab_메인.Controls.Remove(tab_메인.TabPages("DUMP"))
    End Sub
    ''' <summary>
    ''' Writes slots 1 to 28 as alternating name and description fields, in the order Effect_이름읽어오기
    ''' reads them back. File number 1 is shared by every file method here, so none of them may run
    ''' while another holds it open.
    ''' </summary>
    Sub Effect_이름저장하기()

        Dim i As Integer
        Dim strname As Object

        Try
            FileOpen(1, My.Application.Info.DirectoryPath & "\Effect.dat", OpenMode.Output)  ' 파일을 연다.
            i = 1
            Do
                strname = PS_Effect_name(i)
                Write(1, strname)
                strname = PS_Effect_설명(i)
                Write(1, strname)
                i = i + 1
            Loop Until i > 28
            FileClose(1)

        Catch ex As Exception
            ' Closing here frees file number 1 even after a failure partway through, in which case
            ' the file may hold only the first slots.
            FileClose(1)
            MsgBox("Cannot write file to disk. Original error: " & ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' An empty field leaves that slot's current value. A missing or short file ends in the silent
    ''' Catch, and the slots already read are kept.
    ''' </summary>
    Sub Effect_이름읽어오기()

        Dim i As Integer
        Dim strnames As String = ""
        Dim strname설명 As String = ""

        i = 0

        Try
            FileOpen(1, My.Application.Info.DirectoryPath & "\Effect.dat", OpenMode.Input)  ' 파일을 연다.
            i = 1
            Do
                Input(1, strnames)
                Input(1, strname설명)
                ' Slot i's label is LAB_Effectname(i); slots 9 to 14 and 23 to 28 have none.
                If strnames <> "" Then PS_Effect_name(i) = strnames : If i <= 22 AndAlso LAB_Effectname(i) IsNot Nothing Then LAB_Effectname(i).Text = strnames
                If strname설명 <> "" Then PS_Effect_설명(i) = strname설명
                i = i + 1
            Loop Until i > 28
            FileClose(1)

        Catch ex As Exception
            FileClose(1)
        End Try

    End Sub
    ''' <summary>
    ''' With On Error Resume Next, a missing Device.dat makes every line fail quietly, leaving both
    ''' PS_ device fields unchanged.
    ''' </summary>
    Sub Device선택하기()
        On Error Resume Next
        FileOpen(1, My.Application.Info.DirectoryPath & "\Device.dat", OpenMode.Input)  ' 파일을 연다.
        Input(1, PS_input_Device)
        Input(1, PS_Output_Device)
        FileClose(1)
    End Sub
    Sub 버턴초기화()
        ' Item index = stored value, as the readers and handlers in frm_MK4_01.Settings.vb take them.
        Dim k As Integer
        Dim S_값(127) As Object

        Cmb_midi_out.Items.AddRange(New Object() {"OUT", "Thru"})
        ' Channel combos hold "1" to "16" at indexes 0 to 15, so each index is one below its
        ' channel. CMB_receive_channel then adds "OMNI" at index 16.
        For k = 1 To 16
            CMB_receive_channel.Items.Add(CStr(k))
            CMB_CC_channel.Items.Add(CStr(k))
            cmb_Xpdl_channel.Items.Add(CStr(k))
        Next
        CMB_receive_channel.Items.Add("OMNI")

        ' One shared array of "0" to "127" is added to every value combo, so selecting index 90
        ' shows "90".
        For k = 0 To 127
            S_값(k) = CStr(k)
        Next
        For Each cmb As ComboBox In New ComboBox() {CMB_CC_Number, CMB_control_on_v, CMB_control_off_v, CMB_XPDL_global_number,
                                                    CMB_XPDL_global_max_v, CMB_XPDL_global_min_v, cmb_pc1_number, cmb_pc2_number,
                                                    cmb_pc3_number, cmb_pc4_number, cmb_pc5_number, cmb_pc6_number, cmb_Xpdl_number,
                                                    cmb_Xpdl_Max_value, cmb_Xpdl_Min_value, cmb_Xpdl_Begin_value}
            cmb.Items.AddRange(S_값)
        Next

        ' Set 1 to Set 9 are banks 350 to 358.
        For k = 1 To 9
            list_Set_list.Items.Add("Set " & CStr(k))
        Next

        ' Relies on PB_선택 having been built in the Load handler; called earlier, this loop would
        ' fail.
        For k = 0 To 22
            PB_선택(k).Checked = False
        Next
    End Sub
    ''' <summary>
    ''' Puts the off and on values at the two ends of the 0 to 127 range.
    ''' </summary>
    Sub 화면초기화()
        CMB_control_off_v.Text = "0"
        CMB_control_on_v.Text = "127"
    End Sub
    ''' <summary>
    ''' The caller's version string must parse as a Version, or the check ends in the upgrade-failed
    ''' message.
    ''' </summary>
    Sub pCheckUpgrade(ByVal s현재버젼 As String)

        HttpAutoUpgrade("http://update.example/update/EFXLITE_62M/EFXLITE_62M.ver", "EFXLITE_62M.ver", _
                       "http://update.example/update/EFXLITE_62M/EFXLITE_62M.exe", "EFXLITE_62M.exe", s현재버젼)

    End Sub

End Class
