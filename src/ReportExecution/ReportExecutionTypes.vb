Option Strict On
Option Explicit On


Namespace ReportExecution
    
    ''' <summary>
    ''' SOAP header that names the server-side execution a call acts on. LoadReport returns it as a
    ''' response header; SetExecutionParameters, Render and the other per-execution calls send it
    ''' back as a request header. Only ExecutionID is carried. Mono's WCF writes message headers
    ''' with the DataContractSerializer, so the DataContract names give it the same element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public Class ExecutionHeader
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private executionIDField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ExecutionID() As String
            Get
                Return Me.executionIDField
            End Get
            Set
                Me.executionIDField = value
                Me.RaisePropertyChanged("ExecutionID")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Optional SOAP header for a trusted caller acting for another user. An empty instance
    ''' serializes as an empty element, which the server ignores; Nothing leaves the header out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
     System.Serializable()>  _
    Public Class TrustedUserHeader
    End Class
    
    ''' <summary>
    ''' SOAP header the server returns with every response (version and edition details). Its
    ''' content is not read, so elements inside it are skipped. This is a different type from
    ''' ReportingServices2005.ServerInfoHeader.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
     System.Serializable()>  _
    Public Class ServerInfoHeader
    End Class
    
    ''' <summary>
    ''' Execution state returned by LoadReport, SetExecutionParameters and the other execution
    ''' calls. Only ExecutionID is kept; the server sends many more elements (HasSnapshot, NumPages,
    ''' Parameters, ...) and the serializer skips them. No Order is given on purpose: ExecutionID
    ''' is not the first element on the wire, and with an ordered sequence the reader would skip
    ''' past it.
    ''' </summary>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(ExecutionInfo2)),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
     System.Serializable()>  _
    Public Class ExecutionInfo
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private executionIDField As String
        
        Public Property ExecutionID() As String
            Get
                Return Me.executionIDField
            End Get
            Set
                Me.executionIDField = value
                Me.RaisePropertyChanged("ExecutionID")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' ExecutionInfo as returned by the "2" operations; the extra PaginationMode element is
    ''' skipped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
     System.Serializable()>  _
    Public Class ExecutionInfo2
        Inherits ExecutionInfo
    End Class
    
    ''' <summary>
    ''' One report parameter for SetExecutionParameters. Sent as a ParameterValue element inside
    ''' Parameters, with Name, Value and Label in that order; a member left Nothing is omitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
     System.Serializable()>  _
    Public Class ParameterValue
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private nameField As String
        
        Private valueField As String
        
        Private labelField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
                Me.RaisePropertyChanged("Name")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
                Me.RaisePropertyChanged("Value")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Label() As String
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
                Me.RaisePropertyChanged("Label")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' The following types only appear in operations nothing here calls, or in response parts that
    ''' nothing reads (Render's Warnings), so they carry no members; their content is skipped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
     System.Serializable()>  _
    Public Class Warning
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
     System.Serializable()>  _
    Public Class DataSourceCredentials
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
     System.Serializable()>  _
    Public Class DocumentMapNode
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
     System.Serializable()>  _
    Public Class Extension
    End Class
    
    ''' <summary>
    ''' Sent as text by Render2 and Sort2: the member names are the wire values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public Enum PageCountMode
        Actual
        Estimate
    End Enum
    
    ''' <summary>
    ''' Sent as text by Sort and Sort2: the member names are the wire values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
    Public Enum SortDirectionEnum
        None
        Ascending
        Descending
    End Enum
End Namespace
