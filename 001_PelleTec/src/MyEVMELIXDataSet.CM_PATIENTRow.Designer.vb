Option Strict Off
Option Explicit On

Partial Public Class MyEVMELIXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CM_PATIENTRow
        Inherits Global.System.Data.DataRow
        
        Private tableCM_PATIENT As CM_PATIENTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MARITAL_STATUS_CODE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.MARITAL_STATUS_CODEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MARITAL_STATUS_CODE' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.MARITAL_STATUS_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OCCUPATION_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.OCCUPATION_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OCCUPATION_ID' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.OCCUPATION_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STATUS_CODE() As String
            Get
                Return CType(Me(Me.tableCM_PATIENT.STATUS_CODEColumn),String)
            End Get
            Set
                Me(Me.tableCM_PATIENT.STATUS_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COUNTRY_OF_BIRTH_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.COUNTRY_OF_BIRTH_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COUNTRY_OF_BIRTH_ID' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.COUNTRY_OF_BIRTH_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DOB() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.DOBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOB' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.DOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DECEASED_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.DECEASED_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DECEASED_DATE' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.DECEASED_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PHONE_HOME() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.PHONE_HOMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHONE_HOME' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.PHONE_HOMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PHONE_WORK() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.PHONE_WORKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHONE_WORK' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.PHONE_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PHONE_MOBILE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.PHONE_MOBILEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHONE_MOBILE' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.PHONE_MOBILEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAX' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STREET_LINE_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.STREET_LINE_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STREET_LINE_1' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.STREET_LINE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STREET_LINE_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.STREET_LINE_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STREET_LINE_2' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.STREET_LINE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STREET_LINE_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.STREET_LINE_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STREET_LINE_3' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.STREET_LINE_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CITY() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.CITYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CITY' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.CITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POSTCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.POSTCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSTCODE' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.POSTCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P_STREET_LINE_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.P_STREET_LINE_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_STREET_LINE_1' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.P_STREET_LINE_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P_STREET_LINE_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.P_STREET_LINE_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_STREET_LINE_2' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.P_STREET_LINE_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P_STREET_LINE_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.P_STREET_LINE_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_STREET_LINE_3' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.P_STREET_LINE_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P_CITY() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.P_CITYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_CITY' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.P_CITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property P_POSTCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.P_POSTCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'P_POSTCODE' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.P_POSTCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PREFERRED_DOCTOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.PREFERRED_DOCTORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PREFERRED_DOCTOR' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.PREFERRED_DOCTORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHART_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.CHART_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHART_NO' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.CHART_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHART_NO_PERSONAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.CHART_NO_PERSONALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHART_NO_PERSONAL' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.CHART_NO_PERSONALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHART_STATUS_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.CHART_STATUS_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHART_STATUS_CODE' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.CHART_STATUS_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PENSION_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.PENSION_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PENSION_NO' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.PENSION_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PENSION_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.PENSION_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PENSION_CODE' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.PENSION_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PENSION_EXPIRY_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.PENSION_EXPIRY_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PENSION_EXPIRY_DATE' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.PENSION_EXPIRY_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DVA_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.DVA_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DVA_NO' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.DVA_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAFETY_NET_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.SAFETY_NET_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAFETY_NET_NO' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.SAFETY_NET_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REFERRING_DOCTOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.REFERRING_DOCTORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REFERRING_DOCTOR' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.REFERRING_DOCTORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REFERRING_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.REFERRING_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REFERRING_DATE' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.REFERRING_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REFERRING_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.REFERRING_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REFERRING_CODE' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.REFERRING_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INSURANCE_COMPANY_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.INSURANCE_COMPANY_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INSURANCE_COMPANY_ID' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.INSURANCE_COMPANY_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INSURANCE_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.INSURANCE_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INSURANCE_NO' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.INSURANCE_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INSURANCE_TYPE() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.INSURANCE_TYPEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INSURANCE_TYPE' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.INSURANCE_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MEDICARE_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCM_PATIENT.MEDICARE_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MEDICARE_NO' in table 'CM_PATIENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCM_PATIENT.MEDICARE_NOColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
