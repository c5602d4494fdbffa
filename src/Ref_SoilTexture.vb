' Maps one row of the dbo.Ref_SoilTexture table for LINQ to SQL and reports its own edits through
' the two change-notification interfaces. Each scalar setter follows one order: compare with the
' stored value, raise PropertyChanging, store, then raise PropertyChanged with the property's
' name. A listener therefore sees the entity just before and just after each real edit. Three
' child collections are keyed on SoilTextureID. Their attach and detach callbacks keep each
' child's back-reference in step with the collection that holds it.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.Ref_SoilTexture")>  _
Public Class Ref_SoilTexture
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    ''' <summary>
    ''' Shared by all instances. The empty property name tells a PropertyChanging listener that the
    ''' entity as a whole is about to change rather than one named member, and no new arguments
    ''' object is built on each edit.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Private _SoilTextureID As Integer
	
	Private _Description As String
	
	Private _Active As Boolean
	
	Private _UpdateVer As System.Data.Linq.Binary
	
	Private _ClayPercent As Decimal
	
	Private _ADMCPercent As Decimal
	
	Private _ECseConvFactor As Decimal
	
	''' <summary>
	''' Holds the RecommendationSoilMate rows whose SoilTextureID equals this row's key, as declared
	''' by the association attribute on RecommendationSoilMates.
	''' </summary>
	Private _RecommendationSoilMates As EntitySet(Of RecommendationSoilMate)
	
	Private _RecommendationWBAcrePastures As EntitySet(Of RecommendationWBAcrePasture)
	
	Private _Ref_WA_TextureKFactors As EntitySet(Of Ref_WA_TextureKFactor)
	
	Public Sub New()
		MyBase.New
		' Each collection is built here, once, with its own attach and detach callbacks. The
		' collections therefore exist before any load, and adding or removing a child runs the
		' matching callback further down.
		Me._RecommendationSoilMates = New EntitySet(Of RecommendationSoilMate)(AddressOf Me.attach_RecommendationSoilMates, AddressOf Me.detach_RecommendationSoilMates)
		Me._RecommendationWBAcrePastures = New EntitySet(Of RecommendationWBAcrePasture)(AddressOf Me.attach_RecommendationWBAcrePastures, AddressOf Me.detach_RecommendationWBAcrePastures)
		Me._Ref_WA_TextureKFactors = New EntitySet(Of Ref_WA_TextureKFactor)(AddressOf Me.attach_Ref_WA_TextureKFactors, AddressOf Me.detach_Ref_WA_TextureKFactors)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SoilTextureID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property SoilTextureID() As Integer
		Get
			Return Me._SoilTextureID
		End Get
		Set
			' Skipping equal values keeps a no-op assignment from looking like an edit, so setting
			' the same ID again raises neither event.
			If ((Me._SoilTextureID = value)  _
						= false) Then 
				Me.SendPropertyChanging
				Me._SoilTextureID = value
				Me.SendPropertyChanged("SoilTextureID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Description", DbType:="VarChar(20) NOT NULL", CanBeNull:=false)>  _
	Public Property Description() As String
		Get
			Return Me._Description
		End Get
		Set
			' The shared String.Equals accepts Nothing on either side and compares ordinally.
			' Changing "Loam" to "loam" counts as a change, while Nothing to Nothing does not.
			If (String.Equals(Me._Description, value) = false) Then
				Me.SendPropertyChanging
				Me._Description = value
				Me.SendPropertyChanged("Description")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Active", DbType:="Bit NOT NULL")>  _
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
	
	''' <summary>
	''' UpdateCheck.Never leaves this version column out of the original-value comparison LINQ to
	''' SQL makes on update, so only the other mapped columns are checked.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UpdateVer", DbType:="Binary(8) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property UpdateVer() As System.Data.Linq.Binary
		Get
			Return Me._UpdateVer
		End Get
		Set
			' Object.Equals tolerates Nothing on either side before it defers to the Binary
			' instance's own Equals.
			If (Object.Equals(Me._UpdateVer, value) = false) Then
				Me.SendPropertyChanging
				Me._UpdateVer = value
				Me.SendPropertyChanged("UpdateVer")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ClayPercent", DbType:="Decimal(18,2) NOT NULL")>  _
	Public Property ClayPercent() As Decimal
		Get
			Return Me._ClayPercent
		End Get
		Set
			' Decimal equality ignores scale, so changing 1.5 to 1.50 raises no events even though
			' the stored digits differ.
			If ((Me._ClayPercent = value)  _
						= false) Then 
				Me.SendPropertyChanging
				Me._ClayPercent = value
				Me.SendPropertyChanged("ClayPercent")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ADMCPercent", DbType:="Decimal(18,2) NOT NULL")>  _
	Public Property ADMCPercent() As Decimal
		Get
			Return Me._ADMCPercent
		End Get
		Set
			If ((Me._ADMCPercent = value)  _
						= false) Then 
				Me.SendPropertyChanging
				Me._ADMCPercent = value
				Me.SendPropertyChanged("ADMCPercent")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ECseConvFactor", DbType:="Decimal(18,2) NOT NULL")>  _
	Public Property ECseConvFactor() As Decimal
		Get
			Return Me._ECseConvFactor
		End Get
		Set
			If ((Me._ECseConvFactor = value)  _
						= false) Then 
				Me.SendPropertyChanging
				Me._ECseConvFactor = value
				Me.SendPropertyChanged("ECseConvFactor")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Ref_SoilTexture_RecommendationSoilMate", Storage:="_RecommendationSoilMates", ThisKey:="SoilTextureID", OtherKey:="SoilTextureID")>  _
	Public Property RecommendationSoilMates() As EntitySet(Of RecommendationSoilMate)
		Get
			Return Me._RecommendationSoilMates
		End Get
		Set
			' Assign refills the existing set instead of swapping in the passed object. The
			' callbacks wired in the constructor stay attached and fire for each child added or
			' removed.
			Me._RecommendationSoilMates.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Ref_SoilTexture_RecommendationWBAcrePasture", Storage:="_RecommendationWBAcrePastures", ThisKey:="SoilTextureID", OtherKey:="SoilTextureID")>  _
	Public Property RecommendationWBAcrePastures() As EntitySet(Of RecommendationWBAcrePasture)
		Get
			Return Me._RecommendationWBAcrePastures
		End Get
		Set
			Me._RecommendationWBAcrePastures.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Ref_SoilTexture_Ref_WA_TextureKFactor", Storage:="_Ref_WA_TextureKFactors", ThisKey:="SoilTextureID", OtherKey:="SoilTextureID")>  _
	Public Property Ref_WA_TextureKFactors() As EntitySet(Of Ref_WA_TextureKFactor)
		Get
			Return Me._Ref_WA_TextureKFactors
		End Get
		Set
			Me._Ref_WA_TextureKFactors.Assign(value)
		End Set
	End Property
	
	Protected Overridable Sub SendPropertyChanging
		' PropertyChangingEvent is the hidden delegate field behind the event, and it is Nothing
		' while no handler is attached.
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	''' <summary>
	''' Called by the EntitySet when a child is added. PropertyChanging is raised before the child
	''' is pointed back at this row, so a listener sees this entity about to change first.
	''' </summary>
	Private Sub attach_RecommendationSoilMates(ByVal entity As RecommendationSoilMate)
		Me.SendPropertyChanging
		entity.Ref_SoilTexture = Me
	End Sub
	
	''' <summary>
	''' Counterpart of the attach callback: it clears the child's Ref_SoilTexture when the child
	''' leaves the set, again announcing the change on this entity first.
	''' </summary>
	Private Sub detach_RecommendationSoilMates(ByVal entity As RecommendationSoilMate)
		Me.SendPropertyChanging
		entity.Ref_SoilTexture = Nothing
	End Sub
	
	Private Sub attach_RecommendationWBAcrePastures(ByVal entity As RecommendationWBAcrePasture)
		Me.SendPropertyChanging
		entity.Ref_SoilTexture = Me
	End Sub
	
	Private Sub detach_RecommendationWBAcrePastures(ByVal entity As RecommendationWBAcrePasture)
		Me.SendPropertyChanging
		entity.Ref_SoilTexture = Nothing
	End Sub
	
	Private Sub attach_Ref_WA_TextureKFactors(ByVal entity As Ref_WA_TextureKFactor)
		Me.SendPropertyChanging
		entity.Ref_SoilTexture = Me
	End Sub
	
	Private Sub detach_Ref_WA_TextureKFactors(ByVal entity As Ref_WA_TextureKFactor)
		Me.SendPropertyChanging
		entity.Ref_SoilTexture = Nothing
	End Sub
End Class
