Option Strict Off
Option Explicit On

Partial Public Class IFormDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SydaVexRow
        Inherits Global.System.Data.DataRow
        
        Private tableSydaVex As SydaVexDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ec_last_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.ec_last_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ec_last_name' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.ec_last_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ec_first_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.ec_first_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ec_first_name' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.ec_first_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ec_relationship() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.ec_relationshipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ec_relationship' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.ec_relationshipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pcp_telephone() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.pcp_telephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcp_telephone' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.pcp_telephoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property please_select_insurance() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.please_select_insuranceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'please_select_insurance' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.please_select_insuranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property medicaid_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.medicaid_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'medicaid_no' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.medicaid_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property medicare_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.medicare_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'medicare_no' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.medicare_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property current_services() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.current_servicesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'current_services' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.current_servicesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property consumer_location() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.consumer_locationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'consumer_location' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.consumer_locationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property other_comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.other_commentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'other_comments' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.other_commentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property consumer_language() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.consumer_languageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'consumer_language' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.consumer_languageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property consumer_aware() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.consumer_awareColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'consumer_aware' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.consumer_awareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property consumer_phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.consumer_phoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'consumer_phone' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.consumer_phoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property social_security_() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.social_security_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'social_security_' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.social_security_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property living_with() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.living_withColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'living_with' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.living_withColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property other_insurance_if_applicable() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.other_insurance_if_applicableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'other_insurance_if_applicable' in table 'SydaVex' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.other_insurance_if_applicableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pcp_email_address() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.pcp_email_addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcp_email_address' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.pcp_email_addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lic() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.licColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lic' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.licColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pcp() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.pcpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcp' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.pcpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property npi() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.npiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'npi' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.npiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property what_are_the_consumers_conditions() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.what_are_the_consumers_conditionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'what_are_the_consumers_conditions' in table 'SydaVex' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.what_are_the_consumers_conditionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property does_the_consumer_require_assistance() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.does_the_consumer_require_assistanceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'does_the_consumer_require_assistance' in table 'SydaVex' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.does_the_consumer_require_assistanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property what_is_the_consumer_requesting() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.what_is_the_consumer_requestingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'what_is_the_consumer_requesting' in table 'SydaVex' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.what_is_the_consumer_requestingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property is_the_consumer_currently_receiving_home_care_services() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.is_the_consumer_currently_receiving_home_care_servicesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'is_the_consumer_currently_receiving_home_care_services' in tab"& _ 
                            "le 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.is_the_consumer_currently_receiving_home_care_servicesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property from_where() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.from_whereColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'from_where' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.from_whereColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hc_phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.hc_phoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hc_phone' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.hc_phoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property contract_information() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.contract_informationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'contract_information' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.contract_informationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hc_contact_person() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.hc_contact_personColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hc_contact_person' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.hc_contact_personColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property apt_number() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.apt_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'apt_number' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.apt_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property contact_phone_number() As String
            Get
                Try 
                    Return CType(Me(Me.tableSydaVex.contact_phone_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'contact_phone_number' in table 'SydaVex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSydaVex.contact_phone_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableSydaVex.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIDNull()
            Me(Me.tableSydaVex.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isconsumer_last_nameNull() As Boolean
            Return Me.IsNull(Me.tableSydaVex.consumer_last_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setconsumer_last_nameNull()
            Me(Me.tableSydaVex.consumer_last_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isconsumer_first_nameNull() As Boolean
            Return Me.IsNull(Me.tableSydaVex.consumer_first_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setconsumer_first_nameNull()
            Me(Me.tableSydaVex.consumer_first_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuser_nameNull() As Boolean
            Return Me.IsNull(Me.tableSydaVex.user_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuser_nameNull()
            Me(Me.tableSydaVex.user_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isreferral_dateNull() As Boolean
            Return Me.IsNull(Me.tableSydaVex.referral_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setreferral_dateNull()
            Me(Me.tableSydaVex.referral_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isref_nameNull() As Boolean
            Return Me.IsNull(Me.tableSydaVex.ref_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setref_nameNull()
            Me(Me.tableSydaVex.ref_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isref_referring_agencyorganizationNull() As Boolean
            Return Me.IsNull(Me.tableSydaVex.ref_referring_agencyorganizationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setref_referring_agencyorganizationNull()
            Me(Me.tableSydaVex.ref_referring_agencyorganizationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isref_telephoneNull() As Boolean
            Return Me.IsNull(Me.tableSydaVex.ref_telephoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setref_telephoneNull()
            Me(Me.tableSydaVex.ref_telephoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isref_emailNull() As Boolean
            Return Me.IsNull(Me.tableSydaVex.ref_emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setref_emailNull()
            Me(Me.tableSydaVex.ref_emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismiddle_initialNull() As Boolean
            Return Me.IsNull(Me.tableSydaVex.middle_initialColumn)
        End Function
        
    End Class
    
End Class
