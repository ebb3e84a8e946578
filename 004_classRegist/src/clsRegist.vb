Imports System.IO
Imports System.Text
Imports Microsoft.Win32
Imports System.Management
Imports System.Security.Cryptography

''' <summary>
''' Builds a machine identifier from processor environment variables and the C: drive size, turns it
''' into a dated license string, and stores both, plus an install date and a grace counter, under
''' the per-user InstDay registry subkey. SetKey1 and SetKey4 must be read before writeReg, because
''' writeReg stores the sKey1 and sKey4 fields they fill. A caller sets the typed key through
''' wRicense and then reads rRicense. A match writes a decrypted confirmation value into PosC.
''' readReg later reports registration by comparing PosC with that same decrypted value.
''' </summary>
Public Class clsRegist

    ''' <summary>
    ''' s1 to s4 hold the raw values gathered by get_PC_Num; SetKey1 and SetKey4 then overwrite s1
    ''' with only its digits.
    ''' </summary>
    Protected s1 As String = Nothing
    Protected s2 As String = Nothing
    Protected s3 As String = Nothing
    Protected s4 As String = Nothing
    Protected ss As String = Nothing
    ''' <summary>
    ''' sKey1 and sKey4 stay Nothing until SetKey1 and SetKey4 run, so writeReg stores empty values
    ''' if called first.
    ''' </summary>
    Protected sKey1 As String = Nothing
    Protected sKey4 As String = Nothing
    Protected sKey3 As String = Nothing
    Protected ErrKey As String = Nothing
    Protected KIDO_KIGEN As Integer = 15
    ''' <summary>
    ''' Holds the key the user typed, set by wRicense and consumed by rRicense.
    ''' </summary>
    Protected m_sRicense As String = Nothing
    Protected m_flgRicense As Boolean = False


    ''' <summary>
    ''' Each value is read in its own Try, so one failure leaves the others intact.
    ''' GetEnvironmentVariable returns Nothing for a missing variable rather than throwing, so the
    ''' fallback literals apply only when an exception occurs.
    ''' </summary>
    Protected Sub get_PC_Num()

        '       --------------------------------
        '       環境変数よりＰＣのナンバーを取る
        '       --------------------------------
        Try
            s1 = System.Environment.GetEnvironmentVariable("PROCESSOR_REVISION")
        Catch ex As Exception
            s1 = "519"
        End Try
        Try
            s2 = System.Environment.GetEnvironmentVariable("NUMBER_OF_PROCESSORS")
        Catch ex As Exception
            s2 = "ats"
        End Try
        Try
            s3 = System.Environment.GetEnvironmentVariable("PROCESSOR_LEVEL")
        Catch ex As Exception
            s3 = "000"
        End Try
        Try
            ' fGetTotalSize runs under On Error Resume Next and reports failure through its
            ' returned text rather than by throwing.
            s4 = fGetTotalSize("C:")
        Catch ex As Exception
            s4 = "613"
        End Try

    End Sub

    Public ReadOnly Property SetKey1() As String
        Get
            '       ------------------------------------------------------------
            '       　コードの作成　ＰＣのナンバーより
            '       ------------------------------------------------------------
            Dim ss1 As String = Nothing
            Dim s5 As String = Nothing
            Dim ss As String
            Dim sstr As String
            Dim i As Integer
            Dim j As Integer

            ' Refreshes s1 to s4 on every read, so the key always reflects the current machine.
            Call get_PC_Num()

            ' VB compares Nothing as an empty string, so an empty revision also skips the loop and
            ' leaves ss1 as Nothing. The inner loop keeps only characters equal to "0" through
            ' "9", so a revision of "3a02" yields "302".
            If s1 <> Nothing Then
                s5 = Trim(s1)
                sstr = s5
                i = sstr.Length
                For j = 0 To i - 1 Step 1
                    For x As Integer = 0 To 9 Step 1
                        ss = x
                        s5 = sstr.Substring(j, 1)
                        If s5 = ss Then
                            ss1 = ss1 & s5
                            Exit For
                        End If
                    Next
                Next
            End If
            s1 = Nothing
            s1 = ss1
            ' The key is the revision digits followed by processor count, processor level and
            ' drive size in bytes, for example "302" & "8" & "6" & "500105216000".
            ss = s2 + s3 + s4
            sKey1 = s1 + ss

            Return sKey1

        End Get
    End Property

    Public ReadOnly Property SetKey4() As String
        Get
            '  ----------------------------------------------------------
            '       ライセンスキーの作成
            '  ----------------------------------------------------------
            Dim ss1 As String = Nothing
            Dim s5 As String = Nothing
            Dim ss As String
            Dim sstr As String
            Dim i As Integer
            Dim j As Integer
            Dim dd As Date = Date.Today

            Call get_PC_Num()
            If s1 <> Nothing Then
                s5 = Trim(s1)
                sstr = s5
                i = sstr.Length
                For j = 0 To i - 1 Step 1
                    For x As Integer = 0 To 9 Step 1
                        ss = x
                        s5 = sstr.Substring(j, 1)
                        If s5 = ss Then
                            ss1 = ss1 & s5
                            Exit For
                        End If
                    Next
                Next
            End If
            s1 = Nothing
            s1 = ss1
            ss = s2 + s3 + s4
            ' Same digit extraction as SetKey1, wrapped as "MA", two-digit year, revision digits,
            ' "/", two-digit month, "JW", then count, level and drive size. The result therefore
            ' changes with the current date.
            sKey4 = "MA" + Format(dd, "yy") + s1 + "/" + Format(dd, "MM") + "JW" + ss

            Return sKey4

        End Get

    End Property

    ''' <summary>
    ''' CreateSubKey opens or creates the subkey, so every call overwrites all four values and
    ''' resets the grace count in PosD to "0"; the property always returns 0.
    ''' </summary>
    Public ReadOnly Property writeReg() As Integer
        Get
            '       ---------------------------------------------------------------
            '       レジストリの書き込み、4つの内容（初回導入日、A.C.D.の値）
            '       ---------------------------------------------------------------
            Dim dd As Date = Date.Today
            Dim idate As String = DateValue(dd.ToString).ToString
            Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\ValmeNo\InstDay")
            '  レジストリの書き込み
            key.SetValue("InstDay", idate)        '初回導入日を書く
            key.SetValue("PosA", sKey1)           '位置Ａに１番目の鍵をいれる
            key.SetValue("PosC", sKey4)           '位置Ｃに確認用ライセンスキーをいれる
            key.SetValue("PosD", "0")                          '位置Ｄに猶予の日数をいれる
            key.Close()

            Return 0

        End Get
    End Property

    ''' <summary>
    ''' OpenSubKey returns Nothing when the subkey is absent, so writeReg or fLicense must have
    ''' created it before this is read. A missing PosC compares as an empty string and gives False.
    ''' </summary>
    Public ReadOnly Property readReg() As Boolean
        Get
            '       ------------------------------
            '       レジストリの読み出し
            '       ------------------------------
            Dim keyC As String
            Dim key As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\ValmeNo\InstDay", False)
            keyC = key.GetValue("PosC")

            sKey3 = pKey3
            If keyC <> sKey3 Then
                readReg = False
            ElseIf keyC = sKey3 Then
                readReg = True
            End If
            key.Close()

        End Get
    End Property

    ''' <summary>
    ''' A missing PosD comes back as Nothing, which the implicit Integer conversion turns into 0. A
    ''' stored string such as "3" is parsed to 3.
    ''' </summary>
    Public ReadOnly Property rPsD() As Integer
        Get
            '       ----------------------------
            '       レジストリの猶予読み出し
            '       ----------------------------
            Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\ValmeNo\InstDay")
            Dim ks As Integer = key.GetValue("PosD")
            key.Close()

            Return ks

        End Get
    End Property

    ''' <summary>
    ''' The count is stored as a string, which rPsD's implicit conversion parses back to an Integer.
    ''' </summary>
    Public WriteOnly Property wPsD() As Integer
        Set(ByVal ks1 As Integer)
            '       ----------------------------
            '       レジストリの猶予書き込み
            '       ----------------------------
            Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\ValmeNo\InstDay")
            Dim ks As Integer = key.GetValue("PosD")
            key.SetValue("PosD", CStr(ks1))
            key.Close()

        End Set

    End Property

    ''' <summary>
    ''' This is the same constant that fLicense writes into PosC on success, which is what makes
    ''' readReg return True afterwards.
    ''' </summary>
    Public ReadOnly Property pKey3() As String
        Get
            Dim sPriv = "BvnwcPKadMRFL09NB4zsIw=="

            sKey3 = DecryptString(sPriv, "hm")

            Return sKey3
        End Get

    End Property

    ''' <summary>
    ''' A second decrypted constant that fLicense accepts as an alternative license key.
    ''' </summary>
    Public ReadOnly Property ErKey() As String
        Get
            Dim sPriv = "jzL+MwH4jwokGO9xX+YMPA=="

            ErrKey = DecryptString(sPriv, "hm")

            Return ErrKey
        End Get

    End Property

    Public ReadOnly Property KidoKigen() As Integer
        Get
            Return KIDO_KIGEN
        End Get

    End Property

    ''' <summary>
    ''' Keeps only the first two characters, so "C:\" becomes "C:", and asks WMI for that
    ''' Win32_LogicalDisk's Size in bytes. If any step fails, Resume Next leaves totalsize at 0 and
    ''' the fallback text is returned.
    ''' </summary>
    Protected Shared Function fGetTotalSize(ByVal dv As String) As String
        On Error Resume Next
        Dim totalsize As Long
        Dim sDrive As String
        Dim objDrv As ManagementObject
        Dim sRet As String

        'ドライブ名のみを切り出す
        sDrive = dv
        If sDrive.Length >= 3 Then
            sDrive = sDrive.Substring(0, 2)
        End If

        'ディスクのプロパティオブジェクトを作成
        objDrv = New ManagementObject( _
            "Win32_LogicalDisk=""" & sDrive & """")

        'ディスクの総容量を取得
        totalsize = 0
        totalsize = Convert.ToInt64(objDrv.Properties("Size").Value.ToString)

        'ディスクの総容量を返す
        Select Case totalsize
            Case Is > 0
                sRet = totalsize.ToString()

            Case Else
                sRet = "取得不能"

        End Select

        Return sRet

    End Function

    Public WriteOnly Property wRicense() As String
        Set(ByVal Value As String)
            m_sRicense = Value
        End Set
    End Property

    ''' <summary>
    ''' wRicense must be set first. fLicense needs a key of at least four characters, or its
    ''' Substring call throws.
    ''' </summary>
    Public ReadOnly Property rRicense() As Boolean
        Get
            Dim sEk As String

            sEk = ErKey

            m_flgRicense = fLicense(m_sRicense, sEk)

            Return m_flgRicense

        End Get
    End Property

    ''' <summary>
    ''' Strips two characters from each end of the typed key; "XX1234YY" gives LL 8, L1 4 and
    ''' "1234". It then compares that middle against the octal form of the digits in stored PosA. If
    ''' the digits are 302864, Oct gives "1117420".
    ''' </summary>
    Protected Shared Function fLicense(ByVal sRic As String, ByVal ek As String) As Boolean

        Dim keys1 As RegistryKey
        Dim keyB As String
        Dim dK1 As String
        Dim L1 As Short
        Dim LL As Short
        Dim keyD As Integer
        Dim sRicense As String
        Dim sPriv As String
        Dim key_1 As String
        Dim ss1 As String = Nothing
        Dim s5 As String = Nothing
        Dim sstr As String
        Dim j As Integer


        keys1 = Registry.CurrentUser.CreateSubKey("Software\ValmeNo\InstDay")

        keyB = keys1.GetValue("PosB")
        keyD = keys1.GetValue("PosD")

        LL = Len(sRic)
        'キー3を読む
        sPriv = "BvnwcPKadMRFL09NB4zsIw=="
        sPriv = DecryptString(sPriv, "hm")

        L1 = LL - 4

        ' Substring throws ArgumentOutOfRangeException when sRic is shorter than four characters,
        ' since L1 becomes negative.
        sRicense = sRic.Substring(2, L1).ToString
        dK1 = keys1.GetValue("PosA")
        Dim m As Integer = -1
        key_1 = Nothing
        s5 = Nothing

        '　１番目の鍵から数字だけを取り出す
        If dK1 <> Nothing Then
            s5 = Trim(dK1)
            sstr = s5
            m = s5.Length
            For j = 0 To m - 1 Step 1
                For x As Integer = 0 To 9 Step 1
                    key_1 = x
                    s5 = sstr.Substring(j, 1)
                    If s5 = key_1 Then
                        ss1 = ss1 & s5
                        Exit For
                    End If
                Next
            Next
        End If

        '１番目の鍵を8進数に変換して合致を調べる
        Select Case sRicense
            Case Conversion.Oct(ss1)
                keys1.SetValue("PosC", sPriv)         '位置Ｃに確認用ライセンスキーをいれる
                MsgBox("お買い上げありがとうございます。", , "認証成功")
                keys1.Close()
                Return True
            Case ek
                keys1.SetValue("PosC", sPriv)         '位置Ｃに確認用ライセンスキーをいれる
                MsgBox("お買い上げありがとうございます。", , "認証成功")
                keys1.Close()
                Return True
            Case Else

                keys1.Close()
                MsgBox("ライセンスキーが違います。", , "認証不成功")
                Return False
        End Select

    End Function

    '　暗号複合
    Protected Shared Function DecryptString(ByVal str As String, ByVal key As String) As String
        ' The same UTF-8 key bytes feed both the DES key and the IV, each fitted to 8 bytes by
        ' ResizeBytesArray. DESCryptoServiceProvider defaults to CBC mode with PKCS7 padding.
        Dim des As New DESCryptoServiceProvider()
        Dim byKey() As Byte = System.Text.Encoding.UTF8.GetBytes(key)
        des.Key = ResizeBytesArray(byKey, des.Key.Length)
        des.IV = ResizeBytesArray(byKey, des.IV.Length)

        '暗号文バイトの取得。Base64からの変換に対応
        Dim encrypted() As Byte = Convert.FromBase64String(str)

        Dim ms As New System.IO.MemoryStream(encrypted)
        Dim decrypt As ICryptoTransform = des.CreateDecryptor()

        Dim cs As New CryptoStream(ms, decrypt, CryptoStreamMode.Read)
        Dim sr As New StreamReader(cs, System.Text.Encoding.UTF8)
        Dim temp As String = sr.ReadToEnd()


        ' The streams are closed reader first, then the crypto stream, then the memory stream, the
        ' reverse of their creation.
        sr.Close()
        cs.Close()
        ms.Close()

        Return temp
    End Function

    ''' <summary>
    ''' A shorter input is copied and zero-padded. A longer input is folded in by XOR, wrapping the
    ''' position, so with 10 bytes into 8, bytes 8 and 9 are XORed into positions 0 and 1.
    ''' </summary>
    Protected Shared Function ResizeBytesArray(ByVal bytes() As Byte, ByVal newSize As Integer) As Byte()
        Dim newBytes(newSize - 1) As Byte
        If bytes.Length <= newSize Then
            For i As Integer = 0 To bytes.Length - 1
                newBytes(i) = bytes(i)
            Next
        Else
            Dim pos = 0
            For i As Integer = 0 To bytes.Length - 1
                newBytes(pos) = newBytes(pos) Xor bytes(i)
                pos += 1
                If pos >= newBytes.Length Then pos = 0
            Next
        End If
        Return newBytes
    End Function

End Class
