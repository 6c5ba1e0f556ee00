' Checks for a Rockey4ND USB key through the native Rockey function and reads a zone code from it.
' Rockey_READ sets the shared passwords, finds the first key into Handle(1) and hands off to
' ドングル読込. ドングル読込 opens the key, checks module ModuleZone, reads two bytes as a decimal number and
' closes the key. If that gives no code, Rockey_READ finds the next key into Handle(2) and tries
' it the same way. Module-level Handle, HandleNum and Pw1–Pw4 carry state between the two
' functions, so ドングル読込 acts on whichever key HandleNum points at. Failures return -999, most of
' them after a message box.
Imports System.Runtime.InteropServices

Module Module_Rockey4ND
#Region "Rockey API Declare"
    '
    ' Function prototypes and constants declaration
    '
    Declare Function Rockey Lib "Rockey4ND.dll" _
   (ByVal func As Int16, ByRef handle As UInt16, _
    ByRef lp1 As UInt32, ByRef lp2 As UInt32, _
    ByRef p1 As UInt16, ByRef p2 As UInt16, _
    ByRef p3 As UInt16, ByRef p4 As UInt16, _
    ByRef buffer As Byte) As Int16

    ' functions constant declaration
    Const RY_FIND = 1
    Const RY_FIND_NEXT = 2
    Const RY_OPEN = 3
    Const RY_CLOSE = 4
    Const RY_READ = 5
    Const RY_WRITE = 6
    Const RY_RANDOM = 7
    Const RY_SEED = 8
    Const RY_WRITE_USERID = 9
    Const RY_READ_USERID = 10
    Const RY_SET_MOUDLE = 11
    Const RY_CHECK_MOUDLE = 12
    Const RY_WRITE_ARITHMETIC = 13
    Const RY_CALCULATE1 = 14
    Const RY_CALCULATE2 = 15
    Const RY_CALCULATE3 = 16
    Const RY_DECREASE = 17
    ' error code
    Const ERR_SUCCESS = 0
    Const ERR_NO_PARALLEL_PORT = 1
    Const ERR_NO_DRIVER = 2
    Const ERR_NO_ROCKEY = 3
    Const ERR_INVALID_PASSWORD = 4
    Const ERR_INVALID_PASSWORD_OR_ID = 5
    Const ERR_SETID = 6
    Const ERR_INVALID_ADDR_OR_SIZE = 7
    Const ERR_UNKNOWN_COMMAND = 8
    Const ERR_NOTBELEVEL3 = 9
    Const ERR_READ = 10
    Const ERR_WRITE = 11
    Const ERR_RANDOM = 12
    Const ERR_SEED = 13
    Const ERR_CALCULATE = 14
    Const ERR_NO_OPEN = 15
    Const ERR_OPEN_OVERFLOW = 16
    Const ERR_NOMORE = 17
    Const ERR_NEED_FIND = 18
    Const ERR_DECREASE = 19
    Const ERR_AR_BADCOMMAND = 20
    Const ERR_AR_UNKNOWN_OPCODE = 21
    Const ERR_AR_WRONGBEGIN = 22
    Const ERR_AR_WRONG_END = 23
    Const ERR_AR_VALUEOVERFLOW = 24
    Const ERR_UNKNOWN = 65535
    ' Parallel port access errors
    Const ERR_RECEIVE_NULL = 256
    Const ERR_PRNPORT_BUSY = 257
#End Region

    ''' <summary>
    ''' Index 1 receives the key found by RY_FIND and index 2 the one found by RY_FIND_NEXT.
    ''' </summary>
    Dim Handle(2) As UInt16
    Dim HandleNum As Int16 = 1

    ''' <summary>
    ''' Module number checked by RY_CHECK_MOUDLE; ModuleName is the text shown in messages for this
    ''' zone.
    ''' </summary>
    Dim ModuleZone As Integer = 2
    Dim Lp1, Lp2 As UInt32
    Dim Pw1, Pw2 As UInt16
    Dim Pw3, Pw4 As UInt16
    Dim ModuleName As String = "兵庫県" '初期値（ModuleZone = 2）

    Function Rockey_READ() As Int16
        Dim buffer(1024) As Byte
        Dim ZoneCode As Int16 = 0

        '自動認証
        Pw1 = Convert.ToUInt16(&HBB35)
        Pw2 = Convert.ToUInt16(&H8844)
        Pw3 = Convert.ToUInt16(&H482E)
        Pw4 = Convert.ToUInt16(&H4488)

        '連合会用キー
        HandleNum = 1
        ' RY_FIND fills Handle(1); if no key is found, the check ends here with -999.
        Ret = Rockey(RY_FIND, Handle(HandleNum), Lp1, Lp2, Pw1, Pw2, Pw3, Pw4, buffer(0))
        If Ret <> 0 Then
            MessageBox.Show("【認証失敗】USBキーが認証できません" & vbCrLf & "確認して下さい(Num=" & HandleNum & ",Error Code=" & Ret & ")", "USBキー認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -999
        End If
        ' A negative result (failed open or read, or a module value other than 1) falls through to
        ' a second key, so the user may see one message per key.
        ZoneCode = ドングル読込()
        If ZoneCode >= 0 Then
            Return ZoneCode
        End If


        '都道府県用キー
        HandleNum = HandleNum + 1
        ' RY_FIND_NEXT continues the search started by RY_FIND; with only one key attached it
        ' fails, and the message names ModuleName as the use the key should have.
        Ret = Rockey(RY_FIND_NEXT, Handle(HandleNum), Lp1, Lp2, Pw1, Pw2, Pw3, Pw4, buffer(0))
        If Ret <> 0 Then
            MessageBox.Show("【認証失敗】USBキーは " & ModuleName & "用ではありません" & vbCrLf & "確認して下さい(Num=" & HandleNum & ",Error Code=" & Ret & ")", "USBキー認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -999
        End If
        ZoneCode = ドングル読込()
        If ZoneCode >= 0 Then
            Return ZoneCode
        End If
        ' Both keys were found but neither gave a zone code.
        MessageBox.Show("【認証失敗】USBキーは " & ModuleName & "用ではありません" & vbCrLf & "確認して下さい(Num=9,Error Code=-999)", "USBキー認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Return -999
    End Function

    ''' <summary>
    ''' Works on Handle(HandleNum), so the caller must set HandleNum and find the key first. Returns
    ''' the parsed zone code, or -999.
    ''' </summary>
    Function ドングル読込() As Int16

        Dim buffer(1024) As Byte
        Dim ModuleReadVal As Integer

        Ret = Rockey(RY_OPEN, Handle(HandleNum), Lp1, Lp2, Pw1, Pw2, Pw3, Pw4, buffer(0))
        If Ret <> 0 Then
            MessageBox.Show("【認証失敗】USBキーをオープン出来ません" & vbCrLf & "確認して下さい(Num=" & HandleNum & ",Error Code=" & Ret & ")", "USBキー認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -999
        End If

        'モジュール値読込み
        Ret = Rockey(RY_CHECK_MOUDLE, Handle(HandleNum), Lp1, Lp2, ModuleZone, ModuleReadVal, Pw3, Pw4, buffer(0))
        If Ret <> 0 Then
            MessageBox.Show("【認証失敗】モジュール値を読み込めません" & vbCrLf & "確認して下さい(Num=" & HandleNum & ",Error Code=" & Ret & ")", "USBキー認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -999
        End If
        ' Any value other than 1 means this key fails the module check; the key is closed and -999
        ' is returned without a message, so Rockey_READ can try the next key.
        If ModuleReadVal <> 1 Then
            Ret = Rockey(RY_CLOSE, Handle(HandleNum), Lp1, Lp2, Pw1, Pw2, Pw3, Pw4, buffer(0))
            Return -999
        End If

        'USBキー毎のゾーンコードを読み込む
        Dim ReadPos As Integer = 0
        Dim ReadLen As Integer = 2
        ' Reads ReadLen bytes from offset 0 into buffer.
        Ret = Rockey(RY_READ, Handle(HandleNum), Lp1, Lp2, ReadPos, ReadLen, Pw3, Pw4, buffer(0))
        If Ret <> 0 Then
            MessageBox.Show("【認証失敗】USBキーを読み込めません" & vbCrLf & "確認して下さい(Num=" & HandleNum & ",Error Code=" & Ret & ")", "USBキー認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -999
        End If
        Dim Moji As String = "" : Dim Ci As Integer
        ' Each byte becomes one character, up to the first zero. The new buffer starts zeroed, so
        ' bytes '2','8' give Moji "28" and Ci 28, and an empty area gives 0.
        For i As Integer = 0 To ReadLen
            If buffer(i) = 0 Then Exit For
            Moji = Moji & Convert.ToChar(buffer(i))
        Next
        If String.IsNullOrEmpty(Moji) Then
            Ci = 0
        Else
            ' Int32.Parse throws on non-digit text, and a value outside the Int16 range fails when
            ' returned.
            Ci = Int32.Parse(Moji)
        End If
        Ret = Rockey(RY_CLOSE, Handle(HandleNum), Lp1, Lp2, Pw1, Pw2, Pw3, Pw4, buffer(0))
        Return Ci
    End Function
End Module
