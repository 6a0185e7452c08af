' Loads a chosen file through openfile자료읽기 into the shared GI_Bank_date table, then copies table
' values into the form's combo boxes and lists, and writes each combo change back. Rows 359 to 364
' hold global settings, rows 251 to 349 hold the 99 songs, and preset rows are chosen from
' List_preset. Most values sit in two adjacent columns, high nibble then low nibble, read back as
' high*16+low. 기본화면setting fills the controls after a file is opened, while each
' SelectedIndexChanged handler stores one control's index. Every writer first sets the shared
' GI_현재선택_Preset_No to its row and then indexes with it, so that field always holds the row of the
' last write.
Imports System.IO

Partial Public Class frm_MK4_01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the chosen file only to confirm it can be opened, closes it, then passes the path to
    ''' openfile자료읽기. Whatever the dialog returns, the form is then refreshed from the table and the
    ''' first tab and first preset are selected, so cancelling also redraws the current table
    ''' contents.
    ''' </summary>
    Private Sub Btn_Open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Open.Click


        ' Declared outside the Try so that Finally can close it if OpenFile succeeded but a later
        ' step threw.
        Dim myStream As Stream = Nothing

        Dim openFileDialog1 As New OpenFileDialog()

        openFileDialog1.InitialDirectory = My.Application.Info.DirectoryPath ' 폴더지정
        openFileDialog1.Filter = "syx files (*.syx)|*.syx|All files (*.*)|*.*" '필터
        ' FilterIndex is 1-based, so 2 selects "All files (*.*)" rather than the syx filter.
        openFileDialog1.FilterIndex = 2 ' 디폴트필터
        openFileDialog1.RestoreDirectory = True ' 사용자가 변경한 현재 디렉터리에 대한 원래 디렉터리를 검색하기 전에 복원 할 것인지 여부를 나타내는 값을 얻거나 설정

        If openFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            Try
                myStream = openFileDialog1.OpenFile()
                If Not (myStream Is Nothing) Then

                    ' The stream is closed before reading so openfile자료읽기 can open the same path
                    ' itself; the second Close in Finally is allowed on an already closed stream.
                    myStream.Close()

                    ' 여기서 화일 읽어

                    Dim path As String = openFileDialog1.FileName

                    '해당화일을 읽어서
                    openfile자료읽기(path)

                End If

            Catch Ex As Exception
                ' Any failure in opening or in openfile자료읽기 ends up here, and the refresh below
                ' still runs on whatever the table then holds.
                MessageBox.Show("Cannot read file from disk. Original error: " & Ex.Message)
            Finally
                ' Check this again, since we need to make sure we didn't throw an exception on open.
                If (myStream IsNot Nothing) Then
                    myStream.Close()
                End If
            End Try
        End If

        ' Runs after the dialog whether or not a file was loaded.
        txt_preset_title.Text = ""

        기본화면setting()

        tab_메인.SelectedIndex = 0

        List_preset.SelectedIndex = 0

    End Sub

    Private Sub bank채널_SelectedIndexChanged(sender As Object, e As EventArgs)
        On Error Resume Next

    End Sub

    Private Sub OpenFileD_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileD.FileOk

    End Sub

    ''' <summary>
    ''' Fills every settings control from the table. Under On Error Resume Next a failing statement,
    ''' such as an Items index past the end when the table holds an out-of-range value, is skipped
    ''' and loading goes on with the next one. Setting a combo's Text to one of its items changes
    ''' its selection, which can fire the matching writer further down and store that selection
    ''' again.
    ''' </summary>
    Public Sub 기본화면setting()
        On Error Resume Next
        Dim lb_temp As Integer = 0
        Dim ln_temp As Integer = 0

        '################################################################################
        'Bank Change -Midi CH-No  
        lb_temp = GI_Bank_date(359, 10)
        ln_temp = GI_Bank_date(359, 11)

        ' Row 359 columns 10/11 hold the MIDI out mode; for example high 0 and low 1 give item 1.
        Cmb_midi_out.Text = Cmb_midi_out.Items(lb_temp * 16 + ln_temp)
        '################################################################################
        'Bank Change - receive CH-No

        lb_temp = GI_Bank_date(359, 12)
        ln_temp = GI_Bank_date(359, 13)

        ' A high nibble of 1 means the 17th item (index 16), which the writer stores as 1/0, so
        ' the low nibble is ignored then; otherwise the low nibble alone is the index, 0 to 15.
        If lb_temp = 1 Then
            ln_temp = 16 ' vlaue =1 Change 17 
        Else
            ln_temp = GI_Bank_date(359, 13)
        End If

        CMB_receive_channel.Text = CMB_receive_channel.Items(ln_temp)

        '################################################################################
        cmb_PC_List.Text = "PC1"

        ' Only the low column 15 of PC slot 1 is read here and shown as the number plus one;
        ' program_change_channeL설정 then sets the combo by index from the same column.
        cmb_PC_Number.Text = GI_Bank_date(359, 15) + 1

        program_change_channeL설정()

        ' CC slot 0 is shown first; later changes to CMB_CC_List call CMB_Control_change설정하기 with
        ' the chosen slot.
        CMB_CC_List.Text = "CC 1"
        CMB_Control_change설정하기(0)

        XPDL세팅()

        utility세팅()

        ' Starting at 0 refreshes all four switch combos.
        F스위치세팅하기(0)
        해당악기설정하기(0)
        '*********************************************************
        'Preset List 
        Preset이름읽어오기()

        ' The preset list must be loaded before the BankCopy loop below, which reads
        ' List_preset.Items.
        List_preset.SelectedIndex = 0

        '####################################################################

        song리스트읽어오기()

        ' song리스트읽어오기 must already have run, as the SongCopy loop reads list_songs.Items 0 to 98.
        list_songs.SelectedIndex = 0

        선택된songs의_내용보여주기(0)

        '################################################################################
        ' set list내용보여주기
        '################################################################################
        list_Set_list.SelectedIndex = 0

        선택된Set의_내용보여주기(PI_선택된_set_list_번호)


        'Copy용 프리셋 리스트........................
        BankCopy.Items.Clear()
        SongCopy.Items.Clear()

        ' The bound is inclusive, so List_preset needs PI_Bank_COUNT+1 items; for any missing item
        ' the Add fails and is skipped under On Error Resume Next.
        For I_Temp As Integer = 0 To PI_Bank_COUNT
            BankCopy.Items.Add("Copy To " & List_preset.Items(I_Temp))
        Next

        ' Copy songs List..............
        For I_Temp As Integer = 0 To 98
            SongCopy.Items.Add("Copy To " & list_songs.Items(I_Temp))
        Next



    End Sub

    'Program Change
    Private Sub cmb_PC_List_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_PC_List.SelectedIndexChanged

        program_change_channeL설정()

    End Sub


    ''' <summary>
    ''' PC slot n reads row 359 column 15+2n, the low half of the pair its writer fills; PC2 (index
    ''' 1) reads column 17. The Items.Count check avoids indexing an empty number combo.
    ''' </summary>
    Public Sub program_change_channeL설정()
        Dim ln_temp As Integer
        Dim lb_temp As Integer

        ln_temp = cmb_PC_List.SelectedIndex
        lb_temp = GI_Bank_date(359, 15 + ln_temp * 2)

        If cmb_PC_Number.Items.Count > 0 Then

            cmb_PC_Number.Text = cmb_PC_Number.Items(lb_temp)

        End If

    End Sub

    'Con-tol change
    Private Sub CMB_CC_List_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMB_CC_List.SelectedIndexChanged
        ' The flag is set elsewhere; until it is True, changing the CC slot does not reload the
        ' slot's controls.
        If PB_기본폼이정렬이되었는가 = False Then Exit Sub

        Dim I_해당CC번호 As Integer = CMB_CC_List.SelectedIndex

        CMB_Control_change설정하기(I_해당CC번호)

    End Sub

    ''' <summary>
    ''' The XPDL global values are the pair at columns 42/43 in rows 360 to 363, for channel,
    ''' number, max and min; the CC slots use the same rows from column 10 upward.
    ''' </summary>
    Public Sub XPDL세팅()
        Dim lb_temp As Integer = 0
        Dim ln_temp As Integer = 0

        lb_temp = GI_Bank_date(360, 42)
        ln_temp = GI_Bank_date(360, 43)

        ' For example high 1 and low 2 select item 18.
        CMB_XPDL_global_channel.Text = CMB_XPDL_global_channel.Items(lb_temp * 16 + ln_temp)

        lb_temp = GI_Bank_date(361, 42)
        ln_temp = GI_Bank_date(361, 43)

        CMB_XPDL_global_number.Text = CMB_XPDL_global_number.Items(lb_temp * 16 + ln_temp)

        lb_temp = GI_Bank_date(362, 42)
        ln_temp = GI_Bank_date(362, 43)

        CMB_XPDL_global_max_v.Text = CMB_XPDL_global_max_v.Items(lb_temp * 16 + ln_temp)

        lb_temp = GI_Bank_date(363, 42)
        ln_temp = GI_Bank_date(363, 43)

        CMB_XPDL_global_min_v.Text = CMB_XPDL_global_min_v.Items(lb_temp * 16 + ln_temp)
    End Sub

    ''' <summary>
    ''' CC slot n uses columns 10+2n and 11+2n of rows 360 (channel), 361 (number), 362 (on value)
    ''' and 363 (off value); slot 2 reads columns 14/15. The last three combos are skipped while
    ''' empty, but the channel combo is indexed without that check.
    ''' </summary>
    Public Sub CMB_Control_change설정하기(ByVal I_해당CC번호 As Integer)
        Dim lb_temp As Integer = 0
        Dim ln_temp As Integer = 0

        lb_temp = GI_Bank_date(360, 10 + I_해당CC번호 * 2)
        ln_temp = GI_Bank_date(360, 11 + I_해당CC번호 * 2)

        CMB_CC_channel.Text = CMB_CC_channel.Items(lb_temp * 16 + ln_temp)

        lb_temp = GI_Bank_date(361, 10 + I_해당CC번호 * 2)
        ln_temp = GI_Bank_date(361, 11 + I_해당CC번호 * 2)

        If CMB_CC_Number.Items.Count > 0 Then
            CMB_CC_Number.Text = CMB_CC_Number.Items(lb_temp * 16 + ln_temp)
        End If

        lb_temp = GI_Bank_date(362, 10 + I_해당CC번호 * 2)
        ln_temp = GI_Bank_date(362, 11 + I_해당CC번호 * 2)

        If CMB_control_on_v.Items.Count > 0 Then
            CMB_control_on_v.Text = CMB_control_on_v.Items(lb_temp * 16 + ln_temp)
        End If

        lb_temp = GI_Bank_date(363, 10 + I_해당CC번호 * 2)
        ln_temp = GI_Bank_date(363, 11 + I_해당CC번호 * 2)

        If CMB_control_off_v.Items.Count > 0 Then
            CMB_control_off_v.Text = CMB_control_off_v.Items(lb_temp * 16 + ln_temp)

        End If
    End Sub

    ''' <summary>
    ''' Row 364 holds the utility settings: operate mode at 10/11, the pairs at 12/13 and 14/15, and
    ''' the switch byte at 16/17.
    ''' </summary>
    Public Sub utility세팅()
        Dim lb_temp As Integer = 0
        Dim ln_temp As Integer = 0

        lb_temp = GI_Bank_date(364, 10)
        ln_temp = GI_Bank_date(364, 11)

        ' Values 0 to 10 map to Preset, Song and Set 1 to Set 9; any other value leaves the
        ' combo's text as it was.
        Select Case lb_temp * 16 + ln_temp
            Case 0
                CMB_Util_operate_Mode.Text = "Preset"

            Case 1
                CMB_Util_operate_Mode.Text = "Song"

            Case 2
                CMB_Util_operate_Mode.Text = "Set 1"
            Case 3
                CMB_Util_operate_Mode.Text = "Set 2"
            Case 4
                CMB_Util_operate_Mode.Text = "Set 3"
            Case 5
                CMB_Util_operate_Mode.Text = "Set 4"
            Case 6
                CMB_Util_operate_Mode.Text = "Set 5"
            Case 7
                CMB_Util_operate_Mode.Text = "Set 6"
            Case 8
                CMB_Util_operate_Mode.Text = "Set 7"
            Case 9
                CMB_Util_operate_Mode.Text = "Set 8"
            Case 10
                CMB_Util_operate_Mode.Text = "Set 9"

        End Select
        lb_temp = GI_Bank_date(364, 12)
        ln_temp = GI_Bank_date(364, 13)

        CMB_Util_Lick_less.Text = CMB_Util_Lick_less.Items(lb_temp * 16 + ln_temp)

        '****************************************
        lb_temp = GI_Bank_date(364, 14)
        ln_temp = GI_Bank_date(364, 15)

        CMB_Util_IA_max_page.Text = CMB_Util_IA_max_page.Items(lb_temp * 16 + ln_temp)

    End Sub

    Public Sub F스위치세팅하기(ByVal I As Integer)
        ' The switch types are one value in row 364, column 17: bits 1 to 4 of PI_Bit are L5, L6,
        ' F7 and F8, set for "Momentary" (item 1). Switches I to 3 are shown.
        Dim CMB_스위치 As ComboBox() = {CMB_L5, CMB_L6, CMB_F7, CMB_F8}

        ' Array position k matches bit k+1 passed to PI_Bit and weight 2^k in the writer below.
        For k As Integer = I To 3
            CMB_스위치(k).SelectedIndex = PI_Bit(GI_Bank_date(364, 17), k + 1)
        Next
    End Sub

    ''' <summary>
    ''' One handler serves all four switches; Array.IndexOf gives the sender's position 0 to 3, the
    ''' same k as in F스위치세팅하기.
    ''' </summary>
    Private Sub CMB_스위치_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMB_L5.SelectedIndexChanged, CMB_L6.SelectedIndexChanged, CMB_F7.SelectedIndexChanged, CMB_F8.SelectedIndexChanged
        Dim k As Integer = Array.IndexOf(New ComboBox() {CMB_L5, CMB_L6, CMB_F7, CMB_F8}, sender)
        Dim lb_temp As Integer

        GI_현재선택_Preset_No = 364

        ' Only this switch's bit changes.
        lb_temp = GI_Bank_date(GI_현재선택_Preset_No, 17)
        ' Takes out the switch's old bit at weight 2^k and adds the new index there; for a byte of
        ' 5 with F7 (k=2) reported as set and index 0 chosen, 5-4+0 gives 1. The ^ operator yields
        ' a Double, converted back on assignment, and SelectedIndex is late bound because sender
        ' is an Object.
        lb_temp = lb_temp - PI_Bit(lb_temp, k + 1) * (2 ^ k) + sender.SelectedIndex * (2 ^ k)

        ' The whole switch byte is kept in column 17, so its high column is held at 0.
        GI_Bank_date(GI_현재선택_Preset_No, 16) = 0
        GI_Bank_date(GI_현재선택_Preset_No, 17) = lb_temp
    End Sub

    ''' <summary>
    ''' Rebuilds both song lists from rows 251 to 349; both get the same 99 entries in row order, so
    ''' an item's index plus 251 is its row.
    ''' </summary>
    Public Sub song리스트읽어오기()
        Dim lb_temp As Integer = 0
        Dim ln_temp As Integer = 0

        list_songs.Items.Clear()
        list_available_songs.Items.Clear()

        For I_Temp As Integer = 251 To 349

            Dim Str_temp As String = ""

            ' A name is 16 characters in columns 42 to 73, each stored as a high/low pair; only
            ' codes 31 to 122 are kept, so any other code is dropped and the name shortens instead
            ' of showing a gap.
            For I_Temp1 As Integer = 0 To 15

                lb_temp = GI_Bank_date(I_Temp, 42 + I_Temp1 * 2)
                ln_temp = GI_Bank_date(I_Temp, 43 + I_Temp1 * 2)

                If lb_temp * 16 + ln_temp > 30 And lb_temp * 16 + ln_temp < 123 Then

                    Str_temp = Str_temp & Chr(lb_temp * 16 + ln_temp)

                End If

            Next I_Temp1

            ' A name that is empty or all spaces is replaced by "Song NN".
            If Trim(Str_temp) = "" Then

                ' 100 + row - 250 gives a padded number: row 251 makes Str(101) = " 101", trimmed
                ' to "101", and Mid from position 2 takes "01", so the entry reads "01 : Song 01";
                ' row 349 gives "99".
                list_songs.Items.Add(Mid(Trim(Str(100 + I_Temp - 250)), 2, 2) & " : " & "Song " & Mid(Trim(Str(100 + I_Temp - 250)), 2, 2))
                list_available_songs.Items.Add(Mid(Trim(Str(100 + I_Temp - 250)), 2, 2) & " : " & "Song " & Mid(Trim(Str(100 + I_Temp - 250)), 2, 2))
            Else

                list_songs.Items.Add(Mid(Trim(Str(100 + I_Temp - 250)), 2, 2) & " : " & Str_temp)
                list_available_songs.Items.Add(Mid(Trim(Str(100 + I_Temp - 250)), 2, 2) & " : " & Str_temp)


            End If

        Next I_Temp

    End Sub

    '################################################################################
    '################################################################################
    '################################################################################
    Public Sub Song리스트표시하기(ByVal I_Song_page As Integer)

        Dim lb_temp As Integer = 0
        Dim ln_temp As Integer = 0

        ' Page p is row 251+p, the same mapping list_songs uses.
        Dim I_해당Bank_number_temp As Integer = 251 + I_Song_page
        List_Preset_in_song.Items.Clear()

        ' Four preset slots sit at columns 10 to 17; each pair is an index into
        ' list_available_preset, so 1/4 picks item 20, and a value past the end of that list
        ' raises.
        For I_Temp As Integer = 0 To 3
            lb_temp = GI_Bank_date(I_해당Bank_number_temp, 10 + I_Temp * 2)
            ln_temp = GI_Bank_date(I_해당Bank_number_temp, 11 + I_Temp * 2)

            List_Preset_in_song.Items.Add(list_available_preset.Items(lb_temp * 16 + ln_temp))

        Next

    End Sub
    '################################################################################
    Public Sub Global_midi_변환()


    End Sub

    ''' <summary>
    ''' Only "OUT" is stored as 0/0; any other text is stored as 0/1 and the combo is set to "Thru".
    ''' </summary>
    Private Sub Cmb_midi_out_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb_midi_out.SelectedIndexChanged
        GI_현재선택_Preset_No = 359

        If Cmb_midi_out.Text = "OUT" Then
            GI_Bank_date(GI_현재선택_Preset_No, 10) = 0
            GI_Bank_date(GI_현재선택_Preset_No, 11) = 0
        Else
            Cmb_midi_out.Text = "Thru"
            GI_Bank_date(GI_현재선택_Preset_No, 10) = 0
            GI_Bank_date(GI_현재선택_Preset_No, 11) = 1
        End If
    End Sub

    ''' <summary>
    ''' Index 16 is stored as 1/0 and 0 to 15 as 0 and the index, the form 기본화면setting decodes.
    ''' </summary>
    Private Sub CMB_receive_channel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMB_receive_channel.SelectedIndexChanged
        GI_현재선택_Preset_No = 359
        Dim ln_temp As Integer = CMB_receive_channel.SelectedIndex

        If ln_temp = 16 Then
            GI_Bank_date(GI_현재선택_Preset_No, 12) = 1
            GI_Bank_date(GI_현재선택_Preset_No, 13) = 0
        Else
            GI_Bank_date(GI_현재선택_Preset_No, 12) = 0
            GI_Bank_date(GI_현재선택_Preset_No, 13) = ln_temp
        End If

    End Sub

    ''' <summary>
    ''' PC slot n writes row 359 columns 14+2n and 15+2n as 0 and the whole index, not split into
    ''' nibbles; the reader looks only at the low column.
    ''' </summary>
    Private Sub cmb_PC_Number_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_PC_Number.SelectedIndexChanged
        GI_현재선택_Preset_No = 359

        Dim lb_temp As Integer = cmb_PC_Number.SelectedIndex
        Dim ln_temp As Integer = cmb_PC_List.SelectedIndex

        GI_Bank_date(GI_현재선택_Preset_No, 14 + ln_temp * 2) = 0
        GI_Bank_date(GI_현재선택_Preset_No, 15 + ln_temp * 2) = lb_temp
    End Sub

    ''' <summary>
    ''' The channel index goes whole into the low column with the high column 0, unlike the split
    ''' used by the other CC writers; the reader's high*16+low still returns the same index.
    ''' </summary>
    Private Sub CMB_CC_channel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMB_CC_channel.SelectedIndexChanged
        GI_현재선택_Preset_No = 360

        Dim ln_temp As Integer
        Dim I_해당CC번호 As Integer


        I_해당CC번호 = CMB_CC_List.SelectedIndex

        ln_temp = CMB_CC_channel.SelectedIndex

        GI_Bank_date(GI_현재선택_Preset_No, 10 + I_해당CC번호 * 2) = 0
        GI_Bank_date(GI_현재선택_Preset_No, 11 + I_해당CC번호 * 2) = ln_temp


    End Sub

    ''' <summary>
    ''' CC number index 100 is stored as 6 and 4, since 100\16 = 6 and 100 Mod 16 = 4, and is read
    ''' back as 6*16+4.
    ''' </summary>
    Private Sub CMB_CC_Number_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMB_CC_Number.SelectedIndexChanged
        Dim lb_temp As Integer
        Dim lb_high As Integer
        Dim lb_low As Integer
        Dim I_해당CC번호 As Integer

        GI_현재선택_Preset_No = 361

        ' The slot comes from CMB_CC_List, so a change is written into whichever slot is selected
        ' there; with no selection (-1) the columns become 8/9.
        I_해당CC번호 = CMB_CC_List.SelectedIndex

        lb_temp = CMB_CC_Number.SelectedIndex

        'high,low값 구하기

        lb_high = lb_temp \ 16
        lb_low = lb_temp Mod 16

        '실제값 치환

        GI_Bank_date(GI_현재선택_Preset_No, 10 + I_해당CC번호 * 2) = lb_high
        GI_Bank_date(GI_현재선택_Preset_No, 11 + I_해당CC번호 * 2) = lb_low

    End Sub

    ''' <summary>
    ''' Same split as the CC number, written into row 362 and read back as the slot's on value.
    ''' </summary>
    Private Sub CMB_control_on_v_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMB_control_on_v.SelectedIndexChanged
        Dim lb_temp As Integer
        Dim lb_high As Integer
        Dim lb_low As Integer
        Dim I_해당CC번호 As Integer

        GI_현재선택_Preset_No = 362

        I_해당CC번호 = CMB_CC_List.SelectedIndex

        lb_temp = CMB_control_on_v.SelectedIndex

        'high,low값 구하기

        lb_high = lb_temp \ 16
        lb_low = lb_temp Mod 16

        '실제값 치환


        GI_Bank_date(GI_현재선택_Preset_No, 10 + I_해당CC번호 * 2) = lb_high
        GI_Bank_date(GI_현재선택_Preset_No, 11 + I_해당CC번호 * 2) = lb_low
    End Sub

    ''' <summary>
    ''' Same split, written into row 363 and read back as the slot's off value.
    ''' </summary>
    Private Sub CMB_control_off_v_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMB_control_off_v.SelectedIndexChanged
        Dim lb_temp As Integer
        Dim lb_high As Integer
        Dim lb_low As Integer
        Dim I_해당CC번호 As Integer

        GI_현재선택_Preset_No = 363

        I_해당CC번호 = CMB_CC_List.SelectedIndex

        lb_temp = CMB_control_off_v.SelectedIndex

        'high,low값 구하기

        lb_high = lb_temp \ 16
        lb_low = lb_temp Mod 16

        '실제값 치환

        GI_Bank_date(GI_현재선택_Preset_No, 10 + I_해당CC번호 * 2) = lb_high
        GI_Bank_date(GI_현재선택_Preset_No, 11 + I_해당CC번호 * 2) = lb_low
    End Sub

    ''' <summary>
    ''' The four XPDL global writers share columns 42/43 across rows 360 to 363 and do not depend on
    ''' the selected CC slot.
    ''' </summary>
    Private Sub CMB_XPDL_global_channel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMB_XPDL_global_channel.SelectedIndexChanged
        Dim lb_temp As Integer
        Dim lb_high As Integer
        Dim lb_low As Integer

        GI_현재선택_Preset_No = 360

        lb_temp = CMB_XPDL_global_channel.SelectedIndex

        'high,low값 구하기

        lb_high = lb_temp \ 16
        lb_low = lb_temp Mod 16

        '실제값 치환

        GI_Bank_date(GI_현재선택_Preset_No, 42) = lb_high
        GI_Bank_date(GI_현재선택_Preset_No, 43) = lb_low
    End Sub

    Private Sub CMB_XPDL_global_number_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMB_XPDL_global_number.SelectedIndexChanged
        Dim lb_temp As Integer
        Dim lb_high As Integer
        Dim lb_low As Integer

        GI_현재선택_Preset_No = 361

        lb_temp = CMB_XPDL_global_number.SelectedIndex

        'high,low값 구하기

        lb_high = lb_temp \ 16
        lb_low = lb_temp Mod 16

        '실제값 치환

        GI_Bank_date(GI_현재선택_Preset_No, 42) = lb_high
        GI_Bank_date(GI_현재선택_Preset_No, 43) = lb_low
    End Sub

    Private Sub CMB_XPDL_global_max_v_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMB_XPDL_global_max_v.SelectedIndexChanged
        Dim lb_temp As Integer
        Dim lb_high As Integer
        Dim lb_low As Integer

        GI_현재선택_Preset_No = 362

        lb_temp = CMB_XPDL_global_max_v.SelectedIndex

        'high,low값 구하기

        lb_high = lb_temp \ 16
        lb_low = lb_temp Mod 16

        '실제값 치환

        GI_Bank_date(GI_현재선택_Preset_No, 42) = lb_high
        GI_Bank_date(GI_현재선택_Preset_No, 43) = lb_low
    End Sub

    Private Sub CMB_XPDL_global_min_v_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMB_XPDL_global_min_v.SelectedIndexChanged
        Dim lb_temp As Integer
        Dim lb_high As Integer
        Dim lb_low As Integer

        GI_현재선택_Preset_No = 363

        lb_temp = CMB_XPDL_global_min_v.SelectedIndex

        'high,low값 구하기

        lb_high = lb_temp \ 16
        lb_low = lb_temp Mod 16

        '실제값 치환

        GI_Bank_date(GI_현재선택_Preset_No, 42) = lb_high
        GI_Bank_date(GI_현재선택_Preset_No, 43) = lb_low
    End Sub

    ''' <summary>
    ''' The mode index is stored as a pair, so utility세팅 maps a stored 2 back to "Set 1".
    ''' </summary>
    Private Sub CMB_Util_operate_Mode_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMB_Util_operate_Mode.SelectedIndexChanged
        Dim lb_temp As Integer
        Dim lb_high As Integer
        Dim lb_low As Integer

        GI_현재선택_Preset_No = 364

        lb_temp = CMB_Util_operate_Mode.SelectedIndex

        'high,low값 구하기

        lb_high = lb_temp \ 16
        lb_low = lb_temp Mod 16

        '실제값 치환

        GI_Bank_date(GI_현재선택_Preset_No, 10) = lb_high
        GI_Bank_date(GI_현재선택_Preset_No, 11) = lb_low
    End Sub

    ''' <summary>
    ''' Stored in row 364 columns 12/13, read back by utility세팅 as an item index.
    ''' </summary>
    Private Sub CMB_Util_Lick_less_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMB_Util_Lick_less.SelectedIndexChanged
        Dim lb_temp As Integer
        Dim lb_high As Integer
        Dim lb_low As Integer

        GI_현재선택_Preset_No = 364

        lb_temp = CMB_Util_Lick_less.SelectedIndex

        'high,low값 구하기

        lb_high = lb_temp \ 16
        lb_low = lb_temp Mod 16

        '실제값 치환

        GI_Bank_date(GI_현재선택_Preset_No, 12) = lb_high
        GI_Bank_date(GI_현재선택_Preset_No, 13) = lb_low
    End Sub

    ''' <summary>
    ''' Stored in row 364 columns 14/15, read back by utility세팅 as an item index.
    ''' </summary>
    Private Sub CMB_Util_IA_max_page_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMB_Util_IA_max_page.SelectedIndexChanged
        Dim lb_temp As Integer
        Dim lb_high As Integer
        Dim lb_low As Integer

        GI_현재선택_Preset_No = 364

        lb_temp = CMB_Util_IA_max_page.SelectedIndex

        'high,low값 구하기

        lb_high = lb_temp \ 16
        lb_low = lb_temp Mod 16

        '실제값 치환

        GI_Bank_date(GI_현재선택_Preset_No, 14) = lb_high
        GI_Bank_date(GI_현재선택_Preset_No, 15) = lb_low
    End Sub

    Private Sub cmb_pc1_number_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_pc1_number.SelectedIndexChanged
        ' List_preset item i maps to row i-1; item 0, or no selection (-1 giving -2), maps to
        ' PI_Global_Bank_NO. The six PC combos fill the pairs 18/19 through 28/29 of that row.
        GI_현재선택_Preset_No = List_preset.SelectedIndex - 1
        If GI_현재선택_Preset_No < 0 Then GI_현재선택_Preset_No = PI_Global_Bank_NO

        Dim lb_temp As Integer
        Dim lb_high As Integer
        Dim lb_low As Integer

        lb_temp = cmb_pc1_number.SelectedIndex

        'high,low값 구하기

        lb_high = lb_temp \ 16
        lb_low = lb_temp Mod 16

        '실제값 치환

        GI_Bank_date(GI_현재선택_Preset_No, 18) = lb_high
        GI_Bank_date(GI_현재선택_Preset_No, 19) = lb_low
    End Sub

    Private Sub cmb_pc2_number_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_pc2_number.SelectedIndexChanged
        GI_현재선택_Preset_No = List_preset.SelectedIndex - 1
        If GI_현재선택_Preset_No < 0 Then GI_현재선택_Preset_No = PI_Global_Bank_NO

        Dim lb_temp As Integer
        Dim lb_high As Integer
        Dim lb_low As Integer

        lb_temp = cmb_pc2_number.SelectedIndex

        'high,low값 구하기

        lb_high = lb_temp \ 16
        lb_low = lb_temp Mod 16

        '실제값 치환

        GI_Bank_date(GI_현재선택_Preset_No, 20) = lb_high
        GI_Bank_date(GI_현재선택_Preset_No, 21) = lb_low

    End Sub

    Private Sub cmb_pc3_number_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_pc3_number.SelectedIndexChanged
        GI_현재선택_Preset_No = List_preset.SelectedIndex - 1
        If GI_현재선택_Preset_No < 0 Then GI_현재선택_Preset_No = PI_Global_Bank_NO

        Dim lb_temp As Integer
        Dim lb_high As Integer
        Dim lb_low As Integer

        lb_temp = cmb_pc3_number.SelectedIndex

        'high,low값 구하기

        lb_high = lb_temp \ 16
        lb_low = lb_temp Mod 16

        '실제값 치환

        GI_Bank_date(GI_현재선택_Preset_No, 22) = lb_high
        GI_Bank_date(GI_현재선택_Preset_No, 23) = lb_low
    End Sub

    Private Sub cmb_pc4_number_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_pc4_number.SelectedIndexChanged
        GI_현재선택_Preset_No = List_preset.SelectedIndex - 1
        If GI_현재선택_Preset_No < 0 Then GI_현재선택_Preset_No = PI_Global_Bank_NO

        Dim lb_temp As Integer
        Dim lb_high As Integer
        Dim lb_low As Integer

        lb_temp = cmb_pc4_number.SelectedIndex

        'high,low값 구하기

        lb_high = lb_temp \ 16
        lb_low = lb_temp Mod 16

        '실제값 치환

        GI_Bank_date(GI_현재선택_Preset_No, 24) = lb_high
        GI_Bank_date(GI_현재선택_Preset_No, 25) = lb_low
    End Sub

    Private Sub cmb_pc5_number_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_pc5_number.SelectedIndexChanged
        GI_현재선택_Preset_No = List_preset.SelectedIndex - 1
        If GI_현재선택_Preset_No < 0 Then GI_현재선택_Preset_No = PI_Global_Bank_NO

        Dim lb_temp As Integer
        Dim lb_high As Integer
        Dim lb_low As Integer

        lb_temp = cmb_pc5_number.SelectedIndex

        'high,low값 구하기

        lb_high = lb_temp \ 16
        lb_low = lb_temp Mod 16

        '실제값 치환

        GI_Bank_date(GI_현재선택_Preset_No, 26) = lb_high
        GI_Bank_date(GI_현재선택_Preset_No, 27) = lb_low
    End Sub

    Private Sub cmb_pc6_number_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_pc6_number.SelectedIndexChanged
        GI_현재선택_Preset_No = List_preset.SelectedIndex - 1
        If GI_현재선택_Preset_No < 0 Then GI_현재선택_Preset_No = PI_Global_Bank_NO

        Dim lb_temp As Integer
        Dim lb_high As Integer
        Dim lb_low As Integer

        lb_temp = cmb_pc6_number.SelectedIndex

        'high,low값 구하기

        lb_high = lb_temp \ 16
        lb_low = lb_temp Mod 16

        '실제값 치환

        GI_Bank_date(GI_현재선택_Preset_No, 28) = lb_high
        GI_Bank_date(GI_현재선택_Preset_No, 29) = lb_low
    End Sub

    Private Sub cmb_Xpdl_select_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Xpdl_select.SelectedIndexChanged
        ' The per-preset XPDL combos use the same row rule and fill the pairs 30/31 through 40/41.
        GI_현재선택_Preset_No = List_preset.SelectedIndex - 1
        If GI_현재선택_Preset_No < 0 Then GI_현재선택_Preset_No = PI_Global_Bank_NO

        Dim lb_temp As Integer
        Dim lb_high As Integer
        Dim lb_low As Integer

        lb_temp = cmb_Xpdl_select.SelectedIndex

        'high,low값 구하기

        lb_high = lb_temp \ 16
        lb_low = lb_temp Mod 16

        '실제값 치환

        GI_Bank_date(GI_현재선택_Preset_No, 30) = lb_high
        GI_Bank_date(GI_현재선택_Preset_No, 31) = lb_low
    End Sub

    Private Sub cmb_Xpdl_channel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Xpdl_channel.SelectedIndexChanged
        GI_현재선택_Preset_No = List_preset.SelectedIndex - 1
        If GI_현재선택_Preset_No < 0 Then GI_현재선택_Preset_No = PI_Global_Bank_NO

        Dim lb_temp As Integer
        Dim lb_high As Integer
        Dim lb_low As Integer

        lb_temp = cmb_Xpdl_channel.SelectedIndex

        'high,low값 구하기

        lb_high = lb_temp \ 16
        lb_low = lb_temp Mod 16

        '실제값 치환

        GI_Bank_date(GI_현재선택_Preset_No, 32) = lb_high
        GI_Bank_date(GI_현재선택_Preset_No, 33) = lb_low
    End Sub

    Private Sub cmb_Xpdl_number_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Xpdl_number.SelectedIndexChanged
        GI_현재선택_Preset_No = List_preset.SelectedIndex - 1
        If GI_현재선택_Preset_No < 0 Then GI_현재선택_Preset_No = PI_Global_Bank_NO

        Dim lb_temp As Integer
        Dim lb_high As Integer
        Dim lb_low As Integer

        lb_temp = cmb_Xpdl_number.SelectedIndex

        'high,low값 구하기

        lb_high = lb_temp \ 16
        lb_low = lb_temp Mod 16

        '실제값 치환

        GI_Bank_date(GI_현재선택_Preset_No, 34) = lb_high
        GI_Bank_date(GI_현재선택_Preset_No, 35) = lb_low
    End Sub

    Private Sub cmb_Xpdl_Max_value_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Xpdl_Max_value.SelectedIndexChanged
        GI_현재선택_Preset_No = List_preset.SelectedIndex - 1
        If GI_현재선택_Preset_No < 0 Then GI_현재선택_Preset_No = PI_Global_Bank_NO

        Dim lb_temp As Integer
        Dim lb_high As Integer
        Dim lb_low As Integer

        lb_temp = cmb_Xpdl_Max_value.SelectedIndex

        'high,low값 구하기

        lb_high = lb_temp \ 16
        lb_low = lb_temp Mod 16

        '실제값 치환

        GI_Bank_date(GI_현재선택_Preset_No, 36) = lb_high
        GI_Bank_date(GI_현재선택_Preset_No, 37) = lb_low
    End Sub

    Private Sub cmb_Xpdl_Min_value_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Xpdl_Min_value.SelectedIndexChanged
        GI_현재선택_Preset_No = List_preset.SelectedIndex - 1
        If GI_현재선택_Preset_No < 0 Then GI_현재선택_Preset_No = PI_Global_Bank_NO

        Dim lb_temp As Integer
        Dim lb_high As Integer
        Dim lb_low As Integer

        lb_temp = cmb_Xpdl_Min_value.SelectedIndex

        'high,low값 구하기

        lb_high = lb_temp \ 16
        lb_low = lb_temp Mod 16

        '실제값 치환

        GI_Bank_date(GI_현재선택_Preset_No, 38) = lb_high
        GI_Bank_date(GI_현재선택_Preset_No, 39) = lb_low
    End Sub

    Private Sub cmb_Xpdl_Begin_value_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Xpdl_Begin_value.SelectedIndexChanged
        GI_현재선택_Preset_No = List_preset.SelectedIndex - 1
        If GI_현재선택_Preset_No < 0 Then GI_현재선택_Preset_No = PI_Global_Bank_NO

        Dim lb_temp As Integer
        Dim lb_high As Integer
        Dim lb_low As Integer

        lb_temp = cmb_Xpdl_Begin_value.SelectedIndex

        'high,low값 구하기

        lb_high = lb_temp \ 16
        lb_low = lb_temp Mod 16

        '실제값 치환

        GI_Bank_date(GI_현재선택_Preset_No, 40) = lb_high
        GI_Bank_date(GI_현재선택_Preset_No, 41) = lb_low
    End Sub

    ''' <summary>
    ''' Puts the double-clicked available preset into the selected slot of the selected song: row
    ''' list_songs index+251, columns 10+2s and 11+2s, so available item 35 is stored as 2 and 3.
    ''' The slot's list entry is replaced directly instead of reloading the song. Without a selected
    ''' slot nothing is stored and a message is shown.
    ''' </summary>
    Private Sub list_available_preset_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles list_available_preset.MouseDoubleClick
        If List_Preset_in_song.SelectedIndex > -1 Then

            ' With no song selected this resolves to row 250.
            GI_현재선택_Preset_No = list_songs.SelectedIndex + 251

            PI_선택된_Preset_in_the_Song_선택번호 = List_Preset_in_song.SelectedIndex

            PI_선택된Available_Preset_선택번호 = list_available_preset.SelectedIndex

            Dim Hi As Integer = PI_선택된Available_Preset_선택번호 \ 16
            Dim low As Integer = PI_선택된Available_Preset_선택번호 Mod 16

            GI_Bank_date(GI_현재선택_Preset_No, 10 + PI_선택된_Preset_in_the_Song_선택번호 * 2) = Hi
            GI_Bank_date(GI_현재선택_Preset_No, 11 + PI_선택된_Preset_in_the_Song_선택번호 * 2) = low

            List_Preset_in_song.Items.Item(PI_선택된_Preset_in_the_Song_선택번호) = list_available_preset.Items(PI_선택된Available_Preset_선택번호)

        Else
            MsgBox("After Selected Preset in the Song ! ", MsgBoxStyle.Critical)
            Exit Sub
        End If

    End Sub
End Class
