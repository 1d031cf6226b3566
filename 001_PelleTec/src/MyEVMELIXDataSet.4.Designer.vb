Option Strict Off
Option Explicit On

Partial Public Class MyEVMELIXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CM_PATIENTDataTable
        Inherits Global.System.Data.TypedTableBase(Of CM_PATIENTRow)
        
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
