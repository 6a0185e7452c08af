Module MDL변수설정

    '365 banks of 74 values (1 to 74), as the form's loops reach them
    Public GI_Bank_date(365, 74) As Integer
    'the bytes of a .syx file, as read from or sent to the unit
    Public BY_buff() As Byte
    Public PB_파일읽기 As Boolean = False
    Public GI_현재선택_Preset_No As Integer = 0

End Module
