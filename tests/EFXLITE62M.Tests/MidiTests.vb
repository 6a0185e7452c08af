'Read, Send and Device Select through the MIDI stand-in
Public Class MidiTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit disposes the test class after each test, so these files beside the program never carry
    ''' a unit memory or a saved port choice into another test.
    ''' </summary>
    ReadOnly unitMemory As String = Path.Combine(ProgramFolder, "EFX-unit.syx")
    ReadOnly deviceFile As String = Path.Combine(ProgramFolder, "device.dat")

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(unitMemory)
        File.Delete(deviceFile)
    End Sub

    'Btn_read, then waits for the timer to lay the dump out; returns the progress values seen
    Function Read(ByVal f As frm_MK4_01) As List(Of Integer)
        Dim progress As New List(Of Integer)
        f.Btn_read.PerformClick()
        ' Progress is sampled only while P_진행 is visible, and the wait ends once the panel hides
        ' after the dump is laid out.
        WaitUntil(Function()
                      If f.P_진행.Visible Then progress.Add(f.pro진행율.Value)
                      Return Not f.P_진행.Visible
                  End Function)
        Return progress
    End Function

    <Fact>
    Public Sub Read_FillsTheTabsWithTheUnitsMemoryAndShowsProgress()
        Dim values As New List(Of Integer)(NameValues(4, "FROM UNIT"))
        values.AddRange(NameValues(260, "LIVE"))
        values.AddRange({359, 11, 1, 4, 19, 12})
        ' Writing the unit's memory file first means that reading the unit returns these banks.
        File.WriteAllBytes(unitMemory, MakeSyx(values.ToArray()))

        Using f = NewForm()
            Dim progress = Read(f)

            ' 27010 is 365 × 74, the byte length of a full dump, so a value strictly between 0 and
            ' 27010 shows the bar was seen partway through the read.
            Assert.Contains(progress, Function(v) v > 0 And v < 27010)
            Assert.True(f.tab_메인.Enabled And f.Btn_send.Enabled And f.btn_save_as.Enabled)
            Assert.Equal("5 : FROM UNIT", f.List_preset.Items(5))
            Assert.Equal("10 : LIVE", f.list_songs.Items(9))
            Assert.Equal(9, f.list_Set_list.Items.Count)
            Assert.Equal("Thru", f.Cmb_midi_out.Text)
            f.List_preset.SelectedIndex = 5
            Raise(f.List_preset, "OnMouseClick", Mouse())
            ' Preset 5 is bank 4, whose index 19 was set to 12, so its first PC number shows "12".
            Assert.Equal("12", f.cmb_pc1_number.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Send_TheUnitKeepsTheEditedMemory()
        Dim f = NewForm()
        OpenFile(f, TempFile(MakeSyx()))
        f.List_preset.SelectedIndex = 8
        TypeInto(f.txt_preset_title, "SENT")
        Dim boxes As New MessageBoxAnswers(DialogResult.OK)
        f.Btn_send.PerformClick()

        Assert.Equal({" Completed ! "}, boxes.Texts)
        ' Send writes the whole buffer as the unit's new memory.
        Assert.Equal(MDL변수설정.BY_buff, File.ReadAllBytes(unitMemory))
        f.Dispose()
        Using f2 = NewForm()
            ' A fresh form reading the unit gets the renamed preset back.
            Read(f2)
            Assert.Equal("8 : SENT", f2.List_preset.Items(8).TrimEnd())
        End Using
    End Sub

    <Fact>
    Public Sub DeviceSelect_KeepsTheChoiceForTheNextStart()
        Using f = NewForm()
            f.btn_device.PerformClick()
            Assert.True(f.P_Device_select.Visible)
            Assert.Equal({"None", "EFX Unit MIDI In"}, f.cmb_inputdevice.Items.Cast(Of String).ToArray())
            Assert.Equal({"None", "EFX Unit MIDI Out"}, f.cmb_outputdevice.Items.Cast(Of String).ToArray())
            f.cmb_inputdevice.SelectedIndex = 1
            f.cmb_outputdevice.SelectedIndex = 1
            f.btn_midi_포트설정.PerformClick()
            Assert.False(f.P_Device_select.Visible)
        End Using
        ' Device.dat holds both names as quoted, comma-separated fields, the format Device선택하기
        ' reads at the next start.
        Assert.StartsWith("""EFX Unit MIDI In"",""EFX Unit MIDI Out""", File.ReadAllText(deviceFile))

        Using f2 = NewForm()
            ' PS_input_Device is private, so reflection reads it to show that the saved choice was
            ' loaded at startup.
            Dim field = GetType(frm_MK4_01).GetField("PS_input_Device", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            Assert.Equal("EFX Unit MIDI In", field.GetValue(f2))
        End Using
    End Sub

End Class
