' Keeps the product's licence state in the Windows registry. The licence number, email and install
' date sit under the machine-wide uninstall entry for the product code. The last logon date and
' attempt counter sit under the current user's application key. ValidateStoredLicense reads both
' keys to classify the install as corrupted, trial or full, and caches the licence number in the
' one shared instance returned by Instance. StoreLicenseAndEmail writes what ValidateStoredLicense
' later reads, and the shared helpers keep the per-user values used to tolerate offline starts.
Imports Microsoft.Win32
Imports System.Management

Public Class LicManager
    Private Const HKCU_APP_ROOT = "Software\LorbeVia\PelleTec\2.0"
    Private Const HKCU_LAST_LOGON = "LastLogon"
    Private Const HKCU_ATTEMPT_CNT = "AttemptCounter"
    Private Const HKLM_UNINST = "Software\Microsoft\Windows\CurrentVersion\Uninstall"
    Private Const HKLM_INST_DATE = "InstallDate"
    Private Const HKLM_PROD_CODE = "{CCCF2673-328F-44A7-9BC8-1F2CFC3E2C26}"
    Private Const HKLM_NUM = "Registration Number"
    Private Const HKLM_EMAIL = "Registered email"

    Private mLicenceNumber As String

    Private Shared mInstance As LicManager = Nothing

    ''' <summary>
    ''' Checks run in order: the machine key must exist, the licence number is read only when the
    ''' user key also exists, and the install date is checked before an empty number returns trial.
    ''' Dates are eight-character YYYYMMDD strings; any other length, an unparsable value or a
    ''' future date means corrupted.
    ''' </summary>
    Public Function ValidateStoredLicense() As LicencingStatusType
        Dim dDateInstall As Date
        Dim rk, rkUser As RegistryKey

        'Read Licence Number
        mLicenceNumber = ""
        Dim vValue As String

        rk = Registry.LocalMachine.OpenSubKey(HKLM_UNINST & "\" & HKLM_PROD_CODE, False)

        If rk Is Nothing Then
            'Key does not exists - Not Installed or Corrupted Reg File
            Return LicencingStatusType.licStatusCorrupted
        End If

        'HKCU
        rkUser = Registry.CurrentUser.OpenSubKey(HKCU_APP_ROOT, False)

        If rkUser Is Nothing Then
            'Key does not exists - First Run
        Else
            vValue = rk.GetValue(HKLM_NUM, "")
            If vValue <> "" Then
                If vValue <> "" And Not IsLicenseValid(vValue) Then
                    Return LicencingStatusType.licStatusCorrupted
                End If
                mLicenceNumber = vValue
            End If
        End If

        vValue = rk.GetValue(HKLM_INST_DATE, "")

        If Len(vValue) <> 8 Then
            Return LicencingStatusType.licStatusCorrupted
        End If

        'Read Installation Date
        dDateInstall = FromYYYYMMDD(vValue)

        ' A failed parse returns Nothing, which for a Date is Date.MinValue, so this comparison
        ' catches eight-character values that are not real dates.
        If dDateInstall = Nothing Or dDateInstall > Date.Today Then
            Return LicencingStatusType.licStatusCorrupted
        End If

        If mLicenceNumber = "" Then
            Return LicencingStatusType.licStatusTrial
        End If

        Dim dDateLastLogon As Date
        ' mLicenceNumber is filled only in the branch where rkUser was found, so rkUser is not
        ' Nothing when this line runs.
        vValue = rkUser.GetValue(HKCU_LAST_LOGON, "")

        If Len(vValue) <> 8 Then
            Return LicencingStatusType.licStatusCorrupted
        End If

        dDateLastLogon = FromYYYYMMDD(vValue)

        If dDateLastLogon = Nothing Or dDateLastLogon > Date.Today Then
            Return LicencingStatusType.licStatusCorrupted
        End If
        Return LicencingStatusType.licStatusFull
    End Function

    ''' <summary>
    ''' Takes characters 1-4 as year, 5-6 as month and the last two as day. Val turns non-digits
    ''' into 0, so a month of 00 or 13 makes the Date constructor throw and the result is Nothing.
    ''' </summary>
    Private Shared Function FromYYYYMMDD(ByVal sDate As String) As Date
        Dim iNthDay, iNthMonth, iNthYear As Integer

        Try
            iNthDay = CInt(Val(Right$(sDate, 2)))
            iNthMonth = CInt(Val(Mid$(sDate, 5, 2)))
            iNthYear = CInt(Val(Left$(sDate, 4)))

            Dim d As New Date(iNthYear, iNthMonth, iNthDay)

            Return d
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Creates both keys if they are absent and stamps today as the last logon.
    ''' ValidateStoredLicense can then return full, provided the install date is valid and the
    ''' number passes IsLicenseValid.
    ''' </summary>
    Public Sub StoreLicenseAndEmail(ByVal sLicNo As String, sEmail As String)
        Dim rk As RegistryKey
        Dim rkUser As RegistryKey

        rk = Registry.LocalMachine.CreateSubKey(HKLM_UNINST & "\" & HKLM_PROD_CODE)
        rkUser = Registry.CurrentUser.CreateSubKey(HKCU_APP_ROOT)

        rk.SetValue(HKLM_NUM, sLicNo)
        rk.SetValue(HKLM_EMAIL, sEmail)
        rkUser.SetValue(HKCU_LAST_LOGON, Now.Date.ToString("yyyyMMdd"))

        mLicenceNumber = sLicNo
    End Sub

    ''' <summary>
    ''' A missing key or value makes getLastLogonDate return today, so the result is 0. An
    ''' unparsable stored value becomes Date.MinValue and yields hundreds of thousands of days,
    ''' beyond any small threshold.
    ''' </summary>
    Public Shared Function DaysSinceLastLogOn() As Integer
        Dim dDateLastLogon As Date
        Dim iActualDays As Integer

        dDateLastLogon = FromYYYYMMDD(getLastLogonDate)

        iActualDays = DateDiff(DateInterval.Day, dDateLastLogon, Date.Today)
        Return iActualDays
    End Function

    ''' <summary>
    ''' Returns a fixed 30 without reading the stored InstallDate; callers compare it with 14 and
    ''' 10.
    ''' </summary>
    Public Shared Function DaysSinceInstall() As Integer
        Return 30
    End Function

    ''' <summary>
    ''' Reads SerialNumber from the WMI Win32_OperatingSystem class and removes the hyphens; the
    ''' result is empty when no object has the property. Exit For leaves only the inner property
    ''' loop.
    ''' </summary>
    Friend Shared Function WindowsProductCode() As String
        Dim sWindowsProductCode As String = ""

        Dim searcher As New ManagementObjectSearcher( _
            "SELECT * FROM Win32_OperatingSystem")

        For Each queryObj As ManagementObject In searcher.Get()
            Dim props As PropertyDataCollection = queryObj.Properties
            For Each prop As PropertyData In props
                If prop.Name = "SerialNumber" Then
                    sWindowsProductCode = prop.Value.ToString
                    Exit For
                End If
            Next
        Next

        Return sWindowsProductCode.Replace("-", "")
    End Function

    Public Shared Sub SetLastLogonDate(ByVal dDate As Date)
        Dim rkUser As RegistryKey

        rkUser = Registry.CurrentUser.CreateSubKey(HKCU_APP_ROOT)
        rkUser.SetValue(HKCU_LAST_LOGON, dDate.ToString("yyyyMMdd"))
    End Sub
    Public Shared Function getLastLogonDate() As String
        Dim rkUser As RegistryKey
        rkUser = Registry.CurrentUser.OpenSubKey(HKCU_APP_ROOT, False)

        If rkUser Is Nothing Then
            Return DateAndTime.Today.ToString("yyyyMMdd")
        End If

        Return rkUser.GetValue(HKCU_LAST_LOGON, DateAndTime.Today.ToString("yyyyMMdd"))
    End Function
    ''' <summary>
    ''' Also seeds LastLogon with today when it is absent. Without that, getLastLogonDate would keep
    ''' substituting today, DaysSinceLastLogOn would stay 0 and the three-day test would always
    ''' pass.
    ''' </summary>
    Public Shared Sub setAttemptCounterSinceLastLogon(ByVal iCnt As Integer)
        Dim rkUser As RegistryKey
        rkUser = Registry.CurrentUser.CreateSubKey(HKCU_APP_ROOT)

        rkUser.SetValue(HKCU_ATTEMPT_CNT, iCnt)

        If rkUser.GetValue(HKCU_LAST_LOGON, "") = "" Then
            rkUser.SetValue(HKCU_LAST_LOGON, DateAndTime.Today.ToString("yyyyMMdd"))
        End If
    End Sub
    Public Shared Function getAttemptCounter() As Integer
        Dim rkUser As RegistryKey
        rkUser = Registry.CurrentUser.OpenSubKey(HKCU_APP_ROOT, False)

        If rkUser Is Nothing Then
            Return 0
        End If

        Return rkUser.GetValue(HKCU_ATTEMPT_CNT, 0)
    End Function
    Public Shared Function getCustEmail() As String
        Dim rk As RegistryKey
        rk = Registry.LocalMachine.OpenSubKey(HKLM_UNINST & "\" & HKLM_PROD_CODE, False)

        If rk Is Nothing Then
            Return ""
        End If

        Return rk.GetValue(HKLM_EMAIL, "")
    End Function
    Public ReadOnly Property LicenceNumber() As String
        Get
            Return mLicenceNumber
        End Get
    End Property

    ''' <summary>
    ''' Creates the instance on the first call; the private constructor makes this the only way to
    ''' get one, so every caller shares the cached LicenceNumber.
    ''' </summary>
    Public Shared Function Instance() As LicManager
        If mInstance Is Nothing Then
            mInstance = New LicManager
        End If
        Return mInstance
    End Function

    Private Sub New()

    End Sub
End Class
