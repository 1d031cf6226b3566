Namespace MyEVMELIXDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class MD_DOCUMENTTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "MD_DOCUMENT"
            tableMapping.ColumnMappings.Add("DOCUMENT_ID", "DOCUMENT_ID")
            tableMapping.ColumnMappings.Add("PATHOLOGY_ID", "PATHOLOGY_ID")
            tableMapping.ColumnMappings.Add("DMS_MD_GUID", "DMS_MD_GUID")
            tableMapping.ColumnMappings.Add("DOCUMENT_TRAY", "DOCUMENT_TRAY")
            tableMapping.ColumnMappings.Add("CATEGORY", "CATEGORY")
            tableMapping.ColumnMappings.Add("DOCUMENT_TYPE", "DOCUMENT_TYPE")
            tableMapping.ColumnMappings.Add("DOCUMENT_DATETIME", "DOCUMENT_DATETIME")
            tableMapping.ColumnMappings.Add("SUBJECT", "SUBJECT")
            tableMapping.ColumnMappings.Add("DESCRIPTION", "DESCRIPTION")
            tableMapping.ColumnMappings.Add("COMMENT", "COMMENT")
            tableMapping.ColumnMappings.Add("DOCUMENT_FROM", "DOCUMENT_FROM")
            tableMapping.ColumnMappings.Add("DOCUMENT_FROM_ID", "DOCUMENT_FROM_ID")
            tableMapping.ColumnMappings.Add("DOCUMENT_TO", "DOCUMENT_TO")
            tableMapping.ColumnMappings.Add("DOCUMENT_TO_ID", "DOCUMENT_TO_ID")
            tableMapping.ColumnMappings.Add("PATIENT_ID", "PATIENT_ID")
            tableMapping.ColumnMappings.Add("RESOURCE_ID", "RESOURCE_ID")
            tableMapping.ColumnMappings.Add("DOC_SETTINGS", "DOC_SETTINGS")
            tableMapping.ColumnMappings.Add("INCOMING_SOURCE", "INCOMING_SOURCE")
            tableMapping.ColumnMappings.Add("NOTIFIED_DATE", "NOTIFIED_DATE")
            tableMapping.ColumnMappings.Add("NOTIFIED_BY_NAME", "NOTIFIED_BY_NAME")
            tableMapping.ColumnMappings.Add("NOTIFIED_BY_ID", "NOTIFIED_BY_ID")
            tableMapping.ColumnMappings.Add("NOTATION", "NOTATION")
            tableMapping.ColumnMappings.Add("CHECKED", "CHECKED")
            tableMapping.ColumnMappings.Add("CHECKED_BY_NAME", "CHECKED_BY_NAME")
            tableMapping.ColumnMappings.Add("CHECKED_BY_ID", "CHECKED_BY_ID")
            tableMapping.ColumnMappings.Add("CHECKED_DATE", "CHECKED_DATE")
            tableMapping.ColumnMappings.Add("LINKED_REQUEST_ID", "LINKED_REQUEST_ID")
            tableMapping.ColumnMappings.Add("PRINTED", "PRINTED")
            tableMapping.ColumnMappings.Add("DELETED_DATE", "DELETED_DATE")
            tableMapping.ColumnMappings.Add("STAMP_CREATED_DATE", "STAMP_CREATED_DATE")
            tableMapping.ColumnMappings.Add("STAMP_USER_ID", "STAMP_USER_ID")
            tableMapping.ColumnMappings.Add("STAMP_ACTION_CODE", "STAMP_ACTION_CODE")
            tableMapping.ColumnMappings.Add("STAMP_DATETIME", "STAMP_DATETIME")
            tableMapping.ColumnMappings.Add("ROW_VERSION", "ROW_VERSION")
            tableMapping.ColumnMappings.Add("HOLDING_BAY", "HOLDING_BAY")
            tableMapping.ColumnMappings.Add("MD_DOCUMENT_GUID", "MD_DOCUMENT_GUID")
            tableMapping.ColumnMappings.Add("DMS_ITEM_ID", "DMS_ITEM_ID")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [MD_DOCUMENT] ([PATHOLOGY_ID], [DMS_MD_GUID], [DOCUMENT_TRAY], [CATE"& _ 
                "GORY], [DOCUMENT_TYPE], [DOCUMENT_DATETIME], [SUBJECT], [DESCRIPTION], [COMMENT]"& _ 
                ", [DOCUMENT_FROM], [DOCUMENT_FROM_ID], [DOCUMENT_TO], [DOCUMENT_TO_ID], [PATIENT"& _ 
                "_ID], [RESOURCE_ID], [DOC_SETTINGS], [INCOMING_SOURCE], [NOTIFIED_DATE], [NOTIFI"& _ 
                "ED_BY_NAME], [NOTIFIED_BY_ID], [NOTATION], [CHECKED], [CHECKED_BY_NAME], [CHECKE"& _ 
                "D_BY_ID], [CHECKED_DATE], [LINKED_REQUEST_ID], [PRINTED], [DELETED_DATE], [STAMP"& _ 
                "_CREATED_DATE], [STAMP_USER_ID], [STAMP_ACTION_CODE], [STAMP_DATETIME], [HOLDING"& _ 
                "_BAY], [MD_DOCUMENT_GUID], [DMS_ITEM_ID]) VALUES (@PATHOLOGY_ID, @DMS_MD_GUID, @"& _ 
                "DOCUMENT_TRAY, @CATEGORY, @DOCUMENT_TYPE, @DOCUMENT_DATETIME, @SUBJECT, @DESCRIP"& _ 
                "TION, @COMMENT, @DOCUMENT_FROM, @DOCUMENT_FROM_ID, @DOCUMENT_TO, @DOCUMENT_TO_ID"& _ 
                ", @PATIENT_ID, @RESOURCE_ID, @DOC_SETTINGS, @INCOMING_SOURCE, @NOTIFIED_DATE, @N"& _ 
                "OTIFIED_BY_NAME, @NOTIFIED_BY_ID, @NOTATION, @CHECKED, @CHECKED_BY_NAME, @CHECKE"& _ 
                "D_BY_ID, @CHECKED_DATE, @LINKED_REQUEST_ID, @PRINTED, @DELETED_DATE, @STAMP_CREA"& _ 
                "TED_DATE, @STAMP_USER_ID, @STAMP_ACTION_CODE, @STAMP_DATETIME, @HOLDING_BAY, @MD"& _ 
                "_DOCUMENT_GUID, @DMS_ITEM_ID);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT DOCUMENT_ID, PATHOLOGY_ID, DMS_MD_GUID, D"& _ 
                "OCUMENT_TRAY, CATEGORY, DOCUMENT_TYPE, DOCUMENT_DATETIME, SUBJECT, DESCRIPTION, "& _ 
                "COMMENT, DOCUMENT_FROM, DOCUMENT_FROM_ID, DOCUMENT_TO, DOCUMENT_TO_ID, PATIENT_I"& _ 
                "D, RESOURCE_ID, DOC_SETTINGS, INCOMING_SOURCE, NOTIFIED_DATE, NOTIFIED_BY_NAME, "& _ 
                "NOTIFIED_BY_ID, NOTATION, CHECKED, CHECKED_BY_NAME, CHECKED_BY_ID, CHECKED_DATE,"& _ 
                " LINKED_REQUEST_ID, PRINTED, DELETED_DATE, STAMP_CREATED_DATE, STAMP_USER_ID, ST"& _ 
                "AMP_ACTION_CODE, STAMP_DATETIME, ROW_VERSION, HOLDING_BAY, MD_DOCUMENT_GUID, DMS"& _ 
                "_ITEM_ID FROM MD_DOCUMENT WHERE (DOCUMENT_ID = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PATHOLOGY_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PATHOLOGY_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DMS_MD_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DMS_MD_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOCUMENT_TRAY", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOCUMENT_TRAY", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CATEGORY", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CATEGORY", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOCUMENT_TYPE", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOCUMENT_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOCUMENT_DATETIME", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOCUMENT_DATETIME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SUBJECT", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SUBJECT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DESCRIPTION", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DESCRIPTION", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COMMENT", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COMMENT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOCUMENT_FROM", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOCUMENT_FROM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOCUMENT_FROM_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOCUMENT_FROM_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOCUMENT_TO", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOCUMENT_TO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOCUMENT_TO_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOCUMENT_TO_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PATIENT_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PATIENT_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RESOURCE_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RESOURCE_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOC_SETTINGS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOC_SETTINGS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@INCOMING_SOURCE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "INCOMING_SOURCE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NOTIFIED_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NOTIFIED_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NOTIFIED_BY_NAME", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NOTIFIED_BY_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NOTIFIED_BY_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NOTIFIED_BY_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NOTATION", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NOTATION", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CHECKED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CHECKED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CHECKED_BY_NAME", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CHECKED_BY_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CHECKED_BY_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CHECKED_BY_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CHECKED_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CHECKED_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LINKED_REQUEST_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LINKED_REQUEST_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PRINTED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PRINTED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DELETED_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DELETED_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STAMP_CREATED_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STAMP_CREATED_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STAMP_USER_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STAMP_USER_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STAMP_ACTION_CODE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STAMP_ACTION_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STAMP_DATETIME", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STAMP_DATETIME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HOLDING_BAY", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HOLDING_BAY", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MD_DOCUMENT_GUID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MD_DOCUMENT_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DMS_ITEM_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DMS_ITEM_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.PelleTec.My.MySettings.Default.EVMELIXConnection
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As MyEVMELIXDataSet.MD_DOCUMENTDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
End Namespace
