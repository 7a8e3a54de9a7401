Option Strict On
Imports Keyword_Expander.com.galriro.www
Module modWebServices
    Public Const ProductID As String = "KWE1"
    Public Const LicenseAlgorithmNumber As Integer = 5150
    Public Const UnLicensedLimit As Integer = 100
    ''' <summary>
    ''' The key file lives beside the executable, so every user of that install shares it.
    ''' </summary>
    Public KeyFilePath As String = Application.StartupPath & "\LicenseKey.txt"
    Public Licensed As Boolean
    Public LicensedTo As String
    Public LicenseKey As Integer

    ''' <summary>
    ''' Reads the key file, rejects it if either creation-time checksum or the expiry fails, then
    ''' validates name and key arithmetically. A locally valid key is then confirmed online.
    ''' </summary>
    Public Sub KeyCheck()

        Dim Key, Name As String
        Dim CheckKey As Integer
        Dim dCreated As Date
        Dim lDateCheck1, lDateCheck2, lExpires As Long

        Name = ""
        Key = ""

        If System.IO.File.Exists(KeyFilePath) Then
            ' A read-only key file is deleted up front, so the code below treats it as missing and
            ' falls back to trial mode.
            If My.Computer.FileSystem.GetFileInfo(KeyFilePath).IsReadOnly Then
                My.Computer.FileSystem.DeleteFile(KeyFilePath, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
            End If
        End If

        Try
            'Get key and Name and check against key file.
            If System.IO.File.Exists(KeyFilePath) Then
                'read key file
                FileOpen(1, KeyFilePath, OpenMode.Input, OpenAccess.Default, OpenShare.Default)
                ' Fields are read in the exact order CreateKey writes them: name, key, first
                ' checksum, expiry, second checksum.
                Input(1, Name)
                Input(1, Key)
                Input(1, lDateCheck1)
                Input(1, lExpires)
                Input(1, lDateCheck2)
                FileClose(1)
                ' Val yields 0 for non-numeric text, and ValidateKey rejects 0. A value too big
                ' for Integer throws and is caught below.
                CheckKey = CInt(Val(Key))
                dCreated = System.IO.File.GetCreationTime(KeyFilePath)
                ' Both checksums depend on the file's own creation time, so a file whose creation
                ' time changes fails. For example, creation on day 45 at millisecond 300 needs
                ' 45*1967 + 300*77 = 111615. Or does not short-circuit, so FromBinary always runs,
                ' and a throw there is caught.
                If lDateCheck1 <> (dCreated.DayOfYear * 1967 + dCreated.Millisecond * 77) Or lDateCheck2 <> CLng(lExpires / 24434607) + dCreated.Year + dCreated.DayOfYear * 1234567 Or Date.FromBinary(lExpires) < Now Then
                    Name = "None"
                    CheckKey = 0
                    ' After deletion, key 0 sends ValidateKey to trial mode.
                    My.Computer.FileSystem.DeleteFile(KeyFilePath, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
                End If
            Else
                Name = "None"
                CheckKey = 0
            End If
        Catch ex As Exception
            ' Any read failure, such as a missing field, lands here and gives trial mode.
            Name = "None"
            CheckKey = 0
        End Try

        Name = Trim(Name)
        If ValidateKey(Name, CheckKey) Then
            Licensed = True
            LicensedTo = Name
            LicenseKey = CheckKey
        Else
            Licensed = False
            LicensedTo = "Trial Mode"
            LicenseKey = 0
        End If
        ' Only a locally valid licence is checked online.
        If Licensed Then OnlineKeyCheck()

    End Sub
    Public Sub OnlineKeyCheck()
        Dim ActualExpireDate As Long
        If My.Computer.Network.IsAvailable = False Then Exit Sub
        If Licensed = False Then Exit Sub
        Try
            Dim WebClient As New Keyword_Expander.com.galriro.www.WebServices
            ' Timeout is in milliseconds, so three seconds.
            WebClient.Timeout = 3000
            ActualExpireDate = WebClient.CheckKey(ProductID, LicensedTo, My.Computer.Name)
        Catch ex As Exception
            'If you can't contact the server, don't mention it.  There may be no internet connection.
            Exit Sub
        End Try
        ' The server's Long is decoded as a Date.ToBinary value. An expiry already past
        ' invalidates the licence immediately.
        If Date.FromBinary(ActualExpireDate) < Now Then
            'Invalidate Key
            System.IO.File.Delete(KeyFilePath)
            Licensed = False
            LicensedTo = "Trial Mode"
        Else
            'refresh Key
            CreateKey(LicensedTo, LicenseKey, ActualExpireDate)
        End If

    End Sub

    Public Function ValidateKey(ByVal Name As String, ByVal Key As Integer) As Boolean

        Dim KeyCheck As Integer
        Dim intCount As Integer

        Name = Trim(Name)

        ' Trim turns Nothing into an empty string, and Key = Nothing is the same as Key = 0 for an
        ' Integer, so these are really two tests.
        If Name = "" Or Name Is Nothing Or Key = Nothing Or Key = 0 Then
            ValidateKey = False
            Exit Function
        End If

        KeyCheck = 0
        ' The checksum sums the character codes. For the name "AB" that is 65 + 66 = 131, giving a
        ' valid key of 131*5150 + 12151967 = 12826617. Sums above about 414000 overflow Integer
        ' and throw.
        For intCount = 1 To Len(Name)
            KeyCheck = KeyCheck + Asc(Mid(Name, intCount, 1))
        Next

        If Key = (KeyCheck * LicenseAlgorithmNumber + 12151967) Then
            ValidateKey = True
        Else
            ValidateKey = False
        End If

    End Function

    Public Function CreateKey(ByVal Name As String, ByVal Key As Integer, ByVal binDate As Long) As Boolean

        Dim dCreated As Date

        Try
            'delete existing key file if it exists and try it
            If System.IO.File.Exists(KeyFilePath) Then System.IO.File.Delete(KeyFilePath)

            ' An empty file is created first so its creation time is known before the checksums
            ' that depend on it are written.
            FileOpen(1, KeyFilePath, OpenMode.Output, OpenAccess.Write, OpenShare.Default)
            FileClose(1)
            'creationtime varies depending on how much security is set up on the network
            'and how much logon script security is set up.
            dCreated = System.IO.File.GetCreationTime(KeyFilePath)
            'write to file
            FileOpen(1, KeyFilePath, OpenMode.Output, OpenAccess.Write, OpenShare.Default)
            ' Write emits comma-delimited, quoted fields that the Input calls in KeyCheck read
            ' back in this order.
            Write(1, Name)
            Write(1, Key)
            Write(1, dCreated.DayOfYear * 1967 + dCreated.Millisecond * 77)
            Write(1, binDate)
            ' Dividing with / gives a Double, and CLng rounds it to the nearest Long. KeyCheck
            ' repeats the same expression, so the values match.
            Write(1, CLng(binDate / 24434607) + dCreated.Year + dCreated.DayOfYear * 1234567)
            FileClose(1)

            CreateKey = True
        Catch ex As Exception
            ' Any file error just yields False; OnlineKeyCheck ignores this result.
            CreateKey = False
        End Try

    End Function
    Friend Sub VersionCheck()

        If My.Computer.Network.IsAvailable = False Then Exit Sub

        Dim VersionInfo As New Keyword_Expander.com.galriro.www.VersionInfo
        Dim webclient As New Keyword_Expander.com.galriro.www.WebServices
        Dim ButtonChoice As DialogResult

        ' Kept short at two seconds because this call blocks startup before the main form shows.
        webclient.Timeout = 2000
        Try
            VersionInfo = webclient.VersionCheck(ProductID)
            If VersionInfo.VersionString <> Application.ProductVersion Then
                'There is a newer version
                ButtonChoice = CType(MsgBox("There is a newer version available.  Would you like to download it?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Version Check"), DialogResult)
                If ButtonChoice = DialogResult.Yes Then
                    Dim ProductPage As Uri = Nothing
                    ' Only an absolute http or https address is opened; any other value skips the
                    ' download and startup continues.
                    If Uri.TryCreate(VersionInfo.ProductPageURL, UriKind.Absolute, ProductPage) AndAlso _
                        (ProductPage.Scheme = Uri.UriSchemeHttp OrElse ProductPage.Scheme = Uri.UriSchemeHttps) Then
                        ' End stops the process at once, so the application does not start after
                        ' opening the product page.
                        Process.Start(ProductPage.AbsoluteUri)
                        End
                    End If
                End If
            End If
        Catch ex As Exception
            'Don't display an error, it's is possible to run without a connection.
        End Try

    End Sub
End Module
