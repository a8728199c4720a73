Option Strict Off
Option Explicit On

Partial Public Class IFormDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SydaVexDataTable
        Inherits Global.System.Data.TypedTableBase(Of SydaVexRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SydaVexRowDeletingEvent) Is Nothing) Then
                RaiseEvent SydaVexRowDeleting(Me, New SydaVexRowChangeEvent(CType(e.Row,SydaVexRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSydaVexRow(ByVal row As SydaVexRow)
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
            attribute2.FixedValue = "SydaVexDataTable"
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
    Partial Public Class UASVerificationVisitDataTable
        Inherits Global.System.Data.TypedTableBase(Of UASVerificationVisitRow)
        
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
        
        Private columnform_open_date As Global.System.Data.DataColumn
        
        Private columnvisit_date As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "UASVerificationVisit"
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
        Public ReadOnly Property nurse_license_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnurse_license_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property member_medicaid_number_cin_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmember_medicaid_number_cin_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patients_signatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatients_signature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nurses_signatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnurses_signature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patients_date_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatients_date_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property is_the_member_available_to_sign_the_forms_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnis_the_member_available_to_sign_the_forms_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property if_not_then_please_describe_the_reason_belowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnif_not_then_please_describe_the_reason_below
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CREATED_LOCATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREATED_LOCATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MODIFIED_LOCATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMODIFIED_LOCATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nurse_first_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnurse_first_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nurse_last_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnurse_last_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patient_first_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatient_first_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property patient_last_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpatient_last_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property geocode_addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngeocode_address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property latitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlatitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property longitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlongitude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property form_open_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnform_open_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property visit_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisit_date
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As UASVerificationVisitRow
            Get
                Return CType(Me.Rows(index),UASVerificationVisitRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UASVerificationVisitRowChanging As UASVerificationVisitRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UASVerificationVisitRowChanged As UASVerificationVisitRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UASVerificationVisitRowDeleting As UASVerificationVisitRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event UASVerificationVisitRowDeleted As UASVerificationVisitRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddUASVerificationVisitRow(ByVal row As UASVerificationVisitRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddUASVerificationVisitRow( _
                    ByVal nurse_license_number As String,  _
                    ByVal member_medicaid_number_cin_ As String,  _
                    ByVal patients_signature As String,  _
                    ByVal nurses_signature As String,  _
                    ByVal patients_date_time As String,  _
                    ByVal is_the_member_available_to_sign_the_forms_ As String,  _
                    ByVal if_not_then_please_describe_the_reason_below As String,  _
                    ByVal CREATED_LOCATION As String,  _
                    ByVal MODIFIED_LOCATION As String,  _
                    ByVal nurse_first_name As String,  _
                    ByVal nurse_last_name As String,  _
                    ByVal patient_first_name As String,  _
                    ByVal patient_last_name As String,  _
                    ByVal geocode_address As String,  _
                    ByVal latitude As String,  _
                    ByVal longitude As String,  _
                    ByVal form_open_date As String,  _
                    ByVal visit_date As String) As UASVerificationVisitRow
            Dim rowUASVerificationVisitRow As UASVerificationVisitRow = CType(Me.NewRow,UASVerificationVisitRow)
            Dim columnValuesArray() As Object = New Object() {nurse_license_number, member_medicaid_number_cin_, patients_signature, nurses_signature, patients_date_time, is_the_member_available_to_sign_the_forms_, if_not_then_please_describe_the_reason_below, CREATED_LOCATION, MODIFIED_LOCATION, nurse_first_name, nurse_last_name, patient_first_name, patient_last_name, geocode_address, latitude, longitude, form_open_date, visit_date}
            rowUASVerificationVisitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUASVerificationVisitRow)
            Return rowUASVerificationVisitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UASVerificationVisitDataTable = CType(MyBase.Clone,UASVerificationVisitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UASVerificationVisitDataTable()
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
            Me.columnform_open_date = New Global.System.Data.DataColumn("form_open_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnform_open_date)
            Me.columnvisit_date = New Global.System.Data.DataColumn("visit_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvisit_date)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewUASVerificationVisitRow() As UASVerificationVisitRow
            Return CType(Me.NewRow,UASVerificationVisitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UASVerificationVisitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UASVerificationVisitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UASVerificationVisitRowChangedEvent) Is Nothing) Then
                RaiseEvent UASVerificationVisitRowChanged(Me, New UASVerificationVisitRowChangeEvent(CType(e.Row,UASVerificationVisitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UASVerificationVisitRowChangingEvent) Is Nothing) Then
                RaiseEvent UASVerificationVisitRowChanging(Me, New UASVerificationVisitRowChangeEvent(CType(e.Row,UASVerificationVisitRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
