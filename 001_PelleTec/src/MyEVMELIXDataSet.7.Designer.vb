Option Strict Off
Option Explicit On

Partial Public Class MyEVMELIXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MD_DOCUMENTDataTable
        Inherits Global.System.Data.TypedTableBase(Of MD_DOCUMENTRow)
        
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DMS_CONTROLDataTable
        Inherits Global.System.Data.TypedTableBase(Of DMS_CONTROLRow)
        
        Private columnSUBFOLDER_COUNT As Global.System.Data.DataColumn
        
        Private columnLEAFLET_SUBFOLDER_COUNT As Global.System.Data.DataColumn
        
        Private columnROW_VERSION As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DMS_CONTROL"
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
        Public ReadOnly Property SUBFOLDER_COUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBFOLDER_COUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LEAFLET_SUBFOLDER_COUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLEAFLET_SUBFOLDER_COUNT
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DMS_CONTROLRow
            Get
                Return CType(Me.Rows(index),DMS_CONTROLRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DMS_CONTROLRowChanging As DMS_CONTROLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DMS_CONTROLRowChanged As DMS_CONTROLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DMS_CONTROLRowDeleting As DMS_CONTROLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DMS_CONTROLRowDeleted As DMS_CONTROLRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDMS_CONTROLRow(ByVal row As DMS_CONTROLRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
