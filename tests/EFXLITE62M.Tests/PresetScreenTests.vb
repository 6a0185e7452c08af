'The Preset Setting tab, the switch types and the Dump tab's Button4
Public Class PresetScreenTests

    ''' <summary>
    ''' Sets the row, then raises the list's protected mouse-click method, so the form's click
    ''' handling runs for that row as it would for a user's click.
    ''' </summary>
    Sub Pick(ByVal f As frm_MK4_01, ByVal index As Integer)
        f.List_preset.SelectedIndex = index
        Raise(f.List_preset, "OnMouseClick", Mouse())
    End Sub

    ''' <summary>
    ''' Names of the ticked boxes without their seven-character "PreSet_" prefix, joined in the
    ''' array's order (01 to 08, then 15 to 22); PreSet_04 and PreSet_17 ticked give "04,17", and
    ''' none ticked gives an empty string.
    ''' </summary>
    Function Ticked(ByVal f As frm_MK4_01) As String
        Return String.Join(",", {f.PreSet_01, f.PreSet_02, f.PreSet_03, f.PreSet_04, f.PreSet_05, f.PreSet_06, f.PreSet_07, f.PreSet_08,
                                 f.PreSet_15, f.PreSet_16, f.PreSet_17, f.PreSet_18, f.PreSet_19, f.PreSet_20, f.PreSet_21, f.PreSet_22}.
                                 Where(Function(b) b.Checked).Select(Function(b) b.Name.Substring(7)))
    End Function

    <Fact>
    Public Sub PickingAPreset_ShowsItsBoxesNumbersXpdlAndTitle()
        Dim values As New List(Of Integer)(NameValues(4, "LEAD"))
        values.AddRange({4, 10, 5, 4, 14, 1, 4, 15, 2})                        'L1, L3; CC C; CC H
        values.AddRange({4, 18, 2, 4, 19, 5, 4, 28, 7, 4, 29, 15})             'PC1 37, PC6 127
        values.AddRange({4, 31, 1, 4, 33, 9, 4, 34, 4, 4, 37, 3, 4, 39, 1, 4, 41, 2})
        values.AddRange(NameValues(248, "ALL"))
        values.AddRange({248, 11, 1})                                          'L5
        Using f = NewForm()
            OpenFile(f, TempFile(MakeSyx(values.ToArray())))
            ' Row 5 shows bank 4, as the LEAD title checks, and row 0 further down shows bank 248.
            Pick(f, 5)

            Assert.Equal("01,03,17,22", Ticked(f))
            Assert.Equal({"37", "0", "127"}, {f.cmb_pc1_number.Text, f.cmb_pc2_number.Text, f.cmb_pc6_number.Text})
            Assert.Equal({"Preset", "10", "64", "3", "1", "2"}, {f.cmb_Xpdl_select.Text, f.cmb_Xpdl_channel.Text, f.cmb_Xpdl_number.Text,
                                                                 f.cmb_Xpdl_Max_value.Text, f.cmb_Xpdl_Min_value.Text, f.cmb_Xpdl_Begin_value.Text})
            Assert.Equal("LEAD", f.txt_preset_title.Text)
            ' LEAD is 4 characters; a name takes columns 42 to 73 at two nibble columns per
            ' character, so 16 at most.
            Assert.Equal("4/ 16 ", f.lab입력갯수.Text)

            ' Row 0 must replace every box and the title, so anything left over from row 5 would
            ' show here.
            Pick(f, 0)
            Assert.Equal("05", Ticked(f))
            Assert.Equal("ALL", f.txt_preset_title.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EffectBoxesAndCombos_StayInThePresetsBank()
        ' Not in a Using block, because Reopened disposes this form.
        Dim f = NewForm()
        OpenFile(f, TempFile(MakeSyx()))
        Pick(f, 7)
        Raise(f.PreSet_02, "OnClick")
        Raise(f.PreSet_04, "OnClick")
        Raise(f.PreSet_17, "OnClick")
        ' PreSet_02 is clicked twice, so it ends unticked and only 04 and 17 remain.
        Raise(f.PreSet_02, "OnClick")
        f.cmb_pc3_number.SelectedIndex = 77
        f.cmb_Xpdl_Begin_value.SelectedIndex = 100

        ' The clicks are already in bank 6 of GI_Bank_date before any save, row 7 being bank 6.
        Assert.Equal({8, 1}, {MDL변수설정.GI_Bank_date(6, 10), MDL변수설정.GI_Bank_date(6, 14)})
        ' Leaving for row 1 and coming back shows that the ticks are kept per bank, not left on
        ' the boxes.
        Pick(f, 1)
        Assert.Equal("", Ticked(f))
        Pick(f, 7)
        Assert.Equal("04,17", Ticked(f))
        Using f2 = Reopened(f)
            Pick(f2, 7)
            Assert.Equal("04,17", Ticked(f2))
            ' Indexes 77 and 100 read as "77" and "100", so these combo lists count from 0.
            Assert.Equal({"77", "100"}, {f2.cmb_pc3_number.Text, f2.cmb_Xpdl_Begin_value.Text})
        End Using
    End Sub

    <Fact>
    Public Sub SwitchTypes_SurviveSaveAsAndOpen()
        Dim f = NewForm()
        OpenFile(f, TempFile(MakeSyx(364, 17, 1)))
        Assert.Equal("Momentary", f.CMB_L5.Text)
        f.CMB_L6.SelectedIndex = 1
        f.CMB_F8.SelectedIndex = 1
        f.CMB_L5.SelectedIndex = 0

        ' The three changes leave bank 364 column 16 at 0 and move column 17 from the 1 written
        ' above to 10.
        Assert.Equal({0, 10}, {MDL변수설정.GI_Bank_date(364, 16), MDL변수설정.GI_Bank_date(364, 17)})
        Using f2 = Reopened(f)
            Assert.Equal({"Latched", "Momentary", "Latched", "Momentary"}, {f2.CMB_L5.Text, f2.CMB_L6.Text, f2.CMB_F7.Text, f2.CMB_F8.Text})
        End Using
    End Sub

    <Fact>
    Public Sub EffectNames_ForAll28Slots_LandOnTheLabelsOfTheirSlots()
        Dim effectFile As String = Path.Combine(ProgramFolder, "Effect.dat")
        ' One line per slot, such as "FX3","Slot 3" for k = 3; the labels are expected to take the
        ' first field.
        File.WriteAllLines(effectFile, Enumerable.Range(1, 28).Select(Function(k) """FX" & k & """,""Slot " & k & """"))
        Try
            Using f = NewForm()
                f.Effect_이름읽어오기()
                Assert.Equal({"FX1", "FX8", "FX15", "FX17", "FX18", "FX22"}, {f.LA_ef_01.Text, f.LA_ef_08.Text, f.LA_ef_15.Text, f.LA_ef_17.Text, f.LA_ef_18.Text, f.LA_ef_22.Text})
            End Using
        Finally
            ' Removed even when an assert fails, so later tests don't read these names.
            File.Delete(effectFile)
        End Try
    End Sub

    <Fact>
    Public Sub Button4_ShowsTheBankAskedFor()
        Using f = NewForm()
            OpenFile(f, TempFile(MakeSyx(5, 10, 11)))
            f.page.Text = "5"
            Raise(f.Button4, "OnClick")
            ' The page number comes first, then entry and value pairs; the 11 written to column 10
            ' of bank 5 shows as B, so values print in hex.
            Assert.StartsWith("5 Page " & vbCrLf & "1 : F0  2 : 0  ", f.Rtext.Text)
            Assert.Contains("9 : 5  10 : B  11 : 0", f.Rtext.Text)

            ' An empty page box shows bank 0, where nothing was written, so entries 9 and 10 read
            ' 0.
            f.page.Text = ""
            Raise(f.Button4, "OnClick")
            Assert.Contains("0 Page", f.Rtext.Text)
            Assert.Contains("9 : 0  10 : 0", f.Rtext.Text)
        End Using
    End Sub

End Class
