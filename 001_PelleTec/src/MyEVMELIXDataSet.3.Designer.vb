Option Strict Off
Option Explicit On

Partial Public Class MyEVMELIXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CM_PATIENTDataTable
        Inherits Global.System.Data.TypedTableBase(Of CM_PATIENTRow)
        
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
        
    End Class
    
End Class
