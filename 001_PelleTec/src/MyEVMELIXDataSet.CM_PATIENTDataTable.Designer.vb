Option Strict Off
Option Explicit On

Partial Public Class MyEVMELIXDataSet
    Inherits Global.System.Data.DataSet
    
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OCCUPATION_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOCCUPATION_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STATUS_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATUS_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COUNTRY_OF_BIRTH_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOUNTRY_OF_BIRTH_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DECEASED_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDECEASED_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHONE_HOMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHONE_HOME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHONE_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHONE_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHONE_MOBILEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHONE_MOBILE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STREET_LINE_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTREET_LINE_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STREET_LINE_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTREET_LINE_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STREET_LINE_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTREET_LINE_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POSTCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSTCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P_STREET_LINE_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_STREET_LINE_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P_STREET_LINE_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_STREET_LINE_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P_STREET_LINE_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_STREET_LINE_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P_CITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_CITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property P_POSTCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnP_POSTCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PREFERRED_DOCTORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREFERRED_DOCTOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CHART_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHART_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CHART_NO_PERSONALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHART_NO_PERSONAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CHART_STATUS_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHART_STATUS_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PENSION_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPENSION_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PENSION_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPENSION_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PENSION_EXPIRY_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPENSION_EXPIRY_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DVA_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDVA_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAFETY_NET_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAFETY_NET_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REFERRING_DOCTORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREFERRING_DOCTOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REFERRING_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREFERRING_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REFERRING_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREFERRING_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INSURANCE_COMPANY_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINSURANCE_COMPANY_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INSURANCE_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINSURANCE_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INSURANCE_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINSURANCE_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MEDICARE_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMEDICARE_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MEDICARE_INDEXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMEDICARE_INDEX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MEDICARE_EXPIRY_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMEDICARE_EXPIRY_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHARM_CODE_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHARM_CODE_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PHARM_CODE_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPHARM_CODE_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RESEARCHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESEARCH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATE_HCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_HCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STATEMENT_HOLDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATEMENT_HOLD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STAMP_CREATED_USER_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTAMP_CREATED_USER_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STAMP_CREATED_DATETIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTAMP_CREATED_DATETIME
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
        Public ReadOnly Property HEAD_OF_FAMILY_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHEAD_OF_FAMILY_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RECEIVE_SMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECEIVE_SMS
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
        Public ReadOnly Property DEFAULT_PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEFAULT_PHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PREFERRED_DOCTOR_LOCATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREFERRED_DOCTOR_LOCATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INSURANCE_COMPANY_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINSURANCE_COMPANY_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DispensingFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispensingFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DefaultIdTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultIdType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ePRESCRIBING_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnePRESCRIBING_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IS_CTG_PBS_REGISTEREDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIS_CTG_PBS_REGISTERED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PREFERRED_CONTACTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREFERRED_CONTACT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ALIASSURNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALIASSURNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ALIASFIRSTNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnALIASFIRSTNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCEHR_UPLOAD_CONSENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCEHR_UPLOAD_CONSENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCEHR_STATUS_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCEHR_STATUS_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCEHR_STATUS_LAST_CHECKED_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCEHR_STATUS_LAST_CHECKED_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COUNTRY_OF_BIRTH_ID2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOUNTRY_OF_BIRTH_ID2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YEAR_ARRIVALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYEAR_ARRIVAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INTERPRETER_REQUIREDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINTERPRETER_REQUIRED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PREFERRED_MAILING_ADDRESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREFERRED_MAILING_ADDRESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CM_PATIENT_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCM_PATIENT_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TRANSGENDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRANSGENDER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MEDICARE_GENDER_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMEDICARE_GENDER_CODE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CM_PATIENTRow
            Get
                Return CType(Me.Rows(index),CM_PATIENTRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CM_PATIENTRowChanging As CM_PATIENTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CM_PATIENTRowChanged As CM_PATIENTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CM_PATIENTRowDeleting As CM_PATIENTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CM_PATIENTRowDeleted As CM_PATIENTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCM_PATIENTRow(ByVal row As CM_PATIENTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCM_PATIENTRow( _
                    ByVal UR_NO As String,  _
                    ByVal EXTERNAL_ID As String,  _
                    ByVal PAYER_ID As Integer,  _
                    ByVal ORIGIN_CODE As String,  _
                    ByVal TITLE As String,  _
                    ByVal SALUTATION As String,  _
                    ByVal FIRST_NAME As String,  _
                    ByVal MIDDLE_NAME As String,  _
                    ByVal SURNAME As String,  _
                    ByVal KNOWN_AS As String,  _
                    ByVal ATSI As Short,  _
                    ByVal GENDER_CODE As String,  _
                    ByVal SEXUALITY_CODE As String,  _
                    ByVal MARITAL_STATUS_CODE As Integer,  _
                    ByVal OCCUPATION_ID As Integer,  _
                    ByVal STATUS_CODE As String,  _
                    ByVal COUNTRY_OF_BIRTH_ID As Integer,  _
                    ByVal DOB As Date,  _
                    ByVal DECEASED_DATE As Date,  _
                    ByVal PHONE_HOME As String,  _
                    ByVal PHONE_WORK As String,  _
                    ByVal PHONE_MOBILE As String,  _
                    ByVal FAX As String,  _
                    ByVal STREET_LINE_1 As String,  _
                    ByVal STREET_LINE_2 As String,  _
                    ByVal STREET_LINE_3 As String,  _
                    ByVal CITY As String,  _
                    ByVal POSTCODE As String,  _
                    ByVal P_STREET_LINE_1 As String,  _
                    ByVal P_STREET_LINE_2 As String,  _
                    ByVal P_STREET_LINE_3 As String,  _
                    ByVal P_CITY As String,  _
                    ByVal P_POSTCODE As String,  _
                    ByVal PREFERRED_DOCTOR As String,  _
                    ByVal CHART_NO As String,  _
                    ByVal CHART_NO_PERSONAL As String,  _
                    ByVal CHART_STATUS_CODE As String,  _
                    ByVal PENSION_NO As String,  _
                    ByVal PENSION_CODE As String,  _
                    ByVal PENSION_EXPIRY_DATE As Date,  _
                    ByVal DVA_NO As String,  _
                    ByVal SAFETY_NET_NO As String,  _
                    ByVal REFERRING_DOCTOR As String,  _
                    ByVal REFERRING_DATE As Date,  _
                    ByVal REFERRING_CODE As String,  _
                    ByVal INSURANCE_COMPANY_ID As Integer,  _
                    ByVal INSURANCE_NO As String,  _
                    ByVal INSURANCE_TYPE As Short,  _
                    ByVal MEDICARE_NO As String,  _
                    ByVal MEDICARE_INDEX As String,  _
                    ByVal MEDICARE_EXPIRY_DATE As Date,  _
                    ByVal PHARM_CODE_1 As Double,  _
                    ByVal PHARM_CODE_2 As Double,  _
                    ByVal RESEARCH As String,  _
                    ByVal DATE_HCC As Date,  _
                    ByVal STATEMENT_HOLD As Date,  _
                    ByVal STAMP_CREATED_USER_ID As Integer,  _
                    ByVal STAMP_CREATED_DATETIME As Date,  _
                    ByVal STAMP_USER_ID As Integer,  _
                    ByVal STAMP_ACTION_CODE As String,  _
                    ByVal STAMP_DATETIME As Date,  _
                    ByVal HEAD_OF_FAMILY_ID As Integer,  _
                    ByVal RECEIVE_SMS As Boolean,  _
                    ByVal ROW_VERSION() As Byte,  _
                    ByVal DEFAULT_PHONE As String,  _
                    ByVal PREFERRED_DOCTOR_LOCATION As String,  _
                    ByVal INSURANCE_COMPANY_NAME As String,  _
                    ByVal DispensingFee As Integer,  _
                    ByVal DefaultIdType As Integer,  _
                    ByVal ePRESCRIBING_TYPE As Short,  _
                    ByVal IS_CTG_PBS_REGISTERED As Boolean,  _
                    ByVal PREFERRED_CONTACT As Short,  _
                    ByVal ALIASSURNAME As String,  _
                    ByVal ALIASFIRSTNAME As String,  _
                    ByVal PCEHR_UPLOAD_CONSENT As Boolean,  _
                    ByVal PCEHR_STATUS_ID As Integer,  _
                    ByVal PCEHR_STATUS_LAST_CHECKED_DATE As Date,  _
                    ByVal COUNTRY_OF_BIRTH_ID2 As Integer,  _
                    ByVal YEAR_ARRIVAL As Integer,  _
                    ByVal INTERPRETER_REQUIRED As Boolean,  _
                    ByVal PREFERRED_MAILING_ADDRESS As String,  _
                    ByVal CM_PATIENT_GUID As System.Guid,  _
                    ByVal TRANSGENDER As Boolean,  _
                    ByVal MEDICARE_GENDER_CODE As String) As CM_PATIENTRow
            Dim rowCM_PATIENTRow As CM_PATIENTRow = CType(Me.NewRow,CM_PATIENTRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, UR_NO, EXTERNAL_ID, PAYER_ID, ORIGIN_CODE, TITLE, SALUTATION, FIRST_NAME, MIDDLE_NAME, SURNAME, KNOWN_AS, ATSI, GENDER_CODE, SEXUALITY_CODE, MARITAL_STATUS_CODE, OCCUPATION_ID, STATUS_CODE, COUNTRY_OF_BIRTH_ID, DOB, DECEASED_DATE, PHONE_HOME, PHONE_WORK, PHONE_MOBILE, FAX, STREET_LINE_1, STREET_LINE_2, STREET_LINE_3, CITY, POSTCODE, P_STREET_LINE_1, P_STREET_LINE_2, P_STREET_LINE_3, P_CITY, P_POSTCODE, PREFERRED_DOCTOR, CHART_NO, CHART_NO_PERSONAL, CHART_STATUS_CODE, PENSION_NO, PENSION_CODE, PENSION_EXPIRY_DATE, DVA_NO, SAFETY_NET_NO, REFERRING_DOCTOR, REFERRING_DATE, REFERRING_CODE, INSURANCE_COMPANY_ID, INSURANCE_NO, INSURANCE_TYPE, MEDICARE_NO, MEDICARE_INDEX, MEDICARE_EXPIRY_DATE, PHARM_CODE_1, PHARM_CODE_2, RESEARCH, DATE_HCC, STATEMENT_HOLD, STAMP_CREATED_USER_ID, STAMP_CREATED_DATETIME, STAMP_USER_ID, STAMP_ACTION_CODE, STAMP_DATETIME, HEAD_OF_FAMILY_ID, RECEIVE_SMS, ROW_VERSION, DEFAULT_PHONE, PREFERRED_DOCTOR_LOCATION, INSURANCE_COMPANY_NAME, DispensingFee, DefaultIdType, ePRESCRIBING_TYPE, IS_CTG_PBS_REGISTERED, PREFERRED_CONTACT, ALIASSURNAME, ALIASFIRSTNAME, PCEHR_UPLOAD_CONSENT, PCEHR_STATUS_ID, PCEHR_STATUS_LAST_CHECKED_DATE, COUNTRY_OF_BIRTH_ID2, YEAR_ARRIVAL, INTERPRETER_REQUIRED, PREFERRED_MAILING_ADDRESS, CM_PATIENT_GUID, TRANSGENDER, MEDICARE_GENDER_CODE}
            rowCM_PATIENTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCM_PATIENTRow)
            Return rowCM_PATIENTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPATIENT_ID(ByVal PATIENT_ID As Integer) As CM_PATIENTRow
            Return CType(Me.Rows.Find(New Object() {PATIENT_ID}),CM_PATIENTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CM_PATIENTDataTable = CType(MyBase.Clone,CM_PATIENTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CM_PATIENTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPATIENT_ID = MyBase.Columns("PATIENT_ID")
            Me.columnUR_NO = MyBase.Columns("UR_NO")
            Me.columnEXTERNAL_ID = MyBase.Columns("EXTERNAL_ID")
            Me.columnPAYER_ID = MyBase.Columns("PAYER_ID")
            Me.columnORIGIN_CODE = MyBase.Columns("ORIGIN_CODE")
            Me.columnTITLE = MyBase.Columns("TITLE")
            Me.columnSALUTATION = MyBase.Columns("SALUTATION")
            Me.columnFIRST_NAME = MyBase.Columns("FIRST_NAME")
            Me.columnMIDDLE_NAME = MyBase.Columns("MIDDLE_NAME")
            Me.columnSURNAME = MyBase.Columns("SURNAME")
            Me.columnKNOWN_AS = MyBase.Columns("KNOWN_AS")
            Me.columnATSI = MyBase.Columns("ATSI")
            Me.columnGENDER_CODE = MyBase.Columns("GENDER_CODE")
            Me.columnSEXUALITY_CODE = MyBase.Columns("SEXUALITY_CODE")
            Me.columnMARITAL_STATUS_CODE = MyBase.Columns("MARITAL_STATUS_CODE")
            Me.columnOCCUPATION_ID = MyBase.Columns("OCCUPATION_ID")
            Me.columnSTATUS_CODE = MyBase.Columns("STATUS_CODE")
            Me.columnCOUNTRY_OF_BIRTH_ID = MyBase.Columns("COUNTRY_OF_BIRTH_ID")
            Me.columnDOB = MyBase.Columns("DOB")
            Me.columnDECEASED_DATE = MyBase.Columns("DECEASED_DATE")
            Me.columnPHONE_HOME = MyBase.Columns("PHONE_HOME")
            Me.columnPHONE_WORK = MyBase.Columns("PHONE_WORK")
            Me.columnPHONE_MOBILE = MyBase.Columns("PHONE_MOBILE")
            Me.columnFAX = MyBase.Columns("FAX")
            Me.columnSTREET_LINE_1 = MyBase.Columns("STREET_LINE_1")
            Me.columnSTREET_LINE_2 = MyBase.Columns("STREET_LINE_2")
            Me.columnSTREET_LINE_3 = MyBase.Columns("STREET_LINE_3")
            Me.columnCITY = MyBase.Columns("CITY")
            Me.columnPOSTCODE = MyBase.Columns("POSTCODE")
            Me.columnP_STREET_LINE_1 = MyBase.Columns("P_STREET_LINE_1")
            Me.columnP_STREET_LINE_2 = MyBase.Columns("P_STREET_LINE_2")
            Me.columnP_STREET_LINE_3 = MyBase.Columns("P_STREET_LINE_3")
            Me.columnP_CITY = MyBase.Columns("P_CITY")
            Me.columnP_POSTCODE = MyBase.Columns("P_POSTCODE")
            Me.columnPREFERRED_DOCTOR = MyBase.Columns("PREFERRED_DOCTOR")
            Me.columnCHART_NO = MyBase.Columns("CHART_NO")
            Me.columnCHART_NO_PERSONAL = MyBase.Columns("CHART_NO_PERSONAL")
            Me.columnCHART_STATUS_CODE = MyBase.Columns("CHART_STATUS_CODE")
            Me.columnPENSION_NO = MyBase.Columns("PENSION_NO")
            Me.columnPENSION_CODE = MyBase.Columns("PENSION_CODE")
            Me.columnPENSION_EXPIRY_DATE = MyBase.Columns("PENSION_EXPIRY_DATE")
            Me.columnDVA_NO = MyBase.Columns("DVA_NO")
            Me.columnSAFETY_NET_NO = MyBase.Columns("SAFETY_NET_NO")
            Me.columnREFERRING_DOCTOR = MyBase.Columns("REFERRING_DOCTOR")
            Me.columnREFERRING_DATE = MyBase.Columns("REFERRING_DATE")
            Me.columnREFERRING_CODE = MyBase.Columns("REFERRING_CODE")
            Me.columnINSURANCE_COMPANY_ID = MyBase.Columns("INSURANCE_COMPANY_ID")
            Me.columnINSURANCE_NO = MyBase.Columns("INSURANCE_NO")
            Me.columnINSURANCE_TYPE = MyBase.Columns("INSURANCE_TYPE")
            Me.columnMEDICARE_NO = MyBase.Columns("MEDICARE_NO")
            Me.columnMEDICARE_INDEX = MyBase.Columns("MEDICARE_INDEX")
            Me.columnMEDICARE_EXPIRY_DATE = MyBase.Columns("MEDICARE_EXPIRY_DATE")
            Me.columnPHARM_CODE_1 = MyBase.Columns("PHARM_CODE_1")
            Me.columnPHARM_CODE_2 = MyBase.Columns("PHARM_CODE_2")
            Me.columnRESEARCH = MyBase.Columns("RESEARCH")
            Me.columnDATE_HCC = MyBase.Columns("DATE_HCC")
            Me.columnSTATEMENT_HOLD = MyBase.Columns("STATEMENT_HOLD")
            Me.columnSTAMP_CREATED_USER_ID = MyBase.Columns("STAMP_CREATED_USER_ID")
            Me.columnSTAMP_CREATED_DATETIME = MyBase.Columns("STAMP_CREATED_DATETIME")
            Me.columnSTAMP_USER_ID = MyBase.Columns("STAMP_USER_ID")
            Me.columnSTAMP_ACTION_CODE = MyBase.Columns("STAMP_ACTION_CODE")
            Me.columnSTAMP_DATETIME = MyBase.Columns("STAMP_DATETIME")
            Me.columnHEAD_OF_FAMILY_ID = MyBase.Columns("HEAD_OF_FAMILY_ID")
            Me.columnRECEIVE_SMS = MyBase.Columns("RECEIVE_SMS")
            Me.columnROW_VERSION = MyBase.Columns("ROW_VERSION")
            Me.columnDEFAULT_PHONE = MyBase.Columns("DEFAULT_PHONE")
            Me.columnPREFERRED_DOCTOR_LOCATION = MyBase.Columns("PREFERRED_DOCTOR_LOCATION")
            Me.columnINSURANCE_COMPANY_NAME = MyBase.Columns("INSURANCE_COMPANY_NAME")
            Me.columnDispensingFee = MyBase.Columns("DispensingFee")
            Me.columnDefaultIdType = MyBase.Columns("DefaultIdType")
            Me.columnePRESCRIBING_TYPE = MyBase.Columns("ePRESCRIBING_TYPE")
            Me.columnIS_CTG_PBS_REGISTERED = MyBase.Columns("IS_CTG_PBS_REGISTERED")
            Me.columnPREFERRED_CONTACT = MyBase.Columns("PREFERRED_CONTACT")
            Me.columnALIASSURNAME = MyBase.Columns("ALIASSURNAME")
            Me.columnALIASFIRSTNAME = MyBase.Columns("ALIASFIRSTNAME")
            Me.columnPCEHR_UPLOAD_CONSENT = MyBase.Columns("PCEHR_UPLOAD_CONSENT")
            Me.columnPCEHR_STATUS_ID = MyBase.Columns("PCEHR_STATUS_ID")
            Me.columnPCEHR_STATUS_LAST_CHECKED_DATE = MyBase.Columns("PCEHR_STATUS_LAST_CHECKED_DATE")
            Me.columnCOUNTRY_OF_BIRTH_ID2 = MyBase.Columns("COUNTRY_OF_BIRTH_ID2")
            Me.columnYEAR_ARRIVAL = MyBase.Columns("YEAR_ARRIVAL")
            Me.columnINTERPRETER_REQUIRED = MyBase.Columns("INTERPRETER_REQUIRED")
            Me.columnPREFERRED_MAILING_ADDRESS = MyBase.Columns("PREFERRED_MAILING_ADDRESS")
            Me.columnCM_PATIENT_GUID = MyBase.Columns("CM_PATIENT_GUID")
            Me.columnTRANSGENDER = MyBase.Columns("TRANSGENDER")
            Me.columnMEDICARE_GENDER_CODE = MyBase.Columns("MEDICARE_GENDER_CODE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPATIENT_ID = New Global.System.Data.DataColumn("PATIENT_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPATIENT_ID)
            Me.columnUR_NO = New Global.System.Data.DataColumn("UR_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUR_NO)
            Me.columnEXTERNAL_ID = New Global.System.Data.DataColumn("EXTERNAL_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTERNAL_ID)
            Me.columnPAYER_ID = New Global.System.Data.DataColumn("PAYER_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYER_ID)
            Me.columnORIGIN_CODE = New Global.System.Data.DataColumn("ORIGIN_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORIGIN_CODE)
            Me.columnTITLE = New Global.System.Data.DataColumn("TITLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTITLE)
            Me.columnSALUTATION = New Global.System.Data.DataColumn("SALUTATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALUTATION)
            Me.columnFIRST_NAME = New Global.System.Data.DataColumn("FIRST_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIRST_NAME)
            Me.columnMIDDLE_NAME = New Global.System.Data.DataColumn("MIDDLE_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMIDDLE_NAME)
            Me.columnSURNAME = New Global.System.Data.DataColumn("SURNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSURNAME)
            Me.columnKNOWN_AS = New Global.System.Data.DataColumn("KNOWN_AS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKNOWN_AS)
            Me.columnATSI = New Global.System.Data.DataColumn("ATSI", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATSI)
            Me.columnGENDER_CODE = New Global.System.Data.DataColumn("GENDER_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGENDER_CODE)
            Me.columnSEXUALITY_CODE = New Global.System.Data.DataColumn("SEXUALITY_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEXUALITY_CODE)
            Me.columnMARITAL_STATUS_CODE = New Global.System.Data.DataColumn("MARITAL_STATUS_CODE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARITAL_STATUS_CODE)
            Me.columnOCCUPATION_ID = New Global.System.Data.DataColumn("OCCUPATION_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOCCUPATION_ID)
            Me.columnSTATUS_CODE = New Global.System.Data.DataColumn("STATUS_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS_CODE)
            Me.columnCOUNTRY_OF_BIRTH_ID = New Global.System.Data.DataColumn("COUNTRY_OF_BIRTH_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTRY_OF_BIRTH_ID)
            Me.columnDOB = New Global.System.Data.DataColumn("DOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOB)
            Me.columnDECEASED_DATE = New Global.System.Data.DataColumn("DECEASED_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDECEASED_DATE)
            Me.columnPHONE_HOME = New Global.System.Data.DataColumn("PHONE_HOME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHONE_HOME)
            Me.columnPHONE_WORK = New Global.System.Data.DataColumn("PHONE_WORK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHONE_WORK)
            Me.columnPHONE_MOBILE = New Global.System.Data.DataColumn("PHONE_MOBILE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHONE_MOBILE)
            Me.columnFAX = New Global.System.Data.DataColumn("FAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX)
            Me.columnSTREET_LINE_1 = New Global.System.Data.DataColumn("STREET_LINE_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTREET_LINE_1)
            Me.columnSTREET_LINE_2 = New Global.System.Data.DataColumn("STREET_LINE_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTREET_LINE_2)
            Me.columnSTREET_LINE_3 = New Global.System.Data.DataColumn("STREET_LINE_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTREET_LINE_3)
            Me.columnCITY = New Global.System.Data.DataColumn("CITY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCITY)
            Me.columnPOSTCODE = New Global.System.Data.DataColumn("POSTCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSTCODE)
            Me.columnP_STREET_LINE_1 = New Global.System.Data.DataColumn("P_STREET_LINE_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_STREET_LINE_1)
            Me.columnP_STREET_LINE_2 = New Global.System.Data.DataColumn("P_STREET_LINE_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_STREET_LINE_2)
            Me.columnP_STREET_LINE_3 = New Global.System.Data.DataColumn("P_STREET_LINE_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_STREET_LINE_3)
            Me.columnP_CITY = New Global.System.Data.DataColumn("P_CITY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_CITY)
            Me.columnP_POSTCODE = New Global.System.Data.DataColumn("P_POSTCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnP_POSTCODE)
            Me.columnPREFERRED_DOCTOR = New Global.System.Data.DataColumn("PREFERRED_DOCTOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREFERRED_DOCTOR)
            Me.columnCHART_NO = New Global.System.Data.DataColumn("CHART_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHART_NO)
            Me.columnCHART_NO_PERSONAL = New Global.System.Data.DataColumn("CHART_NO_PERSONAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHART_NO_PERSONAL)
            Me.columnCHART_STATUS_CODE = New Global.System.Data.DataColumn("CHART_STATUS_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHART_STATUS_CODE)
            Me.columnPENSION_NO = New Global.System.Data.DataColumn("PENSION_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPENSION_NO)
            Me.columnPENSION_CODE = New Global.System.Data.DataColumn("PENSION_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPENSION_CODE)
            Me.columnPENSION_EXPIRY_DATE = New Global.System.Data.DataColumn("PENSION_EXPIRY_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPENSION_EXPIRY_DATE)
            Me.columnDVA_NO = New Global.System.Data.DataColumn("DVA_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDVA_NO)
            Me.columnSAFETY_NET_NO = New Global.System.Data.DataColumn("SAFETY_NET_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAFETY_NET_NO)
            Me.columnREFERRING_DOCTOR = New Global.System.Data.DataColumn("REFERRING_DOCTOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREFERRING_DOCTOR)
            Me.columnREFERRING_DATE = New Global.System.Data.DataColumn("REFERRING_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREFERRING_DATE)
            Me.columnREFERRING_CODE = New Global.System.Data.DataColumn("REFERRING_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREFERRING_CODE)
            Me.columnINSURANCE_COMPANY_ID = New Global.System.Data.DataColumn("INSURANCE_COMPANY_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINSURANCE_COMPANY_ID)
            Me.columnINSURANCE_NO = New Global.System.Data.DataColumn("INSURANCE_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINSURANCE_NO)
            Me.columnINSURANCE_TYPE = New Global.System.Data.DataColumn("INSURANCE_TYPE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINSURANCE_TYPE)
            Me.columnMEDICARE_NO = New Global.System.Data.DataColumn("MEDICARE_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEDICARE_NO)
            Me.columnMEDICARE_INDEX = New Global.System.Data.DataColumn("MEDICARE_INDEX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEDICARE_INDEX)
            Me.columnMEDICARE_EXPIRY_DATE = New Global.System.Data.DataColumn("MEDICARE_EXPIRY_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEDICARE_EXPIRY_DATE)
            Me.columnPHARM_CODE_1 = New Global.System.Data.DataColumn("PHARM_CODE_1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHARM_CODE_1)
            Me.columnPHARM_CODE_2 = New Global.System.Data.DataColumn("PHARM_CODE_2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPHARM_CODE_2)
            Me.columnRESEARCH = New Global.System.Data.DataColumn("RESEARCH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESEARCH)
            Me.columnDATE_HCC = New Global.System.Data.DataColumn("DATE_HCC", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_HCC)
            Me.columnSTATEMENT_HOLD = New Global.System.Data.DataColumn("STATEMENT_HOLD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATEMENT_HOLD)
            Me.columnSTAMP_CREATED_USER_ID = New Global.System.Data.DataColumn("STAMP_CREATED_USER_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTAMP_CREATED_USER_ID)
            Me.columnSTAMP_CREATED_DATETIME = New Global.System.Data.DataColumn("STAMP_CREATED_DATETIME", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTAMP_CREATED_DATETIME)
            Me.columnSTAMP_USER_ID = New Global.System.Data.DataColumn("STAMP_USER_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTAMP_USER_ID)
            Me.columnSTAMP_ACTION_CODE = New Global.System.Data.DataColumn("STAMP_ACTION_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTAMP_ACTION_CODE)
            Me.columnSTAMP_DATETIME = New Global.System.Data.DataColumn("STAMP_DATETIME", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTAMP_DATETIME)
            Me.columnHEAD_OF_FAMILY_ID = New Global.System.Data.DataColumn("HEAD_OF_FAMILY_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEAD_OF_FAMILY_ID)
            Me.columnRECEIVE_SMS = New Global.System.Data.DataColumn("RECEIVE_SMS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECEIVE_SMS)
            Me.columnROW_VERSION = New Global.System.Data.DataColumn("ROW_VERSION", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROW_VERSION)
            Me.columnDEFAULT_PHONE = New Global.System.Data.DataColumn("DEFAULT_PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEFAULT_PHONE)
            Me.columnPREFERRED_DOCTOR_LOCATION = New Global.System.Data.DataColumn("PREFERRED_DOCTOR_LOCATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREFERRED_DOCTOR_LOCATION)
            Me.columnINSURANCE_COMPANY_NAME = New Global.System.Data.DataColumn("INSURANCE_COMPANY_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINSURANCE_COMPANY_NAME)
            Me.columnDispensingFee = New Global.System.Data.DataColumn("DispensingFee", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispensingFee)
            Me.columnDefaultIdType = New Global.System.Data.DataColumn("DefaultIdType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultIdType)
            Me.columnePRESCRIBING_TYPE = New Global.System.Data.DataColumn("ePRESCRIBING_TYPE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnePRESCRIBING_TYPE)
            Me.columnIS_CTG_PBS_REGISTERED = New Global.System.Data.DataColumn("IS_CTG_PBS_REGISTERED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIS_CTG_PBS_REGISTERED)
            Me.columnPREFERRED_CONTACT = New Global.System.Data.DataColumn("PREFERRED_CONTACT", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREFERRED_CONTACT)
            Me.columnALIASSURNAME = New Global.System.Data.DataColumn("ALIASSURNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALIASSURNAME)
            Me.columnALIASFIRSTNAME = New Global.System.Data.DataColumn("ALIASFIRSTNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALIASFIRSTNAME)
            Me.columnPCEHR_UPLOAD_CONSENT = New Global.System.Data.DataColumn("PCEHR_UPLOAD_CONSENT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCEHR_UPLOAD_CONSENT)
            Me.columnPCEHR_STATUS_ID = New Global.System.Data.DataColumn("PCEHR_STATUS_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCEHR_STATUS_ID)
            Me.columnPCEHR_STATUS_LAST_CHECKED_DATE = New Global.System.Data.DataColumn("PCEHR_STATUS_LAST_CHECKED_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCEHR_STATUS_LAST_CHECKED_DATE)
            Me.columnCOUNTRY_OF_BIRTH_ID2 = New Global.System.Data.DataColumn("COUNTRY_OF_BIRTH_ID2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTRY_OF_BIRTH_ID2)
            Me.columnYEAR_ARRIVAL = New Global.System.Data.DataColumn("YEAR_ARRIVAL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYEAR_ARRIVAL)
            Me.columnINTERPRETER_REQUIRED = New Global.System.Data.DataColumn("INTERPRETER_REQUIRED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINTERPRETER_REQUIRED)
            Me.columnPREFERRED_MAILING_ADDRESS = New Global.System.Data.DataColumn("PREFERRED_MAILING_ADDRESS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREFERRED_MAILING_ADDRESS)
            Me.columnCM_PATIENT_GUID = New Global.System.Data.DataColumn("CM_PATIENT_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCM_PATIENT_GUID)
            Me.columnTRANSGENDER = New Global.System.Data.DataColumn("TRANSGENDER", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRANSGENDER)
            Me.columnMEDICARE_GENDER_CODE = New Global.System.Data.DataColumn("MEDICARE_GENDER_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEDICARE_GENDER_CODE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPATIENT_ID}, true))
            Me.columnPATIENT_ID.AutoIncrement = true
            Me.columnPATIENT_ID.AutoIncrementSeed = -1
            Me.columnPATIENT_ID.AutoIncrementStep = -1
            Me.columnPATIENT_ID.AllowDBNull = false
            Me.columnPATIENT_ID.ReadOnly = true
            Me.columnPATIENT_ID.Unique = true
            Me.columnUR_NO.MaxLength = 9
            Me.columnEXTERNAL_ID.MaxLength = 9
            Me.columnORIGIN_CODE.MaxLength = 1
            Me.columnTITLE.MaxLength = 10
            Me.columnSALUTATION.MaxLength = 50
            Me.columnFIRST_NAME.MaxLength = 40
            Me.columnMIDDLE_NAME.MaxLength = 40
            Me.columnSURNAME.MaxLength = 40
            Me.columnKNOWN_AS.MaxLength = 40
            Me.columnATSI.AllowDBNull = false
            Me.columnGENDER_CODE.AllowDBNull = false
            Me.columnGENDER_CODE.MaxLength = 1
            Me.columnSEXUALITY_CODE.MaxLength = 1
            Me.columnSTATUS_CODE.AllowDBNull = false
            Me.columnSTATUS_CODE.MaxLength = 1
            Me.columnPHONE_HOME.MaxLength = 17
            Me.columnPHONE_WORK.MaxLength = 17
            Me.columnPHONE_MOBILE.MaxLength = 17
            Me.columnFAX.MaxLength = 17
            Me.columnSTREET_LINE_1.MaxLength = 50
            Me.columnSTREET_LINE_2.MaxLength = 50
            Me.columnSTREET_LINE_3.MaxLength = 50
            Me.columnCITY.MaxLength = 60
            Me.columnPOSTCODE.MaxLength = 20
            Me.columnP_STREET_LINE_1.MaxLength = 50
            Me.columnP_STREET_LINE_2.MaxLength = 50
            Me.columnP_STREET_LINE_3.MaxLength = 50
            Me.columnP_CITY.MaxLength = 60
            Me.columnP_POSTCODE.MaxLength = 20
            Me.columnPREFERRED_DOCTOR.MaxLength = 50
            Me.columnCHART_NO.MaxLength = 10
            Me.columnCHART_NO_PERSONAL.MaxLength = 2
            Me.columnCHART_STATUS_CODE.MaxLength = 1
            Me.columnPENSION_NO.MaxLength = 15
            Me.columnPENSION_CODE.MaxLength = 1
            Me.columnDVA_NO.MaxLength = 20
            Me.columnSAFETY_NET_NO.MaxLength = 14
            Me.columnREFERRING_DOCTOR.MaxLength = 50
            Me.columnREFERRING_CODE.MaxLength = 2
            Me.columnINSURANCE_NO.MaxLength = 50
            Me.columnMEDICARE_NO.MaxLength = 13
            Me.columnMEDICARE_INDEX.MaxLength = 1
            Me.columnRESEARCH.MaxLength = 2
            Me.columnSTAMP_CREATED_DATETIME.AllowDBNull = false
            Me.columnSTAMP_USER_ID.AllowDBNull = false
            Me.columnSTAMP_ACTION_CODE.AllowDBNull = false
            Me.columnSTAMP_ACTION_CODE.MaxLength = 1
            Me.columnSTAMP_DATETIME.AllowDBNull = false
            Me.columnRECEIVE_SMS.AllowDBNull = false
            Me.columnROW_VERSION.ReadOnly = true
            Me.columnDEFAULT_PHONE.MaxLength = 1
            Me.columnPREFERRED_DOCTOR_LOCATION.MaxLength = 7
            Me.columnINSURANCE_COMPANY_NAME.MaxLength = 50
            Me.columnALIASSURNAME.MaxLength = 40
            Me.columnALIASFIRSTNAME.MaxLength = 40
            Me.columnPCEHR_UPLOAD_CONSENT.AllowDBNull = false
            Me.columnINTERPRETER_REQUIRED.AllowDBNull = false
            Me.columnPREFERRED_MAILING_ADDRESS.AllowDBNull = false
            Me.columnPREFERRED_MAILING_ADDRESS.MaxLength = 1
            Me.columnCM_PATIENT_GUID.AllowDBNull = false
            Me.columnTRANSGENDER.AllowDBNull = false
            Me.columnMEDICARE_GENDER_CODE.AllowDBNull = false
            Me.columnMEDICARE_GENDER_CODE.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCM_PATIENTRow() As CM_PATIENTRow
            Return CType(Me.NewRow,CM_PATIENTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CM_PATIENTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CM_PATIENTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CM_PATIENTRowChangedEvent) Is Nothing) Then
                RaiseEvent CM_PATIENTRowChanged(Me, New CM_PATIENTRowChangeEvent(CType(e.Row,CM_PATIENTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CM_PATIENTRowChangingEvent) Is Nothing) Then
                RaiseEvent CM_PATIENTRowChanging(Me, New CM_PATIENTRowChangeEvent(CType(e.Row,CM_PATIENTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CM_PATIENTRowDeletedEvent) Is Nothing) Then
                RaiseEvent CM_PATIENTRowDeleted(Me, New CM_PATIENTRowChangeEvent(CType(e.Row,CM_PATIENTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CM_PATIENTRowDeletingEvent) Is Nothing) Then
                RaiseEvent CM_PATIENTRowDeleting(Me, New CM_PATIENTRowChangeEvent(CType(e.Row,CM_PATIENTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCM_PATIENTRow(ByVal row As CM_PATIENTRow)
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
            attribute2.FixedValue = "CM_PATIENTDataTable"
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
