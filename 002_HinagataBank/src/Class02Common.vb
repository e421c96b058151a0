Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Management
Imports Microsoft.Win32
Imports System.Windows
Imports System.Windows.Forms
Imports System.Text.RegularExpressions
Imports System.Security.Cryptography
Imports System.Net.NetworkInformation

''' <summary>
''' Groups Windows and Excel version queries, HKCU registry reads and writes for authentication and
''' new-file settings, HTTP checks against configured URLs, digit-based code generators and DES file
''' encryption; the class has no fields, so each method works only from its arguments, constants and
''' the machine state.
''' </summary>
Public Class Class02Common

#Region "OSヴァージョン情報"
    ''' <summary>
    ''' OSヴァージョン情報
    ''' </summary>
    Public Function Get_OS_Version(ByRef sOsVersion As String, Optional ByRef sSpVersion As String = "") As Boolean
        ' Any WMI failure clears both outputs and returns False; if the query yields no instance,
        ' the outputs keep whatever the caller passed in and True is still returned.
        Try
            Dim cl As New ManagementClass("Win32_OperatingSystem")
            Dim mos As ManagementObjectCollection = cl.GetInstances()
            Dim os As ManagementObject

            ' When several instances come back, the last one overwrites the outputs. The WMI Name
            ' property holds the caption followed by '|'-separated install details, and it is
            ' returned unsplit.
            For Each os In mos
                'Windowsのシリーズ名を取得
                sOsVersion = CStr(os.Item("Name"))

                'Service Packのバージョンを取得
                sSpVersion = CStr(os.Item("CSDVersion"))
            Next

            Return True

        Catch ex As Exception
            sOsVersion = ""
            sSpVersion = ""
            Return False
        End Try
    End Function

#End Region

#Region "Excelヴァージョン情報"
    ''' <summary>
    ''' Excelヴァージョン情報
    ''' </summary>
    Public Function Get_Excel_Version(ByRef sVersion As String) As Boolean
        ' Any exception, including one raised while creating the Excel object, lands in the catch
        ' and reports 未インストール with False.
        Try
            Dim ObjType As System.Type
            Dim Obj As Object
            Dim VersionInfo As Object

            'get more info on excel
            ObjType = System.Type.GetTypeFromProgID("Excel.Application")
            ' GetTypeFromProgID returns Nothing when the ProgID is not registered, and
            ' CreateInstance then throws, so the missing-Excel case normally arrives through the
            ' catch rather than through the Nothing test below.
            Obj = System.Activator.CreateInstance(ObjType)
            If (Obj Is Nothing) Then
                sVersion = "未インストール"
                ' Exit Function leaves the Boolean result at its default, False.
                Exit Function
            End If

            Dim cvsion As String
            ' Version is read by late-bound reflection, so no Excel interop assembly is
            ' referenced; the value is a string such as "16.0".
            VersionInfo = Obj.GetType().InvokeMember("Version", Reflection.BindingFlags.GetProperty, Nothing, Obj, Nothing)
            cvsion = VersionInfo.ToString()

            ' Only exact major.minor strings are matched. An unlisted value such as "17.0" gives
            ' 不明 but still returns True, so True means Excel answered, not that the version was
            ' recognised.
            If "16.0".Equals(cvsion) Then
                'Microsoft Excel 2016
                sVersion = "Excel 2016"

            ElseIf "15.0".Equals(cvsion) Then
                'Microsoft Excel 2013
                sVersion = "Excel 2013"

            ElseIf "14.0".Equals(cvsion) Then
                'Microsoft Excel 2010
                sVersion = "Excel 2010"

            ElseIf "12.0".Equals(cvsion) Then
                'Microsoft Excel 2007
                sVersion = "Excel 2007"

            ElseIf "11.0".Equals(cvsion) Then
                'Microsoft Excel 2003
                sVersion = "Excel 2003"

            ElseIf "10.0".Equals(cvsion) Then
                'Microsoft Excel 2002
                sVersion = "Excel XP(2002)"

            ElseIf "9.0".Equals(cvsion) Then
                'Microsoft Excel 2000
                sVersion = "Excel 2000"

            Else
                'Unknown Version
                sVersion = "不明"
            End If
            Return True

        Catch ex As Exception
            sVersion = "未インストール"
            Return False
        End Try
    End Function

#End Region

#Region "製品認証情報登録"
    ''' <summary>
    ''' 製品認証情報取得
    ''' </summary>
    ''' <param name="sSeihinID">
    ''' 製品ID</param>
    ''' <returns>True=製品認証済み False=未製品認証状態</returns>
    Public Function getAuthInfomation(Optional ByRef boSampleMode As Boolean = False,
                                      Optional ByRef sSeihinID As String = "",
                                      Optional ByRef sSeihinPS As String = "",
                                      Optional ByRef sWebAuthCode As String = "",
                                      Optional ByRef sHDD As String = "",
                                      Optional ByRef sCPU As String = "",
                                      Optional ByRef sBIOS As String = "") As Boolean
        ' Reads the key that AuthInfomationCreate writes; a missing key returns False without
        ' touching any output.
        Try
            Dim key As RegistryKey = Registry.CurrentUser.OpenSubKey(REG_SUB_KEY_SETTING_PATH, False)
            If key Is Nothing Then
                Return False
            End If

            'サンプルモード確認
            Dim strReg_Sample As String = CType(key.GetValue(REG_KEY_SAMPLE), String)
            Dim strReg_Check As String = CType(key.GetValue(REG_KEY_CHECK), String)
            ' Sample mode is set only when both markers differ from their expected values; if
            ' REG_KEY_SAMPLE equals REG_VALUE_SAMPLE or REG_KEY_CHECK equals REG_VALUE_EXCEL, the
            ' mode is off.
            If Not REG_VALUE_SAMPLE = strReg_Sample And Not REG_VALUE_EXCEL = strReg_Check Then
                boSampleMode = True
            Else
                boSampleMode = False
            End If

            '製品ID
            Dim sRet_ID As String = CType(key.GetValue(REG_KEY_SEIHIN_ID), String)
            ' Every value read here must exist: a missing one makes CType yield Nothing, ToString
            ' throws, and the catch logs and returns False. An empty value leaves the caller's
            ' variable unchanged.
            If sRet_ID.ToString() <> "" Then
                sSeihinID = sRet_ID.ToString()
            End If
            '製品PS
            Dim sRet_PS As String = CType(key.GetValue(REG_KEY_SEIHIN_PS), String)
            If sRet_PS.ToString() <> "" Then
                sSeihinPS = sRet_PS.ToString()
            End If
            '認証コード
            Dim sRet_CD As String = CType(key.GetValue(REG_KEY_SERVER_ID), String)
            If sRet_CD.ToString() <> "" Then
                sWebAuthCode = sRet_CD.ToString()
            End If


            'HDD情報
            Dim sRet_HDD As String = CType(key.GetValue(REG_KEY_HDD), String)
            If sRet_HDD.ToString() <> "" Then
                sHDD = sRet_HDD.ToString()
            End If
            'CPU情報
            Dim sRet_CPU As String = CType(key.GetValue(REG_KEY_CPU), String)
            If sRet_CPU.ToString() <> "" Then
                sCPU = sRet_CPU.ToString()
            End If
            'BIOS情報
            Dim sRet_BIOS As String = CType(key.GetValue(REG_KEY_BIOS), String)
            If sRet_BIOS.ToString() <> "" Then
                sBIOS = sRet_BIOS.ToString()
            End If

            key.Close()
            Return True

        Catch ex As Exception
            Call LogTextLogWrite(LOG_PATH, "getAuthInfomation:" + ex.ToString(), LOG_NAME)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' 製品認証情報登録
    ''' </summary>
    ''' <param name="sSeihinID">
    ''' 製品ID</param>
    ''' <returns>True=製品認証成功 False=製品認証失敗</returns>
    Public Function AuthInfomationCreate(Optional ByRef sSeihinID As String = "") As Boolean
        ' CreateSubKey opens the key or creates it, so this call overwrites any earlier
        ' registration with a fresh set of values.
        Try
            Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey(REG_SUB_KEY_SETTING_PATH)

            'サンプルとして動作
            key.SetValue(REG_KEY_SAMPLE, REG_VALUE_SAMPLE_DUMMY, RegistryValueKind.String)
            key.SetValue(REG_KEY_CHECK, REG_VALUE_EXCEL_DUMMY, RegistryValueKind.String)
            '製品ID
            Dim sHDD As String = ""
            Dim sCPU As String = ""
            Dim sBIOS As String = ""
            ' getNewSehinID fills the three hardware strings through ByRef and returns the ID,
            ' which reaches the caller through the ByRef parameter as well as the registry; a
            ' generation failure stores an empty ID. PS and auth code are then stored empty, so
            ' getAuthInfomation leaves the caller's values for them untouched.
            sSeihinID = getNewSehinID(sHDD, sCPU, sBIOS)
            key.SetValue(REG_KEY_SEIHIN_ID, sSeihinID, RegistryValueKind.String)
            '製品PS
            key.SetValue(REG_KEY_SEIHIN_PS, "", RegistryValueKind.String)
            '認証コード
            key.SetValue(REG_KEY_SERVER_ID, "", RegistryValueKind.String)
            'HDD
            key.SetValue(REG_KEY_HDD, sHDD, RegistryValueKind.String)
            'CPU
            key.SetValue(REG_KEY_CPU, sCPU, RegistryValueKind.String)
            'BIOS
            key.SetValue(REG_KEY_BIOS, sBIOS, RegistryValueKind.String)

            key.Close()
            Return True

        Catch ex As Exception
            Call LogTextLogWrite(LOG_PATH, "AuthInfomationCreate:" + ex.ToString(), LOG_NAME)
            Return False
        End Try
    End Function

#End Region

#Region "商品ID生成"
    ''' <summary>
    ''' Builds an "nnnnn-nnnnn" ID from the volume, processor and BIOS identifiers and returns the
    ''' raw identifiers through the ByRef parameters. The right half is multiplied by a random
    ''' factor, so two calls on the same machine normally give different IDs.
    ''' </summary>
    Public Function getNewSehinID(Optional ByRef sHDD As String = "",
                                  Optional ByRef sCPU As String = "",
                                  Optional ByRef sBIOS As String = "") As String
        Dim classHW As New Class03HardwareInfo
        Dim strSehinID As String = ""
        Dim strCode As String = ""
        Dim lngWk As Long = 0
        Dim lngWk1 As Long = 0

        Try
            '===HDDシリアル番号取得 Alphabet消去（数字のみ取得）
            strCode = ""
            strCode = classHW.GetVolumeSerialNumber()
            sHDD = strCode
            ' Letters and listed symbols become digits, then only the first run of digits is kept.
            ' Example: "1A2B-3C4D" becomes "1122313344" (A→1, B→2, -→31, C→3, D→4), which is all
            ' digits, so the whole string survives.
            strCode = AlphabetToNumber(strCode)
            Dim remD As New Regex("\d+")
            Dim matD As Match = remD.Match(strCode)
            strCode = matD.Value

            '数字を処理 3月追加箇所
            Try
                ' The left half starts from digits 1-4 and the right half from digits 5-8; with
                ' "1122313344" that gives 1122 and 3133. A short run yields fewer digits, and an
                ' empty one makes CInt("") throw, which falls back to 0.
                lngWk = CInt(Mid(strCode, 1, 4))
            Catch ex As Exception
                lngWk = 0
            End Try
            Try
                lngWk1 = CInt(Mid(strCode, 5, 4))
            Catch ex As Exception
                lngWk1 = 0
            End Try

            '===CPUシリアル番号取得 Alphabet消去（数字のみ取得）
            strCode = ""
            strCode = classHW.GetProcessorID
            sCPU = strCode
            strCode = AlphabetToNumber(strCode)
            Dim remC As New Regex("\d+")
            Dim matC As Match = remC.Match(strCode)
            strCode = matC.Value
            '数字を処理
            Try
                ' The second and third processor digits scale the halves by 11-20 and 13-22.
                ' Continuing the example with converted processor digits beginning "265": lngWk =
                ' 1122*(6+11) = 19074 and lngWk1 = 3133*(5+13) = 56394. A missing digit leaves
                ' that half unchanged.
                lngWk = lngWk * (CInt(Mid(strCode, 2, 1)) + 11)
            Catch ex As Exception
                lngWk = lngWk + 0
            End Try
            Try
                lngWk1 = lngWk1 * (CInt(Mid(strCode, 3, 1)) + 13)
            Catch ex As Exception
                lngWk1 = lngWk1 + 0
            End Try

            '===BIOSシリアル番号取得 Alphabet消去（数字のみ取得）
            strCode = ""
            strCode = classHW.GetBIOSSerialNumber
            sBIOS = strCode
            strCode = AlphabetToNumber(strCode)
            Dim remB As New Regex("\d+")
            Dim matB As Match = remB.Match(strCode)
            strCode = matB.Value
            '数字を処理
            Try
                ' BIOS digits 1-4 and 5-8 are added; with BIOS digits "12312345", lngWk =
                ' 19074+1231 = 20305 and lngWk1 = 56394+2345 = 58739.
                lngWk = lngWk + CInt(Mid(strCode, 1, 4))
            Catch ex As Exception
                lngWk = lngWk + 0
            End Try
            Try
                lngWk1 = lngWk1 + CInt(Mid(strCode, 5, 4))
            Catch ex As Exception
                lngWk1 = lngWk1 + 0
            End Try

            Dim lngWk2 As Integer
            lngWk2 = 13579
            ' Both halves get the same constant offset, giving 33884 and 72318 in the example.
            lngWk = lngWk + lngWk2
            lngWk1 = lngWk1 + lngWk2
            Dim rnd As New System.Random
            ' Random.Next excludes its upper bound, so the factor is 1 to 998; with 7, lngWk1
            ' becomes 506226.
            Dim nRnd As Integer = rnd.Next(1, 999)
            lngWk1 = lngWk1 * nRnd
            ' Each half is cut to its first five digits, giving "33884-50622". A half shorter than
            ' five digits is kept whole, so the ID length can vary.
            strSehinID = Mid(lngWk.ToString(), 1, 5) & "-" & Mid(lngWk1.ToString(), 1, 5)

            Return strSehinID

        Catch ex As Exception
            ' Only failures outside the guarded CInt steps reach here, such as an exception from
            ' Class03HardwareInfo or from the conversion; the caller then gets an empty ID.
            Call LogTextLogWrite(LOG_PATH, "製品ID_Err:" + ex.ToString(), LOG_NAME)
            Return ""
        End Try
    End Function

#End Region

#Region "商品PS生成"
    ''' <summary>
    ''' Derives a 10-digit password string from a product ID; the hyphen is removed first, so
    ''' "33884-50622" becomes "3388450622".
    ''' </summary>
    Public Function getSehinPS(ByVal sSeihinID As String) As String
        Try
            sSeihinID = sSeihinID.Replace("-", "")
            Dim strID As String = ""
            Dim strPass As String = ""
            ' Three overlapping slices are taken: characters 1-6, 4-9 and 6-9. For "3388450622":
            ' (338845 + 845062) * 5062 = 1183907 * 5062 = 5992937234. At least nine digit
            ' characters are needed, or Substring or CLng throws and an empty string is returned.
            strID = ((CLng(sSeihinID.Substring(0, 6)) + CLng(sSeihinID.Substring(3, 6))) * CLng(sSeihinID.Substring(5, 4))).ToString

            ' A product under 10 digits gets 1234567890 added, which always makes it at least 10
            ' digits long, so the Substring below cannot fail; a longer product is cut to its
            ' first 10 digits.
            If strID.Length < 10 Then
                strID = (CLng(strID) + 1234567890).ToString
            End If
            strPass = strID.Substring(0, 10)

            Return strPass

        Catch ex As Exception
            Call LogTextLogWrite(LOG_PATH, "製品PS_Err", LOG_NAME)
            Return ""
        End Try
    End Function
#End Region

#Region "解除コード生成"
    ''' <summary>
    ''' 解除コード生成
    ''' </summary>
    ''' <param name="strID">
    ''' UserID</param>
    ''' <returns>解除コード</returns>
    Public Function getDeleteCode(ByVal strID As String) As String
        Dim hido As Integer
        Dim naka As Integer
        Dim strCode As String
        Try
            ' Only the fifth character of the ID and characters 2 and 3 of its last five are read.
            ' Example with "12345-67890": hido = 5 and the last five are "67890", so the code
            ' builds "5", "57", then naka = 8 adds "2", "9", "8", "0" and "5", ending as
            ' "5729805".
            Dim strWk As String = Left(strID, 5)
            Dim strNaka As String = Right(strID, 5)
            Dim strHido As String = Right(strWk, 1)

            '一桁目
            hido = CInt(strHido)
            ' A 0 digit is treated as 1, so 10 - hido stays within 1-9 and each step adds exactly
            ' one character.
            If hido <= 0 Then hido = 1
            strCode = CStr(10 - hido)
            '二桁目
            strCode = strCode & Mid(strNaka, 2, 1)

            '三桁目
            naka = CInt(Mid(strNaka, 3, 1))
            If naka <= 0 Then naka = 1
            strCode = strCode & CStr(10 - naka)
            '四桁目
            strCode = strCode & "9"
            strCode = strCode & CStr(naka)
            '五桁目
            strCode = strCode & "0"
            '六桁目
            strCode = strCode & CStr(hido)

        Catch ex As Exception
            ' Fallback used whenever a conversion above throws, for example when a position holds
            ' a non-digit or Mid runs past the end and CInt receives "".
            strCode = "9513149"
        End Try
        Return strCode


    End Function

#End Region

#Region "英数記号変換"
    ''' <summary>
    ''' 英数記号変換
    ''' </summary>
    ''' <param name="sAlphabet">
    ''' 英数記号</param>
    ''' <returns>数値</returns>
    Private Function AlphabetToNumber(ByVal sAlphabet As String) As String
        ' Maps A-Z to 1-26 and the listed punctuation to 27-50; any character not listed, digits
        ' included, passes through unchanged.
        Dim sNum As String
        sNum = sAlphabet

        '大文字化
        sNum = sNum.ToUpper

        ' Uppercasing first lets lowercase input map the same way as uppercase.
        Try
            ' Letters are replaced before symbols, and every replacement inserts only digits, so
            ' no later Replace can rewrite an earlier result. The mapping cannot be reversed: "K"
            ' and "AA" both become "11".
            sNum = sNum.Replace("A", "1")
            sNum = sNum.Replace("B", "2")
            sNum = sNum.Replace("C", "3")
            sNum = sNum.Replace("D", "4")
            sNum = sNum.Replace("E", "5")
            sNum = sNum.Replace("F", "6")
            sNum = sNum.Replace("G", "7")
            sNum = sNum.Replace("H", "8")
            sNum = sNum.Replace("I", "9")
            sNum = sNum.Replace("J", "10")

            sNum = sNum.Replace("K", "11")
            sNum = sNum.Replace("L", "12")
            sNum = sNum.Replace("M", "13")
            sNum = sNum.Replace("N", "14")
            sNum = sNum.Replace("O", "15")
            sNum = sNum.Replace("P", "16")
            sNum = sNum.Replace("Q", "17")
            sNum = sNum.Replace("R", "18")
            sNum = sNum.Replace("S", "19")
            sNum = sNum.Replace("T", "20")

            sNum = sNum.Replace("U", "21")
            sNum = sNum.Replace("V", "22")
            sNum = sNum.Replace("W", "23")
            sNum = sNum.Replace("X", "24")
            sNum = sNum.Replace("Y", "25")
            sNum = sNum.Replace("Z", "26")

            sNum = sNum.Replace(" ", "27")
            sNum = sNum.Replace(".", "28")
            sNum = sNum.Replace(",", "29")

            sNum = sNum.Replace("+", "30")
            sNum = sNum.Replace("-", "31")
            sNum = sNum.Replace(";", "32")
            sNum = sNum.Replace(":", "33")
            sNum = sNum.Replace("?", "34")

            sNum = sNum.Replace("=", "35")
            sNum = sNum.Replace("|", "36")
            sNum = sNum.Replace("\", "37")
            sNum = sNum.Replace("[", "38")
            sNum = sNum.Replace("]", "39")

            ' "_" and "@" both map to 40.
            sNum = sNum.Replace("_", "40")
            sNum = sNum.Replace("@", "40")
            sNum = sNum.Replace("`", "41")
            sNum = sNum.Replace("{", "42")
            sNum = sNum.Replace("}", "43")

            sNum = sNum.Replace("^", "44")
            sNum = sNum.Replace("(", "45")
            sNum = sNum.Replace(")", "46")
            sNum = sNum.Replace("%", "47")
            sNum = sNum.Replace("&", "48")

            sNum = sNum.Replace("#", "49")
            sNum = sNum.Replace("!", "50")

            Return sNum

        Catch ex As Exception
            Call LogTextLogWrite(LOG_PATH, "文字変換失敗", LOG_NAME)
            Return ""
        End Try
    End Function
#End Region

#Region "インターネット疎通確認"
    ''' <summary>
    ''' Sends a HEAD request to WEB_AUTH_URL and reports whether any response came back; GetResponse
    ''' throws WebException for error statuses, timeouts and name-resolution failures, and each of
    ''' these gives False.
    ''' </summary>
    Public Function IsInternetConnected() As Boolean

        'マウスカーソルを待機中にする
        Dim oldCursor As Cursor = Cursor.Current
        Cursor.Current = Cursors.WaitCursor

        Dim strUrl As String
        strUrl = WEB_AUTH_URL
        Dim req As HttpWebRequest = Nothing
        Dim res As HttpWebResponse = Nothing

        Try
            req = CType(HttpWebRequest.Create(strUrl), HttpWebRequest)

            '受信（HttpWebResponseの取得）
            req.Method = "HEAD"
            res = CType(req.GetResponse(), HttpWebResponse)

            'マウスカーソルをもとに戻す
            Cursor.Current = oldCursor

            Return True

        Catch
            Return False
        Finally
            ' The Finally block runs on both the success and the failure path, closing the
            ' response and restoring the cursor.
            If Not res Is Nothing Then res.Close()
            Cursor.Current = oldCursor
        End Try

    End Function

#End Region

#Region "Web認証設定"
    ''' <summary>
    ''' Sends a GET to WEB_AUTH_URL with the request fields in the query string and returns the
    ''' response body, or "" on any failure, so callers cannot tell an empty body from a failed
    ''' request.
    ''' </summary>
    Public Function WebRequestConnection(ByVal sRequestMode As String,
                                          ByVal sUserID As String,
                                          ByVal sServerPass As String,
                                          ByVal sSeihinID As String,
                                          Optional ByVal sHDD As String = "",
                                          Optional ByVal sCPU As String = "",
                                          Optional ByVal sBIOS As String = ""
                                          ) As String

        Dim sUrl As String = WEB_AUTH_URL
        Dim sRet As String = ""

        sUrl = sUrl & "?MODE=" & sRequestMode
        sUrl = sUrl & "&URID=" & sUserID
        sUrl = sUrl & "&SVPS=" & sServerPass
        ' Values are appended as passed; the product ID loses its hyphen, so "33884-50622" is sent
        ' as SHID=3388450622.
        sUrl = sUrl & "&SHID=" & sSeihinID.Replace("-", "")

        ' Empty hardware values are left out of the query entirely rather than sent blank.
        If sHDD <> "" Then
            sUrl = sUrl & "&HDID=" & sHDD
        End If
        If sCPU <> "" Then
            sUrl = sUrl & "&CPUID=" & sCPU
        End If
        If sBIOS <> "" Then
            sUrl = sUrl & "&BIOS=" & sBIOS
        End If

        'マウスカーソルを待機中にする
        Dim oldCursor As Cursor = Cursor.Current

        Try

            'マウスカーソルをビジー状態にする
            Cursor.Current = Cursors.WaitCursor

            Dim httpReq As HttpWebRequest
            Dim httpRes As HttpWebResponse

            'WebRequestの作成
            httpReq = CType(HttpWebRequest.Create(sUrl), HttpWebRequest)
            'サーバーからの応答を受信するためのHttpWebResponseを取得
            httpRes = CType(httpReq.GetResponse(), HttpWebResponse)

            'ファイル保存定義の作成
            Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("euc-jp")
            ' The body is decoded as EUC-JP whatever charset the server declares.
            Dim strPage = httpRes.GetResponseStream
            Dim reader = New StreamReader(strPage, enc)
            Dim WK_text = reader.ReadToEnd

            sRet = WK_text
            reader.Close()
            'マウスカーソルをデフォルトに戻す
            Cursor.Current = oldCursor

        Catch ex As Exception
            'マウスカーソルをデフォルトに戻す
            Cursor.Current = oldCursor
        End Try

        ' Any failure above leaves sRet as "".
        Return sRet
    End Function

#End Region

#Region "新規ファイル作成選択情報登録"
    ''' <summary>
    ''' 新規ファイル作成選択情報登録
    ''' </summary>
    ''' <param name="boSampleMode">
    ''' 新規ファイル作成選択情報</param>
    ''' <returns>True=新規ファイル作成選択情報登録  False=新規ファイル作成選択情報登録失敗</returns>
    Public Function setNewFileSelect(ByVal boSampleMode As Boolean,
                                      Optional ByRef sCategory As String = "",
                                      Optional ByRef sType As String = "",
                                      Optional ByRef sFileName As String = ""
                                     ) As Boolean
        ' Sample mode and authenticated mode keep separate subkeys, so each mode remembers its own
        ' last selection; CreateSubKey creates the key when it is absent.
        Try
            Dim key As RegistryKey
            If Not boSampleMode Then
                key = Registry.CurrentUser.CreateSubKey(REG_SUB_KEY_NEWFILE_AUTH_PATH)
            Else
                key = Registry.CurrentUser.CreateSubKey(REG_SUB_KEY_NEWFILE_SAMPLE_PATH)
            End If

            ' The parameters are ByRef but only read here; all three values are written, empty
            ' ones included.
            key.SetValue(REG_KEY_NEWFILE_CATEGORY, sCategory, RegistryValueKind.String)
            key.SetValue(REG_KEY_NEWFILE_TYPE, sType, RegistryValueKind.String)
            key.SetValue(REG_KEY_NEWFILE_FILENAME, sFileName, RegistryValueKind.String)

            key.Close()
            Return True

        Catch ex As Exception
            Call LogTextLogWrite(LOG_PATH, "setNewFileSelect:" + ex.ToString(), LOG_NAME)
            Return False
        End Try
    End Function

#End Region

#Region "新規ファイル取得選択情報登録"
    ''' <summary>
    ''' 新規ファイル作成選択情報取得
    ''' </summary>
    ''' <param name="boSampleMode">サンプルモード</param>
    ''' <returns>True=新規ファイル作成選択情報取得  False=新規ファイル作成選択情報登録失敗</returns>
    Public Function getNewFileSelect(ByVal boSampleMode As Boolean,
                                    Optional ByRef sCategory As String = "",
                                    Optional ByRef sType As String = "",
                                    Optional ByRef sFileName As String = ""
                                   ) As Boolean
        ' Reads from the same pair of subkeys as setNewFileSelect, chosen by boSampleMode; a
        ' missing key returns False with the outputs unchanged.
        Try
            Dim key As RegistryKey

            If Not boSampleMode Then
                key = Registry.CurrentUser.OpenSubKey(REG_SUB_KEY_NEWFILE_AUTH_PATH, False)
            Else
                key = Registry.CurrentUser.OpenSubKey(REG_SUB_KEY_NEWFILE_SAMPLE_PATH, False)
            End If

            If key Is Nothing Then
                Return False
            End If

            ' Each value must exist, or ToString on Nothing throws and the catch returns False.
            ' Empty values leave the caller's variables as they were, so the caller's defaults
            ' survive an empty setting.
            Dim sRet_Category As String = CType(key.GetValue(REG_KEY_NEWFILE_CATEGORY), String)
            If sRet_Category.ToString() <> "" Then
                sCategory = sRet_Category.ToString()
            End If

            Dim sRet_Type As String = CType(key.GetValue(REG_KEY_NEWFILE_TYPE), String)
            If sRet_Type.ToString() <> "" Then
                sType = sRet_Type.ToString()
            End If

            Dim sRet_FileName As String = CType(key.GetValue(REG_KEY_NEWFILE_FILENAME), String)
            If sRet_FileName.ToString() <> "" Then
                sFileName = sRet_FileName.ToString()
            End If

            key.Close()
            Return True

        Catch ex As Exception
            Call LogTextLogWrite(LOG_PATH, "getNewFileSelect:" + ex.ToString(), LOG_NAME)
            Return False
        End Try
    End Function

#End Region

#Region "リボンより、メッセージダイアログのメッセージ取得"
    ''' <summary>
    ''' リボンより、メッセージダイアログのメッセージ取得
    ''' </summary>
    ''' <returns>
    ''' True=メッセージ出力
    ''' False=メッセージ非出力</returns>
    Public Function getRibbonMsg() As Boolean
        ' True only when REG_KEY_RIBBON_MSG is exactly "1". A missing key gives False, and a
        ' missing value throws inside the Try, is logged, and also gives False.
        Try
            Dim boReturn As Boolean = False

            Dim key As RegistryKey = Registry.CurrentUser.OpenSubKey(REG_SUB_KEY_SETTING_PATH, False)

            If key Is Nothing Then
                Return boReturn
            End If

            Dim sRetMsg As String = CType(key.GetValue(REG_KEY_RIBBON_MSG), String)
            If sRetMsg.ToString() = "1" Then
                boReturn = True
            End If

            key.Close()
            Return boReturn

        Catch ex As Exception
            Call LogTextLogWrite(LOG_PATH, "getRibbonMsg:" + ex.ToString(), LOG_NAME)
            Return False
        End Try
    End Function

#End Region

#Region "バージョン情報取得"
    ''' <summary>
    ''' Same HEAD probe as IsInternetConnected, aimed at HINAGATA_VERSION_URL instead.
    ''' </summary>
    Public Function IsVersionInternetConnected() As Boolean

        'マウスカーソルを待機中にする
        Dim oldCursor As Cursor = Cursor.Current
        Cursor.Current = Cursors.WaitCursor

        Dim strUrl As String
        strUrl = HINAGATA_VERSION_URL
        Dim req As HttpWebRequest = Nothing
        Dim res As HttpWebResponse = Nothing

        Try
            req = CType(HttpWebRequest.Create(strUrl), HttpWebRequest)

            '受信（HttpWebResponseの取得）
            req.Method = "HEAD"
            res = CType(req.GetResponse(), HttpWebResponse)

            'マウスカーソルをもとに戻す
            Cursor.Current = oldCursor

            Return True

        Catch
            Return False
        Finally
            If Not res Is Nothing Then res.Close()
            Cursor.Current = oldCursor
        End Try

    End Function

    ''' <summary>
    ''' Downloads the version page and returns the seven characters after its last "VER=", or ""
    ''' when the marker is absent or the request fails.
    ''' </summary>
    Public Function VersionRequest() As String

        Dim sUrl As String = HINAGATA_VERSION_URL
        Dim sRet As String = ""

        'マウスカーソルを待機中にする
        Dim oldCursor As Cursor = Cursor.Current

        Try

            'マウスカーソルをビジー状態にする
            Cursor.Current = Cursors.WaitCursor

            Dim httpReq As HttpWebRequest
            Dim httpRes As HttpWebResponse

            'WebRequestの作成
            httpReq = CType(HttpWebRequest.Create(sUrl), HttpWebRequest)
            'サーバーからの応答を受信するためのHttpWebResponseを取得
            httpRes = CType(httpReq.GetResponse(), HttpWebResponse)

            'ファイル保存定義の作成
            Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("euc-jp")
            Dim strPage = httpRes.GetResponseStream
            Dim reader = New StreamReader(strPage, enc)
            Dim WK_text = reader.ReadToEnd

            Dim iVer As Integer = WK_text.LastIndexOf("VER=")
            If iVer >= 0 Then sRet = WK_text.Substring(iVer + 4, 7)
            reader.Close()
            'マウスカーソルをデフォルトに戻す
            Cursor.Current = oldCursor

        Catch ex As Exception
            'マウスカーソルをデフォルトに戻す
            Cursor.Current = oldCursor
        End Try

        Return sRet
    End Function

#End Region

#Region "パス情報生成"
    ''' <summary>
    ''' Builds a five-element string array from the first usable network adapter's MAC address plus
    ''' random digits, writes it as text, encrypts that file and renames the result; any error is
    ''' rethrown to the caller.
    ''' </summary>
    Public Function DisplayTypeAndAddress(Optional blnDelFlg As Boolean = False) As String()

        Dim properties As IPGlobalProperties = IPGlobalProperties.GetIPGlobalProperties()
        Dim nw As NetworkInterface() = NetworkInterface.GetAllNetworkInterfaces
        Dim WK_MAC As String = String.Empty
        Dim WK_Pass As String = String.Empty
        Dim WK_MAC_Code As String = String.Empty
        Dim WK_Pass_Code As String = String.Empty
        Dim WK_Flg As Boolean = False

        Dim rnd As New System.Random
        ' nRnd1 and nRnd2 each fall in 1 to 3, because the upper bound is excluded.
        Dim nRnd1 As Integer = rnd.Next(1, 4)
        Dim nRnd2 As Integer = rnd.Next(1, 4)
        Dim nMAC As Integer      '確認用
        Dim strPassRet() As String = Nothing
        Try
            'ネットワークインターフェースの情報を表示する
            For Each ni In nw
                Dim ipProp As IPInterfaceProperties = ni.GetIPProperties()
                ' The first adapter whose address is neither empty nor MAC_NONE is used, in the
                ' order GetAllNetworkInterfaces returns them.
                If (ni.GetPhysicalAddress.ToString() <> MAC_NONE) And (ni.GetPhysicalAddress.ToString() <> String.Empty) Then
                    WK_MAC = ni.GetPhysicalAddress.ToString
                    Exit For

                End If
            Next ni

            'MACアドレス取得
            If WK_MAC = String.Empty Then
                WK_MAC_Code = "0"
                ' With no usable adapter, WK_Pass is MAC_NO followed by a fixed ten-digit number
                ' and carries no random part.
                WK_Pass = MAC_NO & CStr(1472583690)
            Else
                ' Only the decimal digits of the hex MAC string are kept. Example: "001A2B3C4D5E"
                ' gives "0012345", and 12345 + 1472583690 = 1472596035, whose last five digits
                ' "96035" follow MAC_OK and a random 1000-9998 value such as 4321.
                Replace_Alphabet(WK_MAC, WK_MAC_Code)
                nMAC = rnd.Next(1000, 9999)

                WK_Pass = MAC_OK & CStr(nMAC) & Right(CStr(CLng(WK_MAC_Code) + 1472583690), 5)
            End If

            ReDim strPassRet(4)
            strPassRet(0) = WK_Pass

            WK_Pass_Code = String.Empty
            Replace_Alphabet(WK_Pass, WK_Pass_Code)
            ' WK_Pass_Code is reset first because Replace_Alphabet appends. Both operands of the
            ' outer + are strings, so it concatenates: the integer from WK_Pass characters 2-5
            ' comes first, then the PASS_DEF-formatted sum, and the result is cut to 10
            ' characters.
            WK_Pass_Code = Mid(CStr(CLng(Mid(WK_Pass, 2, 4)) + Format(CLng(WK_Pass_Code) + 6795902449, PASS_DEF)), 1, 10)

            strPassRet(1) = WK_Pass_Code
            ' The array holds strings, so the Booleans are stored as "False" or "True"; WK_Flg is
            ' never changed in this method, so element 2 is always "False".
            strPassRet(2) = WK_Flg
            strPassRet(3) = blnDelFlg

            ' Characters 6-10 of WK_Pass are followed by three digits that sum to 10: with nRnd1 =
            ' 2 and nRnd2 = 3 the tail is "235", and the last digit always falls in 4-8.
            strPassRet(4) = Mid(strPassRet(0), 6, 5) & nRnd1.ToString & nRnd2.ToString & ((10 - nRnd1 - nRnd2).ToString)

            Dim writePath As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & PASS_TXT

            If Not Directory.Exists(Path.GetDirectoryName(writePath)) Then
                Directory.CreateDirectory(Path.GetDirectoryName(writePath))
            End If

            ' Code page 932 is Shift_JIS. The file is overwritten on each call, with KAIGYO
            ' between the five fields in array order.
            Dim sw As StreamWriter = New StreamWriter(writePath, False, System.Text.Encoding.GetEncoding(932))
            sw.Write(WK_Pass & "" & KAIGYO & WK_Pass_Code & KAIGYO & CStr(WK_Flg) & KAIGYO & blnDelFlg & KAIGYO & strPassRet(4))
            sw.Close()

            ' EncryptFile leaves the plain file in place and writes its ciphertext to the same
            ' path with ".dat" appended.
            EncryptFile(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & PASS_TXT, CStr(PASS_KEY))

            'パスワードファイル名 変更
            Dim f As New IO.FileInfo(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & PASS_TMP)

            ' FileInfo.MoveTo throws when the destination exists, so any older PASS_ENC is deleted
            ' first.
            If File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & PASS_ENC) Then
                Dim f2 As New IO.FileInfo(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & PASS_ENC)
                f2.Delete()
            End If

            f.MoveTo(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & PASS_ENC)
            Dim f1 As New IO.FileInfo(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & PASS_TXT)

            ' The plain text file is removed last, after the rename.
            f1.Delete()

        Catch ex As Exception
            ' Failures propagate to the caller, which then gets no array.
            Throw ex
        End Try

        Return strPassRet

    End Function

    ''' <summary>
    ''' Appends each ASCII digit ('0' to '9') of strCode to strTmp and drops every other character;
    ''' strTmp is not cleared, so callers must pass it in empty. Example: "A1-B2" appends "12".
    ''' </summary>
    Public Sub Replace_Alphabet(ByVal strCode As String,
                                ByRef strTmp As String)
        Dim i As Integer
        Try
            For i = 1 To Len(strCode)
                If &H30 <= Asc(Mid$(strCode, i, 1)) And Asc(Mid$(strCode, i, 1)) <= &H39 Then
                    strTmp = strTmp + Mid$(strCode, i, 1)
                End If
            Next i
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Encrypts a whole file with DES, deriving key and IV from the same key string, and writes
    ''' fileName &amp; ".dat"; the source file is left unchanged.
    ''' </summary>
    Public Sub EncryptFile(ByVal fileName As String, ByVal key As String)
        Try
            '暗号化されるファイルを読み込む
            Dim inFs As New System.IO.FileStream(fileName, _
                System.IO.FileMode.Open, System.IO.FileAccess.Read)
            ' The file is read whole into memory, in an array sized from the stream length.
            Dim srcData As Byte() = New Byte(inFs.Length - 1) {}
            inFs.Read(srcData, 0, srcData.Length)
            inFs.Close()

            ' DES needs an 8-byte key and an 8-byte IV; ResizeBytesArray pads or folds the UTF-8
            ' bytes of the key string to that length, so key and IV end up identical.
            ' DESCryptoServiceProvider defaults to CBC mode with PKCS7 padding.
            Dim des As New System.Security.Cryptography.DESCryptoServiceProvider()

            '文字列keyから共有キーと初期化ベクタを生成する
            Dim bytesKey As Byte() = System.Text.Encoding.UTF8.GetBytes(key)
            '共有キーと初期化ベクタを求める
            des.Key = ResizeBytesArray(bytesKey, des.Key.Length)
            des.IV = ResizeBytesArray(bytesKey, des.IV.Length)

            '出力ストリームを生成する）
            Dim outFile As String = fileName + ".dat"
            Dim outFs As New System.IO.FileStream(outFile, _
                    System.IO.FileMode.Create, System.IO.FileAccess.Write)
            'CryptoStreamオブジェクトを作成する
            Dim encStream As New System.Security.Cryptography.CryptoStream( _
                outFs, des.CreateEncryptor(), _
                System.Security.Cryptography.CryptoStreamMode.Write)

            '書き込む
            encStream.Write(srcData, 0, srcData.Length)
            '閉じる
            encStream.Close()
            ' outFs is closed after encStream, because closing the CryptoStream is what writes the
            ' final padded block.
            outFs.Close()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Public Sub DecryptFile(ByVal fileName As String, ByVal key As String)
        ' Reverses EncryptFile, so the same key string must be passed; a different key usually
        ' surfaces as a padding CryptographicException, which is rethrown.
        Try
            'DESオブジェクトの作成
            Dim des As New System.Security.Cryptography.DESCryptoServiceProvider()

            '文字列keyから共有キーと初期化ベクタを生成する
            Dim bytesKey As Byte() = System.Text.Encoding.UTF8.GetBytes(key)
            '共有キーと初期化ベクタを求める
            des.Key = ResizeBytesArray(bytesKey, des.Key.Length)
            des.IV = ResizeBytesArray(bytesKey, des.IV.Length)

            '復号化されるファイルを開く
            Dim inFs As New System.IO.FileStream(fileName, _
                System.IO.FileMode.Open, System.IO.FileAccess.Read)
            '出力ストリームを生成する
            Dim desCrypto As System.Security.Cryptography.ICryptoTransform = _
                des.CreateDecryptor()
            Dim decStream As New System.Security.Cryptography.CryptoStream( _
                inFs, desCrypto, System.Security.Cryptography.CryptoStreamMode.Read)

            Dim outFile As String
            ' A name ending in ".dll", in any case, loses that suffix for the output; any other
            ' name gets ".dec" appended.
            If fileName.ToLower.EndsWith(".dll") Then
                outFile = fileName.Substring(0, fileName.Length - 4)
            Else
                outFile = fileName + ".dec"
            End If

            Dim outFs As New System.IO.StreamWriter(outFile, _
                False, System.Text.Encoding.GetEncoding("sjis"))
            ' The plaintext is decoded as Shift_JIS, matching the code page 932 used when
            ' DisplayTypeAndAddress writes its file, and is written back out as Shift_JIS.
            Dim decReader As New System.IO.StreamReader(decStream, _
                System.Text.Encoding.GetEncoding("sjis"))

            '読み込む
            outFs.Write(decReader.ReadToEnd())
            outFs.Flush()

            '閉じる
            decReader.Close()
            outFs.Close()
            decStream.Close()
            inFs.Close()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Returns exactly newSize bytes: shorter input is zero-padded, and longer input is folded by
    ''' XOR-ing byte i into position i mod newSize. Example: 10 bytes into 8 copies bytes 0-7, then
    ''' XORs bytes 8 and 9 into positions 0 and 1.
    ''' </summary>
    Public Function ResizeBytesArray(ByVal bytes As Byte(), ByVal newSize As Integer) As Byte()
        Dim newBytes As Byte() = New Byte(newSize - 1) {}
        Try
            If bytes.Length <= newSize Then
                'すでに必要なサイズを満たしている時は、後ろに0を追加するだけ
                For i As Integer = 0 To bytes.Length - 1
                    newBytes(i) = bytes(i)
                Next
            Else
                '必要なサイズより長い時は、後ろを繰り返し排他的論理和をとる
                Dim j As Integer = 0
                For i As Integer = 0 To bytes.Length - 1
                    ' newBytes starts as all zeros, so the first pass of XOR acts as a plain copy.
                    newBytes(j) = CByte(newBytes(j) Xor bytes(i))
                    j += 1
                    If j >= newBytes.Length Then
                        j = 0
                    End If
                Next
            End If

        Catch ex As Exception
            Throw ex
        End Try
        Return newBytes
    End Function

#End Region

End Class
