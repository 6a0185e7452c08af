' STAND-IN for the system's MIDI ports (winmm.dll is not on these machines) with the effects
' unit behind them; compiled into the program. One input and one output port, both the unit.
' The unit keeps its memory in EFX-unit.syx beside the program: what is sent to it becomes its
' memory, and when its input is opened it sends that memory back, one 74-byte message at a time,
' from a background thread. A unit with no memory file yet has a blank memory.
Friend Class MidiPorts

    Public Shared ReadOnly InputNames As String() = {"EFX Unit MIDI In"}
    Public Shared ReadOnly OutputNames As String() = {"EFX Unit MIDI Out"}

    Shared Function MemoryFile() As String
        Return IO.Path.Combine(My.Application.Info.DirectoryPath, "EFX-unit.syx")
    End Function

    Public Shared Sub OpenInput(ByVal name As String, ByVal receive As Action(Of Byte()))
        If Array.IndexOf(InputNames, name) < 0 Then Return
        Dim memory As Byte() = If(IO.File.Exists(MemoryFile()), IO.File.ReadAllBytes(MemoryFile()), BlankMemory())

        Dim dump As New Threading.Thread(
            Sub()
                For start As Integer = 0 To memory.Length - 1 Step 74
                    Dim message(Math.Min(74, memory.Length - start) - 1) As Byte
                    Array.Copy(memory, start, message, 0, message.Length)
                    receive(message)
                    Threading.Thread.Sleep(5)
                Next
            End Sub)
        dump.IsBackground = True
        dump.Start()
    End Sub

    Public Shared Sub Send(ByVal name As String, ByVal bytes As Byte())
        If Array.IndexOf(OutputNames, name) >= 0 Then IO.File.WriteAllBytes(MemoryFile(), bytes)
    End Sub

    'Each bank: F0 00 21 06 00 02 7F, the bank number as two 7-bit bytes, 64 zero bytes and F7.
    Shared Function BlankMemory() As Byte()
        Dim memory(365 * 74 - 1) As Byte
        For bank As Integer = 0 To 364
            Dim header As Byte() = {&HF0, 0, &H21, 6, 0, 2, &H7F, CByte(bank \ 128), CByte(bank Mod 128)}
            header.CopyTo(memory, bank * 74)
            memory(bank * 74 + 73) = &HF7
        Next
        Return memory
    End Function

End Class
