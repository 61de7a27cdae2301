Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Keeps a registration marker and an encrypted first-use date under the current user's
''' Software\nan\sogo registry key, and uses them to decide at startup whether Form1 runs
''' registered, in a trial, or with its inputs locked. pass_Siyo drives the flow: it calls regGetM,
''' which may set regTyp, and then regGetDay, which sets regDayTyp and regDayname; only after these
''' calls are those fields meaningful. The date is stored as Base64 AES ciphertext from
''' EncryptString, with the key and IV derived from a password by GenerateKeyFromPassword.
''' DecryptString reverses this, so both sides must pass the same password.
''' </summary>
Module File

    ''' <summary>
    ''' Set to 1 only by regGetM when the stored value equals keyatai; nothing here resets it, so it
    ''' stays 1 for the rest of the process.
    ''' </summary>
    Public regTyp As Integer
    ''' <summary>
    ''' 1 once regGetDay has found a stored date; pass_Siyo uses it to tell a first run from a later
    ''' one.
    ''' </summary>
    Private regDayTyp As Integer
    ''' <summary>
    ''' Decrypted date text, filled only when regDayTyp becomes 1.
    ''' </summary>
    Public regDayname As String

    ''' <summary>
    ''' keyname and keyday are value names under the subkey; keyatai is the text that regGetM
    ''' compares and regSetM writes.
    ''' </summary>
    Public keyname As String = "mdhvc"
    Public keyatai As String = "p04xb1a6dgm"
    Public keyday As String = "ufbtc"

    Public Sub regGetM()
        'レジストリキーを開く
        Dim regkey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\nan\sogo", False)
        If Not (regkey Is Nothing) Then
            Dim regVal As String

            ' The "non" default is returned when the value is absent, so a missing value never
            ' equals keyatai and regTyp stays unchanged.
            regVal = regkey.GetValue(keyname, "non")

            If regVal = keyatai Then
                regTyp = 1
            End If
            'レジストリ・キーを閉じる
            regkey.Close()
        End If
    End Sub

    Public Sub regSetM()
        ' CreateSubKey opens the key for writing, or creates it, so this works even when nothing
        ' has been stored yet.
        Dim regkey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\nan\sogo")
        '値を設定する。
        regkey.SetValue(keyname, keyatai)

        'レジストリ・キーを閉じる
        regkey.Close()
    End Sub

    Public Sub regGetDay()
        'レジストリ・キーを開く
        Dim regkey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\nan\sogo", False)
        If Not (regkey Is Nothing) Then

            Dim regVal As String
            regVal = regkey.GetValue(keyday, "non")
            ' Any text other than the "non" default is taken as ciphertext; text that is not valid
            ' Base64 or does not decrypt raises an exception to the caller.
            If regVal <> "non" Then
                regDayTyp = 1
                ' The password 1104 must match the one in regSetDay, or a different key and IV are
                ' derived.
                regDayname = DecryptString(regVal, 1104)

            End If

            'レジストリ・キーを閉じる
            regkey.Close()
        End If
    End Sub
    Public Sub regSetDay()
        Dim tod As Date = Today()
        'レジストリ・キーを開く
        Dim regkey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\nan\sogo")
        '値を設定する。
        Dim reg As String
        ' Today's date is written in the current culture's format; pass_Siyo reads it back with
        ' Date.Parse, which also uses the current culture.
        reg = EncryptString(tod.ToString, 1104)
        regkey.SetValue(keyday, reg)

        'レジストリ・キーを閉じる
        regkey.Close()
    End Sub

    Public Sub pass_Siyo()
        regGetM()
        ' Trial logic runs only while unregistered; a registered run just relabels Cmd_Part in the
        ' Else branch.
        If regTyp <> 1 Then
            regGetDay()
            Dim trialdays As Integer = 15  '試用期間日数
            If regDayTyp <> 1 Then
                '使用日登録なし
                '新規使用
                regSetDay()
                MessageBox.Show("「LT_CALC_R版」を使用いただきありがとうございます。" & vbCr & vbCr _
                & " 試用版として起動します。試用期間は「" & trialdays & "」日間です。", "製品情報")
                Form1.Cmd_Part.Text = "試用版解除"
                Form1.ToolTip1.SetToolTip(Form1.Cmd_Part, "試用期間はあと「" & trialdays & "」日間です。製品登録をしてください。")
                Exit Sub
            End If

            '使用日登録あり
            '期日過ぎチェク

            Dim daydif As Integer
            Dim param As TimeSpan
            Dim todaynow As Date = Today() '今日
            Dim dayname As Date
            dayname = Date.Parse(regDayname)
            Dim toalt As Date '試用切れ期日
            ' Expiry is the first-use date plus trialdays, e.g. first use on the 1st gives the
            ' 16th.
            toalt = dayname.AddDays(trialdays)

            Dim dtdd3 As Date = Date.Parse(todaynow)
            Dim dtdd4 As Date = Date.Parse(toalt)
            ' Both dates have no time part, so Days is a whole count: on the 10th in that example
            ' daydif is 6.
            param = dtdd4.Subtract(dtdd3) '期日差
            daydif = param.Days


            ' The comparison is strict, so on the expiry day itself (the 16th) the trial counts as
            ' over, and this branch always shows at least 1 day left.
            If toalt > todaynow Then
                '期限内
                MessageBox.Show("試用版として起動します。試用期間はあと「" & daydif & "」日間です。", "製品情報")
                Form1.Cmd_Part.Text = "試用版解除"
                Form1.ToolTip1.SetToolTip(Form1.Cmd_Part, "試用期間はあと「" & daydif & "」日間です。製品登録をしてください。")
                Exit Sub
            End If

            ' Past expiry: after the warning, the _Text14 and _Text23 boxes with suffixes 2 to 9
            ' are disabled, made read-only and recoloured, and Command12 to Command19, Cmd_Get_CAD
            ' and Command2 are disabled.
            MessageBox.Show("試用期間「" & trialdays & "」日を過ぎています。" & "パスワードを入手してください。", "警告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' 全部非活性

            With Form1

                ._Text14_2.Enabled = False
                ._Text14_3.Enabled = False
                ._Text14_4.Enabled = False
                ._Text14_5.Enabled = False
                ._Text14_6.Enabled = False
                ._Text14_7.Enabled = False
                ._Text14_8.Enabled = False
                ._Text14_9.Enabled = False

                ._Text14_2.ReadOnly = True
                ._Text14_3.ReadOnly = True
                ._Text14_4.ReadOnly = True
                ._Text14_5.ReadOnly = True
                ._Text14_6.ReadOnly = True
                ._Text14_7.ReadOnly = True
                ._Text14_8.ReadOnly = True
                ._Text14_9.ReadOnly = True

                ._Text14_2.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
                ._Text14_3.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
                ._Text14_4.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
                ._Text14_5.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
                ._Text14_6.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
                ._Text14_7.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
                ._Text14_8.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
                ._Text14_9.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
                ._Text23_2.Enabled = False
                ._Text23_3.Enabled = False
                ._Text23_4.Enabled = False
                ._Text23_5.Enabled = False
                ._Text23_6.Enabled = False
                ._Text23_7.Enabled = False
                ._Text23_8.Enabled = False
                ._Text23_9.Enabled = False

                ._Text23_2.ReadOnly = True
                ._Text23_3.ReadOnly = True
                ._Text23_4.ReadOnly = True
                ._Text23_5.ReadOnly = True
                ._Text23_6.ReadOnly = True
                ._Text23_7.ReadOnly = True
                ._Text23_8.ReadOnly = True
                ._Text23_9.ReadOnly = True

                ._Text23_2.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
                ._Text23_3.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
                ._Text23_4.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
                ._Text23_5.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
                ._Text23_6.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
                ._Text23_7.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
                ._Text23_8.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
                ._Text23_9.BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)

                .Command12.Enabled = False
                .Command13.Enabled = False
                .Command14.Enabled = False
                .Command15.Enabled = False
                .Command16.Enabled = False
                .Command17.Enabled = False
                .Command18.Enabled = False
                .Command19.Enabled = False

                .Cmd_Get_CAD.Enabled = False
                .Command2.Enabled = False
                ' Cmd_Part is relabelled so the user can register from it.
                .Cmd_Part.Text = "製品登録"
                .ToolTip1.SetToolTip(.Cmd_Part, "製品登録をして制限を解除してください。")


            End With
            Exit Sub
        Else
            Form1.Cmd_Part.Text = "製品情報"
            Form1.ToolTip1.SetToolTip(Form1.Cmd_Part, "バージョンなど製品情報を表示します。")
        End If
    End Sub


    ''' <summary>
    ''' Uses RijndaelManaged defaults (256-bit key, 128-bit block, CBC mode, PKCS7 padding) and
    ''' returns the ciphertext as Base64 text.
    ''' </summary>
    Public Function EncryptString(ByVal sourceString As String, ByVal password As String) As String
        '鍵となるキーとIVを生成する
        Dim key As Byte(), iv As Byte()
        Dim aes As New RijndaelManaged()
        GenerateKeyFromPassword(password, aes.KeySize, key, _
            aes.BlockSize, iv)

        '鍵とIVを設定
        aes.Key = key
        aes.IV = iv

        '暗号化する文字列をバイト型配列に変換する
        Dim strBytes As Byte() = Encoding.UTF8.GetBytes(sourceString)

        '対称暗号化オブジェクトの作成
        Dim encryptor As ICryptoTransform = aes.CreateEncryptor()
        '文字列を暗号化する
        Dim encryptedBytes As Byte() = _
            encryptor.TransformFinalBlock(strBytes, 0, strBytes.Length)
        '後始末
        encryptor.Dispose()

        'バイト型配列を文字列に変換して返す
        Return Convert.ToBase64String(encryptedBytes)
    End Function
    ''' <summary>
    ''' Must receive the same password as EncryptString; a wrong password or damaged text usually
    ''' makes TransformFinalBlock throw on padding.
    ''' </summary>
    Public Function DecryptString(ByVal sourceString As String, ByVal password As String) As String
        '鍵となるキーとIVを生成する
        Dim key As Byte(), iv As Byte()
        Dim aes As New RijndaelManaged()
        GenerateKeyFromPassword(password, aes.KeySize, key, _
            aes.BlockSize, iv)

        '鍵とIVを設定
        aes.Key = key
        aes.IV = iv

        '復号化する文字列をBase64デコードする
        Dim strBytes As Byte() = Convert.FromBase64String(sourceString)

        '対称暗号化オブジェクトの作成
        Dim encryptor As ICryptoTransform = aes.CreateDecryptor()
        '文字列を復号化する
        Dim decryptedBytes As Byte() = _
            encryptor.TransformFinalBlock(strBytes, 0, strBytes.Length)
        '後始末
        encryptor.Dispose()

        'UTF8でデコードして返す
        Return Encoding.UTF8.GetString(decryptedBytes)
    End Function
    ' RFC2898 に準拠してキーとIVを生成する
    Private Sub GenerateKeyFromPassword(ByVal password As String, _
                    ByVal keySize As Integer, ByRef key As Byte(), _
                    ByVal blockSize As Integer, ByRef iv As Byte())
        'パスワードをもとに暗号化するための鍵とIVを作成
        'saltは必ず8byte以上にする
        Dim salt As Byte() = Encoding.UTF8.GetBytes("saltは必ず8バイト以上")

        'RFC2898 に準拠して、鍵素材を生成する
        Dim rfc2898 As New Rfc2898DeriveBytes(password, salt)

        'キー ストレッチングを行うときに実行される反復回数をIterationCount
        'プロパティに設定します。
        rfc2898.IterationCount = 1000
        ' Key and IV come from one derived byte stream, key first: with the defaults, 256 \ 8 = 32
        ' bytes of key, then the next 128 \ 8 = 16 bytes as IV. Swapping these two calls changes
        ' both values.
        key = rfc2898.GetBytes(keySize \ 8)
        iv = rfc2898.GetBytes(blockSize \ 8)
    End Sub
End Module
