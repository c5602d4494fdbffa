' Maps two database tables to LINQ to SQL entity classes. Ref_WA_Crop_Price reports each property
' change through the INotifyPropertyChanging and INotifyPropertyChanged events: its setters raise
' PropertyChanging before writing a field and PropertyChanged after. It also keeps its
' RALTEVIABacreCropID key in step with the Ref_RALTEVIABacreCrop association, and it adds itself
' to or removes itself from that crop's Ref_WA_Crop_Prices collection. REF_WA_BAcre_PKS maps a set
' of Decimal(10,2) columns through setters that only write their backing fields and raise no
' events.
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.Ref_WA_Crop_Price")>  _
Partial Public Class Ref_WA_Crop_Price
	Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance, with an empty property name, is reused for every PropertyChanging raise
	''' on every instance. Listeners learn only that some property is about to change, not which
	''' one.
	''' </summary>
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    Private _WA_Crop_PriceID As Integer
	
	Private _RALTEVIABacreCropID As Integer
	
	Private _Price As Decimal
	
	Private _LastUpdatedDate As Date
	
	''' <summary>
	''' Holds the loaded or assigned crop. Its HasLoadedOrAssignedValue flag decides whether
	''' RALTEVIABacreCropID may still be set directly.
	''' </summary>
	Private _Ref_RALTEVIABacreCrop As Global.System.Data.Linq.EntityRef(Of Ref_RALTEVIABacreCrop)
	
    ''' <summary>
    ''' Creates the EntityRef up front because both the Ref_RALTEVIABacreCrop accessors and the
    ''' RALTEVIABacreCropID setter use it without a null check. Without it, any of those would throw
    ''' NullReferenceException.
    ''' </summary>
    Public Sub New()
		MyBase.New
		Me._Ref_RALTEVIABacreCrop = New Global.System.Data.Linq.EntityRef(Of Ref_RALTEVIABacreCrop)
	End Sub
	
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WA_Crop_PriceID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property WA_Crop_PriceID() As Integer
		Get
			Return Me._WA_Crop_PriceID
		End Get
		Set(ByVal value As Integer)
			' Assigning an equal value raises no events and leaves the field untouched. Otherwise
			' PropertyChanging fires while the old value is still in place, then the field is
			' written, then PropertyChanged names the property.
			If ((Me._WA_Crop_PriceID = value)  _
						= false) Then
                Me.SendPropertyChanging
				Me._WA_Crop_PriceID = value
				Me.SendPropertyChanged("WA_Crop_PriceID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RALTEVIABacreCropID", DbType:="Int NOT NULL")>  _
	Public Property RALTEVIABacreCropID() As Integer
		Get
			Return Me._RALTEVIABacreCropID
		End Get
		Set
			If ((Me._RALTEVIABacreCropID = value)  _
						= false) Then
				' Once the crop reference is loaded or assigned, this key cannot be set directly.
				' Change Ref_RALTEVIABacreCrop instead, which keeps the key and the reference in
				' step.
				If Me._Ref_RALTEVIABacreCrop.HasLoadedOrAssignedValue Then
					Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._RALTEVIABacreCropID = value
				Me.SendPropertyChanged("RALTEVIABacreCropID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Price", DbType:="Decimal(18,2) NOT NULL")>  _
	Public Property Price() As Decimal
		Get
			Return Me._Price
		End Get
		Set
			' Decimal equality compares value, not scale. For example, assigning 1.00 when 1.0 is
			' held counts as no change: nothing is raised and the stored 1.0 stays as it is.
			If ((Me._Price = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._Price = value
				Me.SendPropertyChanged("Price")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LastUpdatedDate", DbType:="DateTime NOT NULL")>  _
	Public Property LastUpdatedDate() As Date
		Get
			Return Me._LastUpdatedDate
		End Get
		Set
			If ((Me._LastUpdatedDate = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._LastUpdatedDate = value
				Me.SendPropertyChanged("LastUpdatedDate")
			End If
		End Set
	End Property
	
	''' <summary>
	''' This side holds the foreign key. Ref_RALTEVIABacreCrop is matched where its
	''' RALTEVIABacreCropID equals this row's RALTEVIABacreCropID.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Ref_RALTEVIABacreCrop_Ref_WA_Crop_Price", Storage:="_Ref_RALTEVIABacreCrop", ThisKey:="RALTEVIABacreCropID", OtherKey:="RALTEVIABacreCropID", IsForeignKey:=true)>  _
	Public Property Ref_RALTEVIABacreCrop() As Ref_RALTEVIABacreCrop
		Get
			Return Me._Ref_RALTEVIABacreCrop.Entity
		End Get
		Set
			' Captured before any change so the old crop can be detached from after the reference
			' is overwritten.
			Dim previousValue As Ref_RALTEVIABacreCrop = Me._Ref_RALTEVIABacreCrop.Entity
			' The block also runs when the reference was never loaded or assigned, even if value
			' equals the current Entity. So a first assignment of Nothing still goes through,
			' marks the reference as assigned and resets the key.
			If (Object.Equals(previousValue, value) = false)  _
						OrElse (Me._Ref_RALTEVIABacreCrop.HasLoadedOrAssignedValue = false) Then
				Me.SendPropertyChanging
				' Clears the reference and removes this row from the old crop's Ref_WA_Crop_Prices
				' collection before attaching the new crop. This way a row moved between crops is
				' listed under only the new one.
				If (Not (previousValue) Is Nothing) Then
					Me._Ref_RALTEVIABacreCrop.Entity = Nothing
					previousValue.Ref_WA_Crop_Prices.Remove(Me)
				End If
				Me._Ref_RALTEVIABacreCrop.Entity = value
				If (Not (value) Is Nothing) Then
					' Adds this row to the new crop's collection, so the row is reachable from
					' both sides of the association.
					value.Ref_WA_Crop_Prices.Add(Me)
					' The field is written directly because the RALTEVIABacreCropID setter would
					' throw now that the reference holds a value.
					Me._RALTEVIABacreCropID = value.RALTEVIABacreCropID
				Else
					' Clearing the reference resets the key to Integer's default. For example, a
					' row with key 7 set to Nothing ends with key 0, and later direct sets of the
					' key throw because the reference now counts as assigned.
					Me._RALTEVIABacreCropID = CType(Nothing,Integer)
				End If
				' Only the reference's name is reported. The key field changed above without its
				' own PropertyChanging or PropertyChanged for RALTEVIABacreCropID.
				Me.SendPropertyChanged("Ref_RALTEVIABacreCrop")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Raises only when a handler is attached, checked through the event's backing field. Derived
	''' classes may override it to add behaviour.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			' Unlike the changing event, this one builds new arguments on each call so listeners
			' receive the name of the property that changed.
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.REF_WA_BAcre_PKS")>  _
Partial Public Class REF_WA_BAcre_PKS
    ''' <summary>
    ''' This class has no change events. Its setters compare and then write the field, so a changed
    ''' value is not reported through events.
    ''' </summary>
    Private _WA_BAcre_PKSID As Integer

    Private _RALTEVIABacreCropID As Integer

    Private _CFertP As Decimal

    Private _CstP As Decimal

    Private _PMaint As Decimal

    Private _CFertK As Decimal

    Private _CstK As Decimal

    Private _KMaint As Decimal

    Private _SoilCritS As Decimal

    Private _SpecSUpt As Decimal

    Private _Int As Decimal

    Private _SMaint As Decimal

    Private _LastUpdatedDate As Date

    ''' <summary>
    ''' The equality check only skips rewriting an equal value and has no other effect, because
    ''' nothing is raised either way.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WA_BAcre_PKSID", DbType:="Int NOT NULL")> _
    Public Property WA_BAcre_PKSID() As Integer
        Get
            Return Me._WA_BAcre_PKSID
        End Get
        Set(ByVal value As Integer)
            If ((Me._WA_BAcre_PKSID = value) = False) Then
                Me._WA_BAcre_PKSID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is a plain column. Unlike the same-named property on Ref_WA_Crop_Price, it has no
    ''' association and no exception guard, so it can be set freely.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RALTEVIABacreCropID", DbType:="Int NOT NULL")> _
    Public Property RALTEVIABacreCropID() As Integer
        Get
            Return Me._RALTEVIABacreCropID
        End Get
        Set(ByVal value As Integer)
            If ((Me._RALTEVIABacreCropID = value) = False) Then
                Me._RALTEVIABacreCropID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Each of the following Decimal columns shares the DbType Decimal(10,2): at most ten digits,
    ''' two of them after the point.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CFertP", DbType:="Decimal(10,2) NOT NULL")> _
    Public Property CFertP() As Decimal
        Get
            Return Me._CFertP
        End Get
        Set(ByVal value As Decimal)
            If ((Me._CFertP = value) = False) Then
                Me._CFertP = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CstP", DbType:="Decimal(10,2) NOT NULL")> _
    Public Property CstP() As Decimal
        Get
            Return Me._CstP
        End Get
        Set(ByVal value As Decimal)
            If ((Me._CstP = value) = False) Then
                Me._CstP = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PMaint", DbType:="Decimal(10,2) NOT NULL")> _
    Public Property PMaint() As Decimal
        Get
            Return Me._PMaint
        End Get
        Set(ByVal value As Decimal)
            If ((Me._PMaint = value) = False) Then
                Me._PMaint = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CFertK", DbType:="Decimal(10,2) NOT NULL")> _
    Public Property CFertK() As Decimal
        Get
            Return Me._CFertK
        End Get
        Set(ByVal value As Decimal)
            If ((Me._CFertK = value) = False) Then
                Me._CFertK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CstK", DbType:="Decimal(10,2) NOT NULL")> _
    Public Property CstK() As Decimal
        Get
            Return Me._CstK
        End Get
        Set(ByVal value As Decimal)
            If ((Me._CstK = value) = False) Then
                Me._CstK = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KMaint", DbType:="Decimal(10,2) NOT NULL")> _
    Public Property KMaint() As Decimal
        Get
            Return Me._KMaint
        End Get
        Set(ByVal value As Decimal)
            If ((Me._KMaint = value) = False) Then
                Me._KMaint = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SoilCritS", DbType:="Decimal(10,2) NOT NULL")> _
    Public Property SoilCritS() As Decimal
        Get
            Return Me._SoilCritS
        End Get
        Set(ByVal value As Decimal)
            If ((Me._SoilCritS = value) = False) Then
                Me._SoilCritS = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SpecSUpt", DbType:="Decimal(10,2) NOT NULL")> _
    Public Property SpecSUpt() As Decimal
        Get
            Return Me._SpecSUpt
        End Get
        Set(ByVal value As Decimal)
            If ((Me._SpecSUpt = value) = False) Then
                Me._SpecSUpt = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The member is named Int as it stands and maps through Storage to the _Int field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Int", DbType:="Decimal(10,2) NOT NULL")> _
    Public Property Int() As Decimal
        Get
            Return Me._Int
        End Get
        Set(ByVal value As Decimal)
            If ((Me._Int = value) = False) Then
                Me._Int = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SMaint", DbType:="Decimal(10,2) NOT NULL")> _
    Public Property SMaint() As Decimal
        Get
            Return Me._SMaint
        End Get
        Set(ByVal value As Decimal)
            If ((Me._SMaint = value) = False) Then
                Me._SMaint = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nothing in this class stamps this value when other columns change. A caller must assign it,
    ''' or it keeps Date's default.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LastUpdatedDate", DbType:="DateTime NOT NULL")> _
    Public Property LastUpdatedDate() As Date
        Get
            Return Me._LastUpdatedDate
        End Get
        Set(ByVal value As Date)
            If ((Me._LastUpdatedDate = value) = False) Then
                Me._LastUpdatedDate = value
            End If
        End Set
    End Property
End Class
