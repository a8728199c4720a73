Partial Public Class IFormDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SydaVexDataTable
        Inherits Global.System.Data.TypedTableBase(Of SydaVexRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property consumer_awareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnconsumer_aware
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property consumer_phoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnconsumer_phone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property social_security_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsocial_security_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property living_withColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnliving_with
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property other_insurance_if_applicableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnother_insurance_if_applicable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pcp_email_addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcp_email_address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property licColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pcpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpcp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property npiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnpi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property what_are_the_consumers_conditionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwhat_are_the_consumers_conditions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property does_the_consumer_require_assistanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndoes_the_consumer_require_assistance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property what_is_the_consumer_requestingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwhat_is_the_consumer_requesting
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property is_the_consumer_currently_receiving_home_care_servicesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnis_the_consumer_currently_receiving_home_care_services
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property from_whereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfrom_where
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hc_phoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhc_phone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property contract_informationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontract_information
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hc_contact_personColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhc_contact_person
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property apt_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnapt_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property contact_phone_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontact_phone_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SydaVexRow
            Get
                Return CType(Me.Rows(index),SydaVexRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSydaVexRow(ByVal row As SydaVexRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSydaVexRow(ByVal ID As String, ByVal consumer_last_name As String, ByVal consumer_first_name As String, ByVal user_name As String, ByVal referral_date As String, ByVal ref_name As String, ByVal ref_referring_agencyorganization As String, ByVal ref_telephone As String, ByVal ref_email As String, ByVal middle_initial As String, ByVal address As String, ByVal city As String, ByVal state_state As String, ByVal zip_code As String, ByVal date_of_birth_must_be_21_for_mltc_only As String, ByVal primary_care_provider As String, ByVal gender As String, ByVal ec_last_name As String, ByVal ec_first_name As String, ByVal ec_relationship As String, ByVal pcp_telephone As String, ByVal please_select_insurance As String, ByVal medicaid_no As String, ByVal medicare_no As String, ByVal current_services As String, ByVal consumer_location As String, ByVal other_comments As String, ByVal consumer_language As String, ByVal consumer_aware As String, ByVal consumer_phone As String, ByVal social_security_ As String, ByVal living_with As String, ByVal other_insurance_if_applicable As String, ByVal pcp_email_address As String, ByVal lic As String, ByVal pcp As String, ByVal npi As String, ByVal what_are_the_consumers_conditions As String, ByVal does_the_consumer_require_assistance As String, ByVal what_is_the_consumer_requesting As String, ByVal is_the_consumer_currently_receiving_home_care_services As String, ByVal from_where As String, ByVal hc_phone As String, ByVal contract_information As String, ByVal hc_contact_person As String, ByVal apt_number As String, ByVal contact_phone_number As String) As SydaVexRow
            Dim rowSydaVexRow As SydaVexRow = CType(Me.NewRow,SydaVexRow)
            Dim columnValuesArray() As Object = New Object() {ID, consumer_last_name, consumer_first_name, user_name, referral_date, ref_name, ref_referring_agencyorganization, ref_telephone, ref_email, middle_initial, address, city, state_state, zip_code, date_of_birth_must_be_21_for_mltc_only, primary_care_provider, gender, ec_last_name, ec_first_name, ec_relationship, pcp_telephone, please_select_insurance, medicaid_no, medicare_no, current_services, consumer_location, other_comments, consumer_language, consumer_aware, consumer_phone, social_security_, living_with, other_insurance_if_applicable, pcp_email_address, lic, pcp, npi, what_are_the_consumers_conditions, does_the_consumer_require_assistance, what_is_the_consumer_requesting, is_the_consumer_currently_receiving_home_care_services, from_where, hc_phone, contract_information, hc_contact_person, apt_number, contact_phone_number}
            rowSydaVexRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSydaVexRow)
            Return rowSydaVexRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SydaVexDataTable = CType(MyBase.Clone,SydaVexDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SydaVexDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnconsumer_last_name = MyBase.Columns("consumer_last_name")
            Me.columnconsumer_first_name = MyBase.Columns("consumer_first_name")
            Me.columnuser_name = MyBase.Columns("user_name")
            Me.columnreferral_date = MyBase.Columns("referral_date")
            Me.columnref_name = MyBase.Columns("ref_name")
            Me.columnref_referring_agencyorganization = MyBase.Columns("ref_referring_agencyorganization")
            Me.columnref_telephone = MyBase.Columns("ref_telephone")
            Me.columnref_email = MyBase.Columns("ref_email")
            Me.columnmiddle_initial = MyBase.Columns("middle_initial")
            Me.columnaddress = MyBase.Columns("address")
            Me.columncity = MyBase.Columns("city")
            Me.columnstate_state = MyBase.Columns("state_state")
            Me.columnzip_code = MyBase.Columns("zip_code")
            Me.columndate_of_birth_must_be_21_for_mltc_only = MyBase.Columns("date_of_birth_must_be_21_for_mltc_only")
            Me.columnprimary_care_provider = MyBase.Columns("primary_care_provider")
            Me.columngender = MyBase.Columns("gender")
            Me.columnec_last_name = MyBase.Columns("ec_last_name")
            Me.columnec_first_name = MyBase.Columns("ec_first_name")
            Me.columnec_relationship = MyBase.Columns("ec_relationship")
            Me.columnpcp_telephone = MyBase.Columns("pcp_telephone")
            Me.columnplease_select_insurance = MyBase.Columns("please_select_insurance")
            Me.columnmedicaid_no = MyBase.Columns("medicaid_no")
            Me.columnmedicare_no = MyBase.Columns("medicare_no")
            Me.columncurrent_services = MyBase.Columns("current_services")
            Me.columnconsumer_location = MyBase.Columns("consumer_location")
            Me.columnother_comments = MyBase.Columns("other_comments")
            Me.columnconsumer_language = MyBase.Columns("consumer_language")
            Me.columnconsumer_aware = MyBase.Columns("consumer_aware")
            Me.columnconsumer_phone = MyBase.Columns("consumer_phone")
            Me.columnsocial_security_ = MyBase.Columns("social_security_")
            Me.columnliving_with = MyBase.Columns("living_with")
            Me.columnother_insurance_if_applicable = MyBase.Columns("other_insurance_if_applicable")
            Me.columnpcp_email_address = MyBase.Columns("pcp_email_address")
            Me.columnlic = MyBase.Columns("lic")
            Me.columnpcp = MyBase.Columns("pcp")
            Me.columnnpi = MyBase.Columns("npi")
            Me.columnwhat_are_the_consumers_conditions = MyBase.Columns("what_are_the_consumers_conditions")
            Me.columndoes_the_consumer_require_assistance = MyBase.Columns("does_the_consumer_require_assistance")
            Me.columnwhat_is_the_consumer_requesting = MyBase.Columns("what_is_the_consumer_requesting")
            Me.columnis_the_consumer_currently_receiving_home_care_services = MyBase.Columns("is_the_consumer_currently_receiving_home_care_services")
            Me.columnfrom_where = MyBase.Columns("from_where")
            Me.columnhc_phone = MyBase.Columns("hc_phone")
            Me.columncontract_information = MyBase.Columns("contract_information")
            Me.columnhc_contact_person = MyBase.Columns("hc_contact_person")
            Me.columnapt_number = MyBase.Columns("apt_number")
            Me.columncontact_phone_number = MyBase.Columns("contact_phone_number")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnconsumer_last_name = New Global.System.Data.DataColumn("consumer_last_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconsumer_last_name)
            Me.columnconsumer_first_name = New Global.System.Data.DataColumn("consumer_first_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconsumer_first_name)
            Me.columnuser_name = New Global.System.Data.DataColumn("user_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_name)
            Me.columnreferral_date = New Global.System.Data.DataColumn("referral_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreferral_date)
            Me.columnref_name = New Global.System.Data.DataColumn("ref_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnref_name)
            Me.columnref_referring_agencyorganization = New Global.System.Data.DataColumn("ref_referring_agencyorganization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnref_referring_agencyorganization)
            Me.columnref_telephone = New Global.System.Data.DataColumn("ref_telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnref_telephone)
            Me.columnref_email = New Global.System.Data.DataColumn("ref_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnref_email)
            Me.columnmiddle_initial = New Global.System.Data.DataColumn("middle_initial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmiddle_initial)
            Me.columnaddress = New Global.System.Data.DataColumn("address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddress)
            Me.columncity = New Global.System.Data.DataColumn("city", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity)
            Me.columnstate_state = New Global.System.Data.DataColumn("state_state", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstate_state)
            Me.columnzip_code = New Global.System.Data.DataColumn("zip_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzip_code)
            Me.columndate_of_birth_must_be_21_for_mltc_only = New Global.System.Data.DataColumn("date_of_birth_must_be_21_for_mltc_only", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_of_birth_must_be_21_for_mltc_only)
            Me.columnprimary_care_provider = New Global.System.Data.DataColumn("primary_care_provider", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprimary_care_provider)
            Me.columngender = New Global.System.Data.DataColumn("gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngender)
            Me.columnec_last_name = New Global.System.Data.DataColumn("ec_last_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnec_last_name)
            Me.columnec_first_name = New Global.System.Data.DataColumn("ec_first_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnec_first_name)
            Me.columnec_relationship = New Global.System.Data.DataColumn("ec_relationship", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnec_relationship)
            Me.columnpcp_telephone = New Global.System.Data.DataColumn("pcp_telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcp_telephone)
            Me.columnplease_select_insurance = New Global.System.Data.DataColumn("please_select_insurance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplease_select_insurance)
            Me.columnmedicaid_no = New Global.System.Data.DataColumn("medicaid_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmedicaid_no)
            Me.columnmedicare_no = New Global.System.Data.DataColumn("medicare_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmedicare_no)
            Me.columncurrent_services = New Global.System.Data.DataColumn("current_services", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrent_services)
            Me.columnconsumer_location = New Global.System.Data.DataColumn("consumer_location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconsumer_location)
            Me.columnother_comments = New Global.System.Data.DataColumn("other_comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnother_comments)
            Me.columnconsumer_language = New Global.System.Data.DataColumn("consumer_language", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconsumer_language)
            Me.columnconsumer_aware = New Global.System.Data.DataColumn("consumer_aware", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconsumer_aware)
            Me.columnconsumer_phone = New Global.System.Data.DataColumn("consumer_phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconsumer_phone)
            Me.columnsocial_security_ = New Global.System.Data.DataColumn("social_security_", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsocial_security_)
            Me.columnliving_with = New Global.System.Data.DataColumn("living_with", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnliving_with)
            Me.columnother_insurance_if_applicable = New Global.System.Data.DataColumn("other_insurance_if_applicable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnother_insurance_if_applicable)
            Me.columnpcp_email_address = New Global.System.Data.DataColumn("pcp_email_address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcp_email_address)
            Me.columnlic = New Global.System.Data.DataColumn("lic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlic)
            Me.columnpcp = New Global.System.Data.DataColumn("pcp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcp)
            Me.columnnpi = New Global.System.Data.DataColumn("npi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnpi)
            Me.columnwhat_are_the_consumers_conditions = New Global.System.Data.DataColumn("what_are_the_consumers_conditions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwhat_are_the_consumers_conditions)
            Me.columndoes_the_consumer_require_assistance = New Global.System.Data.DataColumn("does_the_consumer_require_assistance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndoes_the_consumer_require_assistance)
            Me.columnwhat_is_the_consumer_requesting = New Global.System.Data.DataColumn("what_is_the_consumer_requesting", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwhat_is_the_consumer_requesting)
            Me.columnis_the_consumer_currently_receiving_home_care_services = New Global.System.Data.DataColumn("is_the_consumer_currently_receiving_home_care_services", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnis_the_consumer_currently_receiving_home_care_services)
            Me.columnfrom_where = New Global.System.Data.DataColumn("from_where", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfrom_where)
            Me.columnhc_phone = New Global.System.Data.DataColumn("hc_phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhc_phone)
            Me.columncontract_information = New Global.System.Data.DataColumn("contract_information", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontract_information)
            Me.columnhc_contact_person = New Global.System.Data.DataColumn("hc_contact_person", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhc_contact_person)
            Me.columnapt_number = New Global.System.Data.DataColumn("apt_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnapt_number)
            Me.columncontact_phone_number = New Global.System.Data.DataColumn("contact_phone_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontact_phone_number)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSydaVexRow() As SydaVexRow
            Return CType(Me.NewRow,SydaVexRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SydaVexRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SydaVexRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SydaVexRowChanged(Me, New SydaVexRowChangeEvent(CType(e.Row,SydaVexRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SydaVexRowChanging(Me, New SydaVexRowChangeEvent(CType(e.Row,SydaVexRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SydaVexRowDeleted(Me, New SydaVexRowChangeEvent(CType(e.Row,SydaVexRow), e.Action))
        End Sub
        
    End Class
    
End Class
