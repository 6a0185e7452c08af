'Start, Open, Save As, the Global Setting tab, names and assignments
Public Class FileJobsTests

    <Fact>
    Public Sub Start_ShowsFourTabsDisabledUntilDataIsLoaded()
        Using f = NewForm()
            ' The DUMP page is removed at Load, leaving exactly these four pages.
            Assert.Equal({"Global Setting", "Preset Setting", "Songs", "Setlists"}, f.tab_메인.TabPages.Cast(Of TabPage).Select(Function(p) p.Text.Trim()).ToArray())
            ' Editing, sending and saving stay off until a file is opened or the unit is read, as
            ' later tests show by finding them enabled afterwards.
            Assert.False(f.tab_메인.Enabled)
            Assert.False(f.Btn_send.Enabled)
            Assert.False(f.btn_save_as.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Open_GoodFile_FillsTheListsAndTheGlobalTab()
        ' MakeSyx takes values in threes: bank, index and value. The copy test confirms this by
        ' reading GI_Bank_date(bank, index) back. NameValues yields the threes that put a title
        ' into a bank.
        Dim values As New List(Of Integer)(NameValues(0, "CLEAN"))
        values.AddRange(NameValues(248, "GLOBAL"))
        values.AddRange(NameValues(252, "INTRO"))
        values.AddRange({359, 11, 1, 359, 12, 1, 364, 11, 4, 350, 11, 1})    'Thru, OMNI, Set 3; Set 1 slot 0 = song 02
        Using f = NewForm()
            OpenFile(f, TempFile(MakeSyx(values.ToArray())))

            Assert.True(f.tab_메인.Enabled And f.Btn_send.Enabled And f.btn_save_as.Enabled)
            ' There are 249 entries: the global preset, bank 248, at index 0, then banks 0 to 247
            ' as presets 1 to 248.
            Assert.Equal(249, f.List_preset.Items.Count)
            Assert.Equal("0: GLOBAL", f.List_preset.Items(0))
            Assert.Equal("1 : CLEAN", f.List_preset.Items(1))
            ' Songs 01 to 99 are banks 251 to 349, so INTRO in bank 252 is song 02, and a song
            ' with no name shows a default title.
            Assert.Equal(99, f.list_songs.Items.Count)
            Assert.Equal("02 : INTRO", f.list_songs.Items(1))
            Assert.Equal("03 : Song 03", f.list_songs.Items(2))
            Assert.Equal(9, f.list_Set_list.Items.Count)
            Assert.Equal("02 : INTRO", f.list_song_set_list.Items(0))
            Assert.Equal("Thru", f.Cmb_midi_out.Text)
            Assert.Equal("OMNI", f.CMB_receive_channel.Text)
            Assert.Equal("Set 3", f.CMB_Util_operate_Mode.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Open_FileWithAnotherHeaderOrTooShort_IsRefusedAndKeepsWhatWasLoaded()
        Dim good = MakeSyx(NameValues(0, "CLEAN"))
        Dim bytes = MakeSyx()
        ' Changing the third byte gives a header the program refuses. The 740-byte cut, ten
        ' 74-byte messages, is refused as too short.
        bytes(2) = &H22
        Using f = NewForm()
            OpenFile(f, TempFile(good))
            Dim boxes As New MessageBoxAnswers(DialogResult.OK, DialogResult.OK)
            OpenFile(f, TempFile(bytes))
            OpenFile(f, TempFile(MakeSyx().Take(740).ToArray()))

            ' Each refusal shows the same message, and each is answered by one queued OK.
            Assert.Equal({"읽을 수 있는 파일이 아닙니다", "읽을 수 있는 파일이 아닙니다"}, boxes.Texts)
            Assert.Equal("1 : CLEAN", f.List_preset.Items(1))
            ' Neither refused file touched the loaded data, since Save As still returns the first
            ' file byte for byte.
            Assert.Equal(good, SaveAs(f))
            ' A full blank file does open, which shows the refusals above came from the header and
            ' the length.
            OpenFile(f, TempFile(MakeSyx()))
            Assert.Equal(MakeSyx(), SaveAs(f))
        End Using
    End Sub

    <Fact>
    Public Sub SaveAs_WritesWhatWasOpenedByteForByte()
        ' Values in the first preset bank, the global bank, a song bank and bank 364 must all come
        ' back unchanged, so an Open followed by Save As keeps every byte.
        Dim opened = MakeSyx(0, 10, 5, 100, 19, 9, 248, 73, 15, 364, 15, 2, 251, 43, 7)
        Using f = NewForm()
            OpenFile(f, TempFile(opened))
            Assert.Equal(opened, SaveAs(f))
        End Using
    End Sub

    <Fact>
    Public Sub OpenAgain_WithAPresetAndACCPicked_KeepsTheNewFileAsItIs()
        Dim second = MakeSyx(4, 19, 9, 4, 33, 3, 248, 19, 2, 248, 33, 5, 361, 11, 3, 361, 19, 7)
        Using f = NewForm()
            OpenFile(f, TempFile(MakeSyx()))
            ' A preset and a CC entry are picked before the second Open. Their form values must
            ' not be written into the newly loaded data.
            f.List_preset.SelectedIndex = 5
            Raise(f.List_preset, "OnMouseClick", Mouse())
            f.CMB_CC_List.SelectedIndex = 4
            OpenFile(f, TempFile(second))

            Assert.Equal(second, SaveAs(f))
        End Using
    End Sub

    <Fact>
    Public Sub GlobalSettings_SurviveSaveAsAndOpen()
        Dim f = NewForm()
        OpenFile(f, TempFile(MakeSyx()))
        ' Where a list starts at 1, the index is one below the value shown: receive channel index
        ' 5 reads back as "6", and XPDL channel index 7 as "8".
        f.Cmb_midi_out.SelectedIndex = 1
        f.CMB_receive_channel.SelectedIndex = 5
        f.cmb_PC_List.SelectedIndex = 2
        f.cmb_PC_Number.SelectedIndex = 9
        f.CMB_CC_List.SelectedIndex = 4
        f.CMB_CC_channel.SelectedIndex = 3
        f.CMB_CC_Number.SelectedIndex = 100
        f.CMB_control_on_v.SelectedIndex = 90
        f.CMB_control_off_v.SelectedIndex = 10
        f.CMB_XPDL_global_channel.SelectedIndex = 7
        f.CMB_XPDL_global_number.SelectedIndex = 64
        f.CMB_XPDL_global_max_v.SelectedIndex = 120
        f.CMB_XPDL_global_min_v.SelectedIndex = 5
        f.CMB_Util_operate_Mode.SelectedIndex = 10
        f.CMB_Util_Lick_less.SelectedIndex = 2
        f.CMB_Util_IA_max_page.SelectedIndex = 1

        Using f2 = Reopened(f)
            Assert.Equal("Thru", f2.Cmb_midi_out.Text)
            Assert.Equal("6", f2.CMB_receive_channel.Text)
            Assert.Equal({"Set 9", "L1-L5", "3"}, {f2.CMB_Util_operate_Mode.Text, f2.CMB_Util_Lick_less.Text, f2.CMB_Util_IA_max_page.Text})
            ' PC and CC values are stored per list entry. The PC number reads "1" until entry 2 is
            ' picked again, and then shows that entry's "10", which was index 9.
            Assert.Equal("1", f2.cmb_PC_Number.Text)
            f2.cmb_PC_List.SelectedIndex = 2
            Assert.Equal("10", f2.cmb_PC_Number.Text)
            Assert.Equal("1", f2.CMB_CC_channel.Text)
            f2.CMB_CC_List.SelectedIndex = 4
            Assert.Equal({"4", "100", "90", "10"}, {f2.CMB_CC_channel.Text, f2.CMB_CC_Number.Text, f2.CMB_control_on_v.Text, f2.CMB_control_off_v.Text})
            Assert.Equal({"8", "64", "120", "5"}, {f2.CMB_XPDL_global_channel.Text, f2.CMB_XPDL_global_number.Text, f2.CMB_XPDL_global_max_v.Text, f2.CMB_XPDL_global_min_v.Text})
        End Using
    End Sub

End Class

'Names, slots and copies on the Preset, Songs and Setlists tabs
Public Class NamesAndAssignmentsTests

    <Fact>
    Public Sub Renames_AreCutTo16CharactersAndSurviveSaveAsAndOpen()
        Dim f = NewForm()
        OpenFile(f, TempFile(MakeSyx()))
        f.List_preset.SelectedIndex = 3
        ' Typing 18 characters keeps the first 16, and the counter label then reads 16 of 16.
        TypeInto(f.txt_preset_title, "CRUNCH RHYTHM TONE")
        f.list_songs.SelectedIndex = 1
        TypeInto(f.txt_song_title, "Opener")

        Assert.Equal("CRUNCH RHYTHM TO", f.txt_preset_title.Text)
        Assert.Equal("16/ 16 ", f.lab입력갯수.Text)
        Using f2 = Reopened(f)
            ' List_preset counts the global entry at index 0 and list_available_preset does not,
            ' so preset 3 sits at index 3 in one list and index 2 in the other. TrimEnd drops the
            ' padding that fills names out to 16 characters.
            Assert.Equal("3 : CRUNCH RHYTHM TO", f2.List_preset.Items(3).TrimEnd())
            Assert.Equal("3: CRUNCH RHYTHM TO", f2.list_available_preset.Items(2).TrimEnd())
            Assert.Equal("02 : Opener", f2.list_songs.Items(1).TrimEnd())
            Assert.Equal("02 : Opener", f2.list_available_songs.Items(1).TrimEnd())
        End Using
    End Sub

    <Fact>
    Public Sub DoubleClicks_PutAPresetInASongSlotAndASongInASetSlot()
        Dim f = NewForm()
        OpenFile(f, TempFile(MakeSyx(NameValues(36, "WAH"))))
        f.list_songs.SelectedIndex = 4
        f.List_Preset_in_song.SelectedIndex = 2
        ' list_available_preset index 36 is bank 36, shown as preset 37. It goes into slot 2 of
        ' song 05, which is list_songs index 4.
        f.list_available_preset.SelectedIndex = 36
        Raise(f.list_available_preset, "OnMouseDoubleClick", Mouse())
        f.list_Set_list.SelectedIndex = 2
        ' Slot 31 of Set 3 gets song 05, while the untouched slot 30 keeps song 01, as the check
        ' after reopening shows.
        f.list_song_set_list.SelectedIndex = 31
        f.list_available_songs.SelectedIndex = 4
        Raise(f.list_available_songs, "OnMouseDoubleClick", Mouse())

        Assert.Equal("37: WAH", f.List_Preset_in_song.Items(2))
        Assert.Equal("05 : Song 05", f.list_song_set_list.Items(31))
        f.Song리스트표시하기(4)
        ' Redrawing song 05 shows four slots with only slot 2 changed. The others point at preset
        ' 1, whose bank 0 has an empty name.
        Assert.Equal({"1: ", "1: ", "37: WAH", "1: "}, f.List_Preset_in_song.Items.Cast(Of String).ToArray())
        Using f2 = Reopened(f)
            f2.list_songs.SelectedIndex = 4
            Raise(f2.list_songs, "OnMouseClick", Mouse())
            Assert.Equal("37: WAH", f2.List_Preset_in_song.Items(2))
            f2.list_Set_list.SelectedIndex = 2
            Assert.Equal("05 : Song 05", f2.list_song_set_list.Items(31))
            Assert.Equal("01 : Song 01", f2.list_song_set_list.Items(30))
        End Using
    End Sub

    <Fact>
    Public Sub DoubleClicks_WithNoSlotSelected_WarnAndChangeNothing()
        Using f = NewForm()
            OpenFile(f, TempFile(MakeSyx()))
            ' With no slot selected, both double-clicks only warn, each with the same text, and
            ' Save As still matches the blank file.
            f.List_Preset_in_song.SelectedIndex = -1
            f.list_available_preset.SelectedIndex = 9
            Dim boxes As New MessageBoxAnswers(DialogResult.OK, DialogResult.OK)
            Raise(f.list_available_preset, "OnMouseDoubleClick", Mouse())
            f.list_song_set_list.SelectedIndex = -1
            f.list_available_songs.SelectedIndex = 9
            Raise(f.list_available_songs, "OnMouseDoubleClick", Mouse())

            Assert.Equal(2, boxes.Texts.Count)
            Assert.All(boxes.Texts, Sub(t) Assert.StartsWith("After Selected Preset in the Song", t))
            Assert.Equal(MakeSyx(), SaveAs(f))
        End Using
    End Sub

    <Fact>
    Public Sub Titles_TypedWithNoPresetSongOrSetPicked_ChangeOnlyWhatIsPicked()
        Using f = NewForm()
            OpenFile(f, TempFile(MakeSyx()))
            f.list_Set_list.SelectedIndex = -1
            ' Song 99 is list index 98 and bank 349. Its new name is stored padded with spaces to
            ' 16 characters, as the expected file shows.
            f.list_songs.SelectedIndex = 98
            TypeInto(f.txt_song_title, "zebra")
            Assert.Equal("99 : zebra", f.list_songs.Items(98))
            ' With nothing picked in any list, the typed titles change no bank at all.
            f.List_preset.SelectedIndex = -1
            f.list_songs.SelectedIndex = -1
            TypeInto(f.txt_preset_title, "LEAD")
            TypeInto(f.txt_song_title, "Encore")

            Assert.Equal(MakeSyx(NameValues(349, "zebra" & Space(11))), SaveAs(f))
        End Using
    End Sub

    <Fact>
    Public Sub CopyMenus_CopyAPresetAndASong()
        Dim values As New List(Of Integer)(NameValues(1, "SOLO"))
        ' Bank 1 also gets values at indexes 10 and 19, so the check below can tell that whole
        ' banks are copied, not just names.
        values.AddRange({1, 10, 7, 1, 19, 3})
        values.AddRange(NameValues(253, "BALLAD"))
        values.AddRange({253, 11, 5})
        values.AddRange(NameValues(248, "GLOBAL"))
        Dim f = NewForm()
        OpenFile(f, TempFile(MakeSyx(values.ToArray())))

        'Preset 2 (bank 1) to preset 10 (bank 9)
        f.List_preset.SelectedIndex = 2
        Raise(f.List_preset, "OnMouseClick", Mouse())
        ' Each of the three copies asks for confirmation and is answered Yes.
        Dim boxes As New MessageBoxAnswers(DialogResult.Yes, DialogResult.Yes, DialogResult.Yes)
        ' BankCopy entry k targets preset k, so entry 10 is preset 10, which is bank 9.
        Raise(f.BankCopy, "OnItemClicked", New ToolStripItemClickedEventArgs(f.BankCopy.Items(10)))
        'The global preset (bank 248) to preset 11 (bank 10)
        f.List_preset.SelectedIndex = 0
        Raise(f.List_preset, "OnMouseClick", Mouse())
        Raise(f.BankCopy, "OnItemClicked", New ToolStripItemClickedEventArgs(f.BankCopy.Items(11)))
        'Song 03 (bank 253) to song 01 (bank 251), the first entry of the menu
        f.list_songs.SelectedIndex = 2
        Raise(f.list_songs, "OnMouseClick", Mouse())
        Raise(f.SongCopy, "OnItemClicked", New ToolStripItemClickedEventArgs(f.SongCopy.Items(0)))

        Assert.Equal(3, boxes.Texts.Count)
        Assert.Equal("10 : SOLO", f.List_preset.Items(10))
        Using f2 = Reopened(f)
            Assert.Equal("10 : SOLO", f2.List_preset.Items(10))
            ' Bank 9 now holds bank 1's values 7 and 3, so the entire bank moved.
            Assert.Equal({7, 3}, {MDL변수설정.GI_Bank_date(9, 10), MDL변수설정.GI_Bank_date(9, 19)})
            Assert.Equal("11 : GLOBAL", f2.List_preset.Items(11))
            Assert.Equal("01 : BALLAD", f2.list_songs.Items(0))
            Assert.Equal(5, MDL변수설정.GI_Bank_date(251, 11))
            ' The menu has one copy target per song, 01 to 99.
            Assert.Equal(99, f2.SongCopy.Items.Count)
        End Using
    End Sub

End Class
