' Reads and edits an application configuration XML file in place, exposing four connection strings
' and four application settings as string or integer properties. The constructor loads the whole
' file into one XmlDocument kept for the object's lifetime. Every property getter and setter works
' on that in-memory document, and changes reach disk only when Save writes it back to the path it
' was loaded from. Connection strings are matched by their name attribute under the
' connectionStrings element. Settings are matched by name under the applicationSettings section
' for the settings class in AppSettingsNamespace.
Imports System.Configuration
Imports System.Xml

Public Class clsConfig

    Const AppSettingsNamespace As String = "PelleTec.My.MySettings"
    ''' <summary>
    ''' Connection entries are looked up by the full prefixed name, for example
    ''' "PelleTec.My.MySettings.MD3Connection", while the setting names below are bare.
    ''' </summary>
    Const MisaviaConnection As String = AppSettingsNamespace & ".MisaviaConnection"
    Const MD3Connection As String = AppSettingsNamespace & ".MD3Connection"
    Const MEzyConnection As String = AppSettingsNamespace & ".MEzyConnection"
    Const EVMELIXConnection As String = AppSettingsNamespace & ".EVMELIXConnection"
    Const MEzyFolder As String = "MEzyFolder"
    Const MaxPerRun As String = "MaxPerRun"
    Const TransferToMD3 As String = "TransferToMD3"
    Const TransferToEVMELIX As String = "TransferToEVMELIX"


    Dim mXmlDoc As XmlDocument
    Dim mFileLoc As String

    Public Sub New(ByVal pConfigFileLocation As String)
        mFileLoc = pConfigFileLocation
        mXmlDoc = New XmlDocument()
        ' Load throws if the file is missing or not well-formed XML, so construction fails rather
        ' than producing an empty configuration.
        mXmlDoc.Load(mFileLoc)
    End Sub

    Sub Save()
        mXmlDoc.Save(mFileLoc)
    End Sub

#Region "Property of Connection String"

    Property propertyMD3Connection() As String
        Get
            Return GetConnectionString(MD3Connection)
        End Get
        Set(ByVal value As String)
            SetConnectionString(MD3Connection, value)
        End Set
    End Property

    Property propertyMEzyConnection() As String
        Get
            Return GetConnectionString(MEzyConnection)
        End Get
        Set(ByVal value As String)
            SetConnectionString(MEzyConnection, value)
        End Set
    End Property

    Property propertyMisaviaConnection() As String
        Get
            Return GetConnectionString(MisaviaConnection)
        End Get
        Set(ByVal value As String)
            SetConnectionString(MisaviaConnection, value)
        End Set
    End Property

    Property propertyEVMELIXConnection() As String
        Get
            Return GetConnectionString(EVMELIXConnection)
        End Get
        Set(ByVal value As String)
            SetConnectionString(EVMELIXConnection, value)
        End Set
    End Property


    ''' <summary>
    ''' Returns the connectionString of the first child whose name matches exactly, with case
    ''' mattering, or an empty string when none matches. Each child of connectionStrings needs a
    ''' name attribute, otherwise reading its Value throws.
    ''' </summary>
    Private Function GetConnectionString(ByVal connectionName As String) As String
        For Each ls As XmlNode In mXmlDoc.DocumentElement.Item("connectionStrings").ChildNodes
            If ls.Attributes("name").Value = connectionName Then
                Return ls.Attributes("connectionString").Value
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Unlike the getter, keeps looping, so every entry with the matching name is updated. If no
    ''' entry matches, nothing is added and the call has no effect. The change stays in memory until
    ''' Save.
    ''' </summary>
    Private Sub SetConnectionString(ByVal connectionName As String, ByVal newConnect As String)
        For Each ls As XmlNode In mXmlDoc.DocumentElement.Item("connectionStrings").ChildNodes
            If ls.Attributes("name").Value = connectionName Then
                ls.Attributes("connectionString").Value = newConnect
            End If
        Next
    End Sub

#End Region

#Region "Properties of MEzy Folder"

    Property propertyMEzyFolder() As String
        Get
            Return GetAppSettingString(MEzyFolder)
        End Get
        Set(ByVal value As String)
            SetAppSettingString(MEzyFolder, value)
        End Set
    End Property

#End Region

#Region "Properties of the number of documents read in once run"

    Property propertyMaxDocPerRun() As Integer
        Get
            ' A missing setting comes back as an empty string, and CInt then throws
            ' InvalidCastException.
            Return CInt(GetAppSettingString(MaxPerRun))
        End Get
        Set(ByVal value As Integer)
            SetAppSettingString(MaxPerRun, CStr(value))
        End Set
    End Property

#End Region

#Region "Properties of whether to transfer to MD3 or not"

    Property propertyTransferToMD3Type() As Integer
        Get
            Return CInt(GetAppSettingString(TransferToMD3))
        End Get
        Set(ByVal value As Integer)
            SetAppSettingString(TransferToMD3, CStr(value))
        End Set
    End Property

#End Region

#Region "Properties of whether to transfer to EVMELIX or not"

    Property propertyTransferToEVMELIXType() As Integer
        Get
            Return CInt(GetAppSettingString(TransferToEVMELIX))
        End Get
        Set(ByVal value As Integer)
            SetAppSettingString(TransferToEVMELIX, CStr(value))
        End Set
    End Property

#End Region

    ''' <summary>
    ''' The XPath is relative to the root element, so it expects
    ''' configuration/applicationSettings/PelleTec.My.MySettings/setting. InnerText yields the text
    ''' of the value child.
    ''' </summary>
    Private Function GetAppSettingString(ByVal settingName As String) As String
        For Each ls As XmlNode In mXmlDoc.DocumentElement.SelectNodes("applicationSettings/" & AppSettingsNamespace & "/setting")
            If ls.Attributes("name").Value = settingName Then
                Return ls.InnerText
            End If
        Next
        Return ""
    End Function

    Private Sub SetAppSettingString(ByVal settingName As String, ByVal newValue As String)
        For Each ls As XmlNode In mXmlDoc.DocumentElement.SelectNodes("applicationSettings/" & AppSettingsNamespace & "/setting")
            If ls.Attributes("name").Value = settingName Then
                ' Replaces the setting's whole content with a single value element. Escape turns
                ' characters such as & and < into entities, so "a&b" is stored as a&amp;b and
                ' reads back through InnerText as "a&b".
                ls.InnerXml = "<value>" & System.Security.SecurityElement.Escape(newValue) & "</value>"
            End If
        Next
    End Sub

End Class
