Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices

''' <summary>
''' Checks that a Rockey4ND USB key is present and licensed for module ModuleZone, and reads the
''' licensed count stored on it.
''' </summary>
Module Module_Rockey4ND

    ' General Declarations (制御用の宣言)
    Declare Function Rockey Lib "Rockey4ND.dll" (ByVal func As Short, ByRef handle As UShort, ByRef lp1 As UInteger, ByRef lp2 As UInteger, ByRef p1 As UShort, ByRef p2 As UShort, ByRef p3 As UShort, ByRef p4 As UShort, ByRef buffer As Byte) As Short

    '関数プロトタイプ
    '返り値はすべて short 型で、様々な値を取ります。
    'すべての Rockey 関数はエラーが起きなくても１つ以上のエラーコードを返し 'ますが、エラー情報は正しくない可能性があります。 しかし、このエラーコー
    'ドを無視すると、エラー処理が全くないのと同じことになります。
    'C 言語から呼ぶ Rockey 関数は以下の形で定義されています。
    'short Rockey( WORD func, WORD* handle, DWORD* lp1,
    'DWORD* lp2, WORD* p1, WORD* p2, WORD* p3, WORD* p4, void* buffer);
    '他言語で呼ぶ場合は,  適宜変更して下さい。 各パラメータの説明は以下の通りです。
    '[in] func, handle, lp1, lp2, p1, p2, p3, p4 これらはデータへのポインタを渡す関数のパラメータです。 この関数に渡されるすべてのパラメータは WORD 型
    'or DWORD 型(C 言語)になっていますが、Visual BASIC では全て型で宣言する必要が有ります。	Rockey4ND.bas　では　ByVal を使わず　ByRef と宣言してください。 また WORD 型 は int 型としてください。
    '[in] func Rockey4ND の関数を選択します。選択可能な func は Rockey4ND.h の中で定義されています。
    '[in, out] buffer 返されるデータを受け取ります。
    '[in,out] p1, p2, p3, p4 Rockey4ND.bas には３つの静的変数が宣言されています。 しかし関数を呼び出す前に、p1 & p3 又は p2 & p4 の値を設定してください。
    '[in] handle Rockey は複数の関数をサポートしていますが、１つのハンドルはひとつの Rockey4ND だけに対応付けられます。
    'Rockey API の説明
    'Find
    '　　Find 関数の返り値は RY_FIND_XXX で定義されます。ここで XXX は Rockey4ND.h で定義されています。
    'Open
    '　　1) Open 関数は Handle への値を返します。この Handle 値は3つまでの Rockey4ND を認識する為に使われます。Open 関数は Rockey4ND に見つかった 最
    '　　　　初のキーで Handle 値を取得します。>br>
    '　　2) Open 関数の第３,４パラメータには、パスワード情報1と2を設定して下さい。この情報により、正当なパスワードを持ったアプリケーションは Rockey4N	D
    '　　　　をオープンする事が出来ます。>br>
    '　　3) Open 関数の第０パラメータは、Rockey4ND の返り値です。>br>
    'Read
    '　　1) Handle 値はどの Rockey4ND で読み込みを行うか選択するために使われます。Handle を決定するのに Open 関数を呼び出す必要がない事に注意して下さい。 >br
    '　　２) Open 関数の第１,２パラメータには、読み込み位置と長さを指定します。 >br>
    '　　3) 使用時は今までと同様に、Read 関数の返り値を常にチェックする必要が あります。>br>
    'Write
    '　　1) Handle 値はどの Rockey4ND に書き込みを行うか選択するために使われ ます。Handle を決定するのに Open 関数を呼び出す必要がない事に注意して下	さ
    '　　い。 >br>
    '　　２) Open 関数の第１,２パラメータには、書き込み位置と長さを指定します。>br>
    '　　3) １つの Rockey に対して、最大合計 128 バイトのデータを書き込む 事が可能です。>br>
    '　　4) 使用時は今までと同様に、Write 関数の返り値を常にチェックする必要 が有ります。
    '　　5) Level3 のモジュールの場合、05 及び 06 のアドレスは書き込む事が出 来ません。 >br
    'Close
    '　　1) Handle 値はどの Rockey4ND をクローズするか選択するために使われます。 Handle を決定するのに Open 関数を呼び出す必要がない事に注意して下さ
    '　　い。 >br
    '　　２) 部分にある 3つの メンバーは Close 関数では使用されません。>br>
    '　　3) Level 3 のモジュールの場合、ひとつの Handle に対して Close 関数を 呼び出した場合、残りの２つの Handle も自動的にクローズされます。 >br>
    '　　4) Smart Level 1 のモジュールの場合、最後にオープンされた Handle の クローズを行ってはいけません。

    '機能コード宣言
    Private Const RY_FIND As Integer = 1         '１つの Rockey4ND を検索
    Private Const RY_FIND_NEXT As Integer = 2    '次の Rockey4ND を検索
    Private Const RY_OPEN As Integer = 3         'ハンドルの割り当て
    Private Const RY_CLOSE As Integer = 4        'ハンドルのリリース
    Private Const RY_READ As Integer = 5         'データを読む
    Private Const RY_WRITE As Integer = 6        'バッファをRockey4NDに書く
    Private Const RY_RANDOM As Integer = 7       '16bit乱数の取得
    Private Const RY_SEED As Integer = 8         '16bitシードを書く
    Private Const RY_WRITE_USERID As Integer = 9    'ユーザーIDの書き込み
    Private Const RY_READ_USERID As Integer = 10      'ユーザーIDの読み込み
    Private Const RY_SET_MOUDLE As Integer = 11      'モジュール(0-15)の設定
    Private Const RY_CHECK_MOUDLE As Integer = 12    'モジュールのチェック
    Private Const RY_WRITE_ARITHMETIC As Integer = 13 '演算関数の設定
    Private Const RY_CALCULATE1 As Integer = 14     '演算関数1を呼ぶ
    Private Const RY_CALCULATE2 As Integer = 15      '演算関数2を呼ぶ
    Private Const RY_CALCULATE3 As Integer = 16      '演算関数3を呼ぶ
    Private Const RY_DECREASE As Integer = 17        '1回数を減らす

    'エラーコード宣言
    Const ERR_SUCCESS As Integer = 0               '成功
    Const ERR_NO_PARALLEL_PORT As Integer = 1       'パラレルポートがない
    Const ERR_NO_DRIVER As Integer = 2             'ドライバーがない
    Const ERR_NO_ROCKEY As Integer = 3             'キーがない
    Const ERR_INVALID_PASSWORD As Integer = 4       '無効なパスワード
    Const ERR_INVALID_PASSWORD_OR_ID As Integer = 5 'パスワードとIDの不一致
    Const ERR_SETID As Integer = 6                 '既に属性設定済み
    Const ERR_INVALID_ADDR_OR_SIZE As Integer = 7   'アドレスまたは長さ不正
    Const ERR_UNKNOWN_COMMAND As Integer = 8       '不正なコマンド
    Const ERR_NOTBELEVEL3 As Integer = 9           'キーにはLEVEL3モジュールが含まれていない
    Const ERR_READ As Integer = 10                 '読み込みエラー
    Const ERR_WRITE As Integer = 11                '書き込みエラー
    Const ERR_RANDOM As Integer = 12               '乱数発出エラー
    Const ERR_SEED As Integer = 13                 'シード設定エラー
    Const ERR_CALCULATE As Integer = 14            '演算関数が設定されていないか不正
    Const ERR_NO_OPEN As Integer = 15              '通過モジュールをオープンしていない
    Const ERR_OPEN_OVERFLOW As Integer = 16        'オープンモジュール数が上限を超える
    Const ERR_NOMORE As Integer = 17               'Rockey4ND検索終了
    Const ERR_NEED_FIND As Integer = 18            '検査関数は必ず呼び出されている
    Const ERR_DECREASE As Integer = 19             '１回数を減らせなかった
    Const ERR_AR_BADCOMMAND As Integer = 20        '演算関数が４つのコマンドからなっていないに
    Const ERR_AR_UNKNOWN_OPCODE As Integer = 21    '演算関数に４つ以外のオペレータ(Operator)を含む
    Const ERR_AR_WRONGBEGIN As Integer = 22        '最初のコマンドがOperatorNumではない
    Const ERR_AR_WRONG_END As Integer = 23         '最後のコマンドがWrite関数ではない
    Const ERR_AR_VALUEOVERFLOW As Integer = 24     'Rockey4ND内部の一時レジスタの値がオーバフロー
    Const ERR_UNKNOWN As Integer = &HFFFF          '未知のエラー

    'ドライバーエラー
    Const ERR_RECEIVE_NULL As Integer = 256        '受信データがない
    Const ERR_PRNPORT_BUSY As Integer = 257        'パラレルポートは他のプロセスにより、使用されている

    'Rockey4ND API 定義

    Dim Lp1 As UInteger
    Dim Lp2 As UInteger

    ''' <summary>
    ''' Shared by both functions below, so Rockey_READ must set them before ドングル読込 runs.
    ''' </summary>
    Dim Pw1 As UShort
    Dim Pw2 As UShort
    Dim Pw3 As UShort
    Dim Pw4 As UShort

#Region "グローバル宣言"

    ''' <summary>
    ''' Only indices 1 and 2 are used: one slot for the first key found and one for the next.
    ''' </summary>
    Private Handle(2) As UShort   'ハンドル変数
    Private HandleNum As Short = 1    'ハンドル個数
    ''' <summary>
    ''' Module number checked with RY_CHECK_MOUDLE; a key that does not pass this check is rejected.
    ''' </summary>
    Private ModuleZone As Integer = 2
    ''' <summary>
    ''' Used only in the error messages.
    ''' </summary>
    Private ModuleName As String = "北浜県"

#End Region

#Region "ROCKEY4リード"
    ''' <summary>
    ''' Returns the licensed count (0 or more) from the first or second key that passes the module
    ''' check, or -999 after showing an error message.
    ''' </summary>
    Public Function Rockey_READ() As Short

        Dim pBuffer(1024) As Byte   'データバッファ
        Dim Qty1 As Short    '件数
        Dim Qty2 As Short    '件数

        ' These are passed to RY_OPEN inside ドングル読込, so they must be set before the first call to
        ' it.
        Pw1 = Convert.ToUInt16(47925)
        Pw2 = Convert.ToUInt16(34884)
        Pw3 = Convert.ToUInt16(18478)
        Pw4 = Convert.ToUInt16(17544)

        ' Reset on every call because ドングル読込 works on the module-level Handle(HandleNum).
        HandleNum = 1        'ハンドル

        Ret = Rockey(RY_FIND, Handle(HandleNum), Lp1, Lp2, Pw1, Pw2, Pw3, Pw4, pBuffer(0))
        If Ret = ERR_SUCCESS Then       '認証できたら
        Else

            MessageBox.Show("【認証失敗】USBキーが認証できません" + vbCrLf + _
            "確認して下さい(Num=" & HandleNum & ",Error Code=" & Ret & ")", _
                        "USBキー認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Rockey_READ = -999
            Exit Function
        End If

        Qty1 = ドングル読込()
        ' A count of 0 counts as success; only -999 means this key failed.
        If Qty1 >= ERR_SUCCESS Then
            Rockey_READ = Qty1
            Exit Function
        End If

        ' The first key did not pass, so the next key found goes into the second handle slot. No
        ' third key is tried.
        HandleNum = HandleNum + 1        'ハンドル
        Ret = Rockey(RY_FIND_NEXT, Handle(HandleNum), Lp1, Lp2, Pw1, Pw2, Pw3, Pw4, pBuffer(0))
        If Ret = ERR_SUCCESS Then       '認証できたら
        Else

            MessageBox.Show("【認証失敗】USBキーは " & ModuleName & "用ではありません" & vbCrLf & _
            "確認して下さい(Num=" & HandleNum & ",Error Code=" & Ret & ")", _
                        "USBキー認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Rockey_READ = -999
            Exit Function
        End If


        Qty2 = ドングル読込()
        If Qty2 >= ERR_SUCCESS Then
            Rockey_READ = Qty2
            Exit Function
        End If

        MessageBox.Show("【認証失敗】USBキーは " & ModuleName & "用ではありません" & vbCrLf & _
        "確認して下さい(Num=9,Error Code=-999)", _
                    "USBキー認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        Rockey_READ = -999
        Exit Function

    End Function

    ''' <summary>
    ''' Opens, checks and reads the key in Handle(HandleNum), which RY_FIND or RY_FIND_NEXT must
    ''' already have filled. Returns the count, or -999.
    ''' </summary>
    Public Function ドングル読込() As Short

        Dim pBuffer(1024) As Byte   'データバッファ
        Dim Qty As Integer
        Dim ReadIDX As Integer
        Dim ReadLen As Integer
        Dim pin As String
        Dim i As Integer


        Ret = Rockey(RY_OPEN, Handle(HandleNum), Lp1, Lp2, Pw1, Pw2, Pw3, Pw4, pBuffer(0))
        If Ret <> ERR_SUCCESS Then
            MessageBox.Show("【認証失敗】USBキーをオープン出来ません" + vbCrLf + _
            "確認して下さい(Num=" & HandleNum & ",Error Code=" & Ret & ")", _
                        "USBキー認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            ドングル読込 = -999
            Exit Function
        End If

        ' Qty receives the check result. Under Option Strict Off, VB converts Qty and ModuleZone
        ' to UShort for the call and copies the results back afterwards.
        Ret = Rockey(RY_CHECK_MOUDLE, Handle(HandleNum), Lp1, Lp2, ModuleZone, Qty, Pw3, Pw4, pBuffer(0))
        If Ret <> ERR_SUCCESS Then
            MessageBox.Show("【認証失敗】モジュール値を読み込めません" + vbCrLf + _
            "確認して下さい(Num=" & HandleNum & ",Error Code=" & Ret & ")", _
                         "USBキー認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            ドングル読込 = -999
            Exit Function
        End If

        ' Only a result of 1 goes on to read the count. Any other value closes the handle and
        ' returns -999.
        If Qty = 1 Then

            ' Reads 2 bytes from address 0, which hold the count as ASCII digits.
            ReadIDX = 0
            ReadLen = 2
            Ret = Rockey(RY_READ, Handle(HandleNum), Lp1, Lp2, ReadIDX, ReadLen, Pw3, Pw4, pBuffer(0))
            If Ret <> ERR_SUCCESS Then
                MessageBox.Show("【認証失敗】USBキーを読み込めません" + vbCrLf + _
                "確認して下さい(Num=" & HandleNum & ",Error Code=" & Ret & ")", _
                        "USBキー認証エラー", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                ドングル読込 = -999
                Exit Function
            End If

            ' Stops at the first zero byte. For example, bytes 0x31 0x32 0x00 give "12".
            pin = ""
            For i = 0 To ReadLen
                If pBuffer(i) = 0 Then
                    Exit For
                End If
                pin = pin & Convert.ToChar(pBuffer(i))
            Next

            ' A key with nothing written at this address gives a count of 0 rather than a failure.
            If String.IsNullOrEmpty(pin) Then
                Qty = 0
            Else
                ' Integer.Parse throws FormatException if the bytes are not digits.
                Qty = Integer.Parse(pin)
            End If

            ' The handle is closed before returning the count.
            Ret = Rockey(RY_CLOSE, Handle(HandleNum), Lp1, Lp2, Pw1, Pw2, Pw3, Pw4, pBuffer(0))
            ドングル読込 = Qty
            Exit Function

        End If

        Ret = Rockey(RY_CLOSE, Handle(HandleNum), Lp1, Lp2, Pw1, Pw2, Pw3, Pw4, pBuffer(0))
        ドングル読込 = -999


    End Function
#End Region

End Module
