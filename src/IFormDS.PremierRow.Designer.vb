Option Strict Off
Option Explicit On

Partial Public Class IFormDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PremierRow
        Inherits Global.System.Data.DataRow
        
        Private tablePremier As PremierDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ec_relationship() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.ec_relationshipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ec_relationship' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.ec_relationshipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ec_telephone_home() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.ec_telephone_homeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ec_telephone_home' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.ec_telephone_homeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ec_telephone_work() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.ec_telephone_workColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ec_telephone_work' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.ec_telephone_workColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ec_telephone_cell() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.ec_telephone_cellColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ec_telephone_cell' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.ec_telephone_cellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property medicaid_no() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.medicaid_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'medicaid_no' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.medicaid_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property medicare_no() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.medicare_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'medicare_no' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.medicare_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property physician_first_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.physician_first_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'physician_first_name' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.physician_first_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pcp_address() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.pcp_addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcp_address' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.pcp_addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pcp_city() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.pcp_cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcp_city' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.pcp_cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pcp_telephone() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.pcp_telephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcp_telephone' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.pcp_telephoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property please_select_insurance() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.please_select_insuranceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'please_select_insurance' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.please_select_insuranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fax_number() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.fax_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fax_number' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.fax_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property email_address() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.email_addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'email_address' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.email_addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property user_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.user_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'user_name' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.user_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_last_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.client_last_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_last_name' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.client_last_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property client_first_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.client_first_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_first_name' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.client_first_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property visit_date() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.visit_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'visit_date' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.visit_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property delivery_type() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.delivery_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delivery_type' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.delivery_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'email' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pcp_state() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.pcp_stateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcp_state' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.pcp_stateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property zip_code() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.zip_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'zip_code' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.zip_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pcp_zip_code1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.pcp_zip_code1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcp_zip_code1' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.pcp_zip_code1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property state_state() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.state_stateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'state_state' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.state_stateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property marital_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.marital_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'marital_status' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.marital_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alt_telephone() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.alt_telephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alt_telephone' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.alt_telephoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.ssColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ss' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.ssColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property medicare_managed_care() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.medicare_managed_careColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'medicare_managed_care' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.medicare_managed_careColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property medicaid_managed_care() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.medicaid_managed_careColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'medicaid_managed_care' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.medicaid_managed_careColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property address__zip() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.address__zipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address__zip' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.address__zipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property is_same_as_primary_md() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.is_same_as_primary_mdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'is_same_as_primary_md' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.is_same_as_primary_mdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property physician_last_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.physician_last_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'physician_last_name' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.physician_last_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property npi() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.npiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'npi' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.npiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lic() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.licColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lic' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.licColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dr_telephone() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.dr_telephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dr_telephone' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.dr_telephoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dr_fax() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.dr_faxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dr_fax' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.dr_faxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property communityprimary_md() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.communityprimary_mdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'communityprimary_md' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.communityprimary_mdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dr_community_telephone() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.dr_community_telephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dr_community_telephone' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.dr_community_telephoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dr_community_fax() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.dr_community_faxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dr_community_fax' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.dr_community_faxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property reason_for_homecare_other() As String
            Get
                Try 
                    Return CType(Me(Me.tablePremier.reason_for_homecare_otherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reason_for_homecare_other' in table 'Premier' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePremier.reason_for_homecare_otherColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
