Imports Microsoft.Win32
Imports PelleTec

Public Class LicenceTests

    ''' <summary>
    ''' The Finally below deletes both keys, so the stored-licence test starts and ends with neither
    ''' an install date nor a stored number.
    ''' </summary>
    Private Const InstallKey As String = "Software\Microsoft\Windows\CurrentVersion\Uninstall\{CCCF2673-328F-44A7-9BC8-1F2CFC3E2C26}"
    Private Const UserKey As String = "Software\LorbeVia\PelleTec\2.0"

    <Fact>
    Public Sub MalformedLicenceNumbersAreInvalidAndLeftUnformatted()
        ' The cases are an empty string, 19 and 21 characters, a non-hex letter, twenty digits
        ' that fail the check, and an embedded space; the formatter must hand each one back
        ' unchanged.
        For Each number As String In {"", "0000000000000000000", "000000000000000000000", "G0000000000000000000", "00000000000000000000", "1237 0000000000000000"}
            Assert.False(IsLicenseValid(number), number)
            Assert.Equal(number, LicenseFormatted(number))
        Next
    End Sub

    <Fact>
    Public Sub StoredLicenceStatesWithoutAKey()
        Try
            ' With no install key at all, the state must be corrupted rather than trial.
            Assert.Equal(LicencingStatusType.licStatusCorrupted, LicManager.Instance.ValidateStoredLicense)
            Using rk As RegistryKey = Registry.LocalMachine.CreateSubKey(InstallKey)
                ' An empty date, seven digits, month 13 and tomorrow each leave the state
                ' corrupted; only the date three days back below gives a trial, with an empty
                ' licence number.
                For Each badDate As String In {"", "2024011", "20241341", Date.Today.AddDays(1).ToString("yyyyMMdd")}
                    rk.SetValue("InstallDate", badDate)
                    Assert.Equal(LicencingStatusType.licStatusCorrupted, LicManager.Instance.ValidateStoredLicense)
                Next
                rk.SetValue("InstallDate", Date.Today.AddDays(-3).ToString("yyyyMMdd"))
                Assert.Equal(LicencingStatusType.licStatusTrial, LicManager.Instance.ValidateStoredLicense)
                Assert.Equal("", LicManager.Instance.LicenceNumber)

                ' A stored number that fails the check digits corrupts the state.
                Registry.CurrentUser.CreateSubKey(UserKey).Close()
                ' The number is written under the install key after the user key has been created.
                rk.SetValue("Registration Number", "00000000000000000000")
                Assert.Equal(LicencingStatusType.licStatusCorrupted, LicManager.Instance.ValidateStoredLicense)
            End Using
        Finally
            ' Passing False ignores keys that were never created, so the cleanup also runs after
            ' an early failed assertion.
            Registry.LocalMachine.DeleteSubKeyTree(InstallKey, False)
            Registry.CurrentUser.DeleteSubKeyTree("Software\LorbeVia", False)
        End Try
    End Sub

    <Fact>
    Public Sub WebCallsAgainstTheRefusingServiceAndWithoutService()
        ' Mono's web service client swaps the AppDomain's configuration system, after which the
        ' connection strings are gone: the settings the other tests use are read first.
        Assert.Equal(Db.EVMELIX, PelleTec.My.MySettings.Default.EVMELIXConnection)
        ' Under Mono, a test's AppDomain takes the configured proxy only once DefaultWebProxy is read.
        Dim proxy As Net.IWebProxy = Net.WebRequest.DefaultWebProxy
        Dim manager As New LicWebManager
        Assert.Equal(LicWebManager.LicWebCheckResponse.Ok, manager.webServiceStatus)
        ' Against the configured service the status check succeeds, while registering with an
        ' empty logon is refused as NotAllowed.
        Assert.Equal(LicWebManager.LicWebCheckResponse.NotAllowed, manager.webRegisterLogon(""))

        Try
            ' Nothing listens on port 9.
            Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:9")
            ' Through a proxy that refuses every connection, both calls must return
            ' NoValidResponse instead of throwing.
            Assert.Equal(LicWebManager.LicWebCheckResponse.NoValidResponse, manager.webServiceStatus)
            Assert.Equal(LicWebManager.LicWebCheckResponse.NoValidResponse, manager.webRegisterLogon(""))
        Finally
            ' The proxy read before the change is put back, so later tests in this process reach
            ' the service again.
            Net.WebRequest.DefaultWebProxy = proxy
        End Try
    End Sub

    <Fact>
    Public Sub RegisterDialogChecksItsInput()
        Using f As New frmLicenceDetails
            f.Show()
            ' Before any input, OK is disabled and the error provider marks the last licence box.
            Assert.False(f.OK_Button.Enabled)
            Assert.Equal("Licence is not valid", f.ep.GetError(f.txt5))
            For Each email As String In {"ab@example.com", "abc@examplecom", "abc@example.", "abc@example.c", "abc@e.co"}
                f.txtEmail.Text = email
                Assert.Equal("This is not a valid e-mail address", f.ep.GetError(f.txtEmail))
            Next
            f.txtEmail.Text = "abc@example.com"
            Assert.Equal("", f.ep.GetError(f.txtEmail))
            f.txt1.Text = "1237"
            ' One filled licence box out of five is not enough to enable OK.
            Assert.False(f.OK_Button.Enabled)

            ' Ctrl+V in the first box takes a licence only from 20 or more hex digits.
            Clipboard.SetText("ABCD-1234-ABCD-1234-ABC")
            ' The KeyDown handler is private, so it is found and called by reflection with a
            ' Ctrl+V event; the clipboard holds only 19 hex digits, so the boxes keep their text.
            Dim keyDown = GetType(frmLicenceDetails).GetMethod("txt1_KeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            keyDown.Invoke(f, {f.txt1, New KeyEventArgs(Keys.Control Or Keys.V)})
            Assert.Equal("1237", f.txt1.Text)
            Assert.Equal("", f.txt2.Text)
        End Using
    End Sub

End Class
