Imports System.Data.Linq.Mapping
Imports System.ComponentModel


''' <summary>
''' Maps the class to the dbo.ErrorLog table as a LINQ to SQL entity; each property below is one
''' column.
''' </summary>
<Table(Name:="dbo.ErrorLog")> _
Public Class ErrorLog
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' Every instance builds its own data context, including the row object that LogError creates,
    ''' and LogError inserts and submits only through this one.
    ''' </summary>
    Dim db As New iform_dataDataContext

    ''' <summary>
    ''' Builds a separate row instead of filling in Me, so the instance it is called on only
    ''' supplies the context and its own fields stay unchanged.
    ''' </summary>
    Public Sub LogError(ByVal strSource As String, ByVal strError As String, ByVal strUsername As String)
        Dim e As New ErrorLog
        e.Source = strSource
        e.Error = strError
        e.Username = strUsername
        e.Timestamp = Date.Now
        db.ErrorLogs.InsertOnSubmit(e)
        ' Any failure from SubmitChanges is swallowed, so the caller never learns whether the row
        ' was written.
        Try
            db.SubmitChanges()
        Catch ex As Exception
        End Try
    End Sub

    Private _ID As Int32
    ''' <summary>
    ''' The database generates the identity value, and AutoSync.OnInsert copies it back into _ID
    ''' after the insert.
    ''' </summary>
    <Column(Storage:="_ID", _
             AutoSync:=AutoSync.OnInsert, _
             IsPrimaryKey:=True, _
             IsDbGenerated:=True, _
             DbType:="Int NOT NULL IDENTITY")> _
    Public Property ID() As Int32
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Int32)
            ' Events fire only on a real change, and Changing is raised before the assignment so
            ' tracking sees the value before it changes.
            If Me._ID <> value Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    Private _Source As String
    <Column(Storage:="_Source", DbType:="VarChar(50)")>
    Public Property Source() As String
        Get
            Return Me._Source
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals treats two Nothing values as equal and never throws on
            ' Nothing, unlike calling Equals on _Source.
            If (String.Equals(Me._Source, value) = False) Then
                Me.SendPropertyChanging()
                Me._Source = value
                Me.SendPropertyChanged("Source")
            End If
        End Set
    End Property

    Private _Error As String
    ''' <summary>
    ''' Error is a Visual Basic keyword, so the property is bracketed and the column name is given
    ''' explicitly.
    ''' </summary>
    <Column(Name:="Error", Storage:="_Error", DbType:="VarChar(8000)")>
    Public Property [Error]() As String
        Get
            Return Me._Error
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Error, value) = False) Then
                Me.SendPropertyChanging()
                Me._Error = value
                Me.SendPropertyChanged("Error")
            End If
        End Set
    End Property

    Private _Timestamp As Nullable(Of DateTime)
    ''' <summary>
    ''' SmallDateTime keeps only whole minutes, so 10:15:40 is stored as 10:16.
    ''' </summary>
    <Column(Storage:="_Timestamp", DbType:="SmallDateTime")> _
    Public Property Timestamp() As Nullable(Of DateTime)
        Get
            Return Me._Timestamp
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            If Me._Timestamp.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._Timestamp = value
                Me.SendPropertyChanged("Timestamp")
            End If
        End Set
    End Property

    Private _Username As String

    <Column(Storage:="_Username", DbType:="VarChar(50)")> _
    Public Property Username() As String
        Get
            Return Me._Username
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Username, value) = False) Then
                Me.SendPropertyChanging()
                Me._Username = value
                Me.SendPropertyChanged("Username")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' One shared argument with an empty name serves every Changing event, because it carries no
    ''' property name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field behind the event and is Nothing while
        ' no handler is attached.
        If (PropertyChangingEvent IsNot Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (PropertyChangedEvent IsNot Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

End Class
