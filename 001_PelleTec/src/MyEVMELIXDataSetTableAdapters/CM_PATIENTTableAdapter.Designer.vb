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
    Public Class CM_PATIENTTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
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
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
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
            tableMapping.DataSetTable = "CM_PATIENT"
            tableMapping.ColumnMappings.Add("PATIENT_ID", "PATIENT_ID")
            tableMapping.ColumnMappings.Add("UR_NO", "UR_NO")
            tableMapping.ColumnMappings.Add("EXTERNAL_ID", "EXTERNAL_ID")
            tableMapping.ColumnMappings.Add("PAYER_ID", "PAYER_ID")
            tableMapping.ColumnMappings.Add("ORIGIN_CODE", "ORIGIN_CODE")
            tableMapping.ColumnMappings.Add("TITLE", "TITLE")
            tableMapping.ColumnMappings.Add("SALUTATION", "SALUTATION")
            tableMapping.ColumnMappings.Add("FIRST_NAME", "FIRST_NAME")
            tableMapping.ColumnMappings.Add("MIDDLE_NAME", "MIDDLE_NAME")
            tableMapping.ColumnMappings.Add("SURNAME", "SURNAME")
            tableMapping.ColumnMappings.Add("KNOWN_AS", "KNOWN_AS")
            tableMapping.ColumnMappings.Add("ATSI", "ATSI")
            tableMapping.ColumnMappings.Add("GENDER_CODE", "GENDER_CODE")
            tableMapping.ColumnMappings.Add("SEXUALITY_CODE", "SEXUALITY_CODE")
            tableMapping.ColumnMappings.Add("MARITAL_STATUS_CODE", "MARITAL_STATUS_CODE")
            tableMapping.ColumnMappings.Add("OCCUPATION_ID", "OCCUPATION_ID")
            tableMapping.ColumnMappings.Add("STATUS_CODE", "STATUS_CODE")
            tableMapping.ColumnMappings.Add("COUNTRY_OF_BIRTH_ID", "COUNTRY_OF_BIRTH_ID")
            tableMapping.ColumnMappings.Add("DOB", "DOB")
            tableMapping.ColumnMappings.Add("DECEASED_DATE", "DECEASED_DATE")
            tableMapping.ColumnMappings.Add("PHONE_HOME", "PHONE_HOME")
            tableMapping.ColumnMappings.Add("PHONE_WORK", "PHONE_WORK")
            tableMapping.ColumnMappings.Add("PHONE_MOBILE", "PHONE_MOBILE")
            tableMapping.ColumnMappings.Add("FAX", "FAX")
            tableMapping.ColumnMappings.Add("STREET_LINE_1", "STREET_LINE_1")
            tableMapping.ColumnMappings.Add("STREET_LINE_2", "STREET_LINE_2")
            tableMapping.ColumnMappings.Add("STREET_LINE_3", "STREET_LINE_3")
            tableMapping.ColumnMappings.Add("CITY", "CITY")
            tableMapping.ColumnMappings.Add("POSTCODE", "POSTCODE")
            tableMapping.ColumnMappings.Add("P_STREET_LINE_1", "P_STREET_LINE_1")
            tableMapping.ColumnMappings.Add("P_STREET_LINE_2", "P_STREET_LINE_2")
            tableMapping.ColumnMappings.Add("P_STREET_LINE_3", "P_STREET_LINE_3")
            tableMapping.ColumnMappings.Add("P_CITY", "P_CITY")
            tableMapping.ColumnMappings.Add("P_POSTCODE", "P_POSTCODE")
            tableMapping.ColumnMappings.Add("PREFERRED_DOCTOR", "PREFERRED_DOCTOR")
            tableMapping.ColumnMappings.Add("CHART_NO", "CHART_NO")
            tableMapping.ColumnMappings.Add("CHART_NO_PERSONAL", "CHART_NO_PERSONAL")
            tableMapping.ColumnMappings.Add("CHART_STATUS_CODE", "CHART_STATUS_CODE")
            tableMapping.ColumnMappings.Add("PENSION_NO", "PENSION_NO")
            tableMapping.ColumnMappings.Add("PENSION_CODE", "PENSION_CODE")
            tableMapping.ColumnMappings.Add("PENSION_EXPIRY_DATE", "PENSION_EXPIRY_DATE")
            tableMapping.ColumnMappings.Add("DVA_NO", "DVA_NO")
            tableMapping.ColumnMappings.Add("SAFETY_NET_NO", "SAFETY_NET_NO")
            tableMapping.ColumnMappings.Add("REFERRING_DOCTOR", "REFERRING_DOCTOR")
            tableMapping.ColumnMappings.Add("REFERRING_DATE", "REFERRING_DATE")
            tableMapping.ColumnMappings.Add("REFERRING_CODE", "REFERRING_CODE")
            tableMapping.ColumnMappings.Add("INSURANCE_COMPANY_ID", "INSURANCE_COMPANY_ID")
            tableMapping.ColumnMappings.Add("INSURANCE_NO", "INSURANCE_NO")
            tableMapping.ColumnMappings.Add("INSURANCE_TYPE", "INSURANCE_TYPE")
            tableMapping.ColumnMappings.Add("MEDICARE_NO", "MEDICARE_NO")
            tableMapping.ColumnMappings.Add("MEDICARE_INDEX", "MEDICARE_INDEX")
            tableMapping.ColumnMappings.Add("MEDICARE_EXPIRY_DATE", "MEDICARE_EXPIRY_DATE")
            tableMapping.ColumnMappings.Add("PHARM_CODE_1", "PHARM_CODE_1")
            tableMapping.ColumnMappings.Add("PHARM_CODE_2", "PHARM_CODE_2")
            tableMapping.ColumnMappings.Add("RESEARCH", "RESEARCH")
            tableMapping.ColumnMappings.Add("DATE_HCC", "DATE_HCC")
            tableMapping.ColumnMappings.Add("STATEMENT_HOLD", "STATEMENT_HOLD")
            tableMapping.ColumnMappings.Add("STAMP_CREATED_USER_ID", "STAMP_CREATED_USER_ID")
            tableMapping.ColumnMappings.Add("STAMP_CREATED_DATETIME", "STAMP_CREATED_DATETIME")
            tableMapping.ColumnMappings.Add("STAMP_USER_ID", "STAMP_USER_ID")
            tableMapping.ColumnMappings.Add("STAMP_ACTION_CODE", "STAMP_ACTION_CODE")
            tableMapping.ColumnMappings.Add("STAMP_DATETIME", "STAMP_DATETIME")
            tableMapping.ColumnMappings.Add("HEAD_OF_FAMILY_ID", "HEAD_OF_FAMILY_ID")
            tableMapping.ColumnMappings.Add("RECEIVE_SMS", "RECEIVE_SMS")
            tableMapping.ColumnMappings.Add("ROW_VERSION", "ROW_VERSION")
            tableMapping.ColumnMappings.Add("DEFAULT_PHONE", "DEFAULT_PHONE")
            tableMapping.ColumnMappings.Add("PREFERRED_DOCTOR_LOCATION", "PREFERRED_DOCTOR_LOCATION")
            tableMapping.ColumnMappings.Add("INSURANCE_COMPANY_NAME", "INSURANCE_COMPANY_NAME")
            tableMapping.ColumnMappings.Add("DispensingFee", "DispensingFee")
            tableMapping.ColumnMappings.Add("DefaultIdType", "DefaultIdType")
            tableMapping.ColumnMappings.Add("ePRESCRIBING_TYPE", "ePRESCRIBING_TYPE")
            tableMapping.ColumnMappings.Add("IS_CTG_PBS_REGISTERED", "IS_CTG_PBS_REGISTERED")
            tableMapping.ColumnMappings.Add("PREFERRED_CONTACT", "PREFERRED_CONTACT")
            tableMapping.ColumnMappings.Add("ALIASSURNAME", "ALIASSURNAME")
            tableMapping.ColumnMappings.Add("ALIASFIRSTNAME", "ALIASFIRSTNAME")
            tableMapping.ColumnMappings.Add("PCEHR_UPLOAD_CONSENT", "PCEHR_UPLOAD_CONSENT")
            tableMapping.ColumnMappings.Add("PCEHR_STATUS_ID", "PCEHR_STATUS_ID")
            tableMapping.ColumnMappings.Add("PCEHR_STATUS_LAST_CHECKED_DATE", "PCEHR_STATUS_LAST_CHECKED_DATE")
            tableMapping.ColumnMappings.Add("COUNTRY_OF_BIRTH_ID2", "COUNTRY_OF_BIRTH_ID2")
            tableMapping.ColumnMappings.Add("YEAR_ARRIVAL", "YEAR_ARRIVAL")
            tableMapping.ColumnMappings.Add("INTERPRETER_REQUIRED", "INTERPRETER_REQUIRED")
            tableMapping.ColumnMappings.Add("PREFERRED_MAILING_ADDRESS", "PREFERRED_MAILING_ADDRESS")
            tableMapping.ColumnMappings.Add("CM_PATIENT_GUID", "CM_PATIENT_GUID")
            tableMapping.ColumnMappings.Add("TRANSGENDER", "TRANSGENDER")
            tableMapping.ColumnMappings.Add("MEDICARE_GENDER_CODE", "MEDICARE_GENDER_CODE")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [CM_PATIENT] WHERE (([PATIENT_ID] = @Original_PATIENT_ID) AND ([ROW_V"& _ 
                "ERSION] = @Original_ROW_VERSION))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PATIENT_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PATIENT_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ROW_VERSION", Global.System.Data.SqlDbType.Timestamp, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ROW_VERSION", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [CM_PATIENT] ([UR_NO], [EXTERNAL_ID], [PAYER_ID], [ORIGIN_CODE], [TIT"& _ 
                "LE], [SALUTATION], [FIRST_NAME], [MIDDLE_NAME], [SURNAME], [KNOWN_AS], [ATSI], ["& _ 
                "GENDER_CODE], [SEXUALITY_CODE], [MARITAL_STATUS_CODE], [OCCUPATION_ID], [STATUS_"& _ 
                "CODE], [COUNTRY_OF_BIRTH_ID], [DOB], [DECEASED_DATE], [PHONE_HOME], [PHONE_WORK]"& _ 
                ", [PHONE_MOBILE], [FAX], [STREET_LINE_1], [STREET_LINE_2], [STREET_LINE_3], [CIT"& _ 
                "Y], [POSTCODE], [P_STREET_LINE_1], [P_STREET_LINE_2], [P_STREET_LINE_3], [P_CITY"& _ 
                "], [P_POSTCODE], [PREFERRED_DOCTOR], [CHART_NO], [CHART_NO_PERSONAL], [CHART_STA"& _ 
                "TUS_CODE], [PENSION_NO], [PENSION_CODE], [PENSION_EXPIRY_DATE], [DVA_NO], [SAFET"& _ 
                "Y_NET_NO], [REFERRING_DOCTOR], [REFERRING_DATE], [REFERRING_CODE], [INSURANCE_CO"& _ 
                "MPANY_ID], [INSURANCE_NO], [INSURANCE_TYPE], [MEDICARE_NO], [MEDICARE_INDEX], [M"& _ 
                "EDICARE_EXPIRY_DATE], [PHARM_CODE_1], [PHARM_CODE_2], [RESEARCH], [DATE_HCC], [S"& _ 
                "TATEMENT_HOLD], [STAMP_CREATED_USER_ID], [STAMP_CREATED_DATETIME], [STAMP_USER_I"& _ 
                "D], [STAMP_ACTION_CODE], [STAMP_DATETIME], [HEAD_OF_FAMILY_ID], [RECEIVE_SMS], ["& _ 
                "DEFAULT_PHONE], [PREFERRED_DOCTOR_LOCATION], [INSURANCE_COMPANY_NAME], [Dispensi"& _ 
                "ngFee], [DefaultIdType], [ePRESCRIBING_TYPE], [IS_CTG_PBS_REGISTERED], [PREFERRE"& _ 
                "D_CONTACT], [ALIASSURNAME], [ALIASFIRSTNAME], [PCEHR_UPLOAD_CONSENT], [PCEHR_STA"& _ 
                "TUS_ID], [PCEHR_STATUS_LAST_CHECKED_DATE], [COUNTRY_OF_BIRTH_ID2], [YEAR_ARRIVAL"& _ 
                "], [INTERPRETER_REQUIRED], [PREFERRED_MAILING_ADDRESS], [CM_PATIENT_GUID], [TRAN"& _ 
                "SGENDER], [MEDICARE_GENDER_CODE]) VALUES (@UR_NO, @EXTERNAL_ID, @PAYER_ID, @ORIG"& _ 
                "IN_CODE, @TITLE, @SALUTATION, @FIRST_NAME, @MIDDLE_NAME, @SURNAME, @KNOWN_AS, @A"& _ 
                "TSI, @GENDER_CODE, @SEXUALITY_CODE, @MARITAL_STATUS_CODE, @OCCUPATION_ID, @STATU"& _ 
                "S_CODE, @COUNTRY_OF_BIRTH_ID, @DOB, @DECEASED_DATE, @PHONE_HOME, @PHONE_WORK, @P"& _ 
                "HONE_MOBILE, @FAX, @STREET_LINE_1, @STREET_LINE_2, @STREET_LINE_3, @CITY, @POSTC"& _ 
                "ODE, @P_STREET_LINE_1, @P_STREET_LINE_2, @P_STREET_LINE_3, @P_CITY, @P_POSTCODE,"& _ 
                " @PREFERRED_DOCTOR, @CHART_NO, @CHART_NO_PERSONAL, @CHART_STATUS_CODE, @PENSION_"& _ 
                "NO, @PENSION_CODE, @PENSION_EXPIRY_DATE, @DVA_NO, @SAFETY_NET_NO, @REFERRING_DOC"& _ 
                "TOR, @REFERRING_DATE, @REFERRING_CODE, @INSURANCE_COMPANY_ID, @INSURANCE_NO, @IN"& _ 
                "SURANCE_TYPE, @MEDICARE_NO, @MEDICARE_INDEX, @MEDICARE_EXPIRY_DATE, @PHARM_CODE_"& _ 
                "1, @PHARM_CODE_2, @RESEARCH, @DATE_HCC, @STATEMENT_HOLD, @STAMP_CREATED_USER_ID,"& _ 
                " @STAMP_CREATED_DATETIME, @STAMP_USER_ID, @STAMP_ACTION_CODE, @STAMP_DATETIME, @"& _ 
                "HEAD_OF_FAMILY_ID, @RECEIVE_SMS, @DEFAULT_PHONE, @PREFERRED_DOCTOR_LOCATION, @IN"& _ 
                "SURANCE_COMPANY_NAME, @DispensingFee, @DefaultIdType, @ePRESCRIBING_TYPE, @IS_CT"& _ 
                "G_PBS_REGISTERED, @PREFERRED_CONTACT, @ALIASSURNAME, @ALIASFIRSTNAME, @PCEHR_UPL"& _ 
                "OAD_CONSENT, @PCEHR_STATUS_ID, @PCEHR_STATUS_LAST_CHECKED_DATE, @COUNTRY_OF_BIRT"& _ 
                "H_ID2, @YEAR_ARRIVAL, @INTERPRETER_REQUIRED, @PREFERRED_MAILING_ADDRESS, @CM_PAT"& _ 
                "IENT_GUID, @TRANSGENDER, @MEDICARE_GENDER_CODE);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT PATIENT_ID, UR"& _ 
                "_NO, EXTERNAL_ID, PAYER_ID, ORIGIN_CODE, TITLE, SALUTATION, FIRST_NAME, MIDDLE_N"& _ 
                "AME, SURNAME, KNOWN_AS, ATSI, GENDER_CODE, SEXUALITY_CODE, MARITAL_STATUS_CODE, "& _ 
                "OCCUPATION_ID, STATUS_CODE, COUNTRY_OF_BIRTH_ID, DOB, DECEASED_DATE, PHONE_HOME,"& _ 
                " PHONE_WORK, PHONE_MOBILE, FAX, STREET_LINE_1, STREET_LINE_2, STREET_LINE_3, CIT"& _ 
                "Y, POSTCODE, P_STREET_LINE_1, P_STREET_LINE_2, P_STREET_LINE_3, P_CITY, P_POSTCO"& _ 
                "DE, PREFERRED_DOCTOR, CHART_NO, CHART_NO_PERSONAL, CHART_STATUS_CODE, PENSION_NO"& _ 
                ", PENSION_CODE, PENSION_EXPIRY_DATE, DVA_NO, SAFETY_NET_NO, REFERRING_DOCTOR, RE"& _ 
                "FERRING_DATE, REFERRING_CODE, INSURANCE_COMPANY_ID, INSURANCE_NO, INSURANCE_TYPE"& _ 
                ", MEDICARE_NO, MEDICARE_INDEX, MEDICARE_EXPIRY_DATE, PHARM_CODE_1, PHARM_CODE_2,"& _ 
                " RESEARCH, DATE_HCC, STATEMENT_HOLD, STAMP_CREATED_USER_ID, STAMP_CREATED_DATETI"& _ 
                "ME, STAMP_USER_ID, STAMP_ACTION_CODE, STAMP_DATETIME, HEAD_OF_FAMILY_ID, RECEIVE"& _ 
                "_SMS, ROW_VERSION, DEFAULT_PHONE, PREFERRED_DOCTOR_LOCATION, INSURANCE_COMPANY_N"& _ 
                "AME, DispensingFee, DefaultIdType, ePRESCRIBING_TYPE, IS_CTG_PBS_REGISTERED, PREF"& _ 
                "ERRED_CONTACT, ALIASSURNAME, ALIASFIRSTNAME, PCEHR_UPLOAD_CONSENT, PCEHR_STATUS_I"& _ 
                "D, PCEHR_STATUS_LAST_CHECKED_DATE, COUNTRY_OF_BIRTH_ID2, YEAR_ARRIVAL, INTERPRETE"& _ 
                "R_REQUIRED, PREFERRED_MAILING_ADDRESS, CM_PATIENT_GUID, TRANSGENDER, MEDICARE_GE"& _ 
                "NDER_CODE FROM CM_PATIENT WHERE (PATIENT_ID = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UR_NO", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UR_NO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EXTERNAL_ID", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EXTERNAL_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PAYER_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PAYER_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ORIGIN_CODE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ORIGIN_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TITLE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TITLE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SALUTATION", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SALUTATION", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FIRST_NAME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FIRST_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MIDDLE_NAME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MIDDLE_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SURNAME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SURNAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KNOWN_AS", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KNOWN_AS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ATSI", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ATSI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GENDER_CODE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GENDER_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SEXUALITY_CODE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEXUALITY_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MARITAL_STATUS_CODE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MARITAL_STATUS_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OCCUPATION_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OCCUPATION_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STATUS_CODE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STATUS_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COUNTRY_OF_BIRTH_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COUNTRY_OF_BIRTH_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOB", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DECEASED_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DECEASED_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PHONE_HOME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PHONE_HOME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PHONE_WORK", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PHONE_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PHONE_MOBILE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PHONE_MOBILE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FAX", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FAX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STREET_LINE_1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STREET_LINE_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STREET_LINE_2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STREET_LINE_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STREET_LINE_3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STREET_LINE_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CITY", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CITY", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POSTCODE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POSTCODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P_STREET_LINE_1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P_STREET_LINE_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P_STREET_LINE_2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P_STREET_LINE_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P_STREET_LINE_3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P_STREET_LINE_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P_CITY", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P_CITY", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P_POSTCODE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P_POSTCODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PREFERRED_DOCTOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PREFERRED_DOCTOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CHART_NO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CHART_NO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CHART_NO_PERSONAL", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CHART_NO_PERSONAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CHART_STATUS_CODE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CHART_STATUS_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PENSION_NO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PENSION_NO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PENSION_CODE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PENSION_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PENSION_EXPIRY_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PENSION_EXPIRY_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DVA_NO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DVA_NO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SAFETY_NET_NO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SAFETY_NET_NO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@REFERRING_DOCTOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REFERRING_DOCTOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@REFERRING_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REFERRING_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@REFERRING_CODE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REFERRING_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@INSURANCE_COMPANY_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "INSURANCE_COMPANY_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@INSURANCE_NO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "INSURANCE_NO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@INSURANCE_TYPE", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "INSURANCE_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MEDICARE_NO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MEDICARE_NO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MEDICARE_INDEX", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MEDICARE_INDEX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MEDICARE_EXPIRY_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MEDICARE_EXPIRY_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PHARM_CODE_1", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PHARM_CODE_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PHARM_CODE_2", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PHARM_CODE_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RESEARCH", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RESEARCH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DATE_HCC", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATE_HCC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STATEMENT_HOLD", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STATEMENT_HOLD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STAMP_CREATED_USER_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STAMP_CREATED_USER_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STAMP_CREATED_DATETIME", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STAMP_CREATED_DATETIME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STAMP_USER_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STAMP_USER_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STAMP_ACTION_CODE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STAMP_ACTION_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STAMP_DATETIME", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STAMP_DATETIME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HEAD_OF_FAMILY_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HEAD_OF_FAMILY_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RECEIVE_SMS", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RECEIVE_SMS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DEFAULT_PHONE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEFAULT_PHONE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PREFERRED_DOCTOR_LOCATION", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PREFERRED_DOCTOR_LOCATION", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@INSURANCE_COMPANY_NAME", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "INSURANCE_COMPANY_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DispensingFee", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DispensingFee", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DefaultIdType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultIdType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ePRESCRIBING_TYPE", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ePRESCRIBING_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IS_CTG_PBS_REGISTERED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IS_CTG_PBS_REGISTERED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PREFERRED_CONTACT", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PREFERRED_CONTACT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ALIASSURNAME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ALIASSURNAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ALIASFIRSTNAME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ALIASFIRSTNAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCEHR_UPLOAD_CONSENT", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCEHR_UPLOAD_CONSENT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCEHR_STATUS_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCEHR_STATUS_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCEHR_STATUS_LAST_CHECKED_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCEHR_STATUS_LAST_CHECKED_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COUNTRY_OF_BIRTH_ID2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COUNTRY_OF_BIRTH_ID2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@YEAR_ARRIVAL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "YEAR_ARRIVAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@INTERPRETER_REQUIRED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "INTERPRETER_REQUIRED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PREFERRED_MAILING_ADDRESS", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PREFERRED_MAILING_ADDRESS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CM_PATIENT_GUID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CM_PATIENT_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TRANSGENDER", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TRANSGENDER", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MEDICARE_GENDER_CODE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MEDICARE_GENDER_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [CM_PATIENT] SET [UR_NO] = @UR_NO, [EXTERNAL_ID] = @EXTERNAL_ID, [PAYER_ID"& _ 
                "] = @PAYER_ID, [ORIGIN_CODE] = @ORIGIN_CODE, [TITLE] = @TITLE, [SALUTATION] = @S"& _ 
                "ALUTATION, [FIRST_NAME] = @FIRST_NAME, [MIDDLE_NAME] = @MIDDLE_NAME, [SURNAME] ="& _ 
                " @SURNAME, [KNOWN_AS] = @KNOWN_AS, [ATSI] = @ATSI, [GENDER_CODE] = @GENDER_CODE,"& _ 
                " [SEXUALITY_CODE] = @SEXUALITY_CODE, [MARITAL_STATUS_CODE] = @MARITAL_STATUS_COD"& _ 
                "E, [OCCUPATION_ID] = @OCCUPATION_ID, [STATUS_CODE] = @STATUS_CODE, [COUNTRY_OF_B"& _ 
                "IRTH_ID] = @COUNTRY_OF_BIRTH_ID, [DOB] = @DOB, [DECEASED_DATE] = @DECEASED_DATE,"& _ 
                " [PHONE_HOME] = @PHONE_HOME, [PHONE_WORK] = @PHONE_WORK, [PHONE_MOBILE] = @PHONE"& _ 
                "_MOBILE, [FAX] = @FAX, [STREET_LINE_1] = @STREET_LINE_1, [STREET_LINE_2] = @STRE"& _ 
                "ET_LINE_2, [STREET_LINE_3] = @STREET_LINE_3, [CITY] = @CITY, [POSTCODE] = @POSTCO"& _ 
                "DE, [P_STREET_LINE_1] = @P_STREET_LINE_1, [P_STREET_LINE_2] = @P_STREET_LINE_2, "& _ 
                "[P_STREET_LINE_3] = @P_STREET_LINE_3, [P_CITY] = @P_CITY, [P_POSTCODE] = @P_POSTC"& _ 
                "ODE, [PREFERRED_DOCTOR] = @PREFERRED_DOCTOR, [CHART_NO] = @CHART_NO, [CHART_NO_P"& _ 
                "ERSONAL] = @CHART_NO_PERSONAL, [CHART_STATUS_CODE] = @CHART_STATUS_CODE, [PENSION"& _ 
                "_NO] = @PENSION_NO, [PENSION_CODE] = @PENSION_CODE, [PENSION_EXPIRY_DATE] = @PEN"& _ 
                "SION_EXPIRY_DATE, [DVA_NO] = @DVA_NO, [SAFETY_NET_NO] = @SAFETY_NET_NO, [REFERRI"& _ 
                "NG_DOCTOR] = @REFERRING_DOCTOR, [REFERRING_DATE] = @REFERRING_DATE, [REFERRING_C"& _ 
                "ODE] = @REFERRING_CODE, [INSURANCE_COMPANY_ID] = @INSURANCE_COMPANY_ID, [INSURAN"& _ 
                "CE_NO] = @INSURANCE_NO, [INSURANCE_TYPE] = @INSURANCE_TYPE, [MEDICARE_NO] = @MED"& _ 
                "ICARE_NO, [MEDICARE_INDEX] = @MEDICARE_INDEX, [MEDICARE_EXPIRY_DATE] = @MEDICARE"& _ 
                "_EXPIRY_DATE, [PHARM_CODE_1] = @PHARM_CODE_1, [PHARM_CODE_2] = @PHARM_CODE_2, [R"& _ 
                "ESEARCH] = @RESEARCH, [DATE_HCC] = @DATE_HCC, [STATEMENT_HOLD] = @STATEMENT_HOLD"& _ 
                ", [STAMP_CREATED_USER_ID] = @STAMP_CREATED_USER_ID, [STAMP_CREATED_DATETIME] = @"& _ 
                "STAMP_CREATED_DATETIME, [STAMP_USER_ID] = @STAMP_USER_ID, [STAMP_ACTION_CODE] = "& _ 
                "@STAMP_ACTION_CODE, [STAMP_DATETIME] = @STAMP_DATETIME, [HEAD_OF_FAMILY_ID] = @H"& _ 
                "EAD_OF_FAMILY_ID, [RECEIVE_SMS] = @RECEIVE_SMS, [DEFAULT_PHONE] = @DEFAULT_PHONE"& _ 
                ", [PREFERRED_DOCTOR_LOCATION] = @PREFERRED_DOCTOR_LOCATION, [INSURANCE_COMPANY_N"& _ 
                "AME] = @INSURANCE_COMPANY_NAME, [DispensingFee] = @DispensingFee, [DefaultIdType"& _ 
                "] = @DefaultIdType, [ePRESCRIBING_TYPE] = @ePRESCRIBING_TYPE, [IS_CTG_PBS_REGIST"& _ 
                "ERED] = @IS_CTG_PBS_REGISTERED, [PREFERRED_CONTACT] = @PREFERRED_CONTACT, [ALIAS"& _ 
                "SURNAME] = @ALIASSURNAME, [ALIASFIRSTNAME] = @ALIASFIRSTNAME, [PCEHR_UPLOAD_CONS"& _ 
                "ENT] = @PCEHR_UPLOAD_CONSENT, [PCEHR_STATUS_ID] = @PCEHR_STATUS_ID, [PCEHR_STATUS"& _ 
                "_LAST_CHECKED_DATE] = @PCEHR_STATUS_LAST_CHECKED_DATE, [COUNTRY_OF_BIRTH_ID2] = "& _ 
                "@COUNTRY_OF_BIRTH_ID2, [YEAR_ARRIVAL] = @YEAR_ARRIVAL, [INTERPRETER_REQUIRED] = "& _ 
                "@INTERPRETER_REQUIRED, [PREFERRED_MAILING_ADDRESS] = @PREFERRED_MAILING_ADDRESS,"& _ 
                " [CM_PATIENT_GUID] = @CM_PATIENT_GUID, [TRANSGENDER] = @TRANSGENDER, [MEDICARE_G"& _ 
                "ENDER_CODE] = @MEDICARE_GENDER_CODE WHERE (([PATIENT_ID] = @Original_PATIENT_ID)"& _ 
                " AND ([ROW_VERSION] = @Original_ROW_VERSION));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT PATIENT_ID"& _ 
                ", UR_NO, EXTERNAL_ID, PAYER_ID, ORIGIN_CODE, TITLE, SALUTATION, FIRST_NAME, MIDD"& _ 
                "LE_NAME, SURNAME, KNOWN_AS, ATSI, GENDER_CODE, SEXUALITY_CODE, MARITAL_STATUS_CO"& _ 
                "DE, OCCUPATION_ID, STATUS_CODE, COUNTRY_OF_BIRTH_ID, DOB, DECEASED_DATE, PHONE_H"& _ 
                "OME, PHONE_WORK, PHONE_MOBILE, FAX, STREET_LINE_1, STREET_LINE_2, STREET_LINE_3,"& _ 
                " CITY, POSTCODE, P_STREET_LINE_1, P_STREET_LINE_2, P_STREET_LINE_3, P_CITY, P_POS"& _ 
                "TCODE, PREFERRED_DOCTOR, CHART_NO, CHART_NO_PERSONAL, CHART_STATUS_CODE, PENSION"& _ 
                "_NO, PENSION_CODE, PENSION_EXPIRY_DATE, DVA_NO, SAFETY_NET_NO, REFERRING_DOCTOR,"& _ 
                " REFERRING_DATE, REFERRING_CODE, INSURANCE_COMPANY_ID, INSURANCE_NO, INSURANCE_T"& _ 
                "YPE, MEDICARE_NO, MEDICARE_INDEX, MEDICARE_EXPIRY_DATE, PHARM_CODE_1, PHARM_CODE_"& _ 
                "2, RESEARCH, DATE_HCC, STATEMENT_HOLD, STAMP_CREATED_USER_ID, STAMP_CREATED_DATE"& _ 
                "TIME, STAMP_USER_ID, STAMP_ACTION_CODE, STAMP_DATETIME, HEAD_OF_FAMILY_ID, RECEI"& _ 
                "VE_SMS, ROW_VERSION, DEFAULT_PHONE, PREFERRED_DOCTOR_LOCATION, INSURANCE_COMPANY"& _ 
                "_NAME, DispensingFee, DefaultIdType, ePRESCRIBING_TYPE, IS_CTG_PBS_REGISTERED, P"& _ 
                "REFERRED_CONTACT, ALIASSURNAME, ALIASFIRSTNAME, PCEHR_UPLOAD_CONSENT, PCEHR_STATU"& _ 
                "S_ID, PCEHR_STATUS_LAST_CHECKED_DATE, COUNTRY_OF_BIRTH_ID2, YEAR_ARRIVAL, INTERPR"& _ 
                "ETER_REQUIRED, PREFERRED_MAILING_ADDRESS, CM_PATIENT_GUID, TRANSGENDER, MEDICARE"& _ 
                "_GENDER_CODE FROM CM_PATIENT WHERE (PATIENT_ID = @PATIENT_ID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UR_NO", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UR_NO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EXTERNAL_ID", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EXTERNAL_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PAYER_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PAYER_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ORIGIN_CODE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ORIGIN_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TITLE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TITLE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SALUTATION", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SALUTATION", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FIRST_NAME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FIRST_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MIDDLE_NAME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MIDDLE_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SURNAME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SURNAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KNOWN_AS", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KNOWN_AS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ATSI", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ATSI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GENDER_CODE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GENDER_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SEXUALITY_CODE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEXUALITY_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MARITAL_STATUS_CODE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MARITAL_STATUS_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OCCUPATION_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OCCUPATION_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STATUS_CODE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STATUS_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COUNTRY_OF_BIRTH_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COUNTRY_OF_BIRTH_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DOB", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DOB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DECEASED_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DECEASED_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PHONE_HOME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PHONE_HOME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PHONE_WORK", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PHONE_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PHONE_MOBILE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PHONE_MOBILE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FAX", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FAX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STREET_LINE_1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STREET_LINE_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STREET_LINE_2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STREET_LINE_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STREET_LINE_3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STREET_LINE_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CITY", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CITY", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@POSTCODE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "POSTCODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P_STREET_LINE_1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P_STREET_LINE_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P_STREET_LINE_2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P_STREET_LINE_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P_STREET_LINE_3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P_STREET_LINE_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P_CITY", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P_CITY", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@P_POSTCODE", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "P_POSTCODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PREFERRED_DOCTOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PREFERRED_DOCTOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CHART_NO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CHART_NO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CHART_NO_PERSONAL", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CHART_NO_PERSONAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CHART_STATUS_CODE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CHART_STATUS_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PENSION_NO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PENSION_NO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PENSION_CODE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PENSION_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PENSION_EXPIRY_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PENSION_EXPIRY_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DVA_NO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DVA_NO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SAFETY_NET_NO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SAFETY_NET_NO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@REFERRING_DOCTOR", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REFERRING_DOCTOR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@REFERRING_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REFERRING_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@REFERRING_CODE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "REFERRING_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@INSURANCE_COMPANY_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "INSURANCE_COMPANY_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@INSURANCE_NO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "INSURANCE_NO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@INSURANCE_TYPE", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "INSURANCE_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MEDICARE_NO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MEDICARE_NO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MEDICARE_INDEX", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MEDICARE_INDEX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MEDICARE_EXPIRY_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MEDICARE_EXPIRY_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PHARM_CODE_1", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PHARM_CODE_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PHARM_CODE_2", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PHARM_CODE_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RESEARCH", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RESEARCH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DATE_HCC", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DATE_HCC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STATEMENT_HOLD", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STATEMENT_HOLD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STAMP_CREATED_USER_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STAMP_CREATED_USER_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STAMP_CREATED_DATETIME", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STAMP_CREATED_DATETIME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STAMP_USER_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STAMP_USER_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STAMP_ACTION_CODE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STAMP_ACTION_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@STAMP_DATETIME", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "STAMP_DATETIME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HEAD_OF_FAMILY_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HEAD_OF_FAMILY_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RECEIVE_SMS", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RECEIVE_SMS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DEFAULT_PHONE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DEFAULT_PHONE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PREFERRED_DOCTOR_LOCATION", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PREFERRED_DOCTOR_LOCATION", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@INSURANCE_COMPANY_NAME", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "INSURANCE_COMPANY_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DispensingFee", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DispensingFee", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DefaultIdType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultIdType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ePRESCRIBING_TYPE", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ePRESCRIBING_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IS_CTG_PBS_REGISTERED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IS_CTG_PBS_REGISTERED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PREFERRED_CONTACT", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PREFERRED_CONTACT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ALIASSURNAME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ALIASSURNAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ALIASFIRSTNAME", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ALIASFIRSTNAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCEHR_UPLOAD_CONSENT", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCEHR_UPLOAD_CONSENT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCEHR_STATUS_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCEHR_STATUS_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PCEHR_STATUS_LAST_CHECKED_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PCEHR_STATUS_LAST_CHECKED_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COUNTRY_OF_BIRTH_ID2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "COUNTRY_OF_BIRTH_ID2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@YEAR_ARRIVAL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "YEAR_ARRIVAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@INTERPRETER_REQUIRED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "INTERPRETER_REQUIRED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PREFERRED_MAILING_ADDRESS", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PREFERRED_MAILING_ADDRESS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CM_PATIENT_GUID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CM_PATIENT_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TRANSGENDER", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TRANSGENDER", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MEDICARE_GENDER_CODE", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MEDICARE_GENDER_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PATIENT_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PATIENT_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ROW_VERSION", Global.System.Data.SqlDbType.Timestamp, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ROW_VERSION", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PATIENT_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PATIENT_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.EVMELIXConnection
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT * FROM CM_PATIENT"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT * FROM CM_PATIENT WHERE (EXTERNAL_ID = @external_id)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@external_id", Global.System.Data.SqlDbType.Char, 9, Global.System.Data.ParameterDirection.Input, 0, 0, "EXTERNAL_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As MyEVMELIXDataSet.CM_PATIENTDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As MyEVMELIXDataSet.CM_PATIENTDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As MyEVMELIXDataSet.CM_PATIENTDataTable = New MyEVMELIXDataSet.CM_PATIENTDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByExternalID(ByVal dataTable As MyEVMELIXDataSet.CM_PATIENTDataTable, ByVal external_id As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (external_id Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(external_id,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByExternalID(ByVal external_id As String) As MyEVMELIXDataSet.CM_PATIENTDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (external_id Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(external_id,String)
            End If
            Dim dataTable As MyEVMELIXDataSet.CM_PATIENTDataTable = New MyEVMELIXDataSet.CM_PATIENTDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As MyEVMELIXDataSet.CM_PATIENTDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As MyEVMELIXDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "CM_PATIENT")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_PATIENT_ID As Integer, ByVal Original_ROW_VERSION() As Byte) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_PATIENT_ID,Integer)
            If (Original_ROW_VERSION Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ROW_VERSION")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_ROW_VERSION,Byte())
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal UR_NO As String,  _
                    ByVal EXTERNAL_ID As String,  _
                    ByVal PAYER_ID As Global.System.Nullable(Of Integer),  _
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
                    ByVal MARITAL_STATUS_CODE As Global.System.Nullable(Of Integer),  _
                    ByVal OCCUPATION_ID As Global.System.Nullable(Of Integer),  _
                    ByVal STATUS_CODE As String,  _
                    ByVal COUNTRY_OF_BIRTH_ID As Global.System.Nullable(Of Integer),  _
                    ByVal DOB As Global.System.Nullable(Of Date),  _
                    ByVal DECEASED_DATE As Global.System.Nullable(Of Date),  _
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
                    ByVal PENSION_EXPIRY_DATE As Global.System.Nullable(Of Date),  _
                    ByVal DVA_NO As String,  _
                    ByVal SAFETY_NET_NO As String,  _
                    ByVal REFERRING_DOCTOR As String,  _
                    ByVal REFERRING_DATE As Global.System.Nullable(Of Date),  _
                    ByVal REFERRING_CODE As String,  _
                    ByVal INSURANCE_COMPANY_ID As Global.System.Nullable(Of Integer),  _
                    ByVal INSURANCE_NO As String,  _
                    ByVal INSURANCE_TYPE As Global.System.Nullable(Of Short),  _
                    ByVal MEDICARE_NO As String,  _
                    ByVal MEDICARE_INDEX As String,  _
                    ByVal MEDICARE_EXPIRY_DATE As Global.System.Nullable(Of Date),  _
                    ByVal PHARM_CODE_1 As Global.System.Nullable(Of Double),  _
                    ByVal PHARM_CODE_2 As Global.System.Nullable(Of Double),  _
                    ByVal RESEARCH As String,  _
                    ByVal DATE_HCC As Global.System.Nullable(Of Date),  _
                    ByVal STATEMENT_HOLD As Global.System.Nullable(Of Date),  _
                    ByVal STAMP_CREATED_USER_ID As Global.System.Nullable(Of Integer),  _
                    ByVal STAMP_CREATED_DATETIME As Date,  _
                    ByVal STAMP_USER_ID As Integer,  _
                    ByVal STAMP_ACTION_CODE As String,  _
                    ByVal STAMP_DATETIME As Date,  _
                    ByVal HEAD_OF_FAMILY_ID As Global.System.Nullable(Of Integer),  _
                    ByVal RECEIVE_SMS As Boolean,  _
                    ByVal DEFAULT_PHONE As String,  _
                    ByVal PREFERRED_DOCTOR_LOCATION As String,  _
                    ByVal INSURANCE_COMPANY_NAME As String,  _
                    ByVal DispensingFee As Global.System.Nullable(Of Integer),  _
                    ByVal DefaultIdType As Global.System.Nullable(Of Integer),  _
                    ByVal ePRESCRIBING_TYPE As Global.System.Nullable(Of Short),  _
                    ByVal IS_CTG_PBS_REGISTERED As Global.System.Nullable(Of Boolean),  _
                    ByVal PREFERRED_CONTACT As Global.System.Nullable(Of Short),  _
                    ByVal ALIASSURNAME As String,  _
                    ByVal ALIASFIRSTNAME As String,  _
                    ByVal PCEHR_UPLOAD_CONSENT As Boolean,  _
                    ByVal PCEHR_STATUS_ID As Global.System.Nullable(Of Integer),  _
                    ByVal PCEHR_STATUS_LAST_CHECKED_DATE As Global.System.Nullable(Of Date),  _
                    ByVal COUNTRY_OF_BIRTH_ID2 As Global.System.Nullable(Of Integer),  _
                    ByVal YEAR_ARRIVAL As Global.System.Nullable(Of Integer),  _
                    ByVal INTERPRETER_REQUIRED As Boolean,  _
                    ByVal PREFERRED_MAILING_ADDRESS As String,  _
                    ByVal CM_PATIENT_GUID As System.Guid,  _
                    ByVal TRANSGENDER As Boolean,  _
                    ByVal MEDICARE_GENDER_CODE As String) As Integer
            If (UR_NO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(UR_NO,String)
            End If
            If (EXTERNAL_ID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(EXTERNAL_ID,String)
            End If
            If (PAYER_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(PAYER_ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (ORIGIN_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ORIGIN_CODE,String)
            End If
            If (TITLE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(TITLE,String)
            End If
            If (SALUTATION Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(SALUTATION,String)
            End If
            If (FIRST_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(FIRST_NAME,String)
            End If
            If (MIDDLE_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(MIDDLE_NAME,String)
            End If
            If (SURNAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(SURNAME,String)
            End If
            If (KNOWN_AS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(KNOWN_AS,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(ATSI,Short)
            If (GENDER_CODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GENDER_CODE")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(GENDER_CODE,String)
            End If
            If (SEXUALITY_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(SEXUALITY_CODE,String)
            End If
            If (MARITAL_STATUS_CODE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(MARITAL_STATUS_CODE.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (OCCUPATION_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(OCCUPATION_ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (STATUS_CODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("STATUS_CODE")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(STATUS_CODE,String)
            End If
            If (COUNTRY_OF_BIRTH_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(COUNTRY_OF_BIRTH_ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (DOB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(DOB.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (DECEASED_DATE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(DECEASED_DATE.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (PHONE_HOME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(PHONE_HOME,String)
            End If
            If (PHONE_WORK Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(PHONE_WORK,String)
            End If
            If (PHONE_MOBILE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(PHONE_MOBILE,String)
            End If
            If (FAX Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(FAX,String)
            End If
            If (STREET_LINE_1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(STREET_LINE_1,String)
            End If
            If (STREET_LINE_2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(STREET_LINE_2,String)
            End If
            If (STREET_LINE_3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(STREET_LINE_3,String)
            End If
            If (CITY Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(CITY,String)
            End If
            If (POSTCODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(POSTCODE,String)
            End If
            If (P_STREET_LINE_1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(P_STREET_LINE_1,String)
            End If
            If (P_STREET_LINE_2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(P_STREET_LINE_2,String)
            End If
            If (P_STREET_LINE_3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(P_STREET_LINE_3,String)
            End If
            If (P_CITY Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(P_CITY,String)
            End If
            If (P_POSTCODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(P_POSTCODE,String)
            End If
            If (PREFERRED_DOCTOR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(PREFERRED_DOCTOR,String)
            End If
            If (CHART_NO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(CHART_NO,String)
            End If
            If (CHART_NO_PERSONAL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(CHART_NO_PERSONAL,String)
            End If
            If (CHART_STATUS_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(CHART_STATUS_CODE,String)
            End If
            If (PENSION_NO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(PENSION_NO,String)
            End If
            If (PENSION_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(PENSION_CODE,String)
            End If
            If (PENSION_EXPIRY_DATE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(PENSION_EXPIRY_DATE.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (DVA_NO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(DVA_NO,String)
            End If
            If (SAFETY_NET_NO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(SAFETY_NET_NO,String)
            End If
            If (REFERRING_DOCTOR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(REFERRING_DOCTOR,String)
            End If
            If (REFERRING_DATE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(REFERRING_DATE.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (REFERRING_CODE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(REFERRING_CODE,String)
            End If
            If (INSURANCE_COMPANY_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(INSURANCE_COMPANY_ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (INSURANCE_NO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(INSURANCE_NO,String)
            End If
            If (INSURANCE_TYPE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(INSURANCE_TYPE.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (MEDICARE_NO Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(MEDICARE_NO,String)
            End If
            If (MEDICARE_INDEX Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(MEDICARE_INDEX,String)
            End If
            If (MEDICARE_EXPIRY_DATE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(MEDICARE_EXPIRY_DATE.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (PHARM_CODE_1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(PHARM_CODE_1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (PHARM_CODE_2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(PHARM_CODE_2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (RESEARCH Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(RESEARCH,String)
            End If
            If (DATE_HCC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(DATE_HCC.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (STATEMENT_HOLD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(STATEMENT_HOLD.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (STAMP_CREATED_USER_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(STAMP_CREATED_USER_ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(STAMP_CREATED_DATETIME,Date)
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(STAMP_USER_ID,Integer)
            If (STAMP_ACTION_CODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("STAMP_ACTION_CODE")
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(STAMP_ACTION_CODE,String)
            End If
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(STAMP_DATETIME,Date)
            If (HEAD_OF_FAMILY_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(HEAD_OF_FAMILY_ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(RECEIVE_SMS,Boolean)
            If (DEFAULT_PHONE Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(DEFAULT_PHONE,String)
            End If
            If (PREFERRED_DOCTOR_LOCATION Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(PREFERRED_DOCTOR_LOCATION,String)
            End If
            If (INSURANCE_COMPANY_NAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(INSURANCE_COMPANY_NAME,String)
            End If
            If (DispensingFee.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(DispensingFee.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (DefaultIdType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(DefaultIdType.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (ePRESCRIBING_TYPE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(ePRESCRIBING_TYPE.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (IS_CTG_PBS_REGISTERED.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(IS_CTG_PBS_REGISTERED.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (PREFERRED_CONTACT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(PREFERRED_CONTACT.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (ALIASSURNAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(ALIASSURNAME,String)
            End If
            If (ALIASFIRSTNAME Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(ALIASFIRSTNAME,String)
            End If
            Me.Adapter.InsertCommand.Parameters(73).Value = CType(PCEHR_UPLOAD_CONSENT,Boolean)
            If (PCEHR_STATUS_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(PCEHR_STATUS_ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (PCEHR_STATUS_LAST_CHECKED_DATE.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(PCEHR_STATUS_LAST_CHECKED_DATE.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (COUNTRY_OF_BIRTH_ID2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(COUNTRY_OF_BIRTH_ID2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (YEAR_ARRIVAL.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(YEAR_ARRIVAL.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(78).Value = CType(INTERPRETER_REQUIRED,Boolean)
            If (PREFERRED_MAILING_ADDRESS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PREFERRED_MAILING_ADDRESS")
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(PREFERRED_MAILING_ADDRESS,String)
            End If
            Me.Adapter.InsertCommand.Parameters(80).Value = CType(CM_PATIENT_GUID,System.Guid)
            Me.Adapter.InsertCommand.Parameters(81).Value = CType(TRANSGENDER,Boolean)
            If (MEDICARE_GENDER_CODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MEDICARE_GENDER_CODE")
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(MEDICARE_GENDER_CODE,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal UR_NO As String,  _
                    ByVal EXTERNAL_ID As String,  _
                    ByVal PAYER_ID As Global.System.Nullable(Of Integer),  _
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
                    ByVal MARITAL_STATUS_CODE As Global.System.Nullable(Of Integer),  _
                    ByVal OCCUPATION_ID As Global.System.Nullable(Of Integer),  _
                    ByVal STATUS_CODE As String,  _
                    ByVal COUNTRY_OF_BIRTH_ID As Global.System.Nullable(Of Integer),  _
                    ByVal DOB As Global.System.Nullable(Of Date),  _
                    ByVal DECEASED_DATE As Global.System.Nullable(Of Date),  _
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
                    ByVal PENSION_EXPIRY_DATE As Global.System.Nullable(Of Date),  _
                    ByVal DVA_NO As String,  _
                    ByVal SAFETY_NET_NO As String,  _
                    ByVal REFERRING_DOCTOR As String,  _
                    ByVal REFERRING_DATE As Global.System.Nullable(Of Date),  _
                    ByVal REFERRING_CODE As String,  _
                    ByVal INSURANCE_COMPANY_ID As Global.System.Nullable(Of Integer),  _
                    ByVal INSURANCE_NO As String,  _
                    ByVal INSURANCE_TYPE As Global.System.Nullable(Of Short),  _
                    ByVal MEDICARE_NO As String,  _
                    ByVal MEDICARE_INDEX As String,  _
                    ByVal MEDICARE_EXPIRY_DATE As Global.System.Nullable(Of Date),  _
                    ByVal PHARM_CODE_1 As Global.System.Nullable(Of Double),  _
                    ByVal PHARM_CODE_2 As Global.System.Nullable(Of Double),  _
                    ByVal RESEARCH As String,  _
                    ByVal DATE_HCC As Global.System.Nullable(Of Date),  _
                    ByVal STATEMENT_HOLD As Global.System.Nullable(Of Date),  _
                    ByVal STAMP_CREATED_USER_ID As Global.System.Nullable(Of Integer),  _
                    ByVal STAMP_CREATED_DATETIME As Date,  _
                    ByVal STAMP_USER_ID As Integer,  _
                    ByVal STAMP_ACTION_CODE As String,  _
                    ByVal STAMP_DATETIME As Date,  _
                    ByVal HEAD_OF_FAMILY_ID As Global.System.Nullable(Of Integer),  _
                    ByVal RECEIVE_SMS As Boolean,  _
                    ByVal DEFAULT_PHONE As String,  _
                    ByVal PREFERRED_DOCTOR_LOCATION As String,  _
                    ByVal INSURANCE_COMPANY_NAME As String,  _
                    ByVal DispensingFee As Global.System.Nullable(Of Integer),  _
                    ByVal DefaultIdType As Global.System.Nullable(Of Integer),  _
                    ByVal ePRESCRIBING_TYPE As Global.System.Nullable(Of Short),  _
                    ByVal IS_CTG_PBS_REGISTERED As Global.System.Nullable(Of Boolean),  _
                    ByVal PREFERRED_CONTACT As Global.System.Nullable(Of Short),  _
                    ByVal ALIASSURNAME As String,  _
                    ByVal ALIASFIRSTNAME As String,  _
                    ByVal PCEHR_UPLOAD_CONSENT As Boolean,  _
                    ByVal PCEHR_STATUS_ID As Global.System.Nullable(Of Integer),  _
                    ByVal PCEHR_STATUS_LAST_CHECKED_DATE As Global.System.Nullable(Of Date),  _
                    ByVal COUNTRY_OF_BIRTH_ID2 As Global.System.Nullable(Of Integer),  _
                    ByVal YEAR_ARRIVAL As Global.System.Nullable(Of Integer),  _
                    ByVal INTERPRETER_REQUIRED As Boolean,  _
                    ByVal PREFERRED_MAILING_ADDRESS As String,  _
                    ByVal CM_PATIENT_GUID As System.Guid,  _
                    ByVal TRANSGENDER As Boolean,  _
                    ByVal MEDICARE_GENDER_CODE As String,  _
                    ByVal Original_PATIENT_ID As Integer,  _
                    ByVal Original_ROW_VERSION() As Byte,  _
                    ByVal PATIENT_ID As Integer) As Integer
            If (UR_NO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(UR_NO,String)
            End If
            If (EXTERNAL_ID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(EXTERNAL_ID,String)
            End If
            If (PAYER_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(PAYER_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (ORIGIN_CODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ORIGIN_CODE,String)
            End If
            If (TITLE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(TITLE,String)
            End If
            If (SALUTATION Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(SALUTATION,String)
            End If
            If (FIRST_NAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(FIRST_NAME,String)
            End If
            If (MIDDLE_NAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(MIDDLE_NAME,String)
            End If
            If (SURNAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(SURNAME,String)
            End If
            If (KNOWN_AS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(KNOWN_AS,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ATSI,Short)
            If (GENDER_CODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GENDER_CODE")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(GENDER_CODE,String)
            End If
            If (SEXUALITY_CODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(SEXUALITY_CODE,String)
            End If
            If (MARITAL_STATUS_CODE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(MARITAL_STATUS_CODE.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (OCCUPATION_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(OCCUPATION_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (STATUS_CODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("STATUS_CODE")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(STATUS_CODE,String)
            End If
            If (COUNTRY_OF_BIRTH_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(COUNTRY_OF_BIRTH_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (DOB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(DOB.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (DECEASED_DATE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(DECEASED_DATE.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (PHONE_HOME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(PHONE_HOME,String)
            End If
            If (PHONE_WORK Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(PHONE_WORK,String)
            End If
            If (PHONE_MOBILE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(PHONE_MOBILE,String)
            End If
            If (FAX Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(FAX,String)
            End If
            If (STREET_LINE_1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(STREET_LINE_1,String)
            End If
            If (STREET_LINE_2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(STREET_LINE_2,String)
            End If
            If (STREET_LINE_3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(STREET_LINE_3,String)
            End If
            If (CITY Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(CITY,String)
            End If
            If (POSTCODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(POSTCODE,String)
            End If
            If (P_STREET_LINE_1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(P_STREET_LINE_1,String)
            End If
            If (P_STREET_LINE_2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(P_STREET_LINE_2,String)
            End If
            If (P_STREET_LINE_3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(P_STREET_LINE_3,String)
            End If
            If (P_CITY Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(P_CITY,String)
            End If
            If (P_POSTCODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(P_POSTCODE,String)
            End If
            If (PREFERRED_DOCTOR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(PREFERRED_DOCTOR,String)
            End If
            If (CHART_NO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(CHART_NO,String)
            End If
            If (CHART_NO_PERSONAL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(CHART_NO_PERSONAL,String)
            End If
            If (CHART_STATUS_CODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(CHART_STATUS_CODE,String)
            End If
            If (PENSION_NO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(PENSION_NO,String)
            End If
            If (PENSION_CODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(PENSION_CODE,String)
            End If
            If (PENSION_EXPIRY_DATE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(PENSION_EXPIRY_DATE.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (DVA_NO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(DVA_NO,String)
            End If
            If (SAFETY_NET_NO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(SAFETY_NET_NO,String)
            End If
            If (REFERRING_DOCTOR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(REFERRING_DOCTOR,String)
            End If
            If (REFERRING_DATE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(REFERRING_DATE.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (REFERRING_CODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(REFERRING_CODE,String)
            End If
            If (INSURANCE_COMPANY_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(INSURANCE_COMPANY_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (INSURANCE_NO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(INSURANCE_NO,String)
            End If
            If (INSURANCE_TYPE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(INSURANCE_TYPE.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (MEDICARE_NO Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(MEDICARE_NO,String)
            End If
            If (MEDICARE_INDEX Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(MEDICARE_INDEX,String)
            End If
            If (MEDICARE_EXPIRY_DATE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(MEDICARE_EXPIRY_DATE.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (PHARM_CODE_1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(PHARM_CODE_1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (PHARM_CODE_2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(PHARM_CODE_2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (RESEARCH Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(RESEARCH,String)
            End If
            If (DATE_HCC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(DATE_HCC.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (STATEMENT_HOLD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(STATEMENT_HOLD.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (STAMP_CREATED_USER_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(STAMP_CREATED_USER_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(STAMP_CREATED_DATETIME,Date)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(STAMP_USER_ID,Integer)
            If (STAMP_ACTION_CODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("STAMP_ACTION_CODE")
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(STAMP_ACTION_CODE,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(STAMP_DATETIME,Date)
            If (HEAD_OF_FAMILY_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(HEAD_OF_FAMILY_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(RECEIVE_SMS,Boolean)
            If (DEFAULT_PHONE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(DEFAULT_PHONE,String)
            End If
            If (PREFERRED_DOCTOR_LOCATION Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(PREFERRED_DOCTOR_LOCATION,String)
            End If
            If (INSURANCE_COMPANY_NAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(INSURANCE_COMPANY_NAME,String)
            End If
            If (DispensingFee.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(DispensingFee.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (DefaultIdType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(DefaultIdType.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (ePRESCRIBING_TYPE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(ePRESCRIBING_TYPE.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (IS_CTG_PBS_REGISTERED.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(IS_CTG_PBS_REGISTERED.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (PREFERRED_CONTACT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(PREFERRED_CONTACT.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (ALIASSURNAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(ALIASSURNAME,String)
            End If
            If (ALIASFIRSTNAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(ALIASFIRSTNAME,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(PCEHR_UPLOAD_CONSENT,Boolean)
            If (PCEHR_STATUS_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(PCEHR_STATUS_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (PCEHR_STATUS_LAST_CHECKED_DATE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(PCEHR_STATUS_LAST_CHECKED_DATE.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (COUNTRY_OF_BIRTH_ID2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(COUNTRY_OF_BIRTH_ID2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (YEAR_ARRIVAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(YEAR_ARRIVAL.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(INTERPRETER_REQUIRED,Boolean)
            If (PREFERRED_MAILING_ADDRESS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PREFERRED_MAILING_ADDRESS")
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(PREFERRED_MAILING_ADDRESS,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(CM_PATIENT_GUID,System.Guid)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(TRANSGENDER,Boolean)
            If (MEDICARE_GENDER_CODE Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MEDICARE_GENDER_CODE")
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(MEDICARE_GENDER_CODE,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_PATIENT_ID,Integer)
            If (Original_ROW_VERSION Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ROW_VERSION")
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_ROW_VERSION,Byte())
            End If
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(PATIENT_ID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal UR_NO As String,  _
                    ByVal EXTERNAL_ID As String,  _
                    ByVal PAYER_ID As Global.System.Nullable(Of Integer),  _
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
                    ByVal MARITAL_STATUS_CODE As Global.System.Nullable(Of Integer),  _
                    ByVal OCCUPATION_ID As Global.System.Nullable(Of Integer),  _
                    ByVal STATUS_CODE As String,  _
                    ByVal COUNTRY_OF_BIRTH_ID As Global.System.Nullable(Of Integer),  _
                    ByVal DOB As Global.System.Nullable(Of Date),  _
                    ByVal DECEASED_DATE As Global.System.Nullable(Of Date),  _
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
                    ByVal PENSION_EXPIRY_DATE As Global.System.Nullable(Of Date),  _
                    ByVal DVA_NO As String,  _
                    ByVal SAFETY_NET_NO As String,  _
                    ByVal REFERRING_DOCTOR As String,  _
                    ByVal REFERRING_DATE As Global.System.Nullable(Of Date),  _
                    ByVal REFERRING_CODE As String,  _
                    ByVal INSURANCE_COMPANY_ID As Global.System.Nullable(Of Integer),  _
                    ByVal INSURANCE_NO As String,  _
                    ByVal INSURANCE_TYPE As Global.System.Nullable(Of Short),  _
                    ByVal MEDICARE_NO As String,  _
                    ByVal MEDICARE_INDEX As String,  _
                    ByVal MEDICARE_EXPIRY_DATE As Global.System.Nullable(Of Date),  _
                    ByVal PHARM_CODE_1 As Global.System.Nullable(Of Double),  _
                    ByVal PHARM_CODE_2 As Global.System.Nullable(Of Double),  _
                    ByVal RESEARCH As String,  _
                    ByVal DATE_HCC As Global.System.Nullable(Of Date),  _
                    ByVal STATEMENT_HOLD As Global.System.Nullable(Of Date),  _
                    ByVal STAMP_CREATED_USER_ID As Global.System.Nullable(Of Integer),  _
                    ByVal STAMP_CREATED_DATETIME As Date,  _
                    ByVal STAMP_USER_ID As Integer,  _
                    ByVal STAMP_ACTION_CODE As String,  _
                    ByVal STAMP_DATETIME As Date,  _
                    ByVal HEAD_OF_FAMILY_ID As Global.System.Nullable(Of Integer),  _
                    ByVal RECEIVE_SMS As Boolean,  _
                    ByVal DEFAULT_PHONE As String,  _
                    ByVal PREFERRED_DOCTOR_LOCATION As String,  _
                    ByVal INSURANCE_COMPANY_NAME As String,  _
                    ByVal DispensingFee As Global.System.Nullable(Of Integer),  _
                    ByVal DefaultIdType As Global.System.Nullable(Of Integer),  _
                    ByVal ePRESCRIBING_TYPE As Global.System.Nullable(Of Short),  _
                    ByVal IS_CTG_PBS_REGISTERED As Global.System.Nullable(Of Boolean),  _
                    ByVal PREFERRED_CONTACT As Global.System.Nullable(Of Short),  _
                    ByVal ALIASSURNAME As String,  _
                    ByVal ALIASFIRSTNAME As String,  _
                    ByVal PCEHR_UPLOAD_CONSENT As Boolean,  _
                    ByVal PCEHR_STATUS_ID As Global.System.Nullable(Of Integer),  _
                    ByVal PCEHR_STATUS_LAST_CHECKED_DATE As Global.System.Nullable(Of Date),  _
                    ByVal COUNTRY_OF_BIRTH_ID2 As Global.System.Nullable(Of Integer),  _
                    ByVal YEAR_ARRIVAL As Global.System.Nullable(Of Integer),  _
                    ByVal INTERPRETER_REQUIRED As Boolean,  _
                    ByVal PREFERRED_MAILING_ADDRESS As String,  _
                    ByVal CM_PATIENT_GUID As System.Guid,  _
                    ByVal TRANSGENDER As Boolean,  _
                    ByVal MEDICARE_GENDER_CODE As String,  _
                    ByVal Original_PATIENT_ID As Integer,  _
                    ByVal Original_ROW_VERSION() As Byte) As Integer
            Return Me.Update(UR_NO, EXTERNAL_ID, PAYER_ID, ORIGIN_CODE, TITLE, SALUTATION, FIRST_NAME, MIDDLE_NAME, SURNAME, KNOWN_AS, ATSI, GENDER_CODE, SEXUALITY_CODE, MARITAL_STATUS_CODE, OCCUPATION_ID, STATUS_CODE, COUNTRY_OF_BIRTH_ID, DOB, DECEASED_DATE, PHONE_HOME, PHONE_WORK, PHONE_MOBILE, FAX, STREET_LINE_1, STREET_LINE_2, STREET_LINE_3, CITY, POSTCODE, P_STREET_LINE_1, P_STREET_LINE_2, P_STREET_LINE_3, P_CITY, P_POSTCODE, PREFERRED_DOCTOR, CHART_NO, CHART_NO_PERSONAL, CHART_STATUS_CODE, PENSION_NO, PENSION_CODE, PENSION_EXPIRY_DATE, DVA_NO, SAFETY_NET_NO, REFERRING_DOCTOR, REFERRING_DATE, REFERRING_CODE, INSURANCE_COMPANY_ID, INSURANCE_NO, INSURANCE_TYPE, MEDICARE_NO, MEDICARE_INDEX, MEDICARE_EXPIRY_DATE, PHARM_CODE_1, PHARM_CODE_2, RESEARCH, DATE_HCC, STATEMENT_HOLD, STAMP_CREATED_USER_ID, STAMP_CREATED_DATETIME, STAMP_USER_ID, STAMP_ACTION_CODE, STAMP_DATETIME, HEAD_OF_FAMILY_ID, RECEIVE_SMS, DEFAULT_PHONE, PREFERRED_DOCTOR_LOCATION, INSURANCE_COMPANY_NAME, DispensingFee, DefaultIdType, ePRESCRIBING_TYPE, IS_CTG_PBS_REGISTERED, PREFERRED_CONTACT, ALIASSURNAME, ALIASFIRSTNAME, PCEHR_UPLOAD_CONSENT, PCEHR_STATUS_ID, PCEHR_STATUS_LAST_CHECKED_DATE, COUNTRY_OF_BIRTH_ID2, YEAR_ARRIVAL, INTERPRETER_REQUIRED, PREFERRED_MAILING_ADDRESS, CM_PATIENT_GUID, TRANSGENDER, MEDICARE_GENDER_CODE, Original_PATIENT_ID, Original_ROW_VERSION, Original_PATIENT_ID)
        End Function
    End Class
    
End Namespace
