' A serializable holder for a header that carries the report server's version number, edition,
' version and date-time as plain strings, plus any extra XML attributes found on the element.
' XmlSerializer maps the four string properties to child elements in a fixed order and gathers
' unmatched attributes into AnyAttr. Each setter stores its value without validation, so Nothing
' is accepted. It then calls RaisePropertyChanged with the property's name, which notifies
' listeners on every assignment, even when the value has not changed.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ReportingServices2005
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1067.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
     System.Serializable()>  _
    Public Class ServerInfoHeader
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private reportServerVersionNumberField As String
        
        Private reportServerEditionField As String
        
        Private reportServerVersionField As String
        
        Private reportServerDateTimeField As String
        
        ''' <summary>
        ''' Stays Nothing until the serializer or a caller assigns attributes that match no other
        ''' member.
        ''' </summary>
        Private anyAttrField() As System.Xml.XmlAttribute
        
        ''' <summary>
        ''' Order values 0 to 3 fix the sequence of the child elements when writing and the sequence
        ''' expected when reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ReportServerVersionNumber() As String
            Get
                Return Me.reportServerVersionNumberField
            End Get
            Set
                Me.reportServerVersionNumberField = value
                ' The string must match the property name exactly, or listeners that filter by
                ' name will miss the change.
                Me.RaisePropertyChanged("ReportServerVersionNumber")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ReportServerEdition() As String
            Get
                Return Me.reportServerEditionField
            End Get
            Set
                Me.reportServerEditionField = value
                Me.RaisePropertyChanged("ReportServerEdition")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ReportServerVersion() As String
            Get
                Return Me.reportServerVersionField
            End Get
            Set
                Me.reportServerVersionField = value
                Me.RaisePropertyChanged("ReportServerVersion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property ReportServerDateTime() As String
            Get
                Return Me.reportServerDateTimeField
            End Get
            Set
                Me.reportServerDateTimeField = value
                Me.RaisePropertyChanged("ReportServerDateTime")
            End Set
        End Property
        
        ''' <summary>
        ''' On reading, every attribute not mapped elsewhere lands here; on writing, they are
        ''' emitted again unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
        Public Property AnyAttr() As System.Xml.XmlAttribute()
            Get
                Return Me.anyAttrField
            End Get
            Set
                Me.anyAttrField = value
                Me.RaisePropertyChanged("AnyAttr")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the event's implicit backing field. Copying it to a local
            ' means a handler detached after the check cannot turn the call into a null
            ' invocation.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
