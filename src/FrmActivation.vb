Imports System.IO
Imports Microsoft.Win32
Imports System.Data.OleDb
Imports System.IO.File
Imports System.Security.Cryptography
Imports System.Text
Imports Matrix_V3.MatrixModule1

Public Class FrmActivation
    ''' <summary>
    ''' These six values feed every Encrypt and Decrypt call in this class, so changing any of them
    ''' makes the dl1 and dl3 values already in the registry undecryptable.
    ''' </summary>
    Public passPhrase As String = "PASSPHRASE_PLACEHOLDER"        ' can be any string
    Public saltValue As String = "SALT_PLACEHOLDER"        ' can be any string
    Public hashAlgorithm As String = "SHA1"             ' can be "MD5"
    Public passwordIterations As Integer = 2                  ' can be any number
    Public initVector As String = "@1B2c3D4e5F6g7H8"
    Public keySize As Integer = 128                ' can be 192 or 128
    ''' <summary>
    ''' Handles an uninstall request before the form is built: an argument of the form /u=value runs
    ''' the system msiexec with "/x value", and End then stops the process, so InitializeComponent
    ''' is never reached.
    ''' </summary>
    Sub New()
        Dim CommandLineArgs() As String = Environment.GetCommandLineArgs()
        For Each s As String In CommandLineArgs
            ' Only the part before "=" is compared, case-insensitively; an argument "/u" with no
            ' "=" makes Split return one element, and the (1) index then throws.
            If s.Split("=")(0).ToLower = "/u" Then
                Dim mslink As String = s.Split("=")(1)
                Dim msiExecPath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.System)
                Dim Info As ProcessStartInfo = New ProcessStartInfo(msiExecPath & "\msiexec.exe", "/x " & mslink)
                Process.Start(Info)
                Me.Close()
                Application.Exit()
                End
            End If
        Next

        ' This call is required by the Windows Form Designer.
        InitializeComponent()


    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MsgBoxResult.Yes = MsgBox("Do you want to Exit?", vbQuestion + vbYesNo, "Matrix+") Then
            End
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Order matters: InstallCurrentDate must run first, since CheckAvailable and check_Trial open
    ''' the mphost2 key without a null check and read dl1. An exception from CheckAvailable, which
    ''' has no handler of its own, lands in this Catch.
    ''' </summary>
    Private Sub FrmActivation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            loadSetup()
            ' A fixed size with AutoSize off makes the longer trial and lock messages wrap inside
            ' the label instead of widening it.
            Label1.AutoSize = False
            Label1.Size = New Size(353, 42)
            InstallCurrentDate()
            CheckAvailable()
            logoShock.Movie = My.Application.Info.DirectoryPath & "\resource\swf\logo.swf"
            Panel5.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

    End Sub
    ''' <summary>
    ''' Restores the saved language choice into the radio buttons and the always-show checkbox, and
    ''' sets the shared language and parameterLanguage values as btnGo_Click does.
    ''' </summary>
    Public Sub loadSetup()
        Try
            language = GetSetting("language")
            parameterLanguage = "parameterDesc" & language
            ' A code not listed here leaves every radio unchecked, so btnGo_Click will ask for a
            ' language before continuing.
            Select Case language
                Case ""
                    rdoEnglish.Checked = True
                Case "CHI"
                    rdoChinese.Checked = True
                Case "GER"
                    rdoGerman.Checked = True
                Case "JAP"
                    rdoJapanese.Checked = True
                Case "TUR"
                    rdoTurkish.Checked = True
                Case "SPA"
                    rdoSpanish.Checked = True
                Case "MX"
                    rdoSpaMX.Checked = True
            End Select
            ' Only the exact text "true" checks the box; an empty or any other value unchecks it.
            If GetSetting("languageAlwaysShow") = "true" Then
                Me.ChkBoxAlwaysShow.Checked = True
            Else
                Me.ChkBoxAlwaysShow.Checked = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Matrix+")
        End Try
    End Sub
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MsgBoxResult.Yes = MsgBox("Do you want to Exit?", vbQuestion + vbYesNo, "Matrix+") Then
            End
        Else
            Exit Sub
        End If
    End Sub

    Private Sub btnUnlock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GlassButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MsgBoxResult.Yes = MsgBox("Do you want to Exit?", vbQuestion + vbYesNo, "Matrix+") Then
            End
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Saves the chosen language and the always-show flag, then hides the active form and shows the
    ''' splash screen modally, so this handler does not return until the splash closes.
    ''' </summary>
    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        Dim f As New frmSplashScreen
        Try
            ' Without any checked radio nothing is saved and the splash is not shown.
            If (rdoEnglish.Checked = False And rdoGerman.Checked = False And rdoJapanese.Checked = False And rdoChinese.Checked = False And rdoTurkish.Checked = False And rdoSpanish.Checked = False And rdoSpaMX.Checked = False) Then
                MsgBox("Please select the default language to use:", MsgBoxStyle.Information, "Matrix+")
                Exit Sub
            Else
                ' The first checked radio wins; English is stored as an empty code, so
                ' parameterLanguage becomes plain "parameterDesc", while German gives
                ' "parameterDescGER".
                If rdoEnglish.Checked = True Then
                    language = ""
                    parameterLanguage = "parameterDesc" & language
                    SaveSetting("language", "")

                ElseIf rdoGerman.Checked = True Then
                    language = "GER"
                    parameterLanguage = "parameterDesc" & language
                    SaveSetting("language", "GER")

                ElseIf rdoJapanese.Checked = True Then
                    language = "JAP"
                    parameterLanguage = "parameterDesc" & language
                    SaveSetting("language", "JAP")

                ElseIf rdoChinese.Checked = True Then
                    language = "CHI"
                    parameterLanguage = "parameterDesc" & language
                    SaveSetting("language", "CHI")

                ElseIf rdoTurkish.Checked = True Then
                    language = "TUR"
                    parameterLanguage = "parameterDesc" & language
                    SaveSetting("language", "TUR")

                ElseIf rdoSpanish.Checked = True Then
                    language = "SPA"
                    parameterLanguage = "parameterDesc" & language
                    SaveSetting("language", "SPA")

                ElseIf rdoSpaMX.Checked = True Then
                    language = "MX"
                    parameterLanguage = "parameterDesc" & language
                    SaveSetting("language", "MX")

                End If
                ' Stored as the text "true" or "false", which loadSetup and btnTry_Click compare
                ' against exactly.
                If ChkBoxAlwaysShow.Checked = True Then
                    SaveSetting("languageAlwaysShow", "true")
                Else
                    SaveSetting("languageAlwaysShow", "false")
                End If
            End If
            ActiveForm.Hide()
            f.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try

    End Sub

    ''' <summary>
    ''' End stops the process at once, without running form closing events.
    ''' </summary>
    Private Sub GlassButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        If MsgBoxResult.Yes = MsgBox("Do you want to Exit?", vbQuestion + vbYesNo, "Matrix+") Then
            End
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Keeps dl1 under HKLM\SOFTWARE\Microsoft\mphost2 as the encrypted time of the latest run,
    ''' creating the key on first use. Dates are written with the current culture's
    ''' DateTime.ToString and read back with DateTime.Parse.
    ''' </summary>
    Private Sub InstallCurrentDate()
        Dim encryptedDate As String
        encryptedDate = Encrypt(DateTime.Now.ToString, passPhrase, saltValue, _
                                              hashAlgorithm, passwordIterations, _
                                              initVector, keySize)
        Dim localMachine = Registry.LocalMachine
        Dim key As RegistryKey
        Try
            key = localMachine.OpenSubKey("SOFTWARE\\Microsoft\\mphost2", True)
            If key Is Nothing Then
                key = localMachine.OpenSubKey("SOFTWARE\\Microsoft", True)
                key.CreateSubKey("mphost2")
            End If
            ' Reopened so that key is writable whether it already existed or was just created
            ' through the parent.
            key = localMachine.OpenSubKey("SOFTWARE\\Microsoft\\mphost2", True)

            ' An absent dl1 reads as Nothing, which compares equal to "", so the first run takes
            ' the Else branch and only stores the current time.
            If key.GetValue("dl1") <> "" Then
                Dim decrypteddate As String = Decrypt(key.GetValue("dl1"), passPhrase, saltValue, _
                                             hashAlgorithm, passwordIterations, _
                                             initVector, keySize)
                Dim currentdate As Date = DateTime.Parse(decrypteddate)
                Dim totalDays As TimeSpan = DateTime.Now.Subtract(currentdate)
                ' A negative minutes component of now minus the stored time is treated as the
                ' clock having moved backwards: dl2 is flagged "Expired" and dl1 keeps its older
                ' time; otherwise dl1 advances to now.
                If totalDays.Minutes < 0 Then
                    key.SetValue("dl2", "Expired")
                Else
                    key.SetValue("dl1", encryptedDate)
                End If
            Else
                key.SetValue("dl1", encryptedDate)
            End If
            key.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")

        End Try

    End Sub
    ''' <summary>
    ''' Routes the load either to a lock, when dl2 says "Expired" and the clock is still behind the
    ''' dl1 time, or to check_Trial for the day count.
    ''' </summary>
    Private Sub CheckAvailable()
        Dim localMachine = Registry.LocalMachine
        Dim key As RegistryKey
        key = localMachine.OpenSubKey("SOFTWARE\\Microsoft\\mphost2", True)
        ' Nothing in this class clears dl2, so once it is "Expired" every later load repeats the
        ' comparison against dl1 below.
        If key.GetValue("dl2") <> "" Then
            If key.GetValue("dl2") = "Expired" Then
                Dim expireddate As Date = DateTime.Parse(Decrypt(key.GetValue("dl1"), passPhrase, saltValue, _
                                              hashAlgorithm, passwordIterations, _
                                              initVector, keySize))

                Dim currentdate As Date = DateTime.Now
                Dim totalDays As TimeSpan = currentdate.Subtract(expireddate)
                ' Same negative-minutes test as InstallCurrentDate; since dl1 was not advanced in
                ' that case, the clock must catch up past it before the trial check runs again.
                If totalDays.Minutes < 0 Then
                    Label1.Text = "You had modify windows date. Please change back to original windows date. Thanks."
                    [lock] = True
                    btnTry.Enabled = False
                Else
                    check_Trial()
                End If
            Else
                check_Trial()
            End If
        Else
            check_Trial()
        End If
        key.Close()
    End Sub

    ''' <summary>
    ''' Measures the trial from dl3, the encrypted first-run time, to dl1, the last recorded run,
    ''' not to the live clock, and sets the label, the shared lock flag and btnTry accordingly.
    ''' </summary>
    Private Sub check_Trial()
        Dim localMachine = Registry.LocalMachine
        Dim key As RegistryKey
        Dim encryptedDate As String
        key = localMachine.OpenSubKey("SOFTWARE\\Microsoft\\mphost2", True)

        encryptedDate = Encrypt(DateTime.Now.ToString, passPhrase, saltValue, _
                                              hashAlgorithm, passwordIterations, _
                                              initVector, keySize)
        ' On the very first run dl3 is empty, so it is written with the current time and a full 10
        ' days is reported.
        If key.GetValue("dl3") <> "" Then
            Dim totalDays As TimeSpan
            Dim InstallDate As Date = DateTime.Parse(Decrypt(key.GetValue("dl3"), passPhrase, saltValue, _
                                             hashAlgorithm, passwordIterations, _
                                             initVector, keySize))
            Dim currentdate As Date = DateTime.Parse(Decrypt(key.GetValue("dl1"), passPhrase, saltValue, _
                                             hashAlgorithm, passwordIterations, _
                                             initVector, keySize))
            ' Days is the count of whole days in the span, so 30 hours gives 1.
            totalDays = currentdate.Subtract(InstallDate)
            ' The run day itself counts as used: with 11 whole days since install, 11 + 1 = 12
            ' exceeds 10 and the label reports 12 - 10 = 2 days expired.
            If totalDays.Days + 1 > 10 Then
                Dim daysexpired As Integer
                daysexpired = totalDays.Days + 1
                daysexpired = daysexpired - 10
                Label1.Text = "Your trial version period expired for " & daysexpired & " days"
                [lock] = True
                btnTry.Enabled = False
            Else
                Dim daysAvailable As Integer
                ' This branch covers 0 to 9 whole days; 3 whole days gives 10 - 3 = 7 days left.
                daysAvailable = 10 - totalDays.Days
                Label1.Text = "Your still have " & daysAvailable & " days to use trial version software"
                [lock] = False

            End If
        Else
            key.SetValue("dl3", encryptedDate)
            Label1.Text = "You still have 10 days to use trial version software"
        End If

        key.Close()
    End Sub


    Private Sub btnTrialExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrialExit.Click
        If MsgBoxResult.Yes = MsgBox("Do you want to Exit?", vbQuestion + vbYesNo, "MatrixPlus +") Then
            End
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Leaves the activation panel and clears the lock; the splash follows only when
    ''' languageAlwaysShow is exactly "false", otherwise Panel5 stays up so the user picks a
    ''' language and continues with btnGo.
    ''' </summary>
    Private Sub btnTry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTry.Click
        Dim f As New frmSplashScreen
        Panel3.Visible = False
        Panel5.Visible = True
        [lock] = False
        If GetSetting("languageAlwaysShow") = "false" Then
            ActiveForm.Hide()
            f.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Derives a key from the passphrase and salt with PasswordDeriveBytes, encrypts the UTF-8 text
    ''' with TripleDES in CBC mode, and returns the ciphertext as Base64. On any exception it shows
    ''' the message and returns Nothing.
    ''' </summary>
    Public Shared Function Encrypt(ByVal plainText As String, _
       ByVal passPhrase As String, _
       ByVal saltValue As String, _
       ByVal hashAlgorithm As String, _
       ByVal passwordIterations As Integer, _
       ByVal initVector As String, _
       ByVal keySize As Integer) _
       As String
        Try
            Dim initVectorBytes As Byte()
            initVectorBytes = Encoding.ASCII.GetBytes(initVector)
            Dim saltValueBytes As Byte()
            saltValueBytes = Encoding.ASCII.GetBytes(saltValue)
            ' First, we must create a password, from which the key will be 
            ' derived. This password will be generated from the specified 
            ' passphrase and salt value. The password will be created using
            ' the specified hash algorithm. Password creation can be done in
            ' several iterations.
            Dim password As New PasswordDeriveBytes(passPhrase, _
                                                    saltValueBytes, _
                                                    hashAlgorithm, _
                                                    passwordIterations)

            ' Use the password to generate pseudo-random bytes for the encryption
            ' key. Specify the size of the key in bytes (instead of bits).
            Dim keyBytes As Byte()
            ' With keySize 128 this requests 16 bytes, a two-key TripleDES key; 192 would give 24
            ' bytes, the other size TripleDES accepts.
            keyBytes = password.GetBytes(keySize / 8)

            ' Create the TripleDES encryption object.
            Dim symmetricKey As New TripleDESCryptoServiceProvider

            ' It is reasonable to set encryption mode to Cipher Block Chaining
            ' (CBC). Use default options for other symmetric key parameters.
            symmetricKey.Mode = CipherMode.CBC

            Dim encryptor As ICryptoTransform
            encryptor = symmetricKey.CreateEncryptor(keyBytes, _
                                                     initVectorBytes)

            ' Define memory stream which will be used to hold encrypted data.
            Dim memoryStream As New MemoryStream
            ' Convert our plaintext into a byte array.
            ' Let us assume that plaintext contains UTF8-encoded characters.
            Dim plainTextBytes As Byte()
            plainTextBytes = Encoding.UTF8.GetBytes(plainText)

            ' Define cryptographic stream (always use Write mode for encryption).
            Dim cryptoStream As New CryptoStream(memoryStream, _
                                                 encryptor, _
                                                 CryptoStreamMode.Write)

            ' Start encrypting.
            cryptoStream.Write(plainTextBytes, 0, plainTextBytes.Length)
            ' Writes the padded final block; without it the last block would be absent from the
            ' memory stream and the result could not be decrypted.
            cryptoStream.FlushFinalBlock()

            ' Convert encrypted data from a memory stream into a byte array.
            Dim cipherTextBytes As Byte()
            ' Read before the streams are closed, because closing the crypto stream also closes
            ' the memory stream beneath it.
            cipherTextBytes = memoryStream.ToArray()

            ' Close both streams.
            memoryStream.Close()
            cryptoStream.Close()

            ' convert encrypted data into a base64-encoded string.
            Dim cipherText As String
            ' Base64 keeps the binary ciphertext storable as a registry string value.
            cipherText = Convert.ToBase64String(cipherTextBytes)

            ' Let us return encrypted string to caller.
            Return cipherText
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Reverses Encrypt and must receive the same six parameters. Any failure, such as non-Base64
    ''' input, a wrong key or bad padding, shows the unlock-code message and returns Nothing, which
    ''' the date callers then hand to DateTime.Parse.
    ''' </summary>
    Public Shared Function Decrypt(ByVal cipherText As String, _
              ByVal passPhrase As String, _
              ByVal saltValue As String, _
              ByVal hashAlgorithm As String, _
              ByVal passwordIterations As Integer, _
              ByVal initVector As String, _
              ByVal keySize As Integer) _
              As String
        Try
            Dim initVectorBytes As Byte()
            initVectorBytes = Encoding.ASCII.GetBytes(initVector)
            Dim saltValueBytes As Byte()
            saltValueBytes = Encoding.ASCII.GetBytes(saltValue)
            Dim cipherTextBytes As Byte()
            cipherTextBytes = Convert.FromBase64String(cipherText)
            Dim password As New PasswordDeriveBytes(passPhrase, _
                                                    saltValueBytes, _
                                                    hashAlgorithm, _
                                                    passwordIterations)
            Dim keyBytes As Byte()
            ' Rebuilds the key the same way Encrypt did, so the same passphrase, salt, hash,
            ' iteration count and size yield identical key bytes.
            keyBytes = password.GetBytes(keySize / 8)
            Dim symmetricKey As New TripleDESCryptoServiceProvider
            symmetricKey.Mode = CipherMode.CBC
            Dim decryptor As ICryptoTransform
            decryptor = symmetricKey.CreateDecryptor(keyBytes, _
                                                     initVectorBytes)
            ' Reading through the decrypting stream yields plaintext, which with padding removed
            ' is never longer than the ciphertext.
            Dim memoryStream As New MemoryStream(cipherTextBytes)
            Dim cryptoStream As New CryptoStream(memoryStream, _
                                                 decryptor, _
                                                 CryptoStreamMode.Read)
            Dim plainTextBytes As Byte()
            ' ReDim takes an upper bound, so the buffer holds cipherTextBytes.Length + 1 bytes,
            ' enough for the whole plaintext.
            ReDim plainTextBytes(cipherTextBytes.Length)
            Dim decryptedByteCount As Integer
            ' A single Read call; the returned count, not the buffer length, marks where the
            ' plaintext ends.
            decryptedByteCount = cryptoStream.Read(plainTextBytes, _
                                                   0, _
                                                   plainTextBytes.Length)
            memoryStream.Close()
            cryptoStream.Close()
            Dim plainText As String
            ' Decoding only decryptedByteCount bytes keeps the unused zero bytes at the end of the
            ' buffer out of the string.
            plainText = Encoding.UTF8.GetString(plainTextBytes, _
                                                0, _
                                                decryptedByteCount)
            Return plainText
        Catch ex As Exception
            MsgBox("Unlock code wrong,please provide a valid unlock code", MsgBoxStyle.Question, "Matrix+")
            Return Nothing
        End Try
    End Function
End Class
