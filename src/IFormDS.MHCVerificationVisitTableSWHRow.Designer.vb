Partial Public Class IFormDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MHCVerificationVisitDataTable
        Inherits Global.System.Data.TypedTableBase(Of MHCVerificationVisitRow)
        
        Private columnnurse_license_number As Global.System.Data.DataColumn
        
        Private columnmember_medicaid_number_cin_ As Global.System.Data.DataColumn
        
        Private columnpatients_signature As Global.System.Data.DataColumn
        
        Private columnnurses_signature As Global.System.Data.DataColumn
        
        Private columnpatients_date_time As Global.System.Data.DataColumn
        
        Private columnis_the_member_available_to_sign_the_forms_ As Global.System.Data.DataColumn
        
        Private columnif_not_then_please_describe_the_reason_below As Global.System.Data.DataColumn
        
        Private columnCREATED_LOCATION As Global.System.Data.DataColumn
        
        Private columnMODIFIED_LOCATION As Global.System.Data.DataColumn
        
        Private columnnurse_first_name As Global.System.Data.DataColumn
        
        Private columnnurse_last_name As Global.System.Data.DataColumn
        
        Private columnpatient_first_name As Global.System.Data.DataColumn
        
        Private columnpatient_last_name As Global.System.Data.DataColumn
        
        Private columngeocode_address As Global.System.Data.DataColumn
        
        Private columnlatitude As Global.System.Data.DataColumn
        
        Private columnlongitude As Global.System.Data.DataColumn
        
        Private columnpatient_dob As Global.System.Data.DataColumn
        
        Private columnform_open_date As Global.System.Data.DataColumn
        
        Private columnvisit_date As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MHCVerificationVisitRowChanging As MHCVerificationVisitRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MHCVerificationVisitRowChanged As MHCVerificationVisitRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MHCVerificationVisitRowDeleting As MHCVerificationVisitRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MHCVerificationVisitRowDeleted As MHCVerificationVisitRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMHCVerificationVisitRow(ByVal nurse_license_number As String, ByVal member_medicaid_number_cin_ As String, ByVal patients_signature As String, ByVal nurses_signature As String, ByVal patients_date_time As String, ByVal is_the_member_available_to_sign_the_forms_ As String, ByVal if_not_then_please_describe_the_reason_below As String, ByVal CREATED_LOCATION As String, ByVal MODIFIED_LOCATION As String, ByVal nurse_first_name As String, ByVal nurse_last_name As String, ByVal patient_first_name As String, ByVal patient_last_name As String, ByVal geocode_address As String, ByVal latitude As String, ByVal longitude As String, ByVal patient_dob As String, ByVal form_open_date As String, ByVal visit_date As String) As MHCVerificationVisitRow
            Dim rowMHCVerificationVisitRow As MHCVerificationVisitRow = CType(Me.NewRow,MHCVerificationVisitRow)
            Dim columnValuesArray() As Object = New Object() {nurse_license_number, member_medicaid_number_cin_, patients_signature, nurses_signature, patients_date_time, is_the_member_available_to_sign_the_forms_, if_not_then_please_describe_the_reason_below, CREATED_LOCATION, MODIFIED_LOCATION, nurse_first_name, nurse_last_name, patient_first_name, patient_last_name, geocode_address, latitude, longitude, patient_dob, form_open_date, visit_date}
            rowMHCVerificationVisitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMHCVerificationVisitRow)
            Return rowMHCVerificationVisitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MHCVerificationVisitDataTable = CType(MyBase.Clone,MHCVerificationVisitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MHCVerificationVisitDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnnurse_license_number = MyBase.Columns("nurse_license_number")
            Me.columnmember_medicaid_number_cin_ = MyBase.Columns("member_medicaid_number_cin_")
            Me.columnpatients_signature = MyBase.Columns("patients_signature")
            Me.columnnurses_signature = MyBase.Columns("nurses_signature")
            Me.columnpatients_date_time = MyBase.Columns("patients_date_time")
            Me.columnis_the_member_available_to_sign_the_forms_ = MyBase.Columns("is_the_member_available_to_sign_the_forms_")
            Me.columnif_not_then_please_describe_the_reason_below = MyBase.Columns("if_not_then_please_describe_the_reason_below")
            Me.columnCREATED_LOCATION = MyBase.Columns("CREATED_LOCATION")
            Me.columnMODIFIED_LOCATION = MyBase.Columns("MODIFIED_LOCATION")
            Me.columnnurse_first_name = MyBase.Columns("nurse_first_name")
            Me.columnnurse_last_name = MyBase.Columns("nurse_last_name")
            Me.columnpatient_first_name = MyBase.Columns("patient_first_name")
            Me.columnpatient_last_name = MyBase.Columns("patient_last_name")
            Me.columngeocode_address = MyBase.Columns("geocode_address")
            Me.columnlatitude = MyBase.Columns("latitude")
            Me.columnlongitude = MyBase.Columns("longitude")
            Me.columnpatient_dob = MyBase.Columns("patient_dob")
            Me.columnform_open_date = MyBase.Columns("form_open_date")
            Me.columnvisit_date = MyBase.Columns("visit_date")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnnurse_license_number = New Global.System.Data.DataColumn("nurse_license_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnurse_license_number)
            Me.columnmember_medicaid_number_cin_ = New Global.System.Data.DataColumn("member_medicaid_number_cin_", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmember_medicaid_number_cin_)
            Me.columnpatients_signature = New Global.System.Data.DataColumn("patients_signature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatients_signature)
            Me.columnnurses_signature = New Global.System.Data.DataColumn("nurses_signature", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnurses_signature)
            Me.columnpatients_date_time = New Global.System.Data.DataColumn("patients_date_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatients_date_time)
            Me.columnis_the_member_available_to_sign_the_forms_ = New Global.System.Data.DataColumn("is_the_member_available_to_sign_the_forms_", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnis_the_member_available_to_sign_the_forms_)
            Me.columnif_not_then_please_describe_the_reason_below = New Global.System.Data.DataColumn("if_not_then_please_describe_the_reason_below", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnif_not_then_please_describe_the_reason_below)
            Me.columnCREATED_LOCATION = New Global.System.Data.DataColumn("CREATED_LOCATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREATED_LOCATION)
            Me.columnMODIFIED_LOCATION = New Global.System.Data.DataColumn("MODIFIED_LOCATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMODIFIED_LOCATION)
            Me.columnnurse_first_name = New Global.System.Data.DataColumn("nurse_first_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnurse_first_name)
            Me.columnnurse_last_name = New Global.System.Data.DataColumn("nurse_last_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnurse_last_name)
            Me.columnpatient_first_name = New Global.System.Data.DataColumn("patient_first_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatient_first_name)
            Me.columnpatient_last_name = New Global.System.Data.DataColumn("patient_last_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatient_last_name)
            Me.columngeocode_address = New Global.System.Data.DataColumn("geocode_address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngeocode_address)
            Me.columnlatitude = New Global.System.Data.DataColumn("latitude", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlatitude)
            Me.columnlongitude = New Global.System.Data.DataColumn("longitude", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlongitude)
            Me.columnpatient_dob = New Global.System.Data.DataColumn("patient_dob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatient_dob)
            Me.columnform_open_date = New Global.System.Data.DataColumn("form_open_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnform_open_date)
            Me.columnvisit_date = New Global.System.Data.DataColumn("visit_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvisit_date)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMHCVerificationVisitRow() As MHCVerificationVisitRow
            Return CType(Me.NewRow,MHCVerificationVisitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MHCVerificationVisitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MHCVerificationVisitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MHCVerificationVisitRowChanged(Me, New MHCVerificationVisitRowChangeEvent(CType(e.Row,MHCVerificationVisitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MHCVerificationVisitRowChanging(Me, New MHCVerificationVisitRowChangeEvent(CType(e.Row,MHCVerificationVisitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MHCVerificationVisitRowDeleted(Me, New MHCVerificationVisitRowChangeEvent(CType(e.Row,MHCVerificationVisitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MHCVerificationVisitRowDeleting(Me, New MHCVerificationVisitRowChangeEvent(CType(e.Row,MHCVerificationVisitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMHCVerificationVisitRow(ByVal row As MHCVerificationVisitRow)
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
            attribute2.FixedValue = "MHCVerificationVisitDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SWHRow
        Inherits Global.System.Data.DataRow
        
        Private tableSWH As SWHDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSWH = CType(Me.Table,SWHDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSWH.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'SWH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSWH.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property name_please_print_your_first_and_last_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSWH.name_please_print_your_first_and_last_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name_please_print_your_first_and_last_name' in table 'SWH' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSWH.name_please_print_your_first_and_last_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property citystatezip() As String
            Get
                Try 
                    Return CType(Me(Me.tableSWH.citystatezipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'citystatezip' in table 'SWH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSWH.citystatezipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property address() As String
            Get
                Try 
                    Return CType(Me(Me.tableSWH.addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address' in table 'SWH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSWH.addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dob() As String
            Get
                Try 
                    Return CType(Me(Me.tableSWH.dobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dob' in table 'SWH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSWH.dobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableSWH.genderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gender' in table 'SWH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSWH.genderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableSWH.phoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'phone' in table 'SWH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSWH.phoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property language_spoken() As String
            Get
                Try 
                    Return CType(Me(Me.tableSWH.language_spokenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'language_spoken' in table 'SWH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSWH.language_spokenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property medicaid_number() As String
            Get
                Try 
                    Return CType(Me(Me.tableSWH.medicaid_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'medicaid_number' in table 'SWH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSWH.medicaid_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property medicare() As String
            Get
                Try 
                    Return CType(Me(Me.tableSWH.medicareColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'medicare' in table 'SWH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSWH.medicareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss() As String
            Get
                Try 
                    Return CType(Me(Me.tableSWH.ssColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ss' in table 'SWH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSWH.ssColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property emergency_contact_number() As String
            Get
                Try 
                    Return CType(Me(Me.tableSWH.emergency_contact_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emergency_contact_number' in table 'SWH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSWH.emergency_contact_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property relationship() As String
            Get
                Try 
                    Return CType(Me(Me.tableSWH.relationshipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'relationship' in table 'SWH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSWH.relationshipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property telephone() As String
            Get
                Try 
                    Return CType(Me(Me.tableSWH.telephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'telephone' in table 'SWH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSWH.telephoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property current_service_in_the_home() As String
            Get
                Try 
                    Return CType(Me(Me.tableSWH.current_service_in_the_homeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'current_service_in_the_home' in table 'SWH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSWH.current_service_in_the_homeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property if_yes_vendor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSWH.if_yes_vendorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'if_yes_vendor' in table 'SWH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSWH.if_yes_vendorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pcp_name_optional() As String
            Get
                Try 
                    Return CType(Me(Me.tableSWH.pcp_name_optionalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcp_name_optional' in table 'SWH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSWH.pcp_name_optionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property referring_agent_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSWH.referring_agent_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'referring_agent_name' in table 'SWH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSWH.referring_agent_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property signature() As String
            Get
                Try 
                    Return CType(Me(Me.tableSWH.signatureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'signature' in table 'SWH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSWH.signatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property referral_organization() As String
            Get
                Try 
                    Return CType(Me(Me.tableSWH.referral_organizationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'referral_organization' in table 'SWH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSWH.referral_organizationColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
