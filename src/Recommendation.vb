' Maps each row of dbo.Recommendation to an object through LINQ to SQL attributes. The object
' carries scalar columns, a rowversion for concurrency, and one self-reference in which
' UpdatedRecommendationID points at another recommendation's RecommendationID. Every property
' setter that writes state first raises PropertyChanging and then PropertyChanged, which lets a
' DataContext track edits. The five EntitySets are wired to attach and detach callbacks that push
' this instance into each child's back reference. Recommendation1 and the Recommendations set of
' the other row are the two ends of the same association, and each keeps the other in step.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Collections.Generic
Imports System.Linq.Expressions
Imports System.ComponentModel


''' <summary>
''' The class implements both notification interfaces, so a tracking DataContext is told before each
''' edit, through PropertyChanging, and does not need to snapshot unchanged entities itself.
''' </summary>
<Table(Name:="dbo.Recommendation")>  _
Public Class Recommendation
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	#Region "Private Fields"
	''' <summary>
	''' One shared argument object with an empty property name is reused for every PropertyChanging
	''' event, so no allocation happens per edit. Handlers therefore cannot learn from the arguments
	''' which property is about to change.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	''' <summary>
	''' Backing store for the identity key. It stays at the Integer default of 0 on a new instance
	''' until an insert is submitted and AutoSync copies the generated value back.
	''' </summary>
	Private _RecommendationID As Integer
	
	Private _RecommendationGroupID As System.Nullable(Of Integer)
	
	Private _AdviserID As Integer
	
	Private _RecommendationStatusID As Integer
	
	Private _BaseRecommendationID As System.Nullable(Of Integer)
	
	Private _RecommendationName As String
	
	Private _EvaluationComments As String
	
	Private _RecommendationComments As String
	
	Private _ImplementationComments As String
	
	Private _UniqueRefLocal As System.Guid
	
	Private _DateCreated As Date
	
	Private _DateModified As Date
	
	''' <summary>
	''' Holds the server-maintained rowversion bytes. It is Nothing on a new instance until the
	''' database assigns it.
	''' </summary>
	Private _UpdateVer As System.Data.Linq.Binary
	
	Private _RecommendationVersion As Integer
	
	Private _UpdatedRecommendationID As System.Nullable(Of Integer)
	
	Private _EvaluationComments2 As String
	
	Private _RecommendationComments2 As String
	
	Private _ImplementationComments2 As String
	
	Private _EvaluationComments3 As String
	
	Private _RecommendationComments3 As String
	
	Private _ImplementationComments3 As String
	
	Private _EvaluationComments4 As String
	
	Private _RecommendationComments4 As String
	
	Private _ImplementationComments4 As String
	
	''' <summary>
	''' Holds the other recommendations whose UpdatedRecommendationID equals this row's
	''' RecommendationID, which is the one-to-many side of the self-association.
	''' </summary>
	Private _Recommendations As EntitySet(Of Recommendation)
	
	Private _RecommendationSoilMates As EntitySet(Of RecommendationSoilMate)
	
	Private _RecommendationBlends As EntitySet(Of RecommendationBlend)
	
	Private _RecommendationBlendActuals As EntitySet(Of RecommendationBlendActual)
	
	Private _RecommendationEvaluations As EntitySet(Of RecommendationEvaluation)
	
	''' <summary>
	''' Holds the recommendation that this row's UpdatedRecommendationID refers to.
	''' HasLoadedOrAssignedValue stays false until it is loaded or assigned, and both the key setter
	''' and Recommendation1 test that flag.
	''' </summary>
	Private _Recommendation As EntityRef(Of Recommendation)
	
	#End Region
	
	''' <summary>
	''' Each EntitySet gets its attach and detach callbacks here, so adding an item to or removing
	''' it from a collection also sets or clears that item's back reference. The EntityRef starts
	''' empty and unassigned.
	''' </summary>
	Public Sub New()
		MyBase.New
		Me._Recommendations = New EntitySet(Of Recommendation)(AddressOf Me.attach_Recommendations, AddressOf Me.detach_Recommendations)
		Me._RecommendationSoilMates = New EntitySet(Of RecommendationSoilMate)(AddressOf Me.attach_RecommendationSoilMates, AddressOf Me.detach_RecommendationSoilMates)
		Me._RecommendationBlends = New EntitySet(Of RecommendationBlend)(AddressOf Me.attach_RecommendationBlends, AddressOf Me.detach_RecommendationBlends)
		Me._RecommendationBlendActuals = New EntitySet(Of RecommendationBlendActual)(AddressOf Me.attach_RecommendationBlendActuals, AddressOf Me.detach_RecommendationBlendActuals)
		Me._RecommendationEvaluations = New EntitySet(Of RecommendationEvaluation)(AddressOf Me.attach_RecommendationEvaluations, AddressOf Me.detach_RecommendationEvaluations)
		Me._Recommendation = New EntityRef(Of Recommendation)()
	End Sub
	
	''' <summary>
	''' Identity primary key, generated by the database and read back only on insert. UpdateCheck
	''' Never keeps it out of the concurrency WHERE clause, as on every column except the version.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RecommendationID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property RecommendationID() As Integer
		Get
			Return Me._RecommendationID
		End Get
		Set
			' Every scalar setter returns without raising events when the value is unchanged, so
			' assigning the same value marks nothing as modified.
			If ((Me._RecommendationID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._RecommendationID = value
				Me.SendPropertyChanged("RecommendationID")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Nullable.Equals treats two Nothing values as equal and Nothing against any number as
	''' unequal. Setting Nothing twice therefore raises events only the first time.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RecommendationGroupID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property RecommendationGroupID() As System.Nullable(Of Integer)
		Get
			Return Me._RecommendationGroupID
		End Get
		Set
			If (Me._RecommendationGroupID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RecommendationGroupID = value
				Me.SendPropertyChanged("RecommendationGroupID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AdviserID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property AdviserID() As Integer
		Get
			Return Me._AdviserID
		End Get
		Set
			If ((Me._AdviserID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._AdviserID = value
				Me.SendPropertyChanged("AdviserID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RecommendationStatusID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property RecommendationStatusID() As Integer
		Get
			Return Me._RecommendationStatusID
		End Get
		Set
			If ((Me._RecommendationStatusID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._RecommendationStatusID = value
				Me.SendPropertyChanged("RecommendationStatusID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BaseRecommendationID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property BaseRecommendationID() As System.Nullable(Of Integer)
		Get
			Return Me._BaseRecommendationID
		End Get
		Set
			If (Me._BaseRecommendationID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._BaseRecommendationID = value
				Me.SendPropertyChanged("BaseRecommendationID")
			End If
		End Set
	End Property
	
	''' <summary>
	''' The setter itself does not enforce the VarChar(100) length or the non-null rule. Those
	''' limits apply only through the mapping and the database when changes are submitted.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RecommendationName", DbType:="VarChar(100) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property RecommendationName() As String
		Get
			Return Me._RecommendationName
		End Get
		Set
			' The shared String.Equals accepts Nothing on either side without throwing, so
			' clearing a name that is already Nothing does nothing.
			If (String.Equals(Me._RecommendationName, value) = false) Then
				Me.SendPropertyChanging
				Me._RecommendationName = value
				Me.SendPropertyChanged("RecommendationName")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EvaluationComments", DbType:="Text", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property EvaluationComments() As String
		Get
			Return Me._EvaluationComments
		End Get
		Set
			If (String.Equals(Me._EvaluationComments, value) = false) Then
				Me.SendPropertyChanging
				Me._EvaluationComments = value
				Me.SendPropertyChanged("EvaluationComments")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RecommendationComments", DbType:="Text", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property RecommendationComments() As String
		Get
			Return Me._RecommendationComments
		End Get
		Set
			If (String.Equals(Me._RecommendationComments, value) = false) Then
				Me.SendPropertyChanging
				Me._RecommendationComments = value
				Me.SendPropertyChanged("RecommendationComments")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ImplementationComments", DbType:="Text", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ImplementationComments() As String
		Get
			Return Me._ImplementationComments
		End Get
		Set
			If (String.Equals(Me._ImplementationComments, value) = false) Then
				Me.SendPropertyChanging
				Me._ImplementationComments = value
				Me.SendPropertyChanged("ImplementationComments")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Nothing in this class generates this Guid, so a new instance holds Guid.Empty until a caller
	''' assigns one.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UniqueRefLocal", DbType:="UniqueIdentifier NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property UniqueRefLocal() As System.Guid
		Get
			Return Me._UniqueRefLocal
		End Get
		Set
			If ((Me._UniqueRefLocal = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._UniqueRefLocal = value
				Me.SendPropertyChanged("UniqueRefLocal")
			End If
		End Set
	End Property
	
	''' <summary>
	''' This class never fills DateCreated or DateModified. Callers must set them, or the Date
	''' default is what gets submitted.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DateCreated", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property DateCreated() As Date
		Get
			Return Me._DateCreated
		End Get
		Set
			If ((Me._DateCreated = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._DateCreated = value
				Me.SendPropertyChanged("DateCreated")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DateModified", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property DateModified() As Date
		Get
			Return Me._DateModified
		End Get
		Set
			If ((Me._DateModified = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._DateModified = value
				Me.SendPropertyChanged("DateModified")
			End If
		End Set
	End Property
	
	''' <summary>
	''' IsVersion marks this rowversion as the optimistic-concurrency token, so updates and deletes
	''' are checked against it. AutoSync Always refreshes it from the server after every insert and
	''' update.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UpdateVer", AutoSync:=AutoSync.Always, DbType:="rowversion NOT NULL", CanBeNull:=false, IsDbGenerated:=true, IsVersion:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property UpdateVer() As System.Data.Linq.Binary
		Get
			Return Me._UpdateVer
		End Get
		Set
			' Object.Equals handles Nothing on either side and defers to Binary's own equality
			' when both values are present.
			If (Object.Equals(Me._UpdateVer, value) = false) Then
				Me.SendPropertyChanging
				Me._UpdateVer = value
				Me.SendPropertyChanged("UpdateVer")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RecommendationVersion", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property RecommendationVersion() As Integer
		Get
			Return Me._RecommendationVersion
		End Get
		Set
			If ((Me._RecommendationVersion = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._RecommendationVersion = value
				Me.SendPropertyChanged("RecommendationVersion")
			End If
		End Set
	End Property
	
	''' <summary>
	''' This nullable foreign key refers to another Recommendation's RecommendationID, and the
	''' association is also exposed as Recommendation1.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UpdatedRecommendationID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property UpdatedRecommendationID() As System.Nullable(Of Integer)
		Get
			Return Me._UpdatedRecommendationID
		End Get
		Set
			If (Me._UpdatedRecommendationID.Equals(value) = false) Then
				' Once the reference has been loaded or assigned, changing the raw key here would
				' leave it disagreeing with Recommendation1, so the setter throws. To re-link a
				' loaded row, assign Recommendation1 instead. Setting the key to the value it
				' already has never throws.
				If Me._Recommendation.HasLoadedOrAssignedValue Then
					Throw New ForeignKeyReferenceAlreadyHasValueException()
				Else
					Me.SendPropertyChanging
					Me._UpdatedRecommendationID = value
					Me.SendPropertyChanged("UpdatedRecommendationID")
				End If
			End If
		End Set
	End Property
	
	''' <summary>
	''' The numbered comment columns 2 through 4 follow the same pattern as the unnumbered Text
	''' columns: a null-safe compare, then the Changing and Changed events.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EvaluationComments2", DbType:="Text", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property EvaluationComments2() As String
		Get
			Return Me._EvaluationComments2
		End Get
		Set
			If (String.Equals(Me._EvaluationComments2, value) = false) Then
				Me.SendPropertyChanging
				Me._EvaluationComments2 = value
				Me.SendPropertyChanged("EvaluationComments2")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RecommendationComments2", DbType:="Text", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property RecommendationComments2() As String
		Get
			Return Me._RecommendationComments2
		End Get
		Set
			If (String.Equals(Me._RecommendationComments2, value) = false) Then
				Me.SendPropertyChanging
				Me._RecommendationComments2 = value
				Me.SendPropertyChanged("RecommendationComments2")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ImplementationComments2", DbType:="Text", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ImplementationComments2() As String
		Get
			Return Me._ImplementationComments2
		End Get
		Set
			If (String.Equals(Me._ImplementationComments2, value) = false) Then
				Me.SendPropertyChanging
				Me._ImplementationComments2 = value
				Me.SendPropertyChanged("ImplementationComments2")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EvaluationComments3", DbType:="Text", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property EvaluationComments3() As String
		Get
			Return Me._EvaluationComments3
		End Get
		Set
			If (String.Equals(Me._EvaluationComments3, value) = false) Then
				Me.SendPropertyChanging
				Me._EvaluationComments3 = value
				Me.SendPropertyChanged("EvaluationComments3")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RecommendationComments3", DbType:="Text", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property RecommendationComments3() As String
		Get
			Return Me._RecommendationComments3
		End Get
		Set
			If (String.Equals(Me._RecommendationComments3, value) = false) Then
				Me.SendPropertyChanging
				Me._RecommendationComments3 = value
				Me.SendPropertyChanged("RecommendationComments3")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ImplementationComments3", DbType:="Text", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ImplementationComments3() As String
		Get
			Return Me._ImplementationComments3
		End Get
		Set
			If (String.Equals(Me._ImplementationComments3, value) = false) Then
				Me.SendPropertyChanging
				Me._ImplementationComments3 = value
				Me.SendPropertyChanged("ImplementationComments3")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EvaluationComments4", DbType:="Text", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property EvaluationComments4() As String
		Get
			Return Me._EvaluationComments4
		End Get
		Set
			If (String.Equals(Me._EvaluationComments4, value) = false) Then
				Me.SendPropertyChanging
				Me._EvaluationComments4 = value
				Me.SendPropertyChanged("EvaluationComments4")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RecommendationComments4", DbType:="Text", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property RecommendationComments4() As String
		Get
			Return Me._RecommendationComments4
		End Get
		Set
			If (String.Equals(Me._RecommendationComments4, value) = false) Then
				Me.SendPropertyChanging
				Me._RecommendationComments4 = value
				Me.SendPropertyChanged("RecommendationComments4")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ImplementationComments4", DbType:="Text", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ImplementationComments4() As String
		Get
			Return Me._ImplementationComments4
		End Get
		Set
			If (String.Equals(Me._ImplementationComments4, value) = false) Then
				Me.SendPropertyChanging
				Me._ImplementationComments4 = value
				Me.SendPropertyChanged("ImplementationComments4")
			End If
		End Set
	End Property
	
	''' <summary>
	''' This is the parent side of the self-association, matching this RecommendationID against the
	''' UpdatedRecommendationID of other rows. Assign replaces the contents of the existing set
	''' rather than the set object, so the callbacks wired in the constructor stay attached.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Recommendation_Recommendation", Storage:="_Recommendations", ThisKey:="RecommendationID", OtherKey:="UpdatedRecommendationID")>  _
	Public Property Recommendations() As EntitySet(Of Recommendation)
		Get
			Return Me._Recommendations
		End Get
		Set
			Me._Recommendations.Assign(value)
		End Set
	End Property
	
	''' <summary>
	''' Each child collection is keyed on the RecommendationID column of the child table, and its
	''' setter copies items into the existing EntitySet through Assign.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Recommendation_RecommendationSoilMate", Storage:="_RecommendationSoilMates", ThisKey:="RecommendationID", OtherKey:="RecommendationID")>  _
	Public Property RecommendationSoilMates() As EntitySet(Of RecommendationSoilMate)
		Get
			Return Me._RecommendationSoilMates
		End Get
		Set
			Me._RecommendationSoilMates.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Recommendation_RecommendationBlend", Storage:="_RecommendationBlends", ThisKey:="RecommendationID", OtherKey:="RecommendationID")>  _
	Public Property RecommendationBlends() As EntitySet(Of RecommendationBlend)
		Get
			Return Me._RecommendationBlends
		End Get
		Set
			Me._RecommendationBlends.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Recommendation_RecommendationBlendActual", Storage:="_RecommendationBlendActuals", ThisKey:="RecommendationID", OtherKey:="RecommendationID")>  _
	Public Property RecommendationBlendActuals() As EntitySet(Of RecommendationBlendActual)
		Get
			Return Me._RecommendationBlendActuals
		End Get
		Set
			Me._RecommendationBlendActuals.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Recommendation_RecommendationEvaluation", Storage:="_RecommendationEvaluations", ThisKey:="RecommendationID", OtherKey:="RecommendationID")>  _
	Public Property RecommendationEvaluations() As EntitySet(Of RecommendationEvaluation)
		Get
			Return Me._RecommendationEvaluations
		End Get
		Set
			Me._RecommendationEvaluations.Assign(value)
		End Set
	End Property
	
	''' <summary>
	''' This is the child side of the self-association. IsForeignKey marks UpdatedRecommendationID
	''' as the key it keeps in step.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Recommendation_Recommendation", Storage:="_Recommendation", ThisKey:="UpdatedRecommendationID", OtherKey:="RecommendationID", IsForeignKey:=true)>  _
	Public Property Recommendation1() As Recommendation
		Get
			Return Me._Recommendation.Entity
		End Get
		Set
			Dim previousValue As Recommendation = Me._Recommendation.Entity
			' The body runs when the value differs, or when the reference was never loaded or
			' assigned. Example: on a new instance, setting Nothing matches the Nothing already
			' held, but the flag is false, so the body still runs, marks the reference assigned
			' and clears the key.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._Recommendation.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing) _
							= false) Then
					' The reference is cleared before calling Remove. Remove fires
					' detach_Recommendations, which sets this same property to Nothing again, and
					' that nested call then finds an equal, assigned value and returns without
					' recursing.
					Me._Recommendation.Entity = Nothing
					previousValue.Recommendations.Remove(Me)
				End If
				' The reference is assigned before calling Add. Add fires attach_Recommendations
				' on the new parent, which sets this property back to that parent, and the nested
				' call sees no change and stops.
				Me._Recommendation.Entity = value
				If ((value Is Nothing) _
							= false) Then
					value.Recommendations.Add(Me)
					' The parent's current RecommendationID is written straight into the field,
					' bypassing the key setter, which would throw now that the reference is
					' assigned. For an unsaved parent the copied value is its current in-memory
					' ID.
					Me._UpdatedRecommendationID = value.RecommendationID
				Else
					' Detaching from a parent leaves the foreign key Nothing rather than a stale
					' ID.
					Me._UpdatedRecommendationID = CType(Nothing,Nullable(Of Integer))
				End If
				' Only one PropertyChanged event is raised, naming Recommendation1. The key field
				' changed too, but no separate event reports it.
				Me.SendPropertyChanged("Recommendation1")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Each setter calls this before it writes, so the tracker sees the entity before it changes.
	''' It is Overridable, so a subclass can hook edits.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing) _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	''' <summary>
	''' Unlike the Changing event, this allocates arguments that carry the name of the property that
	''' changed.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing) _
					= false) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	''' <summary>
	''' The EntitySet calls this when an item is added to Recommendations. It raises this parent's
	''' Changing event, then sets the child's Recommendation1, which also copies this
	''' RecommendationID into the child's key.
	''' </summary>
	Private Sub attach_Recommendations(ByVal entity As Recommendation)
		Me.SendPropertyChanging
		entity.Recommendation1 = Me
	End Sub
	
	''' <summary>
	''' The EntitySet calls this on removal. Setting the child's Recommendation1 to Nothing also
	''' clears the child's UpdatedRecommendationID.
	''' </summary>
	Private Sub detach_Recommendations(ByVal entity As Recommendation)
		Me.SendPropertyChanging
		entity.Recommendation1 = Nothing
	End Sub
	
	''' <summary>
	''' The callbacks for the other child types mirror the self-association ones. Each raises this
	''' entity's Changing event, then hands this instance to the child's Recommendation property.
	''' </summary>
	Private Sub attach_RecommendationSoilMates(ByVal entity As RecommendationSoilMate)
		Me.SendPropertyChanging
		entity.Recommendation = Me
	End Sub
	
	''' <summary>
	''' On removal from the collection, the child's Recommendation property is set to Nothing.
	''' </summary>
	Private Sub detach_RecommendationSoilMates(ByVal entity As RecommendationSoilMate)
		Me.SendPropertyChanging
		entity.Recommendation = Nothing
	End Sub
	
	''' <summary>
	''' This runs when a RecommendationBlend is added to RecommendationBlends.
	''' </summary>
	Private Sub attach_RecommendationBlends(ByVal entity As RecommendationBlend)
		Me.SendPropertyChanging
		entity.Recommendation = Me
	End Sub
	
	Private Sub detach_RecommendationBlends(ByVal entity As RecommendationBlend)
		Me.SendPropertyChanging
		entity.Recommendation = Nothing
	End Sub
	
	''' <summary>
	''' This runs when a RecommendationBlendActual is added to RecommendationBlendActuals.
	''' </summary>
	Private Sub attach_RecommendationBlendActuals(ByVal entity As RecommendationBlendActual)
		Me.SendPropertyChanging
		entity.Recommendation = Me
	End Sub
	
	Private Sub detach_RecommendationBlendActuals(ByVal entity As RecommendationBlendActual)
		Me.SendPropertyChanging
		entity.Recommendation = Nothing
	End Sub
	
	''' <summary>
	''' This runs when a RecommendationEvaluation is added to RecommendationEvaluations.
	''' </summary>
	Private Sub attach_RecommendationEvaluations(ByVal entity As RecommendationEvaluation)
		Me.SendPropertyChanging
		entity.Recommendation = Me
	End Sub
	
	''' <summary>
	''' This runs when a RecommendationEvaluation is removed, and it clears that child's
	''' Recommendation property.
	''' </summary>
	Private Sub detach_RecommendationEvaluations(ByVal entity As RecommendationEvaluation)
		Me.SendPropertyChanging
		entity.Recommendation = Nothing
	End Sub
End Class
