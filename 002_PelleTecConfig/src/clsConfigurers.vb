' Reads database connection settings from two sources and exposes them through read-only
' properties. ConfigParserForBC locates a database.inf file, lists its bracketed sections as
' profiles and reads key=value entries from them. ConfigParserForMD builds parallel arrays of
' registry subkey names and their Description values under HKLM, then maps a description back to
' its subkey to read server and database values. Each parser's ParseConfig must run before its
' lookup properties are used, and failures are reported through LastError rather than thrown.
' clsConfigurer returns stored names plus a fixed login that reuses the BC password constant.
Imports Microsoft.VisualBasic
Imports Microsoft.Win32
Imports System
Public Class ConfigParserForBC
#Region " Paramaters used to build config "
    Private BCServerName As String
    Private BCDatabaseName As String
    Private BCConfigName As String
    Private BCUserName As String

    ''' <summary>
    ''' Friend so that clsConfigurer.MDPassword can return the same value.
    ''' </summary>
    Friend Const DefaultSAPasswordForBC As String = "PLACEHOLDER_SA_PASSWORD"
#End Region
#Region " Error Control "
    Private mLastError As String


#End Region
#Region " Properties "
    ''' <summary>
    ''' Section names in file order, minus the two reserved sections; stays empty until ParseConfig
    ''' finds the file.
    ''' </summary>
    Private aBCSystems() As String = {}


    ''' <summary>
    ''' Full path of database.inf once ParseConfig has run; the per-profile properties read this
    ''' file, so they depend on ParseConfig being called first.
    ''' </summary>
    Private sdbInf As String = ""


#End Region
#Region " Public Properties "
    Public ReadOnly Property BCProfileNames() As String()
        Get
            Return aBCSystems
        End Get
    End Property
    ''' <summary>
    ''' Comparison with the demo name ignores case, so {"bcdemo","Main"} gives "Main",
    ''' {"Main","BCDemo"} gives "Main", and an empty list gives "".
    ''' </summary>
    Public ReadOnly Property DefaultBCProfileName() As String
        Get
            If aBCSystems.Length = 0 Then
                Return ""
            End If
            If aBCSystems.Length = 1 Then
                Return aBCSystems(0)
            Else
                If aBCSystems(0).ToUpper = "BCDemo".ToUpper Then
                    Return aBCSystems(1)
                Else
                    Return aBCSystems(0) 'assume Profile sorted by popularity
                End If
            End If
        End Get
    End Property
    Public ReadOnly Property LastError() As String
        Get
            Return mLastError
        End Get
    End Property

#End Region
#Region "Configuring Routines for MisaVia"

    ''' <summary>
    ''' Each folder candidate replaces the previous one only when that one is missing, and the third
    ''' is taken without checking, so the file test below is what catches a missing install.
    ''' </summary>
    Public Function ParseConfig() As Boolean
        sdbInf = "C:\p4client\vb6\Letter Import Routines"
        If My.Computer.FileSystem.DirectoryExists(sdbInf) = False Then
            sdbInf = My.Computer.FileSystem.SpecialDirectories.ProgramFiles + "\Health Communication Network\Blue Chip\BlueData"

        End If
        If My.Computer.FileSystem.DirectoryExists(sdbInf) = False Then
            sdbInf = "C:\Users\Public\Health Communication Network\Blue Chip\BlueData"
        End If

        sdbInf = sdbInf + "\database.inf"

        If My.Computer.FileSystem.FileExists(sdbInf) Then
            aBCSystems = ScanFileForProfileNames(sdbInf)
            ' Empty here only when the file has no usable sections.
            If DefaultBCProfileName = "" Then
                mLastError = "Can not parse any valid configuration name from Blue Chip configuration file"
                Return False
            End If
            'Take the first sorted Profile Name
            Dim ProfileName As String = DefaultBCProfileName
            BCConfigName = ProfileName
            ' Each lookup rereads and rescans the whole file; database and server are required,
            ' while the user name may come back empty without failing.
            BCDatabaseName = BCConfigElementByDescription(sdbInf, ProfileName, "DBSQLDatabasePractice")
            If BCDatabaseName = "" Then
                mLastError = "Can not identify Database Name for configuration '" + BCConfigName + "'"
                Return False
            End If
            BCServerName = BCConfigElementByDescription(sdbInf, ProfileName, "DBSQLServer")
            If BCServerName = "" Then
                mLastError = "Can not identify Server Name for configuration '" + BCConfigName + "'"
                Return False
            End If
            BCUserName = BCConfigElementByDescription(sdbInf, ProfileName, "DBSQLUsername")
            Return True
        Else
            mLastError = "Can not locate Blue Chip configuration file '" + sdbInf + "'"
            Return False
        End If
    End Function
    Public ReadOnly Property BCServerNameForProfile(ByVal sProfileName As String) As String
        Get
            Return BCConfigElementByDescription(sdbInf, sProfileName, "DBSQLServer")
        End Get
    End Property
    Public ReadOnly Property BCUserNameForProfile(ByVal sProfileName As String) As String
        Get
            Return BCConfigElementByDescription(sdbInf, sProfileName, "DBSQLUsername")
        End Get
    End Property
    ''' <summary>
    ''' Default property, so parser("Main") returns the practice database name of section [Main].
    ''' </summary>
    Default Public ReadOnly Property BCDatabaseNameForProfile(ByVal sProfileName As String) As String
        Get
            Return BCConfigElementByDescription(sdbInf, sProfileName, "DBSQLDatabasePractice")
        End Get
    End Property

    Private Function ScanFileForProfileNames(ByVal sFileName As String) As String()
        Dim avReturn(-1) As String
        Dim iArrSize As Integer = 0

        Dim sRawData As String = My.Computer.FileSystem.ReadAllText(sFileName)
        Dim sLine As String
        ' The character array holds only the first character of vbCrLf, the carriage return, so
        ' each later piece still starts with a line feed; the Trim below removes it.
        For Each sLine In sRawData.Split(New Char() {vbCrLf})
            sLine = sLine.Trim
            If sLine <> "" Then
                If Left(sLine, 1) = "[" And Right(sLine, 1) = "]" Then
                    ' Exact, case-sensitive match, so "[defaultdatabase]" would still be listed as
                    ' a profile.
                    If sLine <> "[DefaultDatabase]" And sLine <> "[CurrentVersion]" Then
                        iArrSize = iArrSize + 1
                        ' Grows by one slot per section, keeping file order.
                        Array.Resize(avReturn, iArrSize)
                        avReturn(iArrSize - 1) = sLine.Replace("[", "").Replace("]", "")
                    End If
                End If
            End If
        Next
        Return avReturn
    End Function

    ''' <summary>
    ''' Tracks whether the scan is inside the requested section: a matching header
    ''' (case-insensitive) turns it on and any other header turns it off, so keys from other
    ''' sections are ignored.
    ''' </summary>
    Private Function BCConfigElementByDescription(ByVal sFileName As String, ByVal sConfigDescription As String, ByVal sElementName As String) As String
        Dim bLookForDescription As Boolean = False

        Dim sRawData As String = My.Computer.FileSystem.ReadAllText(sFileName)
        Dim sLine As String
        For Each sLine In sRawData.Split(New Char() {vbCrLf})
            sLine = sLine.Trim
            If UCase(sLine) = "[" + UCase(sConfigDescription) + "]" Then
                bLookForDescription = True
            ElseIf Left(sLine, 1) = "[" And Right(sLine, 1) = "]" Then
                bLookForDescription = False
            End If
            If bLookForDescription Then
                ' Key match is case-sensitive and needs no spaces before "=", and the first match
                ' in the section wins; "DBSQLServer=HOST1" returns "HOST1", while a missing key
                ' returns "" after the loop.
                If sLine.StartsWith(sElementName + "=") Then
                    Return sLine.Replace(sElementName + "=", "")
                End If
            End If
        Next
        Return ""
    End Function
#End Region
End Class
Public Class ConfigParserForMD

    ''' <summary>
    ''' Each subkey under this HKLM path is one configuration.
    ''' </summary>
    Private Const cEVMELIXReg As String = "Software\Health Communication Network\Configurations\"

    Private mLastError As String = ""

    Public ReadOnly Property LastError() As String
        Get
            Return mLastError
        End Get
    End Property

    ''' <summary>
    ''' aMDSystems(i) is a subkey name and aDescriptions(i) is that subkey's Description, so both
    ''' arrays must keep the same length and order.
    ''' </summary>
    Private aMDSystems() As String = {}

    ''' <summary>
    ''' Count of configurations found by the last ParseConfig; reset to zero at the start of each
    ''' call.
    ''' </summary>
    Public iArrSize As Integer = 0
    Private aDescriptions() As String = {}

    Public ReadOnly Property MDProfileNames() As String()
        Get
            Return aMDSystems
        End Get
    End Property

    ''' <summary>
    ''' Same choice as the BC default but made on descriptions: the sample-data description is
    ''' skipped, ignoring case, when it comes first and others exist.
    ''' </summary>
    Public ReadOnly Property DefaultMDProfileName() As String

        Get
            If aDescriptions.Length = 1 Then
                Return aDescriptions(0)
            Else
                If aDescriptions(0).ToUpper = "EVMELIX Sample Data".ToUpper Then
                    Return aDescriptions(1)
                Else
                    Return aDescriptions(0)
                End If
            End If
        End Get
    End Property


    ''' <summary>
    ''' Default property mapping a subkey name to its description by case-sensitive linear search;
    ''' an unknown name gives "".
    ''' </summary>
    Default Public ReadOnly Property MDDescriptionForProfile(ByVal pProfile As String) As String
        Get
            Dim i As Integer

            For i = 0 To aMDSystems.Length - 1
                If aMDSystems(i) = pProfile Then
                    Return aDescriptions(i)
                End If
            Next
            Return ""
        End Get
    End Property
    ''' <summary>
    ''' The first matching description wins, so duplicate descriptions always resolve to the lowest
    ''' index; the subkey is opened fresh on each call and released by Using after the read.
    ''' </summary>
    Public ReadOnly Property MDDatabaseNameForDescription(ByVal pDescription As String) As String
        Get
            Dim i As Integer
            Dim key As RegistryKey
            For i = 0 To aDescriptions.Length - 1
                If aDescriptions(i) = pDescription Then
                    key = Registry.LocalMachine.OpenSubKey(cEVMELIXReg + "\" + aMDSystems(i))
                    Using key
                        Return CStr(key.GetValue("Database"))
                    End Using
                End If
            Next
            Return ""
        End Get
    End Property
    ''' <summary>
    ''' Reads the DocumentDatabase value of the subkey whose description matches.
    ''' </summary>
    Public ReadOnly Property MEzyDatabaseNameForDescription(ByVal pDescription As String) As String
        Get
            Dim i As Integer
            Dim key As RegistryKey
            For i = 0 To aDescriptions.Length - 1
                If aDescriptions(i) = pDescription Then
                    key = Registry.LocalMachine.OpenSubKey(cEVMELIXReg + "\" + aMDSystems(i))
                    Using key
                        Return CStr(key.GetValue("DocumentDatabase"))
                    End Using
                End If
            Next
            Return ""
        End Get
    End Property
    ''' <summary>
    ''' Reads the Server value of the subkey whose description matches.
    ''' </summary>
    Public ReadOnly Property MDServerNameForDescription(ByVal pDescription As String) As String
        Get
            Dim i As Integer
            Dim key As RegistryKey
            For i = 0 To aDescriptions.Length - 1
                If aDescriptions(i) = pDescription Then
                    key = Registry.LocalMachine.OpenSubKey(cEVMELIXReg + "\" + aMDSystems(i))
                    Using key
                        Return CStr(key.GetValue("Server"))
                    End Using
                End If
            Next
            Return ""
        End Get
    End Property
#Region "Calculated PropertiesSold"


    ''' <summary>
    ''' Reads the same DocumentDatabase value as MEzyDatabaseNameForDescription.
    ''' </summary>
    Public ReadOnly Property ManageEzyNameForDescription(ByVal pDescription As String) As String
        Get
            Dim i As Integer
            Dim key As RegistryKey
            For i = 0 To aDescriptions.Length - 1
                If aDescriptions(i) = pDescription Then
                    key = Registry.LocalMachine.OpenSubKey(cEVMELIXReg + "\" + aMDSystems(i))
                    Using key
                        Return CStr(key.GetValue("DocumentDatabase"))
                    End Using
                End If
            Next
            Return ""
        End Get
    End Property

    ''' <summary>
    ''' Rebuilds both arrays from the registry; resizing from a zeroed count overwrites earlier
    ''' entries, so a repeat call reflects the current subkeys. It returns True even when there are
    ''' no subkeys.
    ''' </summary>
    Public Function ParseConfig() As Boolean
        mLastError = ""
        iArrSize = 0
        Dim key As RegistryKey
        key = Registry.LocalMachine.OpenSubKey(cEVMELIXReg)
        If key Is Nothing Then
            mLastError = "Can not find any Pracsoft configuration settings in the Registry"
            Return False
        End If
        Dim groupNames() As String
        groupNames = key.GetSubKeyNames()
        ' The root key is closed once the names are copied; each subkey is opened separately
        ' below.
        key.Close()
        Dim s As String
        For Each s In groupNames
            iArrSize += 1
            Array.Resize(aMDSystems, iArrSize)
            aMDSystems(iArrSize - 1) = s
        Next

        ' Sized to match aMDSystems so the two arrays line up by index.
        Array.Resize(aDescriptions, iArrSize)
        Dim i As Integer
        'Now determine the descriptive title text for each configuration
        For i = 0 To aMDSystems.Length - 1
            key = Registry.LocalMachine.OpenSubKey(cEVMELIXReg + "\" + aMDSystems(i))
            aDescriptions(i) = CStr(key.GetValue("Description"))
            key.Close()
        Next

        Return True
    End Function
#End Region

End Class
''' <summary>
''' Holds resolved MD, HR and ManageEzy database names for callers, and supplies a fixed "sa" login
''' whose password is the constant shared with ConfigParserForBC.
''' </summary>
Public Class clsConfigurer
    Dim sMDServer As String
    Dim sMDDatabase As String
    Dim sHRDatabase As String
    Dim sManageEzyDatabase As String

    Public ReadOnly Property MDServer() As String
        Get
            Return sMDServer
        End Get
    End Property
    Public ReadOnly Property MDDatabase() As String
        Get
            Return sMDDatabase
        End Get
    End Property
    Public ReadOnly Property MDUserID() As String
        Get
            Return "sa"
        End Get
    End Property
    Public ReadOnly Property MDPassword() As String
        Get
            Return ConfigParserForBC.DefaultSAPasswordForBC
        End Get
    End Property
    Public ReadOnly Property HRDatabase() As String
        Get
            Return sHRDatabase
        End Get
    End Property
    Public ReadOnly Property ManageEzyDatabase() As String
        Get
            Return sManageEzyDatabase
        End Get
    End Property

End Class
