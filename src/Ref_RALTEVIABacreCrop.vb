' Maps one row for LINQ to SQL, exposing its five columns as change-notifying properties and its
' two child collections as EntitySet properties joined on the primary key. Column setters ignore
' equal values and otherwise raise PropertyChanging, store the value, then raise PropertyChanged
' with the property's name. The attach and detach callbacks wired in the constructor first raise
' this object's PropertyChanging and then set or clear the child's reference, so the parent is
' notified before the relationship changes.
Option Strict Off
Option Explicit On

Imports System
Imports System.Linq.Expressions
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

''' <summary>
''' Maps to dbo.Ref_RALTEVIABacreCrop. Crop prices and grain recommendations hang off
''' RALTEVIABacreCropID.
''' </summary>
<Table(Name:="dbo.Ref_RALTEVIABacreCrop")>  _
Public Class Ref_RALTEVIABacreCrop
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    ''' <summary>
    ''' A single shared, name-less argument serves every PropertyChanging notification, avoiding one
    ''' allocation per edit.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _RALTEVIABacreCropID As Integer
    
    Private _Description As String
    
    Private _CropID As Integer
    
    Private _EvaluationID As Nullable(Of Integer)
    
    Private _UpdateVer As System.Data.Linq.Binary
    
    Private _Ref_WA_Crop_Prices As EntitySet(Of Ref_WA_Crop_Price)
    
    Private _RecommendationWBAcreGrains As EntitySet(Of RecommendationWBAcreGrain)
    
    ''' <summary>
    ''' The callbacks keep each child's Ref_RALTEVIABacreCrop reference in step with its membership
    ''' of these sets.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Both sets must be built here because the association getters return the fields directly
        ' and the setters call Assign on them, so a field left as Nothing would fail on first use.
        Me._Ref_WA_Crop_Prices = New EntitySet(Of Ref_WA_Crop_Price)(AddressOf Me.attach_Ref_WA_Crop_Prices, AddressOf Me.detach_Ref_WA_Crop_Prices)
        Me._RecommendationWBAcreGrains = New EntitySet(Of RecommendationWBAcreGrain)(AddressOf Me.attach_RecommendationWBAcreGrains, AddressOf Me.detach_RecommendationWBAcreGrains)
    End Sub
    
    ''' <summary>
    ''' Primary key, and the ThisKey of both associations below.
    ''' </summary>
    <Column(Storage:="_RALTEVIABacreCropID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property RALTEVIABacreCropID() As Integer
        Get
            Return Me._RALTEVIABacreCropID
        End Get
        Set
            ' Events fire only for a real change: setting 12 over an existing 12 raises nothing.
            If ((Me._RALTEVIABacreCropID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._RALTEVIABacreCropID = value
                Me.SendPropertyChanged("RALTEVIABacreCropID")
            End If
        End Set
    End Property
    
    <Column(Storage:="_Description", DbType:="VarChar(50) NOT NULL", CanBeNull:=false)>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set
            ' Shared String.Equals handles Nothing on either side: Nothing to "" counts as a
            ' change, while the same text again does not.
            If (String.Equals(Me._Description, value) = false) Then
                Me.SendPropertyChanging
                Me._Description = value
                Me.SendPropertyChanged("Description")
            End If
        End Set
    End Property
    
    <Column(Storage:="_CropID", DbType:="Int NOT NULL")>  _
    Public Property CropID() As Integer
        Get
            Return Me._CropID
        End Get
        Set
            If ((Me._CropID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._CropID = value
                Me.SendPropertyChanged("CropID")
            End If
        End Set
    End Property
    
    <Column(Storage:="_EvaluationID", DbType:="Int")>  _
    Public Property EvaluationID() As Nullable(Of Integer)
        Get
            Return Me._EvaluationID
        End Get
        Set
            ' Nullable(Of Integer).Equals treats two empty values as equal and an empty value
            ' versus 4 as different, so clearing the evaluation link counts as a change.
            If (Me._EvaluationID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._EvaluationID = value
                Me.SendPropertyChanged("EvaluationID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' UpdateCheck.Never excludes this column from the concurrency comparison LINQ to SQL makes
    ''' when saving changes.
    ''' </summary>
    <Column(Storage:="_UpdateVer", DbType:="Binary(8) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property UpdateVer() As System.Data.Linq.Binary
        Get
            Return Me._UpdateVer
        End Get
        Set
            ' Object.Equals copes with Nothing on either side and then uses Binary's content
            ' comparison, so equal bytes in different instances do not trigger events.
            If (Object.Equals(Me._UpdateVer, value) = false) Then
                Me.SendPropertyChanging
                Me._UpdateVer = value
                Me.SendPropertyChanged("UpdateVer")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Holds the Ref_WA_Crop_Price rows whose RALTEVIABacreCropID equals this row's key.
    ''' </summary>
    <Association(Name:="Ref_RALTEVIABacreCrop_Ref_WA_Crop_Price", Storage:="_Ref_WA_Crop_Prices", ThisKey:="RALTEVIABacreCropID", OtherKey:="RALTEVIABacreCropID")>  _
    Public Property Ref_WA_Crop_Prices() As EntitySet(Of Ref_WA_Crop_Price)
        Get
            Return Me._Ref_WA_Crop_Prices
        End Get
        Set
            ' Assign refills the existing set instead of replacing it, so the attach and detach
            ' callbacks stay wired.
            Me._Ref_WA_Crop_Prices.Assign(value)
        End Set
    End Property
    
    <Association(Name:="Ref_RALTEVIABacreCrop_RecommendationWBAcreGrain", Storage:="_RecommendationWBAcreGrains", ThisKey:="RALTEVIABacreCropID", OtherKey:="RALTEVIABacreCropID")>  _
    Public Property RecommendationWBAcreGrains() As EntitySet(Of RecommendationWBAcreGrain)
        Get
            Return Me._RecommendationWBAcreGrains
        End Get
        Set
            Me._RecommendationWBAcreGrains.Assign(value)
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Called by every setter and relationship callback before state changes.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' The name passed in must match the property name exactly for bound listeners to react.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' Runs when a price is added to Ref_WA_Crop_Prices. This object is flagged first, then the
    ''' child is pointed back at it.
    ''' </summary>
    Private Sub attach_Ref_WA_Crop_Prices(ByVal entity As Ref_WA_Crop_Price)
        Me.SendPropertyChanging
        entity.Ref_RALTEVIABacreCrop = Me
    End Sub
    
    ''' <summary>
    ''' Runs when a price is removed from the set, clearing the child's reference to this row.
    ''' </summary>
    Private Sub detach_Ref_WA_Crop_Prices(ByVal entity As Ref_WA_Crop_Price)
        Me.SendPropertyChanging
        entity.Ref_RALTEVIABacreCrop = Nothing
    End Sub
    
    ''' <summary>
    ''' Runs when a RecommendationWBAcreGrain is added, pointing the child back at this row after
    ''' flagging this object.
    ''' </summary>
    Private Sub attach_RecommendationWBAcreGrains(ByVal entity As RecommendationWBAcreGrain)
        Me.SendPropertyChanging
        entity.Ref_RALTEVIABacreCrop = Me
    End Sub
    
    ''' <summary>
    ''' Runs when a grain recommendation is removed, clearing the child's reference to this row.
    ''' </summary>
    Private Sub detach_RecommendationWBAcreGrains(ByVal entity As RecommendationWBAcreGrain)
        Me.SendPropertyChanging
        entity.Ref_RALTEVIABacreCrop = Nothing
    End Sub
End Class
