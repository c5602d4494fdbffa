' Maps one row of dbo.Ref_Analyte to an object that LINQ to SQL can load, track and save, and
' links it to three child collections keyed on AnalyteID. Each column setter compares the new
' value with the stored one. Only when they differ does it raise PropertyChanging, store the
' value, then raise PropertyChanged, so a change tracker sees the object before the edit. The
' constructor creates the three EntitySet fields with attach and detach callbacks, so adding or
' removing a child through a collection also sets or clears that child's Ref_Analyte reference.
Option Strict Off
Option Explicit On

Imports System
Imports System.Linq.Expressions
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Table(Name:="dbo.Ref_Analyte")>  _
Public Class Ref_Analyte
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared event argument with an empty property name is reused for every PropertyChanging
    ''' notification on every instance, so no allocation happens per edit; listeners cannot tell
    ''' from it which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _AnalyteID As Integer
    
    Private _Description As String
    
    Private _AnalyteTypeID As Integer
    
    Private _Unit As String
    
    Private _NutrientID As Nullable(Of Integer)
    
    Private _AbbrName As String
    
    Private _AnalyteOrder As Integer
    
    Private _UpdateVer As System.Data.Linq.Binary
    
    Private _Active As Boolean
    
    Private _ReportDecimalPlaces As Integer
    
    Private _LabTestAnalytes As EntitySet(Of LabTestAnalyte)
    
    Private _RecommendationEvaluationAnalytes As EntitySet(Of RecommendationEvaluationAnalyte)
    
    Private _EvaluationAnalyteEvalModels As EntitySet(Of EvaluationAnalyteEvalModel)
    
    Public Sub New()
        MyBase.New
        ' Each set gets the pair of callbacks that run when an entity is added to or removed from
        ' it. The sets must exist before any association property is used, because the getters
        ' return these fields directly and the setters call Assign on them.
        Me._LabTestAnalytes = New EntitySet(Of LabTestAnalyte)(AddressOf Me.attach_LabTestAnalytes, AddressOf Me.detach_LabTestAnalytes)
        Me._RecommendationEvaluationAnalytes = New EntitySet(Of RecommendationEvaluationAnalyte)(AddressOf Me.attach_RecommendationEvaluationAnalytes, AddressOf Me.detach_RecommendationEvaluationAnalytes)
        Me._EvaluationAnalyteEvalModels = New EntitySet(Of EvaluationAnalyteEvalModel)(AddressOf Me.attach_EvaluationAnalyteEvalModels, AddressOf Me.detach_EvaluationAnalyteEvalModels)
    End Sub
    
    ''' <summary>
    ''' Primary key, and the ThisKey that all three associations below join on; this setter updates
    ''' only this field.
    ''' </summary>
    <Column(Storage:="_AnalyteID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property AnalyteID() As Integer
        Get
            Return Me._AnalyteID
        End Get
        Set
            ' Events fire only for a real change: assigning 5 when the field already holds 5
            ' raises nothing and leaves the object unmarked.
            If ((Me._AnalyteID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._AnalyteID = value
                Me.SendPropertyChanged("AnalyteID")
            End If
        End Set
    End Property
    
    <Column(Storage:="_Description", DbType:="VarChar(255) NOT NULL", CanBeNull:=false)>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set
            ' The shared String.Equals treats two Nothing values as equal but Nothing and an empty
            ' string as different, so changing Nothing to "" counts as a change while reassigning
            ' the same text does not.
            If (String.Equals(Me._Description, value) = false) Then
                Me.SendPropertyChanging
                Me._Description = value
                Me.SendPropertyChanged("Description")
            End If
        End Set
    End Property
    
    <Column(Storage:="_AnalyteTypeID", DbType:="Int NOT NULL")>  _
    Public Property AnalyteTypeID() As Integer
        Get
            Return Me._AnalyteTypeID
        End Get
        Set
            If ((Me._AnalyteTypeID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._AnalyteTypeID = value
                Me.SendPropertyChanged("AnalyteTypeID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike Description and AbbrName, this column is nullable, so Nothing is a valid stored value
    ''' here.
    ''' </summary>
    <Column(Storage:="_Unit", DbType:="VarChar(50)")>  _
    Public Property Unit() As String
        Get
            Return Me._Unit
        End Get
        Set
            If (String.Equals(Me._Unit, value) = false) Then
                Me.SendPropertyChanging
                Me._Unit = value
                Me.SendPropertyChanged("Unit")
            End If
        End Set
    End Property
    
    <Column(Storage:="_NutrientID", DbType:="Int")>  _
    Public Property NutrientID() As Nullable(Of Integer)
        Get
            Return Me._NutrientID
        End Get
        Set
            ' Nullable(Of Integer).Equals compares presence and value: Nothing against Nothing is
            ' equal, Nothing against 3 differs, and 3 against 3 is equal and skips the events.
            If (Me._NutrientID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._NutrientID = value
                Me.SendPropertyChanged("NutrientID")
            End If
        End Set
    End Property
    
    <Column(Storage:="_AbbrName", DbType:="VarChar(50) NOT NULL", CanBeNull:=false)>  _
    Public Property AbbrName() As String
        Get
            Return Me._AbbrName
        End Get
        Set
            If (String.Equals(Me._AbbrName, value) = false) Then
                Me.SendPropertyChanging
                Me._AbbrName = value
                Me.SendPropertyChanged("AbbrName")
            End If
        End Set
    End Property
    
    <Column(Storage:="_AnalyteOrder", DbType:="Int NOT NULL")>  _
    Public Property AnalyteOrder() As Integer
        Get
            Return Me._AnalyteOrder
        End Get
        Set
            If ((Me._AnalyteOrder = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._AnalyteOrder = value
                Me.SendPropertyChanged("AnalyteOrder")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' UpdateCheck.Never keeps this column out of LINQ to SQL's optimistic-concurrency comparison
    ''' when changes are written, so a differing stored value here does not by itself cause a change
    ''' conflict.
    ''' </summary>
    <Column(Storage:="_UpdateVer", DbType:="Binary(8) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property UpdateVer() As System.Data.Linq.Binary
        Get
            Return Me._UpdateVer
        End Get
        Set
            ' Object.Equals returns True when both sides are Nothing and otherwise defers to
            ' Binary's own Equals, which compares contents, so two separate Binary objects holding
            ' the same bytes count as equal.
            If (Object.Equals(Me._UpdateVer, value) = false) Then
                Me.SendPropertyChanging
                Me._UpdateVer = value
                Me.SendPropertyChanged("UpdateVer")
            End If
        End Set
    End Property
    
    <Column(Storage:="_Active", DbType:="Bit NOT NULL")>  _
    Public Property Active() As Boolean
        Get
            Return Me._Active
        End Get
        Set
            If ((Me._Active = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._Active = value
                Me.SendPropertyChanged("Active")
            End If
        End Set
    End Property
    
    <Column(Storage:="_ReportDecimalPlaces", DbType:="Int NOT NULL")>  _
    Public Property ReportDecimalPlaces() As Integer
        Get
            Return Me._ReportDecimalPlaces
        End Get
        Set
            If ((Me._ReportDecimalPlaces = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ReportDecimalPlaces = value
                Me.SendPropertyChanged("ReportDecimalPlaces")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Holds the LabTestAnalyte rows whose AnalyteID matches this row's AnalyteID.
    ''' </summary>
    <Association(Name:="Ref_Analyte_LabTestAnalyte", Storage:="_LabTestAnalytes", ThisKey:="AnalyteID", OtherKey:="AnalyteID")>  _
    Public Property LabTestAnalytes() As EntitySet(Of LabTestAnalyte)
        Get
            Return Me._LabTestAnalytes
        End Get
        Set
            ' Assign replaces the set's contents with the given entities instead of swapping in
            ' the passed collection, so the field keeps its attach and detach callbacks.
            Me._LabTestAnalytes.Assign(value)
        End Set
    End Property
    
    <Association(Name:="Ref_Analyte_RecommendationEvaluationAnalyte", Storage:="_RecommendationEvaluationAnalytes", ThisKey:="AnalyteID", OtherKey:="AnalyteID")>  _
    Public Property RecommendationEvaluationAnalytes() As EntitySet(Of RecommendationEvaluationAnalyte)
        Get
            Return Me._RecommendationEvaluationAnalytes
        End Get
        Set
            Me._RecommendationEvaluationAnalytes.Assign(value)
        End Set
    End Property
    
    <Association(Name:="Ref_Analyte_EvaluationAnalyteEvalModel", Storage:="_EvaluationAnalyteEvalModels", ThisKey:="AnalyteID", OtherKey:="AnalyteID")>  _
    Public Property EvaluationAnalyteEvalModels() As EntitySet(Of EvaluationAnalyteEvalModel)
        Get
            Return Me._EvaluationAnalyteEvalModels
        End Get
        Set
            Me._EvaluationAnalyteEvalModels.Assign(value)
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every column setter and every attach or detach callback calls this before mutating state,
    ''' which gives a tracker the chance to record the object as it was.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Called after the field is stored, with the property name as a literal string. Renaming a
    ''' property without updating that string leaves listeners watching the old name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' Runs when a LabTestAnalyte is added to LabTestAnalytes. It raises this object's
    ''' PropertyChanging first, then points the child back at this object so both sides of the
    ''' relationship agree.
    ''' </summary>
    Private Sub attach_LabTestAnalytes(ByVal entity As LabTestAnalyte)
        Me.SendPropertyChanging
        entity.Ref_Analyte = Me
    End Sub
    
    ''' <summary>
    ''' Runs when a child is removed from the set, clearing the child's back-reference so it no
    ''' longer points at this analyte.
    ''' </summary>
    Private Sub detach_LabTestAnalytes(ByVal entity As LabTestAnalyte)
        Me.SendPropertyChanging
        entity.Ref_Analyte = Nothing
    End Sub
    
    ''' <summary>
    ''' Same pattern as attach_LabTestAnalytes, for children added to
    ''' RecommendationEvaluationAnalytes.
    ''' </summary>
    Private Sub attach_RecommendationEvaluationAnalytes(ByVal entity As RecommendationEvaluationAnalyte)
        Me.SendPropertyChanging
        entity.Ref_Analyte = Me
    End Sub
    
    ''' <summary>
    ''' Clears the back-reference of a child removed from RecommendationEvaluationAnalytes.
    ''' </summary>
    Private Sub detach_RecommendationEvaluationAnalytes(ByVal entity As RecommendationEvaluationAnalyte)
        Me.SendPropertyChanging
        entity.Ref_Analyte = Nothing
    End Sub
    
    ''' <summary>
    ''' Same pattern for children added to EvaluationAnalyteEvalModels.
    ''' </summary>
    Private Sub attach_EvaluationAnalyteEvalModels(ByVal entity As EvaluationAnalyteEvalModel)
        Me.SendPropertyChanging
        entity.Ref_Analyte = Me
    End Sub
    
    ''' <summary>
    ''' Clears the back-reference of a child removed from EvaluationAnalyteEvalModels.
    ''' </summary>
    Private Sub detach_EvaluationAnalyteEvalModels(ByVal entity As EvaluationAnalyteEvalModel)
        Me.SendPropertyChanging
        entity.Ref_Analyte = Nothing
    End Sub
End Class
