' Talks to the licensing web service and turns its answers into a start-up decision. Each web call
' builds a new ExecController.ExecControllerWebService proxy and maps the returned text onto an
' enum. Network, SOAP and application exceptions are folded into NoValidResponse.
' CallUpWebServices asks LicManager whether the stored licence is full, then checks service
' status, registers the logon and checks the licence, using LicManager's last logon date and
' attempt counter to allow some offline starts. The result is kept for LicencingDecisionResult.
Imports Microsoft.Win32

Public Class LicWebManager
    Public Enum LicWebRegisterResponse
        OK = 0
        InvalidLicence = 1
        NoValidResponse = 2
        ReinstallExceeded = 3
    End Enum

    Public Enum LicWebCheckResponse
        Ok = 0
        NotAllowed = 1
        NoValidResponse = 2
    End Enum

    Public Enum LicencingDecision
        CanContinue = 0
        ShouldStop = 1
        RegisterNow = 2
        ShouldStopShowInetDownWarning = 3
        CanContinueShowInetDownWarning = 4
    End Enum

    Public ReadOnly Property LicencingDecisionResult() As LicencingDecision
        Get
            Return mLicencingDecisionResult
        End Get
    End Property

    ''' <summary>
    ''' Sends the licence number together with product name and version parts, user and domain, the
    ''' ClientName and LogonServer environment values, host name, one MAC address and the stored
    ''' email. Only the exact replies "Allowed" and "Not Allowed" are recognised.
    ''' </summary>
    Public Function webRegisterLogon(ByVal licenceNumber As String) As LicWebCheckResponse
        Dim wsc As New ExecController.ExecControllerWebService
        Dim IPProperties As System.Net.NetworkInformation.IPGlobalProperties
        Dim retVal As String
        Dim sMAC, sUser, sDomain As String
        IPProperties = System.Net.NetworkInformation.IPGlobalProperties.GetIPGlobalProperties
        sUser = My.User.Name
        sDomain = ""
        If sUser.IndexOf("\") <> -1 Then
            sDomain = sUser.Split("\"c)(0)
            sUser = sUser.Split("\"c)(1)
        End If
        sMAC = ""
        ' Only the first interface in enumeration order is used; with no interfaces the MAC is
        ' sent as an empty string.
        If System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces().GetLength(0) > 0 Then
            Dim nic As System.Net.NetworkInformation.NetworkInterface
            nic = System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()(0)
            sMAC = nic.GetPhysicalAddress().ToString()

        End If

        Try
            Dim vV As Version = My.Application.Info.Version
            retVal = wsc.RegisterLogon(My.Application.Info.ProductName, vV.Major, vV.Minor, vV.Build, sUser, _
                                       "" & Environ("ClientName"), sDomain, IPProperties.HostName, "" & Environ("LogonServer"), sMAC, _
                                   licenceNumber, LicManager.getCustEmail)
            If retVal = "Allowed" Then
                Return LicWebCheckResponse.Ok
            ElseIf retVal = "Not Allowed" Then
                Return LicWebCheckResponse.NotAllowed
            Else
                Return LicWebCheckResponse.NoValidResponse
            End If
        Catch ex As System.Net.WebException
            Return LicWebCheckResponse.NoValidResponse
        Catch soapExc As System.Web.Services.Protocols.SoapException
            Return LicWebCheckResponse.NoValidResponse
        Catch ex As ApplicationException
            MsgBox("Exception occured: " & ex.Message)
            Return LicWebCheckResponse.NoValidResponse
        End Try
    End Function

    ''' <summary>
    ''' Sends the hyphen-free Windows serial from WindowsProductCode with the licence and version.
    ''' "Reinstalls Exceeded" is mapped to its own value so a caller can tell it apart from an
    ''' invalid number.
    ''' </summary>
    Public Function webRegisterLicence(ByVal licenceNumber As String) As LicWebRegisterResponse
        Dim wsc As New ExecController.ExecControllerWebService
        Dim retVal As String
        Try
            retVal = wsc.RegisterLicence _
                                   (licenceNumber, My.Application.Info.ProductName, _
                                    My.Application.Info.Version.Major, _
                                    My.Application.Info.Version.Minor, _
                                    My.Application.Info.Version.Build, LicManager.WindowsProductCode)
            If retVal = "Ok" Then
                Return LicWebRegisterResponse.OK
            ElseIf retVal = "Invalid Licence" Then
                Return LicWebRegisterResponse.InvalidLicence
            ElseIf retVal = "Reinstalls Exceeded" Then
                Return LicWebRegisterResponse.ReinstallExceeded
            Else
                Return LicWebRegisterResponse.NoValidResponse
            End If
        Catch ex As System.Net.WebException
            Return LicWebRegisterResponse.NoValidResponse
        Catch soapExc As System.Web.Services.Protocols.SoapException
            Return LicWebRegisterResponse.NoValidResponse
        Catch ex As ApplicationException
            MsgBox("Exception occured: " & ex.Message)
            Return LicWebRegisterResponse.NoValidResponse
        End Try

    End Function

    ''' <summary>
    ''' Takes the same arguments as webRegisterLicence but recognises the same two replies as
    ''' webRegisterLogon.
    ''' </summary>
    Public Function webCheckLicence(ByVal licenceNumber As String) As LicWebCheckResponse
        Dim wsc As New ExecController.ExecControllerWebService
        Dim retVal As String
        Try
            retVal = wsc.CheckLicence _
                                   (licenceNumber, My.Application.Info.ProductName, _
                                    My.Application.Info.Version.Major, _
                                    My.Application.Info.Version.Minor, _
                                    My.Application.Info.Version.Build, LicManager.WindowsProductCode)
            If retVal = "Allowed" Then
                Return LicWebCheckResponse.Ok
            ElseIf retVal = "Not Allowed" Then
                Return LicWebCheckResponse.NotAllowed
            Else
                Return LicWebCheckResponse.NoValidResponse
            End If
        Catch ex As System.Net.WebException
            Return LicWebCheckResponse.NoValidResponse
        Catch soapExc As System.Web.Services.Protocols.SoapException
            Return LicWebCheckResponse.NoValidResponse
        Catch ex As ApplicationException
            MsgBox("Exception occured: " & ex.Message)
            Return LicWebCheckResponse.NoValidResponse
        End Try

    End Function

    ''' <summary>
    ''' Any reply other than "Ok", and any caught exception, counts as NoValidResponse; unlike the
    ''' other calls, this one never shows a message box.
    ''' </summary>
    Public Function webServiceStatus() As LicWebCheckResponse
        Dim wsc As New ExecController.ExecControllerWebService

        Try
            If wsc.CheckServiceStatus() = "Ok" Then
                Return LicWebCheckResponse.Ok
            Else
                Return LicWebCheckResponse.NoValidResponse
            End If
        Catch ex As System.Net.WebException
            Return LicWebCheckResponse.NoValidResponse
        Catch soapExc As System.Web.Services.Protocols.SoapException
            Return LicWebCheckResponse.NoValidResponse
        Catch ex As ApplicationException
            Return LicWebCheckResponse.NoValidResponse
        End Try
    End Function

    ''' <summary>
    ''' Holds ShouldStop until CallUpWebServices runs, so reading LicencingDecisionResult before
    ''' then reports a stop.
    ''' </summary>
    Private mLicencingDecisionResult As LicencingDecision = LicencingDecision.ShouldStop
    Public Sub New()

    End Sub

    '
    ' Decision table.
    ' valstat: 0 = OK, 1 = Not Good, 2 = No Response
    ' wsstat: 0 = OK, 1 = Not OK

    Friend Function CallUpWebServices() As LicencingDecision
        ' Caches the decision so LicencingDecisionResult can report it later without repeating the
        ' web calls.
        mLicencingDecisionResult = CallUpWebserviceInternal()
        Return mLicencingDecisionResult
    End Function

    ''' <summary>
    ''' For a full licence the three web calls run in order, each only if the previous one answered
    ''' Ok. Only complete success resets the last logon date to today and the attempt counter to 0.
    ''' NotAllowed at either step stops.
    ''' </summary>
    Private Function CallUpWebserviceInternal() As LicencingDecision
        Dim lmMan As LicManager = LicManager.Instance
        Dim wsStatus As LicWebCheckResponse
        Dim iAttempts As Integer

        If lmMan.ValidateStoredLicense = LicencingStatusType.licStatusFull Then
            wsStatus = webServiceStatus()
            If wsStatus = LicWebCheckResponse.Ok Then
                ' Web Service is OK
                Select Case webRegisterLogon(lmMan.LicenceNumber)
                    Case LicWebCheckResponse.Ok
                        ' Successful register
                        Select Case webCheckLicence(lmMan.LicenceNumber)
                            Case LicWebCheckResponse.Ok
                                ' Licence is OK
                                LicManager.SetLastLogonDate(Today)
                                ' Reset Attempt Counter
                                LicManager.setAttemptCounterSinceLastLogon(0)
                                Return LicencingDecision.CanContinue
                            Case LicWebCheckResponse.NotAllowed
                                ' Licence not allowed
                                Return LicencingDecision.ShouldStop
                            ' The logon was accepted but the licence check gave no answer.
                            ' Start-up continues either way, with a warning once more than 3 days
                            ' have passed since the last full success, and the attempt counter is
                            ' left unchanged.
                            Case Else
                                ' No valid response received
                                If LicManager.DaysSinceLastLogOn <= 3 Then
                                    Return LicencingDecision.CanContinue

                                Else
                                    Return LicencingDecision.CanContinueShowInetDownWarning
                                End If
                        End Select
                    Case LicWebCheckResponse.NotAllowed
                        ' Not Allowed
                        Return LicencingDecision.ShouldStop
                    Case Else
                        ' No valid response received

                        iAttempts = LicManager.getAttemptCounter
                        ' Within 3 days of the last success, any number of attempts continues.
                        ' After that, a start is allowed only while the counter is 5 or less, and
                        ' each allowed start adds 1. A counter reset to 0 therefore permits six
                        ' counted starts. Example: counter 6 and last success 5 days ago gives
                        ' ShouldStopShowInetDownWarning.
                        If iAttempts <= 5 Or LicManager.DaysSinceLastLogOn <= 3 Then
                            LicManager.setAttemptCounterSinceLastLogon(iAttempts + 1)
                            Return LicencingDecision.CanContinue
                        Else
                            Return LicencingDecision.ShouldStopShowInetDownWarning
                        End If
                End Select
            Else
                ' Web Service not OK
                iAttempts = LicManager.getAttemptCounter
                ' Applies the same offline rule as a logon registration with no valid answer, here
                ' when the status probe itself fails.
                If iAttempts <= 5 Or LicManager.DaysSinceLastLogOn <= 3 Then
                    LicManager.setAttemptCounterSinceLastLogon(iAttempts + 1)
                    Return LicencingDecision.CanContinue
                Else
                    Return LicencingDecision.ShouldStopShowInetDownWarning
                End If
            End If
        Else
            ' Covers trial or corrupted stored state. With DaysSinceInstall returning 30, this
            ' test is false and the result is RegisterNow. Within 14 days, an online logon
            ' registration decides, and a service that is down still allows running, with a
            ' warning after day 10.
            If LicManager.DaysSinceInstall <= 14 Then
                ' grace period
                ' Check Web Service - If OK
                ' Check Licence - action decision
                ' Note: does not reset grace period!
                If webServiceStatus() = LicWebCheckResponse.Ok Then
                    Select Case webRegisterLogon(lmMan.LicenceNumber)
                        Case LicWebCheckResponse.Ok
                            Return LicencingDecision.CanContinue
                        Case LicWebCheckResponse.NotAllowed
                            Return LicencingDecision.ShouldStop
                        ' A missing or unrecognised reply does not block during the grace period.
                        Case Else
                            Return LicencingDecision.CanContinue
                    End Select
                Else
                    ' Check Web Service - If not OK : Can still continue
                    If LicManager.DaysSinceInstall <= 10 Then
                        Return LicencingDecision.CanContinue
                    Else
                        Return LicencingDecision.CanContinueShowInetDownWarning
                    End If
                End If
            Else
                Return LicencingDecision.RegisterNow
            End If
        End If
    End Function
End Class
