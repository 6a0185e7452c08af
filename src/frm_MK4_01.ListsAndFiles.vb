' Keeps all unit data in the two-dimensional array GI_Bank_date, with one row per bank and columns
' 1..74, and most values are stored as high/low pairs whose value is high * 16 + low. Data comes
' in from a MIDI read that a timer polls, or from a .syx file. It goes out through 현재자료를buff로옮기기,
' which flattens the array into BY_buff for sending or saving. The list handlers turn a list index
' into a bank row by a fixed offset: a preset entry n is bank n − 1, songs add 251 and sets add
' 350. They then read or write the slot pairs from column 10 and the 16-character title in columns
' 42..73. GI_현재선택_Preset_No and the PI_ fields are shared scratch state, and each handler sets
' them again before using them.
Imports System.IO
Imports System.Drawing

Partial Public Class frm_MK4_01
    Inherits System.Windows.Forms.Form

#Region "Global Definitions"

#End Region

#Region "Global Functions"

    ''' <summary>
    ''' Finds which preset a song slot points to: the song's row is the list_songs index plus 251,
    ''' and slot k is the pair in columns 10 + 2k and 11 + 2k.
    ''' </summary>
    Private Sub List_Preset_in_song_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles List_Preset_in_song.SelectedIndexChanged
        'select 된 preset 번호  
        GI_현재선택_Preset_No = list_songs.SelectedIndex + 251
        PI_선택된_Preset_in_the_Song_선택번호 = List_Preset_in_song.SelectedIndex

        Dim i As Integer = 0
        Dim j As Integer = 0
        ' Example: slot 1 reads columns 12 and 13; if they hold 2 and 5, the result is 2 * 16 + 5
        ' + 1 = 38.
        i = GI_Bank_date(GI_현재선택_Preset_No, 10 + PI_선택된_Preset_in_the_Song_선택번호 * 2)
        j = GI_Bank_date(GI_현재선택_Preset_No, 11 + PI_선택된_Preset_in_the_Song_선택번호 * 2)
        PI_선택된Available_Preset_선택번호 = i * 16 + j + 1
    End Sub

    ''' <summary>
    ''' A right click opens SongCopy at the click point, and SongCopy_ItemClicked then copies the
    ''' song chosen in list_songs. The guard tests List_preset's selection, not list_songs'.
    ''' </summary>
    Private Sub list_songs_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles list_songs.MouseUp
        If Me.List_preset.SelectedIndex < 0 Then Exit Sub
        'this invokes the ContextMenuStrip to popup at the current 
        ' mouse position and when clicking UP  CONTEXTMENU user selects
        ' an item which "bubbles" backup to its ownder which is declared
        ' in the Handles clause above.
        If e.Button = MouseButtons.Right Then
            SongCopy.Show(Me, e.Location)

        End If
    End Sub

    ''' <summary>
    ''' Keeps the chosen set index in PI_선택된_set_list_번호, which Song_이름쓰기 also refreshes, and then
    ''' redraws that set's songs.
    ''' </summary>
    Private Sub list_Set_list_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles list_Set_list.SelectedIndexChanged

        '=================1.현제 Select 번호 속성선택  =================
        PI_선택된_set_list_번호 = list_Set_list.SelectedIndex
        선택된Set의_내용보여주기(PI_선택된_set_list_번호)
    End Sub


    ''' <summary>
    ''' A set's row is its index plus 350, and it holds 32 song slots as pairs in columns 10..73.
    ''' Each pair decodes to a list_songs index, and that item's text is added, so position i of
    ''' list_song_set_list mirrors slot i. For example, columns 10 and 11 holding 1 and 3 show
    ''' list_songs item 19. PI_선택된_available_song번호 is left holding the last slot's index.
    ''' </summary>
    Public Sub 선택된Set의_내용보여주기(ByVal I_선택된set As Integer)
        Dim i As Integer = 0
        Dim j As Integer = 0
        GI_현재선택_Preset_No = I_선택된set + 350

        ' The list is cleared first so that the 32 entries added next line up with slots 0..31.
        list_song_set_list.Items.Clear()
        For i = 0 To 31
            j = GI_Bank_date(GI_현재선택_Preset_No, 10 + i * 2)
            PI_선택된_available_song번호 = GI_Bank_date(GI_현재선택_Preset_No, 11 + i * 2)
            PI_선택된_available_song번호 = j * 16 + PI_선택된_available_song번호
            list_song_set_list.Items.Add(list_songs.Items.Item(PI_선택된_available_song번호))

        Next
    End Sub

    ''' <summary>
    ''' Decodes the selected slot of the selected set into a list_songs index, with no + 1. With no
    ''' selection the index is −1, so the pair read is columns 8 and 9.
    ''' </summary>
    Private Sub list_song_set_list_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles list_song_set_list.SelectedIndexChanged
        Dim i As Integer = 0
        Dim j As Integer = 0
        GI_현재선택_Preset_No = list_Set_list.SelectedIndex + 350
        '=================2.선택된 song in the set  =================
        PI_선택된_songInthe_setList번호 = list_song_set_list.SelectedIndex
        i = GI_Bank_date(GI_현재선택_Preset_No, 10 + PI_선택된_songInthe_setList번호 * 2)
        j = GI_Bank_date(GI_현재선택_Preset_No, 11 + PI_선택된_songInthe_setList번호 * 2)
        PI_선택된_available_song번호 = i * 16 + j
    End Sub

    ''' <summary>
    ''' Puts the double-clicked available song into the selected set slot. It splits the index into
    ''' a pair, writes the pair, then replaces that one list entry so the list needs no full redraw.
    ''' With no slot selected it only shows a message.
    ''' </summary>
    Private Sub list_available_songs_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles list_available_songs.MouseDoubleClick
        '=================3. 더블클릭 바꾸기 =================
        If list_song_set_list.SelectedIndex > -1 Then
            GI_현재선택_Preset_No = list_Set_list.SelectedIndex + 350
            '=================2.선택된 song in the set  =================
            PI_선택된_songInthe_setList번호 = list_song_set_list.SelectedIndex
            PI_선택된_available_song번호 = list_available_songs.SelectedIndex

            Dim li_자리1 As Integer
            Dim li_자리2 As Integer

            ' Example: song index 37 gives 37 \ 16 = 2 and 37 Mod 16 = 5, so the slot's columns
            ' get 2 and 5, which 선택된Set의_내용보여주기 decodes back to 37.
            li_자리1 = PI_선택된_available_song번호 \ 16
            li_자리2 = PI_선택된_available_song번호 Mod 16

            GI_Bank_date(GI_현재선택_Preset_No, 10 + PI_선택된_songInthe_setList번호 * 2) = li_자리1
            GI_Bank_date(GI_현재선택_Preset_No, 11 + PI_선택된_songInthe_setList번호 * 2) = li_자리2
            ' A list_available_songs index is used as a list_songs index: Song_이름쓰기 and
            ' SongCopy_ItemClicked keep the two lists item for item.
            list_song_set_list.Items.Item(PI_선택된_songInthe_setList번호) = list_songs.Items.Item(PI_선택된_available_song번호)
        Else
            MsgBox("After Selected Preset in the Song ! ", MsgBoxStyle.Critical)
            Return
        End If
    End Sub

    ''' <summary>
    ''' Starts a read from the unit. The counter is reset and the progress panel is shown, and
    ''' DoEvents lets the panel paint first. The timer is started before MidiReadExStart, and its
    ''' Tick polls the result.
    ''' </summary>
    Private Sub Btn_read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_read.Click
        PI_현재받은숫자 = 0
        P_진행.Visible = True
        pro진행율.Visible = True
        Application.DoEvents()
        txt_preset_title.Text = ""

        Tim진행.Start()
        MidiReadExStart()

    End Sub

    ''' <summary>
    ''' Each tick fetches everything received so far, and its length is the progress. 27010 = 365
    ''' banks × 74 columns.
    ''' </summary>
    Private Sub Tim진행_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tim진행.Tick
        BY_buff = MidiReadExGetResult()
        PI_현재받은숫자 = BY_buff.Length

        pro진행율.Maximum = 27010
        ' The value is clamped because a ProgressBar throws when Value goes above Maximum. Until
        ' the full 27010 bytes are in, the handler returns and the timer keeps polling.
        pro진행율.Value = Math.Min(PI_현재받은숫자, 27010)
        lab진행율.Text = CStr(PI_현재받은숫자) & " / 27010"
        If PI_현재받은숫자 < 27010 Then Exit Sub

        ' All 365 banks have come: they are laid out as openfile자료읽기 does for a good file.
        Tim진행.Stop()
        읽은Byte를배치하기()
        기본화면setting()

        ' Sending, saving and the main tab become usable once a full set of data is in the array,
        ' as they do in openfile자료읽기 after a good header.
        Btn_send.Enabled = True
        tab_메인.Enabled = True
        btn_save_as.Enabled = True
        MDL변수설정.PB_파일읽기 = True
        P_진행.Visible = False
    End Sub

    ''' <summary>
    ''' Writes whatever MidiReadExGetResult holds now to "test.syx". It is a relative path, so the
    ''' file lands in the current working directory.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        BY_buff = MidiReadExGetResult()


        Call MidiFileWrite("test.syx", BY_buff)

    End Sub

    ''' <summary>
    ''' Flattens the current edits into BY_buff and sends them. DoEvents lets the panel and its
    ''' "Wait" text paint before the send runs on this thread.
    ''' </summary>
    Private Sub Btn_send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_send.Click
        P_진행.Visible = True
        lab진행율.Text = "Wait........ "
        Application.DoEvents()
        현재자료를buff로옮기기()
        MidiWriteEx(MDL변수설정.BY_buff)
        MsgBox(" Completed ! ")
        P_진행.Visible = False
    End Sub

    ''' <summary>
    ''' Does the inverse of 읽은Byte를배치하기. It walks the banks in order, columns 1..74 each, into 27010
    ''' bytes, so bank b, column c goes to index b * 74 + c − 1. For example, bank 2, column 1 goes
    ''' to index 148. CByte throws OverflowException if a stored value is outside 0..255.
    ''' </summary>
    Public Sub 현재자료를buff로옮기기()
        Dim I As Integer

        PI_bank = 0
        PI_Mem_count = 1

        ' ReDim with upper bound 27009 makes 27010 elements, one per bank column.
        ReDim BY_buff(27009)
        For I = 0 To 27009
            BY_buff(I) = CByte(GI_Bank_date(PI_bank, PI_Mem_count))

            PI_Mem_count = PI_Mem_count + 1
            ' After column 74 the walk moves to column 1 of the next bank. The labels end up
            ' showing the last bank passed, 364.
            If PI_Mem_count > 74 Then
                lab_08.Text = Hex(GI_Bank_date(PI_bank, 8))
                lab_09.Text = Hex(GI_Bank_date(PI_bank, 9))
                Bank값.Text = CStr(PI_bank)

                PI_bank = PI_bank + 1
                PI_Mem_count = 1

            End If
        Next I

    End Sub

    ''' <summary>
    ''' End stops the program right after Close, whatever else is still open.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
        End
    End Sub

    ''' <summary>
    ''' Flattens the current edits first, so the saved file matches what Btn_send would send.
    ''' FilterIndex 2 makes "All files" the starting filter, and DefaultExt adds .syx when no
    ''' extension is typed.
    ''' </summary>
    Private Sub btn_save_as_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save_as.Click
        Dim myStream As Stream
        현재자료를buff로옮기기()

        'Midi파일로 저장한다. 
        Dim saveFileDialog1 As New SaveFileDialog()

        saveFileDialog1.Filter = "txt files (*.syx)|*.syx|All files (*.*)|*.*"
        saveFileDialog1.FilterIndex = 2
        saveFileDialog1.RestoreDirectory = True
        saveFileDialog1.DefaultExt = "syx"

        If saveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' OpenFile creates the chosen file. It is closed at once so that MidiFileWrite can
            ' open the same file by name.
            myStream = saveFileDialog1.OpenFile()
            If (myStream IsNot Nothing) Then
                Dim li_filename As String = ""

                li_filename = saveFileDialog1.FileName
                myStream.Close()

                Call mdlMidi.MidiFileWrite(li_filename, MDL변수설정.BY_buff)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Has no action; btn_save_as_Click shows its own local dialog, not this one.
    ''' </summary>
    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk

    End Sub

    ''' <summary>
    ''' Stops the polling timer and hides the progress display. No call to end the MIDI read itself
    ''' is made here.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Tim진행.Stop()
        P_진행.Visible = False
        pro진행율.Visible = False

    End Sub

    ''' <summary>
    ''' Loads a .syx file into the bank array with the same bank/column walk as 현재자료를buff로옮기기. A
    ''' snapshot is taken first, and Clone of an Integer array copies the values, so the snapshot is
    ''' unaffected by the writes below.
    ''' </summary>
    Public Sub openfile자료읽기(ByVal S_filename As String)

        Dim sz As Byte
        Dim BY_file_read() As Byte
        Dim ii As Integer = 0
        ' What was loaded before, put back if the file is refused.
        Dim GI_읽기전 As Integer(,) = GI_Bank_date.Clone()

        ReDim BY_file_read(27009 + 1)

        PI_bank = 0
        PI_Mem_count = 1
        ' File number 1 is also used by Device저장하기, so the two must not run at the same time.
        FileOpen(1, S_filename, OpenMode.Binary)
        ' A file shorter than 27010 bytes is refused before anything is read from it.
        If LOF(1) < 27010 Then FileClose(1) : MsgBox("읽을 수 있는 파일이 아닙니다") : Return
        ' Only the first 27010 bytes are read; bytes after them in a longer file are ignored.
        For ii = 0 To 27009
            ' In Binary mode, FileGet into a Byte reads one byte at the current position and moves
            ' on.
            FileGet(1, sz)
            GI_Bank_date(PI_bank, PI_Mem_count) = sz
            BY_file_read(ii) = sz

            PI_Mem_count = PI_Mem_count + 1
            If PI_Mem_count > 74 Then
                lab_08.Text = Hex(GI_Bank_date(PI_bank, 8))
                lab_09.Text = Hex(GI_Bank_date(PI_bank, 9))
                Bank값.Text = CStr(PI_bank)

                PI_bank = PI_bank + 1
                PI_Mem_count = 1

            End If

        Next

        FileClose(1)

        ' Only the first seven bytes are checked: 240 is the SysEx start byte and the rest must
        ' match the unit's header exactly. The file bytes have already been copied into
        ' GI_Bank_date above, so a rejected file has the data loaded before put back.
        If BY_file_read(0) = 240 And BY_file_read(1) = 0 And BY_file_read(2) = 33 And BY_file_read(3) = 6 And BY_file_read(4) = 0 And BY_file_read(5) = 2 And BY_file_read(6) = 127 Then

            ' These are the same controls that Tim진행_Tick enables after a full read.
            Btn_send.Enabled = True
            tab_메인.Enabled = True
            btn_save_as.Enabled = True
            MDL변수설정.PB_파일읽기 = True
        Else
            MDL변수설정.PB_파일읽기 = False
            ' Assigning the clone makes GI_Bank_date refer to the snapshot array itself.
            GI_Bank_date = GI_읽기전

            MsgBox("읽을 수 있는 파일이 아닙니다")
            Return
        End If
    End Sub

    ''' <summary>
    ''' Spreads BY_buff over the banks, 74 columns per bank. BY_buff must hold at least 27010 bytes;
    ''' Tim진행_Tick calls this only after checking that length.
    ''' </summary>
    Public Sub 읽은Byte를배치하기()
        Dim i As Integer = 0

        PI_bank = 0
        PI_Mem_count = 1
        For i = 0 To 27009
            GI_Bank_date(PI_bank, PI_Mem_count) = BY_buff(i)
            PI_Mem_count = PI_Mem_count + 1
            If PI_Mem_count > 74 Then
                lab_08.Text = Hex(GI_Bank_date(PI_bank, 8))
                lab_09.Text = Hex(GI_Bank_date(PI_bank, 9))
                Bank값.Text = CStr(PI_bank)

                PI_bank = PI_bank + 1
                PI_Mem_count = 1

            End If


        Next i

    End Sub

    ''' <summary>
    ''' Rebuilds List_preset and list_available_preset. List_preset gets the global bank's title as
    ''' entry 0 and then banks 0..PI_Bank_COUNT − 1 as entries 1..PI_Bank_COUNT.
    ''' list_available_preset gets the banks only, so its index is one less than the List_preset
    ''' index. Each title is 16 pairs in columns 42..73.
    ''' </summary>
    Public Sub Preset이름읽어오기()
        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim s3 As String
        Dim s4 As String = ""
        Dim s5 As Integer
        Dim ii As Integer


        List_preset.Items.Clear()
        list_available_preset.Items.Clear()

        s3 = ""

        For ii = 0 To 15
            i = GI_Bank_date(PI_Global_Bank_NO, 42 + ii * 2)
            j = GI_Bank_date(PI_Global_Bank_NO, 43 + ii * 2)

            ' Codes 31..122 are kept and the rest are dropped, so a title never holds control
            ' codes. For example, the pair 4, 1 gives 65, which is "A".
            If i * 16 + j > 30 And i * 16 + j < 123 Then
                s4 = Chr(i * 16 + j)
                s3 = s3 & s4

            End If

        Next

        ' Str puts a leading space before a non-negative number, and Trim removes it, so the entry
        ' starts "0: ".
        List_preset.Items.Add(Trim(Str(0)) & ": " & s3)
        For i = 0 To PI_Bank_COUNT - 1
            s3 = ""

            For j = 0 To 15
                ii = GI_Bank_date(i, 42 + j * 2)
                s5 = GI_Bank_date(i, 43 + j * 2)

                If ii * 16 + s5 > 30 And ii * 16 + s5 < 123 Then
                    s4 = Chr(ii * 16 + s5)
                    s3 = s3 & s4

                End If

            Next j
            List_preset.Items.Add(Trim(Str(i + 1)) & " : " & s3)
            list_available_preset.Items.Add(Trim(Str(i + 1)) & ": " & s3)
        Next

    End Sub

    Private Sub list_available_songs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles list_available_songs.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Passes the input combo's text and Cmb_midi_out's text to MidiDeviceNameSet.
    ''' </summary>
    Private Sub cmb_inputdevice_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call mdlMidi.MidiDeviceNameSet(cmb_inputdevice.Text, Cmb_midi_out.Text)
    End Sub

    ''' <summary>
    ''' Applies the chosen device names and writes each one into item 0 of its combo so that the
    ''' first entry shows it, then saves them. Setting item 0 needs each combo to have at least one
    ''' item, or it throws.
    ''' </summary>
    Private Sub btn_midi_포트설정_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_midi_포트설정.Click
        P_Device_select.Visible = False

        mdlMidi.MidiDeviceNameSet(cmb_inputdevice.Text, cmb_outputdevice.Text)
        cmb_inputdevice.Items.Item(0) = cmb_inputdevice.Text
        cmb_outputdevice.Items.Item(0) = cmb_outputdevice.Text

        Device저장하기()

    End Sub

    ''' <summary>
    ''' OpenMode.Output creates or empties device.dat next to the executable. Write puts each name
    ''' in quotes with a comma between them, which Input can read back.
    ''' </summary>
    Public Sub Device저장하기()

        FileOpen(1, My.Application.Info.DirectoryPath & "\device.dat", OpenMode.Output)
        Write(1, cmb_inputdevice.Text)
        Write(1, cmb_outputdevice.Text)
        FileClose(1)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub List_preset_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_preset.MouseUp
        If Me.List_preset.SelectedIndex < 0 Then Exit Sub
        'this invokes the ContextMenuStrip to popup at the current 
        ' mouse position and when clicking UP  CONTEXTMENU user selects
        ' an item which "bubbles" backup to its ownder which is declared
        ' in the Handles clause above.
        If e.Button = MouseButtons.Right Then
            BankCopy.Show(Me, e.Location)

        End If
    End Sub

    ''' <summary>
    ''' Copies the bank selected in List_preset onto the bank chosen in the menu. The menu was built
    ''' from List_preset entries 0..PI_Bank_COUNT, so the menu position equals the List_preset
    ''' index. On Error Resume Next makes any failing line be skipped without a message.
    ''' </summary>
    Private Sub BankCopy_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles BankCopy.ItemClicked
        On Error Resume Next

        Dim li_yes_no As Integer


        PS_Copy_item = e.ClickedItem.ToString
        PI_Copy_Item_NO = e.ClickedItem.Owner.Items.IndexOf(e.ClickedItem)

        BankCopy.Hide()
        ' The question is asked before the checks below, so choosing entry 0 still shows it and
        ' then does nothing.
        li_yes_no = MsgBox("Recovery is not possible   [" & List_preset.Items(PI_LIST_Bank_NO) & "]   copy to  [" & List_preset.Items(PI_Copy_Item_NO) & "] ", MsgBoxStyle.YesNo)
        If li_yes_no <> vbYes Then Exit Sub
        ' Refuses entry 0, the global preset, as a target, and the −1 that IndexOf gives when the
        ' item is not found.
        If PI_Copy_Item_NO <= 0 Then Exit Sub


        Dim i As Integer
        Dim li_bank As Integer = PI_LIST_Bank_NO - 1
        ' PI_LIST_Bank_NO is the List_preset index set by 현재_preset_표시하기; index 0 maps to the
        ' global bank.
        If li_bank < 0 Then li_bank = PI_Global_Bank_NO
        For i = 10 To 73
            ' List_preset index n is bank n−1, and index 0 is the global preset in bank 248. Only
            ' indices 10..73 are copied, so indices 1..9 of the target bank are kept.
            GI_Bank_date(PI_Copy_Item_NO - 1, i) = GI_Bank_date(li_bank, i)
        Next i


        Dim s As String
        Dim s2 As String
        Dim c1 As Integer, C2 As Integer

        s = ""
        For jj = 0 To 15

            s2 = ""
            ' Decodes the target's new title, with the character rule of Preset이름읽어오기, so that
            ' both list entries can be relabelled.
            c1 = GI_Bank_date(PI_Copy_Item_NO - 1, 42 + jj * 2)
            C2 = GI_Bank_date(PI_Copy_Item_NO - 1, 43 + jj * 2)

            If c1 * 16 + C2 > 30 And c1 * 16 + C2 < 123 Then
                s2 = Chr(c1 * 16 + C2)
                s = s & s2
            End If

        Next


        List_preset.Items(PI_Copy_Item_NO) = Trim(Str(PI_Copy_Item_NO)) & " : " & s
        list_available_preset.Items(PI_Copy_Item_NO - 1) = Trim(Str(PI_Copy_Item_NO)) & ": " & s

        ' Rebuilds the menu because one item's text changed. Entries 0..PI_Bank_COUNT give
        ' PI_Bank_COUNT + 1 items, the same count as List_preset.
        BankCopy.Items.Clear()

        For i = 0 To PI_Bank_COUNT
            BankCopy.Items.Add("Copy To " & List_preset.Items(i))
        Next

    End Sub

    ''' <summary>
    ''' Copies columns 10..73 of one song row (row = index + 251) onto another, which covers its
    ''' preset slots and title. The source is PI_선택된_songS_선택번호, set by 현재_song표시하기. Unlike
    ''' BankCopy, target 0 is allowed, because the song list has no global entry.
    ''' </summary>
    Private Sub SongCopy_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles SongCopy.ItemClicked
        On Error Resume Next

        Dim li_yes_no As Integer
        Dim s As String
        PS_Copy_song_item = e.ClickedItem.ToString
        ' The menu is built from list_songs items 0..98, so the menu position is the list_songs
        ' index.
        PI_Copy_song_item_no = e.ClickedItem.Owner.Items.IndexOf(e.ClickedItem)

        SongCopy.Hide()
        li_yes_no = MsgBox("Recovery is not possible   [" & list_songs.Items(PI_선택된_songS_선택번호) & "]   copy to  [" & list_songs.Items(PI_Copy_song_item_no) & "] ", MsgBoxStyle.YesNo)
        If li_yes_no <> vbYes Then Exit Sub
        If PI_Copy_song_item_no < 0 Then Exit Sub


        Dim i As Integer
        For i = 10 To 73
            GI_Bank_date(PI_Copy_song_item_no + 251, i) = GI_Bank_date(PI_선택된_songS_선택번호 + 251, i)
        Next i

        'preseet 이름을 카피 한다 
        Dim s2 As String
        Dim c1 As Integer, C2 As Integer

        s = ""
        For jj = 0 To 15

            s2 = ""
            c1 = GI_Bank_date(PI_Copy_song_item_no + 251, 42 + jj * 2)
            C2 = GI_Bank_date(PI_Copy_song_item_no + 251, 43 + jj * 2)

            If c1 * 16 + C2 > 30 And c1 * 16 + C2 < 123 Then
                s2 = Chr(c1 * 16 + C2)
                s = s & s2
            End If

        Next


        ' Both song lists get the same new text, keeping them item for item.
        list_songs.Items(PI_Copy_song_item_no) = Trim(Str(PI_Copy_song_item_no + 1)) & ": " & s
        list_available_songs.Items(PI_Copy_song_item_no) = Trim(Str(PI_Copy_song_item_no + 1)) & ": " & s

        ' The menu is rebuilt with 99 items, 0..98, so positions keep matching list_songs indices.
        SongCopy.Items.Clear()

        For i = 0 To 98
            SongCopy.Items.Add("Copy To " & list_songs.Items(i))
        Next


    End Sub

    ''' <summary>
    ''' A right click on the menu itself shows it again while a song is selected.
    ''' </summary>
    Private Sub SongCopy_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SongCopy.MouseUp
        If Me.list_songs.SelectedIndex < 0 Then Exit Sub
        'this invokes the ContextMenuStrip to popup at the current 
        ' mouse position and when clicking UP  CONTEXTMENU user selects
        ' an item which "bubbles" backup to its ownder which is declared
        ' in the Handles clause above.
        If e.Button = MouseButtons.Right Then
            SongCopy.Show(Me, e.Location)

        End If
    End Sub

    Private Sub SongCopy_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SongCopy.Opening

    End Sub

    Private Sub BankCopy_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles BankCopy.Opening

    End Sub

    Private Sub txt_preset_title_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_preset_title.TextChanged

    End Sub

    Private Sub txt_song_title_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_song_title.TextChanged

    End Sub

    ''' <summary>
    ''' Shows the device panel; btn_midi_포트설정_Click hides it again.
    ''' </summary>
    Private Sub btn_device_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_device.Click
        P_Device_select.Visible = True
    End Sub
#End Region

#Region "Global Methods"
    Private Sub List_preset_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles List_preset.SelectedIndexChanged


    End Sub
    ''' <summary>
    ''' Stores the List_preset index in PI_LIST_Bank_NO, which BankCopy_ItemClicked uses as its copy
    ''' source, then loads that preset's controls.
    ''' </summary>
    Public Sub 현재_preset_표시하기()
        Dim i As Integer
        i = List_preset.SelectedIndex

        PI_LIST_Bank_NO = i
        If i = 0 Then
            lab_select_preset_name.Text = "Global Preset "
        Else
            lab_select_preset_name.Text = "Preset NO : " & CStr(i)
        End If
        ' Setting Text raises TextChanged, whose handler is empty, and not KeyUp. Clearing it here
        ' therefore writes no blank title into the bank.
        txt_preset_title.Text = ""
        Call 해당악기설정하기(i)

    End Sub

    Private Sub list_songs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles list_songs.SelectedIndexChanged


    End Sub

    Public Sub 해당악기설정하기(ByVal I As Integer)
        ' I is a List_preset index: 0 is the global preset in bank 248, n is bank n - 1.
        On Error Resume Next
        Dim li_bank As Integer = I - 1
        If I = 0 Then li_bank = PI_Global_Bank_NO
        ' The combos' handlers write to the selected preset: it is the one shown.
        List_preset.SelectedIndex = I

        Dim k As Integer
        Dim lb_temp As Integer
        Dim s3 As String = ""

        ' Effect boxes, four a column from column 10: box k is bit (k - 1) Mod 4 + 1.
        For k = 1 To 22
            ' Example: k = 6 reads column 10 + 5 \ 4 = 11 at bit 5 Mod 4 + 1 = 2. With On Error
            ' Resume Next, a failing line is skipped and leaves its control as it was.
            PB_선택(k).Checked = (PI_Bit(GI_Bank_date(li_bank, 10 + (k - 1) \ 4), (k - 1) Mod 4 + 1) = 1)
        Next

        ' A high/low pair each from column 18, in the order of their handlers.
        Dim CMB_설정 As ComboBox() = {cmb_pc1_number, cmb_pc2_number, cmb_pc3_number, cmb_pc4_number, cmb_pc5_number, cmb_pc6_number,
                                      cmb_Xpdl_select, cmb_Xpdl_channel, cmb_Xpdl_number, cmb_Xpdl_Max_value, cmb_Xpdl_Min_value, cmb_Xpdl_Begin_value}
        For k = 0 To 11
            ' Example: columns 18 and 19 holding 0 and 7 select item 7 of cmb_pc1_number. The last
            ' pair, k = 11, is columns 40 and 41, just before the title. A value past a combo's
            ' item count throws, and the error handling skips that combo.
            CMB_설정(k).SelectedIndex = GI_Bank_date(li_bank, 18 + k * 2) * 16 + GI_Bank_date(li_bank, 19 + k * 2)
        Next

        ' Title, with the character rule of Preset이름읽어오기.
        For k = 0 To 15
            lb_temp = GI_Bank_date(li_bank, 42 + k * 2) * 16 + GI_Bank_date(li_bank, 43 + k * 2)
            If lb_temp > 30 And lb_temp < 123 Then s3 = s3 & Chr(lb_temp)
        Next
        ' RTrim removes the space padding that Preset_이름쓰기 writes after a short title.
        txt_preset_title.Text = RTrim(s3)
        lab입력갯수.Text = CStr(Len(txt_preset_title.Text)) & "/ 16 "

    End Sub

    ''' <summary>
    ''' Handles 16 boxes: PreSet_01..08 and 15..22. Array.IndexOf finds the sender's position k in
    ''' PB_선택, which starts at 1, and (k − 1) \ 4 is its column offset from 10.
    ''' </summary>
    Private Sub PreSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreSet_01.Click, PreSet_02.Click, PreSet_03.Click, PreSet_04.Click, PreSet_05.Click, PreSet_06.Click, PreSet_07.Click, PreSet_08.Click,
                                                                                               PreSet_15.Click, PreSet_16.Click, PreSet_17.Click, PreSet_18.Click, PreSet_19.Click, PreSet_20.Click, PreSet_21.Click, PreSet_22.Click
        GI_현재선택_Preset_No = List_preset.SelectedIndex - 1
        If GI_현재선택_Preset_No < 0 Then GI_현재선택_Preset_No = PI_Global_Bank_NO

        ' The box's column holds four boxes: its value is written again from all of them.
        Dim li_자리 As Integer = (Array.IndexOf(PB_선택, sender) - 1) \ 4
        Dim lb_temp As Integer = 0

        ' Example: clicking box 6 gives column offset 1, so boxes 5..8 are read. If 5 and 7 are
        ' checked, 1 + 4 = 5 is written to column 11. Box 22 gives offset 5, and Min stops the
        ' loop at box 22.
        For k As Integer = li_자리 * 4 + 1 To Math.Min(li_자리 * 4 + 4, 22)
            If PB_선택(k).Checked Then lb_temp = lb_temp + 2 ^ ((k - 1) Mod 4)
        Next

        GI_Bank_date(GI_현재선택_Preset_No, 10 + li_자리) = lb_temp
    End Sub

    ''' <summary>
    ''' Stores the list_songs index in PI_선택된_songS_선택번호, which SongCopy_ItemClicked uses as its
    ''' copy source.
    ''' </summary>
    Public Sub 현재_song표시하기()
        '=================1.현제 Select 번호 속성선택  =================
        PI_선택된_songS_선택번호 = list_songs.SelectedIndex
        '=================2.현제 선택된 song의 Preset리스트 보여주기=================
        선택된songs의_내용보여주기(PI_선택된_songS_선택번호)
    End Sub

    ''' <summary>
    ''' The song row is the index plus 251. Its four preset slots are pairs in columns 10..17, and
    ''' each pair is an index into list_available_preset. For example, 0 and 3 show item 3, the
    ''' entry numbered "4". The title comes from columns 42..73 with the usual character rule.
    ''' PI_선택된Available_Preset_선택번호 is left at the last slot's value.
    ''' </summary>
    Public Sub 선택된songs의_내용보여주기(ByVal I_선택된songs As Integer)
        Dim c1 As Integer
        Dim c2 As Integer
        Dim s2 As String
        Dim s3 As String

        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim ij As Integer = 0

        GI_현재선택_Preset_No = I_선택된songs + 251

        List_Preset_in_song.Items.Clear()
        For i = 0 To 4 - 1
            j = GI_Bank_date(GI_현재선택_Preset_No, 10 + i * 2)
            ij = GI_Bank_date(GI_현재선택_Preset_No, 11 + i * 2)

            PI_선택된Available_Preset_선택번호 = j * 16 + ij
            List_Preset_in_song.Items.Add(list_available_preset.Items(PI_선택된Available_Preset_선택번호))
        Next


        'song의 제목을 읽어온다. 
        txt_song_title.Text = ""
        s3 = ""
        s2 = ""
        c1 = 0
        c2 = 0


        For i = 0 To 15
            c1 = GI_Bank_date(GI_현재선택_Preset_No, 42 + i * 2)
            c2 = GI_Bank_date(GI_현재선택_Preset_No, 43 + i * 2)


            If c1 * 16 + c2 > 30 And c1 * 16 + c2 < 123 Then
                s2 = Chr(c1 * 16 + c2)
                s3 = s3 & s2
            End If

        Next
        ' The title box is cleared just above, so &= amounts to a plain set. Neither change raises
        ' KeyUp, so the bank is not written back.
        txt_song_title.Text &= RTrim(s3)


    End Sub
    ''' <summary>
    ''' Caps the title at 16 characters and writes it into the bank on each key release.
    ''' </summary>
    Private Sub txt_preset_title_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_preset_title.KeyUp
        If Len(txt_preset_title.Text) > 16 Then txt_preset_title.Text = Mid(txt_preset_title.Text, 1, 16)
        lab입력갯수.Text = CStr(Len(txt_preset_title.Text)) & "/ 16 "
        Preset_이름쓰기()
    End Sub

    ''' <summary>
    ''' Puts the caret after the last character when the box gets focus.
    ''' </summary>
    Private Sub txt_preset_title_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_preset_title.GotFocus
        txt_preset_title.SelectionStart = Len(txt_preset_title.Text)
    End Sub

    ''' <summary>
    ''' Loading happens on MouseClick. 해당악기설정하기 sets SelectedIndex, and the SelectedIndexChanged
    ''' handler is empty, so that does not start another load.
    ''' </summary>
    Private Sub List_preset_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_preset.MouseClick
        현재_preset_표시하기()
    End Sub

    Private Sub txt_song_title_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_song_title.GotFocus
        txt_song_title.SelectionStart = Len(txt_song_title.Text)
    End Sub

    ''' <summary>
    ''' After cutting to 16 characters, the caret is moved back to the end, because setting Text
    ''' moves it to the start.
    ''' </summary>
    Private Sub txt_song_title_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_song_title.KeyUp
        If Len(txt_song_title.Text) > 16 Then
            txt_song_title.Text = Mid(txt_song_title.Text, 1, 16)
            txt_song_title.SelectionStart = Len(txt_song_title.Text)

        End If


        S입력갯수.Text = CStr(Len(txt_song_title.Text)) & "/ 16 "
        Song_이름쓰기()

    End Sub

    ''' <summary>
    ''' The title is padded with 16 spaces so that Mid always finds 16 characters. Codes outside
    ''' 32..122 become spaces, and each code is split into a pair. For example, "A" is 65, which
    ''' puts 4 and 1 in columns 42 and 43.
    ''' </summary>
    Public Sub Song_이름쓰기()
        If list_songs.SelectedIndex < 0 Then Exit Sub
        GI_현재선택_Preset_No = list_songs.SelectedIndex + 251
        Dim si_내용 As String
        Dim sz1 As Integer, sz2 As Integer, sz4 As Integer


        si_내용 = RTrim(txt_song_title.Text) & "                "


        For ii = 1 To 16
            sz4 = Asc(Mid(si_내용, ii, 1))
            If sz4 < 32 Or sz4 > 122 Then sz4 = 32
            sz1 = sz4 \ 16
            sz2 = sz4 Mod 16

            GI_Bank_date(GI_현재선택_Preset_No, 42 + (ii - 1) * 2) = sz1
            GI_Bank_date(GI_현재선택_Preset_No, 43 + (ii - 1) * 2) = sz2

        Next
        ' Str(100 + n + 1) with Mid from position 2 gives a two-digit number: index 0 gives "101",
        ' shown as "01", and index 98 gives "199", shown as "99".
        list_songs.Items(list_songs.SelectedIndex) = Mid(Trim(Str(100 + list_songs.SelectedIndex + 1)), 2, 2) & " : " & txt_song_title.Text

        'set list에 있는경우 고친다. 
        list_available_songs.Items.Item(list_songs.SelectedIndex) = Mid(Trim(Str(100 + list_songs.SelectedIndex + 1)), 2, 2) & " : " & txt_song_title.Text

        '현재 set list가 설정된경우 다시보여준다. 
        PI_선택된_set_list_번호 = list_Set_list.SelectedIndex
        ' Set entries are copies of list_songs texts, so an open set is redrawn to show the new
        ' title.
        If PI_선택된_set_list_번호 > -1 Then 선택된Set의_내용보여주기(PI_선택된_set_list_번호)

    End Sub

    ''' <summary>
    ''' Maps List_preset entry 0 to the global bank and entry n to bank n − 1, then writes the title
    ''' with the same encoding as Song_이름쓰기.
    ''' </summary>
    Public Sub Preset_이름쓰기()
        Dim si_내용 As String
        Dim sz1 As Integer, sz2 As Integer, sz4 As Integer

        If List_preset.SelectedIndex < 0 Then Exit Sub
        GI_현재선택_Preset_No = List_preset.SelectedIndex
        If GI_현재선택_Preset_No = 0 Then
            GI_현재선택_Preset_No = PI_Global_Bank_NO
        Else
            GI_현재선택_Preset_No = List_preset.SelectedIndex - 1
        End If

        si_내용 = RTrim(txt_preset_title.Text) & "                "


        For ii = 1 To 16
            sz4 = Asc(Mid(si_내용, ii, 1))
            If sz4 < 32 Or sz4 > 122 Then sz4 = 32
            sz1 = sz4 \ 16
            sz2 = sz4 Mod 16

            GI_Bank_date(GI_현재선택_Preset_No, 42 + (ii - 1) * 2) = sz1
            GI_Bank_date(GI_현재선택_Preset_No, 43 + (ii - 1) * 2) = sz2

        Next
        List_preset.Items(List_preset.SelectedIndex) = Trim(Str(List_preset.SelectedIndex)) & " : " & txt_preset_title.Text

        ' list_available_preset has no global entry, so it is updated only for entries above 0, at
        ' index n − 1.
        If List_preset.SelectedIndex > 0 Then list_available_preset.Items(List_preset.SelectedIndex - 1) = Trim(Str(List_preset.SelectedIndex)) & " : " & txt_preset_title.Text

        '현재 song을 보여준다.
        현재_song표시하기()


    End Sub

    ''' <summary>
    ''' Loads the clicked song's slots and title, and records it as the SongCopy source.
    ''' </summary>
    Private Sub list_songs_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles list_songs.MouseClick
        현재_song표시하기()
    End Sub


    Private Sub LA_ef_01_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LA_ef_01.MouseEnter

    End Sub

    Private Sub PreSet_01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreSet_01.CheckedChanged

    End Sub


    Private Sub LA_ef_01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LA_ef_01.Click

    End Sub


    '''update check

    Private Sub lab설정_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab설정.Click

    End Sub

    ''' <summary>
    ''' Asks for confirmation first; any answer other than Yes does nothing.
    ''' </summary>
    Private Sub lab설정_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lab설정.DoubleClick
        Dim bb As MsgBoxResult = MsgBox(" Upgrade Ready ? ", MsgBoxStyle.YesNo)
        If bb = MsgBoxResult.Yes Then
            Call pCheckUpgrade("2.0.05")
        End If
    End Sub

    ''' <summary>
    ''' Dumps banks 0..249, columns 1..74, into Rtext as hex with no leading zero, so 10 shows as
    ''' "A". Banks 250..364 are not included.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim li_setup_byte As String

        Dim i As Integer
        Dim j As Integer


        li_setup_byte = ""


        For i = 0 To 249

            li_setup_byte = li_setup_byte & CStr(i) & " Page " & vbCrLf

            For j = 1 To 75 - 1

                li_setup_byte = li_setup_byte & CStr(j) & " : " & Hex(GI_Bank_date(i, j)) & "  "
            Next

            li_setup_byte = li_setup_byte & vbCrLf & vbCrLf

        Next

        Rtext.Text = li_setup_byte


    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' One bank, the one numbered in page, as Button2 dumps each bank.
        Dim li_page As Integer = Val(page.Text)
        Dim li_setup_byte As String = CStr(li_page) & " Page " & vbCrLf

        For j As Integer = 1 To 74
            li_setup_byte = li_setup_byte & CStr(j) & " : " & Hex(GI_Bank_date(li_page, j)) & "  "
        Next

        Rtext.Text = li_setup_byte & vbCrLf & vbCrLf
    End Sub
#End Region
End Class
