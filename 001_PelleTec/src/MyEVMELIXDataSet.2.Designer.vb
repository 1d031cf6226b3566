Partial Public Class MyEVMELIXDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DMS_ITEMDataTable
        Inherits Global.System.Data.TypedTableBase(Of DMS_ITEMRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DMS_ITEMRowDeleting As DMS_ITEMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DMS_ITEMRowDeleted As DMS_ITEMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDMS_ITEMRow(ByVal row As DMS_ITEMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDMS_ITEMRow(ByVal FILENAME As String, ByVal SUBFOLDER As String, ByVal FILEDATE As Date, ByVal FILESIZE As Integer, ByVal GROUP_ID As Integer, ByVal DOCUMENT_DATE As Date, ByVal DATE_ENTERED As Date, ByVal MD_GUID As String, ByVal DELETED As Boolean, ByVal DMS_ITEM_GUID As System.Guid, ByVal ROW_VERSION() As Byte) As DMS_ITEMRow
            Dim rowDMS_ITEMRow As DMS_ITEMRow = CType(Me.NewRow,DMS_ITEMRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FILENAME, SUBFOLDER, FILEDATE, FILESIZE, GROUP_ID, DOCUMENT_DATE, DATE_ENTERED, MD_GUID, DELETED, DMS_ITEM_GUID, ROW_VERSION}
            rowDMS_ITEMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDMS_ITEMRow)
            Return rowDMS_ITEMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByITEM_ID(ByVal ITEM_ID As Integer) As DMS_ITEMRow
            Return CType(Me.Rows.Find(New Object() {ITEM_ID}),DMS_ITEMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DMS_ITEMDataTable = CType(MyBase.Clone,DMS_ITEMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DMS_ITEMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnITEM_ID = MyBase.Columns("ITEM_ID")
            Me.columnFILENAME = MyBase.Columns("FILENAME")
            Me.columnSUBFOLDER = MyBase.Columns("SUBFOLDER")
            Me.columnFILEDATE = MyBase.Columns("FILEDATE")
            Me.columnFILESIZE = MyBase.Columns("FILESIZE")
            Me.columnGROUP_ID = MyBase.Columns("GROUP_ID")
            Me.columnDOCUMENT_DATE = MyBase.Columns("DOCUMENT_DATE")
            Me.columnDATE_ENTERED = MyBase.Columns("DATE_ENTERED")
            Me.columnMD_GUID = MyBase.Columns("MD_GUID")
            Me.columnDELETED = MyBase.Columns("DELETED")
            Me.columnDMS_ITEM_GUID = MyBase.Columns("DMS_ITEM_GUID")
            Me.columnROW_VERSION = MyBase.Columns("ROW_VERSION")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnITEM_ID = New Global.System.Data.DataColumn("ITEM_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITEM_ID)
            Me.columnFILENAME = New Global.System.Data.DataColumn("FILENAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFILENAME)
            Me.columnSUBFOLDER = New Global.System.Data.DataColumn("SUBFOLDER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBFOLDER)
            Me.columnFILEDATE = New Global.System.Data.DataColumn("FILEDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFILEDATE)
            Me.columnFILESIZE = New Global.System.Data.DataColumn("FILESIZE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFILESIZE)
            Me.columnGROUP_ID = New Global.System.Data.DataColumn("GROUP_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGROUP_ID)
            Me.columnDOCUMENT_DATE = New Global.System.Data.DataColumn("DOCUMENT_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOCUMENT_DATE)
            Me.columnDATE_ENTERED = New Global.System.Data.DataColumn("DATE_ENTERED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_ENTERED)
            Me.columnMD_GUID = New Global.System.Data.DataColumn("MD_GUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMD_GUID)
            Me.columnDELETED = New Global.System.Data.DataColumn("DELETED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELETED)
            Me.columnDMS_ITEM_GUID = New Global.System.Data.DataColumn("DMS_ITEM_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDMS_ITEM_GUID)
            Me.columnROW_VERSION = New Global.System.Data.DataColumn("ROW_VERSION", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROW_VERSION)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnITEM_ID}, true))
            Me.columnITEM_ID.AutoIncrement = true
            Me.columnITEM_ID.AutoIncrementSeed = -1
            Me.columnITEM_ID.AutoIncrementStep = -1
            Me.columnITEM_ID.AllowDBNull = false
            Me.columnITEM_ID.ReadOnly = true
            Me.columnITEM_ID.Unique = true
            Me.columnFILENAME.AllowDBNull = false
            Me.columnFILENAME.MaxLength = 20
            Me.columnSUBFOLDER.AllowDBNull = false
            Me.columnSUBFOLDER.MaxLength = 128
            Me.columnFILEDATE.AllowDBNull = false
            Me.columnFILESIZE.AllowDBNull = false
            Me.columnGROUP_ID.AllowDBNull = false
            Me.columnDATE_ENTERED.AllowDBNull = false
            Me.columnMD_GUID.AllowDBNull = false
            Me.columnMD_GUID.MaxLength = 38
            Me.columnDELETED.AllowDBNull = false
            Me.columnDMS_ITEM_GUID.AllowDBNull = false
            Me.columnROW_VERSION.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDMS_ITEMRow() As DMS_ITEMRow
            Return CType(Me.NewRow,DMS_ITEMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DMS_ITEMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DMS_ITEMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DMS_ITEMRowChangedEvent) Is Nothing) Then
                RaiseEvent DMS_ITEMRowChanged(Me, New DMS_ITEMRowChangeEvent(CType(e.Row,DMS_ITEMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DMS_ITEMRowChangingEvent) Is Nothing) Then
                RaiseEvent DMS_ITEMRowChanging(Me, New DMS_ITEMRowChangeEvent(CType(e.Row,DMS_ITEMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DMS_ITEMRowDeletedEvent) Is Nothing) Then
                RaiseEvent DMS_ITEMRowDeleted(Me, New DMS_ITEMRowChangeEvent(CType(e.Row,DMS_ITEMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DMS_ITEMRowDeletingEvent) Is Nothing) Then
                RaiseEvent DMS_ITEMRowDeleting(Me, New DMS_ITEMRowChangeEvent(CType(e.Row,DMS_ITEMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDMS_ITEMRow(ByVal row As DMS_ITEMRow)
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
            attribute2.FixedValue = "DMS_ITEMDataTable"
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
    Partial Public Class CM_PATIENTDataTable
        Inherits Global.System.Data.TypedTableBase(Of CM_PATIENTRow)
        
        Private columnPATIENT_ID As Global.System.Data.DataColumn
        
        Private columnUR_NO As Global.System.Data.DataColumn
        
        Private columnEXTERNAL_ID As Global.System.Data.DataColumn
        
        Private columnPAYER_ID As Global.System.Data.DataColumn
        
        Private columnORIGIN_CODE As Global.System.Data.DataColumn
        
        Private columnTITLE As Global.System.Data.DataColumn
        
        Private columnSALUTATION As Global.System.Data.DataColumn
        
        Private columnFIRST_NAME As Global.System.Data.DataColumn
        
        Private columnMIDDLE_NAME As Global.System.Data.DataColumn
        
        Private columnSURNAME As Global.System.Data.DataColumn
        
        Private columnKNOWN_AS As Global.System.Data.DataColumn
        
        Private columnATSI As Global.System.Data.DataColumn
        
        Private columnGENDER_CODE As Global.System.Data.DataColumn
        
        Private columnSEXUALITY_CODE As Global.System.Data.DataColumn
        
        Private columnMARITAL_STATUS_CODE As Global.System.Data.DataColumn
        
        Private columnOCCUPATION_ID As Global.System.Data.DataColumn
        
        Private columnSTATUS_CODE As Global.System.Data.DataColumn
        
        Private columnCOUNTRY_OF_BIRTH_ID As Global.System.Data.DataColumn
        
        Private columnDOB As Global.System.Data.DataColumn
        
        Private columnDECEASED_DATE As Global.System.Data.DataColumn
        
        Private columnPHONE_HOME As Global.System.Data.DataColumn
        
        Private columnPHONE_WORK As Global.System.Data.DataColumn
        
        Private columnPHONE_MOBILE As Global.System.Data.DataColumn
        
        Private columnFAX As Global.System.Data.DataColumn
        
        Private columnSTREET_LINE_1 As Global.System.Data.DataColumn
        
        Private columnSTREET_LINE_2 As Global.System.Data.DataColumn
        
        Private columnSTREET_LINE_3 As Global.System.Data.DataColumn
        
        Private columnCITY As Global.System.Data.DataColumn
        
        Private columnPOSTCODE As Global.System.Data.DataColumn
        
        Private columnP_STREET_LINE_1 As Global.System.Data.DataColumn
        
        Private columnP_STREET_LINE_2 As Global.System.Data.DataColumn
        
        Private columnP_STREET_LINE_3 As Global.System.Data.DataColumn
        
        Private columnP_CITY As Global.System.Data.DataColumn
        
        Private columnP_POSTCODE As Global.System.Data.DataColumn
        
        Private columnPREFERRED_DOCTOR As Global.System.Data.DataColumn
        
        Private columnCHART_NO As Global.System.Data.DataColumn
        
        Private columnCHART_NO_PERSONAL As Global.System.Data.DataColumn
        
        Private columnCHART_STATUS_CODE As Global.System.Data.DataColumn
        
        Private columnPENSION_NO As Global.System.Data.DataColumn
        
        Private columnPENSION_CODE As Global.System.Data.DataColumn
        
        Private columnPENSION_EXPIRY_DATE As Global.System.Data.DataColumn
        
        Private columnDVA_NO As Global.System.Data.DataColumn
        
        Private columnSAFETY_NET_NO As Global.System.Data.DataColumn
        
        Private columnREFERRING_DOCTOR As Global.System.Data.DataColumn
        
        Private columnREFERRING_DATE As Global.System.Data.DataColumn
        
        Private columnREFERRING_CODE As Global.System.Data.DataColumn
        
        Private columnINSURANCE_COMPANY_ID As Global.System.Data.DataColumn
        
        Private columnINSURANCE_NO As Global.System.Data.DataColumn
        
        Private columnINSURANCE_TYPE As Global.System.Data.DataColumn
        
        Private columnMEDICARE_NO As Global.System.Data.DataColumn
        
        Private columnMEDICARE_INDEX As Global.System.Data.DataColumn
        
        Private columnMEDICARE_EXPIRY_DATE As Global.System.Data.DataColumn
        
        Private columnPHARM_CODE_1 As Global.System.Data.DataColumn
        
        Private columnPHARM_CODE_2 As Global.System.Data.DataColumn
        
        Private columnRESEARCH As Global.System.Data.DataColumn
        
        Private columnDATE_HCC As Global.System.Data.DataColumn
        
        Private columnSTATEMENT_HOLD As Global.System.Data.DataColumn
        
        Private columnSTAMP_CREATED_USER_ID As Global.System.Data.DataColumn
        
        Private columnSTAMP_CREATED_DATETIME As Global.System.Data.DataColumn
        
        Private columnSTAMP_USER_ID As Global.System.Data.DataColumn
        
        Private columnSTAMP_ACTION_CODE As Global.System.Data.DataColumn
        
        Private columnSTAMP_DATETIME As Global.System.Data.DataColumn
        
        Private columnHEAD_OF_FAMILY_ID As Global.System.Data.DataColumn
        
        Private columnRECEIVE_SMS As Global.System.Data.DataColumn
        
        Private columnROW_VERSION As Global.System.Data.DataColumn
        
        Private columnDEFAULT_PHONE As Global.System.Data.DataColumn
        
        Private columnPREFERRED_DOCTOR_LOCATION As Global.System.Data.DataColumn
        
        Private columnINSURANCE_COMPANY_NAME As Global.System.Data.DataColumn
        
        Private columnDispensingFee As Global.System.Data.DataColumn
        
        Private columnDefaultIdType As Global.System.Data.DataColumn
        
        Private columnePRESCRIBING_TYPE As Global.System.Data.DataColumn
        
        Private columnIS_CTG_PBS_REGISTERED As Global.System.Data.DataColumn
        
        Private columnPREFERRED_CONTACT As Global.System.Data.DataColumn
        
        Private columnALIASSURNAME As Global.System.Data.DataColumn
        
        Private columnALIASFIRSTNAME As Global.System.Data.DataColumn
        
        Private columnPCEHR_UPLOAD_CONSENT As Global.System.Data.DataColumn
        
        Private columnPCEHR_STATUS_ID As Global.System.Data.DataColumn
        
        Private columnPCEHR_STATUS_LAST_CHECKED_DATE As Global.System.Data.DataColumn
        
        Private columnCOUNTRY_OF_BIRTH_ID2 As Global.System.Data.DataColumn
        
        Private columnYEAR_ARRIVAL As Global.System.Data.DataColumn
        
        Private columnINTERPRETER_REQUIRED As Global.System.Data.DataColumn
        
        Private columnPREFERRED_MAILING_ADDRESS As Global.System.Data.DataColumn
        
        Private columnCM_PATIENT_GUID As Global.System.Data.DataColumn
        
        Private columnTRANSGENDER As Global.System.Data.DataColumn
        
        Private columnMEDICARE_GENDER_CODE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CM_PATIENT"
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
        Public ReadOnly Property PATIENT_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPATIENT_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UR_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUR_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EXTERNAL_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTERNAL_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PAYER_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYER_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ORIGIN_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORIGIN_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TITLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTITLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SALUTATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALUTATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FIRST_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIRST_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MIDDLE_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMIDDLE_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SURNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSURNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KNOWN_ASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKNOWN_AS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ATSIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATSI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GENDER_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGENDER_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SEXUALITY_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEXUALITY_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MARITAL_STATUS_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMARITAL_STATUS_CODE
            End Get
        End Property
        
    End Class
    
End Class
