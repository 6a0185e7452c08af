<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'What the tests share: .syx data made in code, the form as the program shows it, and the
'steps that Btn_Open and btn_save_as take after their file dialogs.
Module TestHelpers

    'Where the program keeps device.dat, the unit's memory and downloads
    Public ReadOnly ProgramFolder As String = Global.EFXLITE_62M.My.MyProject.Application.Info.DirectoryPath

    'A 27010-byte dump: each bank F0 00 21 06 00 02 7F, bank number, 64 values, F7; then
    'bank, column (1 to 74), value triples.
    Function MakeSyx(ParamArray bank_column_value As Integer()) As Byte()
        Dim bytes As Byte() = MidiPorts.BlankMemory()
        For k As Integer = 0 To bank_column_value.Length - 1 Step 3
            bytes(bank_column_value(k) * 74 + bank_column_value(k + 1) - 1) = CByte(bank_column_value(k + 2))
        Next
        Return bytes
    End Function

    'A name as the nibble pairs of columns 42 to 73 of a bank, as bank, column, value triples
    Function NameValues(ByVal bank As Integer, ByVal name As String) As Integer()
        Dim values As New List(Of Integer)
        For k As Integer = 0 To name.Length - 1
            values.AddRange({bank, 42 + k * 2, Asc(name(k)) \ 16, bank, 43 + k * 2, Asc(name(k)) Mod 16})
        Next
        Return values.ToArray()
    End Function

    Function TempFile(ByVal bytes As Byte()) As String
        Dim path As String = IO.Path.GetTempFileName()
        File.WriteAllBytes(path, bytes)
        Return path
    End Function

    Function NewForm() As frm_MK4_01
        Dim f As New frm_MK4_01()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    'Btn_Open_Click after its dialog
    Sub OpenFile(ByVal f As frm_MK4_01, ByVal path As String)
        f.openfile자료읽기(path)
        f.txt_preset_title.Text = ""
        f.기본화면setting()
        f.tab_메인.SelectedIndex = 0
        f.List_preset.SelectedIndex = 0
    End Sub

    'btn_save_as_Click after its dialog
    Function SaveAs(ByVal f As frm_MK4_01) As Byte()
        Dim path As String = IO.Path.GetTempFileName()
        f.현재자료를buff로옮기기()
        mdlMidi.MidiFileWrite(path, MDL변수설정.BY_buff)
        Return File.ReadAllBytes(path)
    End Function

    'Save As, then Open in a newly started form
    Function Reopened(ByVal f As frm_MK4_01) As frm_MK4_01
        Dim saved As String = TempFile(SaveAs(f))
        f.Dispose()
        Dim f2 As frm_MK4_01 = NewForm()
        OpenFile(f2, saved)
        Return f2
    End Function

    'Raises a control's event the way Windows Forms does, through its protected On... method
    Sub Raise(ByVal target As Object, ByVal method As String, Optional ByVal args As EventArgs = Nothing)
        Dim m = target.GetType().GetMethods(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
            First(Function(x) x.Name = method AndAlso x.GetParameters().Length = 1)
        m.Invoke(target, {If(args, EventArgs.Empty)})
    End Sub

    Function Mouse() As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)
    End Function

    'Types text into a box, as KeyUp sees it
    Sub TypeInto(ByVal box As TextBox, ByVal text As String)
        box.Text = text
        Raise(box, "OnKeyUp", New KeyEventArgs(Keys.A))
    End Sub

    Sub WaitUntil(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 30)
        Dim until As Date = Now.AddSeconds(seconds)
        Do Until done() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

End Module

'Answers the message boxes that come up, in order, and keeps their texts. A box is answered
'again on each tick until it has closed.
Class MessageBoxAnswers
    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly answers As Queue(Of DialogResult)
    Private WithEvents timer As New Timer With {.Interval = 100}
    Private answered As Form
    Private answer As DialogResult

    Sub New(ParamArray results As DialogResult())
        answers = New Queue(Of DialogResult)(results)
        timer.Start()
    End Sub

    Private Sub Answer_Tick(sender As Object, e As EventArgs) Handles timer.Tick
        Dim box As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.GetType().Name = "MessageBoxForm")
        If box Is Nothing OrElse (box IsNot answered AndAlso answers.Count = 0) Then
            If answers.Count = 0 Then timer.Stop()
            Return
        End If
        If box IsNot answered Then
            answered = box
            answer = answers.Dequeue()
            Texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(box)))
        End If
        box.DialogResult = answer
    End Sub
End Class
