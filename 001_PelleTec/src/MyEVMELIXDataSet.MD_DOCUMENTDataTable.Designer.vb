Option Strict Off
Option Explicit On

Partial Public Class MyEVMELIXDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MD_DOCUMENTDataTable
        Inherits Global.System.Data.TypedTableBase(Of MD_DOCUMENTRow)
        
        Private columnDOCUMENT_ID As Global.System.Data.DataColumn
        
        Private columnPATHOLOGY_ID As Global.System.Data.DataColumn
        
        Private columnDMS_MD_GUID As Global.System.Data.DataColumn
        
        Private columnDOCUMENT_TRAY As Global.System.Data.DataColumn
        
        Private columnCATEGORY As Global.System.Data.DataColumn
        
        Private columnDOCUMENT_TYPE As Global.System.Data.DataColumn
        
        Private columnDOCUMENT_DATETIME As Global.System.Data.DataColumn
        
        Private columnSUBJECT As Global.System.Data.DataColumn
        
        Private columnDESCRIPTION As Global.System.Data.DataColumn
        
        Private columnCOMMENT As Global.System.Data.DataColumn
        
        Private columnDOCUMENT_FROM As Global.System.Data.DataColumn
        
        Private columnDOCUMENT_FROM_ID As Global.System.Data.DataColumn
        
        Private columnDOCUMENT_TO As Global.System.Data.DataColumn
        
        Private columnDOCUMENT_TO_ID As Global.System.Data.DataColumn
        
        Private columnPATIENT_ID As Global.System.Data.DataColumn
        
        Private columnRESOURCE_ID As Global.System.Data.DataColumn
        
        Private columnDOC_SETTINGS As Global.System.Data.DataColumn
        
        Private columnINCOMING_SOURCE As Global.System.Data.DataColumn
        
        Private columnNOTIFIED_DATE As Global.System.Data.DataColumn
        
        Private columnNOTIFIED_BY_NAME As Global.System.Data.DataColumn
        
        Private columnNOTIFIED_BY_ID As Global.System.Data.DataColumn
        
        Private columnNOTATION As Global.System.Data.DataColumn
        
        Private columnCHECKED As Global.System.Data.DataColumn
        
        Private columnCHECKED_BY_NAME As Global.System.Data.DataColumn
        
        Private columnCHECKED_BY_ID As Global.System.Data.DataColumn
        
        Private columnCHECKED_DATE As Global.System.Data.DataColumn
        
        Private columnLINKED_REQUEST_ID As Global.System.Data.DataColumn
        
        Private columnPRINTED As Global.System.Data.DataColumn
        
        Private columnDELETED_DATE As Global.System.Data.DataColumn
        
        Private columnSTAMP_CREATED_DATE As Global.System.Data.DataColumn
        
        Private columnSTAMP_USER_ID As Global.System.Data.DataColumn
        
        Private columnSTAMP_ACTION_CODE As Global.System.Data.DataColumn
        
        Private columnSTAMP_DATETIME As Global.System.Data.DataColumn
        
        Private columnROW_VERSION As Global.System.Data.DataColumn
        
        Private columnHOLDING_BAY As Global.System.Data.DataColumn
        
        Private columnMD_DOCUMENT_GUID As Global.System.Data.DataColumn
        
        Private columnDMS_ITEM_ID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MD_DOCUMENT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DOCUMENT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOCUMENT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PATHOLOGY_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPATHOLOGY_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DMS_MD_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMS_MD_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DOCUMENT_TRAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOCUMENT_TRAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CATEGORYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCATEGORY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DOCUMENT_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOCUMENT_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DOCUMENT_DATETIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOCUMENT_DATETIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SUBJECTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBJECT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COMMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DOCUMENT_FROMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOCUMENT_FROM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DOCUMENT_FROM_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOCUMENT_FROM_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DOCUMENT_TOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOCUMENT_TO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DOCUMENT_TO_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOCUMENT_TO_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PATIENT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPATIENT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RESOURCE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESOURCE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DOC_SETTINGSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_SETTINGS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INCOMING_SOURCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINCOMING_SOURCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NOTIFIED_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTIFIED_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NOTIFIED_BY_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTIFIED_BY_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NOTIFIED_BY_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTIFIED_BY_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NOTATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CHECKEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHECKED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CHECKED_BY_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHECKED_BY_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CHECKED_BY_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHECKED_BY_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CHECKED_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHECKED_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LINKED_REQUEST_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINKED_REQUEST_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRINTEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRINTED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DELETED_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELETED_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STAMP_CREATED_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTAMP_CREATED_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STAMP_USER_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTAMP_USER_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STAMP_ACTION_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTAMP_ACTION_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STAMP_DATETIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTAMP_DATETIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ROW_VERSIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROW_VERSION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HOLDING_BAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHOLDING_BAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MD_DOCUMENT_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMD_DOCUMENT_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DMS_ITEM_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDMS_ITEM_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MD_DOCUMENTRow
            Get
                Return CType(Me.Rows(index),MD_DOCUMENTRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MD_DOCUMENTRowChanging As MD_DOCUMENTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MD_DOCUMENTRowChanged As MD_DOCUMENTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MD_DOCUMENTRowDeleting As MD_DOCUMENTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MD_DOCUMENTRowDeleted As MD_DOCUMENTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMD_DOCUMENTRow(ByVal row As MD_DOCUMENTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMD_DOCUMENTRow(ByVal PATHOLOGY_ID As Integer, ByVal DMS_MD_GUID As String, ByVal DOCUMENT_TRAY As Integer, ByVal CATEGORY As Integer, ByVal DOCUMENT_TYPE As String, ByVal DOCUMENT_DATETIME As Date, ByVal SUBJECT As String, ByVal DESCRIPTION As String, ByVal COMMENT As String, ByVal DOCUMENT_FROM As String, ByVal DOCUMENT_FROM_ID As Integer, ByVal DOCUMENT_TO As String, ByVal DOCUMENT_TO_ID As Integer, ByVal PATIENT_ID As Integer, ByVal RESOURCE_ID As Integer, ByVal DOC_SETTINGS As String, ByVal INCOMING_SOURCE As Integer, ByVal NOTIFIED_DATE As Date, ByVal NOTIFIED_BY_NAME As String, ByVal NOTIFIED_BY_ID As Integer, ByVal NOTATION As String, ByVal CHECKED As Boolean, ByVal CHECKED_BY_NAME As String, ByVal CHECKED_BY_ID As Integer, ByVal CHECKED_DATE As Date, ByVal LINKED_REQUEST_ID As Integer, ByVal PRINTED As Boolean, ByVal DELETED_DATE As Date, ByVal STAMP_CREATED_DATE As Date, ByVal STAMP_USER_ID As Integer, ByVal STAMP_ACTION_CODE As String, ByVal STAMP_DATETIME As Date, ByVal ROW_VERSION() As Byte, ByVal HOLDING_BAY As Boolean, ByVal MD_DOCUMENT_GUID As Global.System.Guid, ByVal DMS_ITEM_ID As Integer) As MD_DOCUMENTRow
            Dim rowMD_DOCUMENTRow As MD_DOCUMENTRow = CType(Me.NewRow,MD_DOCUMENTRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PATHOLOGY_ID, DMS_MD_GUID, DOCUMENT_TRAY, CATEGORY, DOCUMENT_TYPE, DOCUMENT_DATETIME, SUBJECT, DESCRIPTION, COMMENT, DOCUMENT_FROM, DOCUMENT_FROM_ID, DOCUMENT_TO, DOCUMENT_TO_ID, PATIENT_ID, RESOURCE_ID, DOC_SETTINGS, INCOMING_SOURCE, NOTIFIED_DATE, NOTIFIED_BY_NAME, NOTIFIED_BY_ID, NOTATION, CHECKED, CHECKED_BY_NAME, CHECKED_BY_ID, CHECKED_DATE, LINKED_REQUEST_ID, PRINTED, DELETED_DATE, STAMP_CREATED_DATE, STAMP_USER_ID, STAMP_ACTION_CODE, STAMP_DATETIME, ROW_VERSION, HOLDING_BAY, MD_DOCUMENT_GUID, DMS_ITEM_ID}
            rowMD_DOCUMENTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMD_DOCUMENTRow)
            Return rowMD_DOCUMENTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDOCUMENT_ID(ByVal DOCUMENT_ID As Integer) As MD_DOCUMENTRow
            Return CType(Me.Rows.Find(New Object() {DOCUMENT_ID}),MD_DOCUMENTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MD_DOCUMENTDataTable = CType(MyBase.Clone,MD_DOCUMENTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MD_DOCUMENTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDOCUMENT_ID = MyBase.Columns("DOCUMENT_ID")
            Me.columnPATHOLOGY_ID = MyBase.Columns("PATHOLOGY_ID")
            Me.columnDMS_MD_GUID = MyBase.Columns("DMS_MD_GUID")
            Me.columnDOCUMENT_TRAY = MyBase.Columns("DOCUMENT_TRAY")
            Me.columnCATEGORY = MyBase.Columns("CATEGORY")
            Me.columnDOCUMENT_TYPE = MyBase.Columns("DOCUMENT_TYPE")
            Me.columnDOCUMENT_DATETIME = MyBase.Columns("DOCUMENT_DATETIME")
            Me.columnSUBJECT = MyBase.Columns("SUBJECT")
            Me.columnDESCRIPTION = MyBase.Columns("DESCRIPTION")
            Me.columnCOMMENT = MyBase.Columns("COMMENT")
            Me.columnDOCUMENT_FROM = MyBase.Columns("DOCUMENT_FROM")
            Me.columnDOCUMENT_FROM_ID = MyBase.Columns("DOCUMENT_FROM_ID")
            Me.columnDOCUMENT_TO = MyBase.Columns("DOCUMENT_TO")
            Me.columnDOCUMENT_TO_ID = MyBase.Columns("DOCUMENT_TO_ID")
            Me.columnPATIENT_ID = MyBase.Columns("PATIENT_ID")
            Me.columnRESOURCE_ID = MyBase.Columns("RESOURCE_ID")
            Me.columnDOC_SETTINGS = MyBase.Columns("DOC_SETTINGS")
            Me.columnINCOMING_SOURCE = MyBase.Columns("INCOMING_SOURCE")
            Me.columnNOTIFIED_DATE = MyBase.Columns("NOTIFIED_DATE")
            Me.columnNOTIFIED_BY_NAME = MyBase.Columns("NOTIFIED_BY_NAME")
            Me.columnNOTIFIED_BY_ID = MyBase.Columns("NOTIFIED_BY_ID")
            Me.columnNOTATION = MyBase.Columns("NOTATION")
            Me.columnCHECKED = MyBase.Columns("CHECKED")
            Me.columnCHECKED_BY_NAME = MyBase.Columns("CHECKED_BY_NAME")
            Me.columnCHECKED_BY_ID = MyBase.Columns("CHECKED_BY_ID")
            Me.columnCHECKED_DATE = MyBase.Columns("CHECKED_DATE")
            Me.columnLINKED_REQUEST_ID = MyBase.Columns("LINKED_REQUEST_ID")
            Me.columnPRINTED = MyBase.Columns("PRINTED")
            Me.columnDELETED_DATE = MyBase.Columns("DELETED_DATE")
            Me.columnSTAMP_CREATED_DATE = MyBase.Columns("STAMP_CREATED_DATE")
            Me.columnSTAMP_USER_ID = MyBase.Columns("STAMP_USER_ID")
            Me.columnSTAMP_ACTION_CODE = MyBase.Columns("STAMP_ACTION_CODE")
            Me.columnSTAMP_DATETIME = MyBase.Columns("STAMP_DATETIME")
            Me.columnROW_VERSION = MyBase.Columns("ROW_VERSION")
            Me.columnHOLDING_BAY = MyBase.Columns("HOLDING_BAY")
            Me.columnMD_DOCUMENT_GUID = MyBase.Columns("MD_DOCUMENT_GUID")
            Me.columnDMS_ITEM_ID = MyBase.Columns("DMS_ITEM_ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDOCUMENT_ID = New Global.System.Data.DataColumn("DOCUMENT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOCUMENT_ID)
            Me.columnPATHOLOGY_ID = New Global.System.Data.DataColumn("PATHOLOGY_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPATHOLOGY_ID)
            Me.columnDMS_MD_GUID = New Global.System.Data.DataColumn("DMS_MD_GUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDMS_MD_GUID)
            Me.columnDOCUMENT_TRAY = New Global.System.Data.DataColumn("DOCUMENT_TRAY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOCUMENT_TRAY)
            Me.columnCATEGORY = New Global.System.Data.DataColumn("CATEGORY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCATEGORY)
            Me.columnDOCUMENT_TYPE = New Global.System.Data.DataColumn("DOCUMENT_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOCUMENT_TYPE)
            Me.columnDOCUMENT_DATETIME = New Global.System.Data.DataColumn("DOCUMENT_DATETIME", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOCUMENT_DATETIME)
            Me.columnSUBJECT = New Global.System.Data.DataColumn("SUBJECT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBJECT)
            Me.columnDESCRIPTION = New Global.System.Data.DataColumn("DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPTION)
            Me.columnCOMMENT = New Global.System.Data.DataColumn("COMMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENT)
            Me.columnDOCUMENT_FROM = New Global.System.Data.DataColumn("DOCUMENT_FROM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOCUMENT_FROM)
            Me.columnDOCUMENT_FROM_ID = New Global.System.Data.DataColumn("DOCUMENT_FROM_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOCUMENT_FROM_ID)
            Me.columnDOCUMENT_TO = New Global.System.Data.DataColumn("DOCUMENT_TO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOCUMENT_TO)
            Me.columnDOCUMENT_TO_ID = New Global.System.Data.DataColumn("DOCUMENT_TO_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOCUMENT_TO_ID)
            Me.columnPATIENT_ID = New Global.System.Data.DataColumn("PATIENT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPATIENT_ID)
            Me.columnRESOURCE_ID = New Global.System.Data.DataColumn("RESOURCE_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESOURCE_ID)
            Me.columnDOC_SETTINGS = New Global.System.Data.DataColumn("DOC_SETTINGS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_SETTINGS)
            Me.columnINCOMING_SOURCE = New Global.System.Data.DataColumn("INCOMING_SOURCE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINCOMING_SOURCE)
            Me.columnNOTIFIED_DATE = New Global.System.Data.DataColumn("NOTIFIED_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTIFIED_DATE)
            Me.columnNOTIFIED_BY_NAME = New Global.System.Data.DataColumn("NOTIFIED_BY_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTIFIED_BY_NAME)
            Me.columnNOTIFIED_BY_ID = New Global.System.Data.DataColumn("NOTIFIED_BY_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTIFIED_BY_ID)
            Me.columnNOTATION = New Global.System.Data.DataColumn("NOTATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTATION)
            Me.columnCHECKED = New Global.System.Data.DataColumn("CHECKED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHECKED)
            Me.columnCHECKED_BY_NAME = New Global.System.Data.DataColumn("CHECKED_BY_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHECKED_BY_NAME)
            Me.columnCHECKED_BY_ID = New Global.System.Data.DataColumn("CHECKED_BY_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHECKED_BY_ID)
            Me.columnCHECKED_DATE = New Global.System.Data.DataColumn("CHECKED_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHECKED_DATE)
            Me.columnLINKED_REQUEST_ID = New Global.System.Data.DataColumn("LINKED_REQUEST_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINKED_REQUEST_ID)
            Me.columnPRINTED = New Global.System.Data.DataColumn("PRINTED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRINTED)
            Me.columnDELETED_DATE = New Global.System.Data.DataColumn("DELETED_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELETED_DATE)
            Me.columnSTAMP_CREATED_DATE = New Global.System.Data.DataColumn("STAMP_CREATED_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTAMP_CREATED_DATE)
            Me.columnSTAMP_USER_ID = New Global.System.Data.DataColumn("STAMP_USER_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTAMP_USER_ID)
            Me.columnSTAMP_ACTION_CODE = New Global.System.Data.DataColumn("STAMP_ACTION_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTAMP_ACTION_CODE)
            Me.columnSTAMP_DATETIME = New Global.System.Data.DataColumn("STAMP_DATETIME", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTAMP_DATETIME)
            Me.columnROW_VERSION = New Global.System.Data.DataColumn("ROW_VERSION", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROW_VERSION)
            Me.columnHOLDING_BAY = New Global.System.Data.DataColumn("HOLDING_BAY", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHOLDING_BAY)
            Me.columnMD_DOCUMENT_GUID = New Global.System.Data.DataColumn("MD_DOCUMENT_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_DOCUMENT_GUID)
            Me.columnDMS_ITEM_ID = New Global.System.Data.DataColumn("DMS_ITEM_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDMS_ITEM_ID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDOCUMENT_ID}, true))
            Me.columnDOCUMENT_ID.AutoIncrement = true
            Me.columnDOCUMENT_ID.AutoIncrementSeed = -1
            Me.columnDOCUMENT_ID.AutoIncrementStep = -1
            Me.columnDOCUMENT_ID.AllowDBNull = false
            Me.columnDOCUMENT_ID.ReadOnly = true
            Me.columnDOCUMENT_ID.Unique = true
            Me.columnDMS_MD_GUID.MaxLength = 38
            Me.columnDOCUMENT_TRAY.AllowDBNull = false
            Me.columnCATEGORY.AllowDBNull = false
            Me.columnDOCUMENT_TYPE.AllowDBNull = false
            Me.columnDOCUMENT_TYPE.MaxLength = 50
            Me.columnSUBJECT.MaxLength = 250
            Me.columnDESCRIPTION.MaxLength = 3000
            Me.columnCOMMENT.MaxLength = 1073741823
            Me.columnDOCUMENT_FROM.MaxLength = 100
            Me.columnDOCUMENT_TO.MaxLength = 100
            Me.columnDOC_SETTINGS.MaxLength = 50
            Me.columnNOTIFIED_BY_NAME.MaxLength = 50
            Me.columnNOTATION.MaxLength = 50
            Me.columnCHECKED_BY_NAME.MaxLength = 100
            Me.columnSTAMP_CREATED_DATE.AllowDBNull = false
            Me.columnSTAMP_USER_ID.AllowDBNull = false
            Me.columnSTAMP_ACTION_CODE.AllowDBNull = false
            Me.columnSTAMP_ACTION_CODE.MaxLength = 1
            Me.columnSTAMP_DATETIME.AllowDBNull = false
            Me.columnROW_VERSION.ReadOnly = true
            Me.columnHOLDING_BAY.AllowDBNull = false
            Me.columnMD_DOCUMENT_GUID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMD_DOCUMENTRow() As MD_DOCUMENTRow
            Return CType(Me.NewRow,MD_DOCUMENTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MD_DOCUMENTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MD_DOCUMENTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MD_DOCUMENTRowChanged(Me, New MD_DOCUMENTRowChangeEvent(CType(e.Row,MD_DOCUMENTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MD_DOCUMENTRowChanging(Me, New MD_DOCUMENTRowChangeEvent(CType(e.Row,MD_DOCUMENTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MD_DOCUMENTRowDeleted(Me, New MD_DOCUMENTRowChangeEvent(CType(e.Row,MD_DOCUMENTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MD_DOCUMENTRowDeleting(Me, New MD_DOCUMENTRowChangeEvent(CType(e.Row,MD_DOCUMENTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMD_DOCUMENTRow(ByVal row As MD_DOCUMENTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MyEVMELIXDataSet = New MyEVMELIXDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MD_DOCUMENTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
