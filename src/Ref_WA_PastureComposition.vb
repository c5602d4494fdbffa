' Maps one row of dbo.Ref_WA_PastureComposition for LINQ to SQL, with three optional decimal
' columns, a required date and one child collection keyed on WA_PastureCompositionID. A setter
' raises PropertyChanging, stores the value and raises PropertyChanged only when the new value
' differs from the stored one. Each real edit is thus bracketed by the two events. The attach and
' detach callbacks keep each RecommendationWBAcrePasture's Ref_WA_PastureComposition reference
' matching the collection it sits in.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.Ref_WA_PastureComposition")> _
Public Class Ref_WA_PastureComposition
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging


    Private _WA_PastureCompositionID As Integer

    Private _Description As String

    ''' <summary>
    ''' Nullable because the mapped column allows NULL. Nothing here stands for a NULL in that
    ''' column.
    ''' </summary>
    Private _MaintenanceP As System.Nullable(Of Decimal)

    Private _FactorCriticalK As System.Nullable(Of Decimal)

    Private _TargetS As System.Nullable(Of Decimal)

    Private _LastUpdatedDate As Date

    Private _RecommendationWBAcrePastures As EntitySet(Of RecommendationWBAcrePasture)

    Public Sub New()

        ' Created once with its callbacks, before any load, so adding or removing a child always
        ' runs the attach or detach method below.
        Me._RecommendationWBAcrePastures = New EntitySet(Of RecommendationWBAcrePasture)(AddressOf Me.attach_RecommendationWBAcrePastures, AddressOf Me.detach_RecommendationWBAcrePastures)

    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WA_PastureCompositionID", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
    Public Property WA_PastureCompositionID() As Integer
        Get
            Return Me._WA_PastureCompositionID
        End Get
        Set(ByVal value As Integer)
            If ((Me._WA_PastureCompositionID = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._WA_PastureCompositionID = value
                Me.SendPropertyChanged("WA_PastureCompositionID")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Description", DbType:="VarChar(250) NOT NULL", CanBeNull:=False)> _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Description, value) = False) Then
                Me.SendPropertyChanging()
                Me._Description = value
                Me.SendPropertyChanged("Description")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MaintenanceP", DbType:="Decimal(10,2)")> _
    Public Property MaintenanceP() As System.Nullable(Of Decimal)
        Get
            Return Me._MaintenanceP
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Nullable Equals treats two Nothing values as equal and Nothing against a number as
            ' different. Clearing 1.50 to Nothing raises both events, while clearing an already
            ' empty value raises none.
            If (Me._MaintenanceP.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._MaintenanceP = value
                Me.SendPropertyChanged("MaintenanceP")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FactorCriticalK", DbType:="Decimal(10,2)")> _
    Public Property FactorCriticalK() As System.Nullable(Of Decimal)
        Get
            Return Me._FactorCriticalK
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._FactorCriticalK.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._FactorCriticalK = value
                Me.SendPropertyChanged("FactorCriticalK")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TargetS", DbType:="Decimal(10,2)")> _
    Public Property TargetS() As System.Nullable(Of Decimal)
        Get
            Return Me._TargetS
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._TargetS.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._TargetS = value
                Me.SendPropertyChanged("TargetS")
            End If

        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LastUpdatedDate", DbType:="DateTime NOT NULL")> _
    Public Property LastUpdatedDate() As Date
        Get
            Return Me._LastUpdatedDate
        End Get
        Set(ByVal value As Date)
            ' Date equality compares ticks only. Two values with the same ticks but a different
            ' Kind count as equal, and the assignment raises nothing.
            If ((Me._LastUpdatedDate = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._LastUpdatedDate = value
                Me.SendPropertyChanged("LastUpdatedDate")
            End If

        End Set
    End Property

    ''' <summary>
    ''' The children are the RecommendationWBAcrePasture rows whose WA_PastureCompositionID equals
    ''' this row's primary key.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Ref_WA_PastureComposition_RecommendationWBAcrePasture", Storage:="_RecommendationWBAcrePastures", ThisKey:="WA_PastureCompositionID", OtherKey:="WA_PastureCompositionID")> _
    Public Property RecommendationWBAcrePastures() As EntitySet(Of RecommendationWBAcrePasture)
        Get
            Return Me._RecommendationWBAcrePastures
        End Get
        Set(ByVal value As EntitySet(Of RecommendationWBAcrePasture))
            ' Assign refills the existing set rather than replacing it. The constructor's
            ' callbacks stay wired and run for each child moved in or out.
            Me._RecommendationWBAcrePastures.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' The shared empty-name arguments signal a change to the entity as a whole rather than to one
    ''' named property.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub

    Private Sub attach_RecommendationWBAcrePastures(ByVal entity As RecommendationWBAcrePasture)
        ' Raised before the child is pointed here, so a listener sees this entity about to change
        ' before the relationship moves.
        Me.SendPropertyChanging()
        entity.Ref_WA_PastureComposition = Me
    End Sub

    ''' <summary>
    ''' Announces the change on this entity first, then clears the child's back-reference when the
    ''' child is removed from the set, so it no longer points at this row.
    ''' </summary>
    Private Sub detach_RecommendationWBAcrePastures(ByVal entity As RecommendationWBAcrePasture)
        Me.SendPropertyChanging()
        entity.Ref_WA_PastureComposition = Nothing
    End Sub

End Class
