Option Explicit On
Option Strict OFF

Partial Public Class frm_MK4_01
    Inherits System.Windows.Forms.Form

#Region "Global  변수 PART"
    Private PS_input_Device As String = ""                                     '인풋 디브아스명
    Private PS_Output_Device As String = ""                                    ' 아웃풋 디바이스명
    '6. 작동시키기
    Private PB_기본폼이정렬이되었는가 As Boolean = False

    ' Names and descriptions of effect slots 1 to 28, as Effect.dat holds them
    Dim PS_Effect_name(28) As String
    Dim PS_Effect_설명(28) As String

    Private PI_선택된_songS_선택번호 As Integer = 0
    Private PI_선택된_Preset_in_the_Song_선택번호 As Integer = 0
    Private PI_선택된Available_Preset_선택번호 As Integer = 0
    Private PI_선택된_set_list_번호 As Integer = 0
    Private PI_선택된_songInthe_setList번호 As Integer = 0
    Private PI_선택된_available_song번호 As Integer = 0
    Private PI_bank As Integer = 0
    Private PI_Mem_count As Integer = 1

    Private PI_Copy_Item_NO As Integer = 0
    Private PS_Copy_item As String = ""
    Private PI_Copy_song_item_no As Integer = 0
    Private PS_Copy_song_item As String = ""

    Private PI_LIST_Bank_NO As Integer = 0

    '< 4 . EFX 편집 수정 = 외부에서 받은 경우의 처리 >
    Dim PI_현재받은숫자 As Integer = 0

    'PI_Bit(value, n): bit n (1 to 4) of a value 0 to 15; column 0 is always 0
    Dim PI_Bit(15, 4) As Integer
    Dim PB_선택() As CheckBox                                                   ' PreSet_00 to PreSet_22
    Dim LAB_Effectname() As Label

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit Dispose call, not when the
            ' finalizer runs, because they may already be finalized by then.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is still disposed even if releasing components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
