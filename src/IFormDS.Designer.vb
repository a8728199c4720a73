Partial Public Class IFormDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SWHDataTable
        Inherits Global.System.Data.TypedTableBase(Of SWHRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnname_please_print_your_first_and_last_name As Global.System.Data.DataColumn
        
        Private columncitystatezip As Global.System.Data.DataColumn
        
        Private columnaddress As Global.System.Data.DataColumn
        
        Private columndob As Global.System.Data.DataColumn
        
        Private columngender As Global.System.Data.DataColumn
        
        Private columnphone As Global.System.Data.DataColumn
        
        Private columnlanguage_spoken As Global.System.Data.DataColumn
        
        Private columnmedicaid_number As Global.System.Data.DataColumn
        
        Private columnmedicare As Global.System.Data.DataColumn
        
        Private columnss As Global.System.Data.DataColumn
        
        Private columnemergency_contact_number As Global.System.Data.DataColumn
        
        Private columnrelationship As Global.System.Data.DataColumn
        
        Private columntelephone As Global.System.Data.DataColumn
        
        Private columncurrent_service_in_the_home As Global.System.Data.DataColumn
        
        Private columnif_yes_vendor As Global.System.Data.DataColumn
        
        Private columnpcp_name_optional As Global.System.Data.DataColumn
        
        Private columnreferring_agent_name As Global.System.Data.DataColumn
        
        Private columnsignature As Global.System.Data.DataColumn
        
        Private columnreferral_organization As Global.System.Data.DataColumn
        
        Private columnreferral_telephone As Global.System.Data.DataColumn
        
        Private columnreferral_name As Global.System.Data.DataColumn
        
        Private columnreferral_address As Global.System.Data.DataColumn
        
        Private columnreferral_email_address As Global.System.Data.DataColumn
        
        Private columnreferral_fax As Global.System.Data.DataColumn
        
        Private columnref_date As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SWHRowChanging As SWHRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SWHRowChanged As SWHRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SWHRowDeleting As SWHRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SWHRowDeleted As SWHRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSWHRow(ByVal row As SWHRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSWHRow( _
                    ByVal ID As String,  _
                    ByVal name_please_print_your_first_and_last_name As String,  _
                    ByVal citystatezip As String,  _
                    ByVal address As String,  _
                    ByVal dob As String,  _
                    ByVal gender As String,  _
                    ByVal phone As String,  _
                    ByVal language_spoken As String,  _
                    ByVal medicaid_number As String,  _
                    ByVal medicare As String,  _
                    ByVal ss As String,  _
                    ByVal emergency_contact_number As String,  _
                    ByVal relationship As String,  _
                    ByVal telephone As String,  _
                    ByVal current_service_in_the_home As String,  _
                    ByVal if_yes_vendor As String,  _
                    ByVal pcp_name_optional As String,  _
                    ByVal referring_agent_name As String,  _
                    ByVal signature As String,  _
                    ByVal referral_organization As String,  _
                    ByVal referral_telephone As String,  _
                    ByVal referral_name As String,  _
                    ByVal referral_address As String,  _
                    ByVal referral_email_address As String,  _
                    ByVal referral_fax As String,  _
                    ByVal ref_date As String) As SWHRow
            Dim rowSWHRow As SWHRow = CType(Me.NewRow,SWHRow)
            Dim columnValuesArray() As Object = New Object() {ID, name_please_print_your_first_and_last_name, citystatezip, address, dob, gender, phone, language_spoken, medicaid_number, medicare, ss, emergency_contact_number, relationship, telephone, current_service_in_the_home, if_yes_vendor, pcp_name_optional, referring_agent_name, signature, referral_organization, referral_telephone, referral_name, referral_address, referral_email_address, referral_fax, ref_date}
            rowSWHRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSWHRow)
            Return rowSWHRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SWHDataTable = CType(MyBase.Clone,SWHDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SWHDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnname_please_print_your_first_and_last_name = MyBase.Columns("name_please_print_your_first_and_last_name")
            Me.columncitystatezip = MyBase.Columns("citystatezip")
            Me.columnaddress = MyBase.Columns("address")
            Me.columndob = MyBase.Columns("dob")
            Me.columngender = MyBase.Columns("gender")
            Me.columnphone = MyBase.Columns("phone")
            Me.columnlanguage_spoken = MyBase.Columns("language_spoken")
            Me.columnmedicaid_number = MyBase.Columns("medicaid_number")
            Me.columnmedicare = MyBase.Columns("medicare")
            Me.columnss = MyBase.Columns("ss")
            Me.columnemergency_contact_number = MyBase.Columns("emergency_contact_number")
            Me.columnrelationship = MyBase.Columns("relationship")
            Me.columntelephone = MyBase.Columns("telephone")
            Me.columncurrent_service_in_the_home = MyBase.Columns("current_service_in_the_home")
            Me.columnif_yes_vendor = MyBase.Columns("if_yes_vendor")
            Me.columnpcp_name_optional = MyBase.Columns("pcp_name_optional")
            Me.columnreferring_agent_name = MyBase.Columns("referring_agent_name")
            Me.columnsignature = MyBase.Columns("signature")
            Me.columnreferral_organization = MyBase.Columns("referral_organization")
            Me.columnreferral_telephone = MyBase.Columns("referral_telephone")
            Me.columnreferral_name = MyBase.Columns("referral_name")
            Me.columnreferral_address = MyBase.Columns("referral_address")
            Me.columnreferral_email_address = MyBase.Columns("referral_email_address")
            Me.columnreferral_fax = MyBase.Columns("referral_fax")
            Me.columnref_date = MyBase.Columns("ref_date")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnname_please_print_your_first_and_last_name = New Global.System.Data.DataColumn("name_please_print_your_first_and_last_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname_please_print_your_first_and_last_name)
            Me.columncitystatezip = New Global.System.Data.DataColumn("citystatezip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncitystatezip)
            Me.columnaddress = New Global.System.Data.DataColumn("address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddress)
            Me.columndob = New Global.System.Data.DataColumn("dob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndob)
            Me.columngender = New Global.System.Data.DataColumn("gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngender)
            Me.columnphone = New Global.System.Data.DataColumn("phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnphone)
            Me.columnlanguage_spoken = New Global.System.Data.DataColumn("language_spoken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlanguage_spoken)
            Me.columnmedicaid_number = New Global.System.Data.DataColumn("medicaid_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmedicaid_number)
            Me.columnmedicare = New Global.System.Data.DataColumn("medicare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmedicare)
            Me.columnss = New Global.System.Data.DataColumn("ss", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnss)
            Me.columnemergency_contact_number = New Global.System.Data.DataColumn("emergency_contact_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemergency_contact_number)
            Me.columnrelationship = New Global.System.Data.DataColumn("relationship", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrelationship)
            Me.columntelephone = New Global.System.Data.DataColumn("telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntelephone)
            Me.columncurrent_service_in_the_home = New Global.System.Data.DataColumn("current_service_in_the_home", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrent_service_in_the_home)
            Me.columnif_yes_vendor = New Global.System.Data.DataColumn("if_yes_vendor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnif_yes_vendor)
            Me.columnpcp_name_optional = New Global.System.Data.DataColumn("pcp_name_optional", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpcp_name_optional)
            Me.columnreferring_agent_name = New Global.System.Data.DataColumn("referring_agent_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreferring_agent_name)
            Me.columnsignature = New Global.System.Data.DataColumn("signature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsignature)
            Me.columnreferral_organization = New Global.System.Data.DataColumn("referral_organization", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreferral_organization)
            Me.columnreferral_telephone = New Global.System.Data.DataColumn("referral_telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreferral_telephone)
            Me.columnreferral_name = New Global.System.Data.DataColumn("referral_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreferral_name)
            Me.columnreferral_address = New Global.System.Data.DataColumn("referral_address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreferral_address)
            Me.columnreferral_email_address = New Global.System.Data.DataColumn("referral_email_address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreferral_email_address)
            Me.columnreferral_fax = New Global.System.Data.DataColumn("referral_fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreferral_fax)
            Me.columnref_date = New Global.System.Data.DataColumn("ref_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnref_date)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSWHRow() As SWHRow
            Return CType(Me.NewRow,SWHRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SWHRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SWHRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SWHRowChangedEvent) Is Nothing) Then
                RaiseEvent SWHRowChanged(Me, New SWHRowChangeEvent(CType(e.Row,SWHRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SWHRowChangingEvent) Is Nothing) Then
                RaiseEvent SWHRowChanging(Me, New SWHRowChangeEvent(CType(e.Row,SWHRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SWHRowDeletedEvent) Is Nothing) Then
                RaiseEvent SWHRowDeleted(Me, New SWHRowChangeEvent(CType(e.Row,SWHRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SWHRowDeletingEvent) Is Nothing) Then
                RaiseEvent SWHRowDeleting(Me, New SWHRowChangeEvent(CType(e.Row,SWHRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSWHRow(ByVal row As SWHRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As IFormDS = New IFormDS()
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
            attribute2.FixedValue = "SWHDataTable"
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
    Partial Public Class PremierDataTable
        Inherits Global.System.Data.TypedTableBase(Of PremierRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnlast_name As Global.System.Data.DataColumn
        
        Private columnmiddle_initial As Global.System.Data.DataColumn
        
        Private columnfirst_name As Global.System.Data.DataColumn
        
        Private columnaddress As Global.System.Data.DataColumn
        
        Private columncity As Global.System.Data.DataColumn
        
        Private columntelephone As Global.System.Data.DataColumn
        
        Private columndate_of_birth_must_be_21_for_mltc_only As Global.System.Data.DataColumn
        
        Private columngender As Global.System.Data.DataColumn
        
        Private columnec_last_name As Global.System.Data.DataColumn
        
        Private columnec_first_name As Global.System.Data.DataColumn
        
        Private columnec_relationship As Global.System.Data.DataColumn
        
        Private columnec_telephone_home As Global.System.Data.DataColumn
        
        Private columnec_telephone_work As Global.System.Data.DataColumn
        
        Private columnec_telephone_cell As Global.System.Data.DataColumn
        
        Private columnmedicaid_no As Global.System.Data.DataColumn
        
        Private columnmedicare_no As Global.System.Data.DataColumn
        
        Private columnphysician_first_name As Global.System.Data.DataColumn
        
        Private columnpcp_address As Global.System.Data.DataColumn
        
        Private columnpcp_city As Global.System.Data.DataColumn
        
        Private columnpcp_telephone As Global.System.Data.DataColumn
        
        Private columnplease_select_insurance As Global.System.Data.DataColumn
        
        Private columnfax_number As Global.System.Data.DataColumn
        
        Private columnemail_address As Global.System.Data.DataColumn
        
        Private columnuser_name As Global.System.Data.DataColumn
        
        Private columnclient_last_name As Global.System.Data.DataColumn
        
        Private columnclient_first_name As Global.System.Data.DataColumn
        
        Private columnvisit_date As Global.System.Data.DataColumn
        
        Private columndelivery_type As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columnpcp_state As Global.System.Data.DataColumn
        
        Private columnzip_code As Global.System.Data.DataColumn
        
        Private columnpcp_zip_code1 As Global.System.Data.DataColumn
        
        Private columnstate_state As Global.System.Data.DataColumn
        
        Private columnmarital_status As Global.System.Data.DataColumn
        
        Private columnalt_telephone As Global.System.Data.DataColumn
        
        Private columnss As Global.System.Data.DataColumn
        
        Private columnmedicare_managed_care As Global.System.Data.DataColumn
        
        Private columnmedicaid_managed_care As Global.System.Data.DataColumn
        
        Private columnaddress__zip As Global.System.Data.DataColumn
        
        Private columnis_same_as_primary_md As Global.System.Data.DataColumn
        
        Private columnphysician_last_name As Global.System.Data.DataColumn
        
        Private columnnpi As Global.System.Data.DataColumn
        
        Private columnlic As Global.System.Data.DataColumn
        
        Private columndr_telephone As Global.System.Data.DataColumn
        
        Private columndr_fax As Global.System.Data.DataColumn
        
        Private columncommunityprimary_md As Global.System.Data.DataColumn
        
        Private columndr_community_telephone As Global.System.Data.DataColumn
        
        Private columndr_community_fax As Global.System.Data.DataColumn
        
        Private columnreason_for_homecare_other As Global.System.Data.DataColumn
        
        Private columndiagnosis_w_codes_if_known As Global.System.Data.DataColumn
        
        Private columnfacility__admit_date As Global.System.Data.DataColumn
        
        Private columnlast_md_appt As Global.System.Data.DataColumn
        
        Private columnfacility_pending_dc_date As Global.System.Data.DataColumn
        
        Private columnnext_md_appt As Global.System.Data.DataColumn
        
        Private columnoffice_contact_or_case_mgr As Global.System.Data.DataColumn
        
        Private columntelephone_number As Global.System.Data.DataColumn
        
        Private columnother_instructions As Global.System.Data.DataColumn
        
        Private columnreason_for_homecare As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Premier"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property last_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlast_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property middle_initialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmiddle_initial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property first_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirst_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property telephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntelephone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property date_of_birth_must_be_21_for_mltc_onlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_of_birth_must_be_21_for_mltc_only
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property genderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ec_last_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnec_last_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ec_first_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnec_first_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ec_relationshipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnec_relationship
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ec_telephone_homeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnec_telephone_home
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ec_telephone_workColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnec_telephone_work
            End Get
        End Property
        
    End Class
    
End Class
