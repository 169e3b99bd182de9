''' <summary>
''' Keeps the program's shared state as public fields of a module, so every routine in the project
''' reads and writes the same variables by name without passing them around.
''' </summary>
Module Module1
    ''' <summary>
    ''' These fields are declared As Object, so calls on them are resolved only at run time and a
    ''' wrong member name fails only when that line runs.
    ''' </summary>
    Public objfso As Object
    Public objfile As Object
    Public search_MOTO_folder As Object
    Public search_SAKI_folder As Object
    Public read_file As Object
    Public write_file As Object

    Public key_file As Object
    Public ini_file As Object
    Public ABC_file As Object
    Public BT1_file As Object
    Public BT2_file As Object
    Public UPL_file As Object
    Public DWL_file As Object
    Public CBL_file As Object
    Public RKR_file As Object
    Public RK1_file As Object

    ''' <summary>
    ''' The number in brackets is the upper bound, so each array holds 65536 entries (indexes 0 to
    ''' 65535), and every entry starts as Nothing.
    ''' </summary>
    Public out_tbl(65535) As String
    Public search_SAKI_tbl(65535) As String
    Public ng_tbl(65535) As String
    Public file_tbl(65535) As String

    Public temp1_path As String
    Public temp2_path As String
    Public search_MOTO_path As String
    Public search_SAKI_path As String
    Public msgtext As String
    Public label7SV As String

    ''' <summary>
    ''' Integer fields start at 0 and keep whatever value any routine last wrote until it is
    ''' reassigned.
    ''' </summary>
    Public intRet As Integer
    Public return_cnt As Integer
    Public tbl_idx As Integer
    Public set_idx As Integer
    Public call_cnt As Integer
    Public copy_cnt As Integer
    Public wk1_reg As Integer
    Public wk2_reg As Integer
    Public color_reg As Integer
    Public chk1_reg As Integer
    Public chk2_reg As Integer
    Public path_mode As String
    Public find_mode As String
    Public chk_mode As String
    Public color_mode As String
    Public jcl_mode As String
    Public prg_idx As Integer
    Public p As Integer
    Public strlen As Integer
    Public search_MOTO_file_cnt As Integer
    Public err_chk As Integer
    Public com_flg As Integer
    Public vcbl_flg As Integer
    Public pass_flg As Integer

    Public file_name As String
    Public str As String
    Public str1 As String
    Public str2 As String
    Public str3 As String
    Public strX As String

    Public strABC As String
    Public strBT1 As String
    Public strBT2 As String
    Public strUPL As String
    Public strDWL As String
    Public strCBL As String
    Public strRKR As String
    Public strRK1 As String
    Public strADR As String
    Public strSMTP As String
    Public strMSG As String

End Module
