''' <summary>
''' Keeps the MIDI port names found, the chosen input and output ports, and the SysEx bytes gathered
''' from the input. MidiDeviceNameSet picks the ports. MidiReadExStart empties the buffer and opens
''' the input with MidiExReceive as its callback, which MidiPorts runs on a background thread, hence
''' the SyncLock on ML_받은Byte. MidiReadExGetResult then hands out a copy of everything received, and
''' MidiWriteEx sends a whole buffer to the chosen output.
''' </summary>
Module mdlMidi

    'The names of the MIDI ports, from index 0
    Public GB_MIDI_Input(100) As String
    Public GB_MIDI_Output(100) As String

    Dim MS_Input_Device As String = ""
    Dim MS_Output_Device As String = ""
    Dim ML_받은Byte As New List(Of Byte)

    Public Sub MidiInputDeviceComboSet(ByVal cmb As ComboBox)
        For k As Integer = 0 To MidiPorts.InputNames.Length - 1
            GB_MIDI_Input(k) = MidiPorts.InputNames(k)
            cmb.Items.Add(GB_MIDI_Input(k))
        Next
    End Sub

    Public Sub MidiOutputDeviceComboSet(ByVal cmb As ComboBox)
        For k As Integer = 0 To MidiPorts.OutputNames.Length - 1
            GB_MIDI_Output(k) = MidiPorts.OutputNames(k)
            cmb.Items.Add(GB_MIDI_Output(k))
        Next
    End Sub

    'A name that is no port ("None", "") leaves that side as it was.
    Public Sub MidiDeviceNameSet(ByVal S_input As String, ByVal S_output As String)
        If Array.IndexOf(MidiPorts.InputNames, S_input) >= 0 Then MS_Input_Device = S_input
        If Array.IndexOf(MidiPorts.OutputNames, S_output) >= 0 Then MS_Output_Device = S_output
    End Sub

    Public Sub MidiReadExStart()
        SyncLock ML_받은Byte
            ML_받은Byte.Clear()
        End SyncLock
        MidiPorts.OpenInput(MS_Input_Device, AddressOf MidiExReceive)
    End Sub

    'Only SysEx messages (F0 ... F7) are kept, in arrival order.
    Sub MidiExReceive(ByVal BY_message As Byte())
        ' Only the first byte is tested. A message starting with F0 is appended whole, and an
        ' empty one is dropped.
        If BY_message.Length = 0 OrElse BY_message(0) <> &HF0 Then Return
        SyncLock ML_받은Byte
            ML_받은Byte.AddRange(BY_message)
        End SyncLock
    End Sub

    Public Function MidiReadExGetResult() As Byte()
        SyncLock ML_받은Byte
            Return ML_받은Byte.ToArray()
        End SyncLock
    End Function

    Public Sub MidiWriteEx(ByVal BY_data As Byte())
        MidiPorts.Send(MS_Output_Device, BY_data)
    End Sub

    Public Sub MidiFileWrite(ByVal S_filename As String, ByVal BY_data As Byte())
        IO.File.WriteAllBytes(S_filename, BY_data)
    End Sub

End Module
