Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions



<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.LabTest")>  _
Public Class LabTest
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _LabTestID As Integer
	
	Private _LabTestGroupID As Integer
	
	Private _PaddockSectionID As System.Nullable(Of Integer)
	
	Private _Sequence As Integer
	
	Private _TestTypeID As Integer
	
	Private _ReportRef As String
	
	Private _SampleBagRef As String
	
	Private _SampleDate As Date
	
	Private _PlantingDate As System.Nullable(Of Date)
	
	Private _CropID As Integer
	
	Private _CropOther As String
	
	Private _CropVariety As String
	
	Private _GrowthStageID As Integer
	
	Private _GrowthStageOther As String
	
	Private _UniqueRefLocal As System.Guid
	
	Private _DateCreated As Date

       Private _DateModified As Date

	Private _UpdateVer As System.Data.Linq.Binary
	
	Private _ResultSourceID As Integer
	
	Private _Barcode As String
	
	Private _AnalysisDate As System.Nullable(Of Date)
	
	Private _ReceivedDate As System.Nullable(Of Date)
	
	Private _Lab_LatitudeGPS As String
	
	Private _Lab_LongitudeGPS As String
	
	Private _Lab_Altitude As String
	
	Private _Lab_GridReference As String
	
	Private _LatitudeGPS As System.Nullable(Of Double)
	
	Private _LongitudeGPS As System.Nullable(Of Double)

       Private _LabTestPreloggeds As EntitySet(Of LabTestPrelogged)

       Private _LabTestAnalytes As EntitySet(Of LabTestAnalyte)

       Private _RecommendationEvaluations As EntitySet(Of RecommendationEvaluation)

	Public Sub New()
		MyBase.New
		Me._LabTestPreloggeds = New EntitySet(Of LabTestPrelogged)(AddressOf Me.attach_LabTestPreloggeds, AddressOf Me.detach_LabTestPreloggeds)
		Me._LabTestAnalytes = New EntitySet(Of LabTestAnalyte)(AddressOf Me.attach_LabTestAnalytes, AddressOf Me.detach_LabTestAnalytes)
		Me._RecommendationEvaluations = New EntitySet(Of RecommendationEvaluation)(AddressOf Me.attach_RecommendationEvaluations, AddressOf Me.detach_RecommendationEvaluations)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LabTestID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property LabTestID() As Integer
		Get
			Return Me._LabTestID
		End Get
		Set
               If ((Me._LabTestID = Value) _
                  = false) Then
                   Me.SendPropertyChanging
                   Me._LabTestID = Value
                   Me.SendPropertyChanged("LabTestID")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LabTestGroupID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property LabTestGroupID() As Integer
		Get
			Return Me._LabTestGroupID
		End Get
		Set
               If ((Me._LabTestGroupID = Value) _
                  = false) Then
                   Me.SendPropertyChanging
                   Me._LabTestGroupID = Value
                   Me.SendPropertyChanged("LabTestGroupID")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PaddockSectionID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PaddockSectionID() As System.Nullable(Of Integer)
		Get
			Return Me._PaddockSectionID
		End Get
		Set
               If (Me._PaddockSectionID.Equals(Value) = false) Then
                   Me.SendPropertyChanging
                   Me._PaddockSectionID = Value
                   Me.SendPropertyChanged("PaddockSectionID")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sequence", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Sequence() As Integer
		Get
			Return Me._Sequence
		End Get
		Set
               If ((Me._Sequence = Value) _
                  = false) Then
                   Me.SendPropertyChanging
                   Me._Sequence = Value
                   Me.SendPropertyChanged("Sequence")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TestTypeID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property TestTypeID() As Integer
		Get
			Return Me._TestTypeID
		End Get
		Set
               If ((Me._TestTypeID = Value) _
                  = false) Then
                   Me.SendPropertyChanging
                   Me._TestTypeID = Value
                   Me.SendPropertyChanged("TestTypeID")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ReportRef", DbType:="VarChar(20) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ReportRef() As String
		Get
			Return Me._ReportRef
		End Get
		Set
               If (String.Equals(Me._ReportRef, Value) = false) Then
                   Me.SendPropertyChanging
                   Me._ReportRef = Value
                   Me.SendPropertyChanged("ReportRef")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SampleBagRef", DbType:="VarChar(20) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property SampleBagRef() As String
		Get
			Return Me._SampleBagRef
		End Get
		Set
               If (String.Equals(Me._SampleBagRef, Value) = false) Then
                   Me.SendPropertyChanging
                   Me._SampleBagRef = Value
                   Me.SendPropertyChanged("SampleBagRef")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SampleDate", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property SampleDate() As Date
		Get
			Return Me._SampleDate
		End Get
		Set
               If ((Me._SampleDate = Value) _
                  = false) Then
                   Me.SendPropertyChanging
                   Me._SampleDate = Value
                   Me.SendPropertyChanged("SampleDate")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PlantingDate", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PlantingDate() As System.Nullable(Of Date)
		Get
			Return Me._PlantingDate
		End Get
		Set
               If (Me._PlantingDate.Equals(Value) = false) Then
                   Me.SendPropertyChanging
                   Me._PlantingDate = Value
                   Me.SendPropertyChanged("PlantingDate")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CropID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property CropID() As Integer
		Get
			Return Me._CropID
		End Get
		Set
               If ((Me._CropID = Value) _
                  = false) Then
                   Me.SendPropertyChanging
                   Me._CropID = Value
                   Me.SendPropertyChanged("CropID")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CropOther", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property CropOther() As String
		Get
			Return Me._CropOther
		End Get
		Set
               If (String.Equals(Me._CropOther, Value) = false) Then
                   Me.SendPropertyChanging
                   Me._CropOther = Value
                   Me.SendPropertyChanged("CropOther")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CropVariety", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property CropVariety() As String
		Get
			Return Me._CropVariety
		End Get
		Set
               If (String.Equals(Me._CropVariety, Value) = false) Then
                   Me.SendPropertyChanging
                   Me._CropVariety = Value
                   Me.SendPropertyChanged("CropVariety")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GrowthStageID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property GrowthStageID() As Integer
		Get
			Return Me._GrowthStageID
		End Get
		Set
               If ((Me._GrowthStageID = Value) _
                  = false) Then
                   Me.SendPropertyChanging
                   Me._GrowthStageID = Value
                   Me.SendPropertyChanged("GrowthStageID")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GrowthStageOther", DbType:="VarChar(50)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property GrowthStageOther() As String
		Get
			Return Me._GrowthStageOther
		End Get
		Set
               If (String.Equals(Me._GrowthStageOther, Value) = false) Then
                   Me.SendPropertyChanging
                   Me._GrowthStageOther = Value
                   Me.SendPropertyChanged("GrowthStageOther")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UniqueRefLocal", DbType:="UniqueIdentifier NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property UniqueRefLocal() As Global.System.Guid
		Get
			Return Me._UniqueRefLocal
		End Get
		Set
               If ((Me._UniqueRefLocal = Value) _
                  = false) Then
                   Me.SendPropertyChanging
                   Me._UniqueRefLocal = Value
                   Me.SendPropertyChanged("UniqueRefLocal")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DateCreated", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property DateCreated() As Date
		Get
			Return Me._DateCreated
		End Get
		Set
               If ((Me._DateCreated = Value) _
                  = false) Then
                   Me.SendPropertyChanging
                   Me._DateCreated = Value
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
			If ((Me._DateModified = Value) _
			   = false) Then
				Me.SendPropertyChanging
				Me._DateModified = Value
				Me.SendPropertyChanged("DateModified")
				
			End If
			
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UpdateVer", AutoSync:=AutoSync.Always, DbType:="rowversion NOT NULL", CanBeNull:=false, IsDbGenerated:=true, IsVersion:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property UpdateVer() As System.Data.Linq.Binary
		Get
			Return Me._UpdateVer
		End Get
		Set
               If (Object.Equals(Me._UpdateVer, Value) = false) Then
                   Me.SendPropertyChanging
                   Me._UpdateVer = Value
                   Me.SendPropertyChanged("UpdateVer")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ResultSourceID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ResultSourceID() As Integer
		Get
			Return Me._ResultSourceID
		End Get
		Set
               If ((Me._ResultSourceID = Value) _
                  = false) Then
                   Me.SendPropertyChanging
                   Me._ResultSourceID = Value
                   Me.SendPropertyChanged("ResultSourceID")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Barcode", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Barcode() As String
		Get
			Return Me._Barcode
		End Get
		Set
               If (String.Equals(Me._Barcode, Value) = false) Then
                   Me.SendPropertyChanging
                   Me._Barcode = Value
                   Me.SendPropertyChanged("Barcode")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AnalysisDate", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property AnalysisDate() As System.Nullable(Of Date)
		Get
			Return Me._AnalysisDate
		End Get
		Set
               If (Me._AnalysisDate.Equals(Value) = false) Then
                   Me.SendPropertyChanging
                   Me._AnalysisDate = Value
                   Me.SendPropertyChanged("AnalysisDate")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ReceivedDate", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ReceivedDate() As System.Nullable(Of Date)
		Get
			Return Me._ReceivedDate
		End Get
		Set
               If (Me._ReceivedDate.Equals(Value) = false) Then
                   Me.SendPropertyChanging
                   Me._ReceivedDate = Value
                   Me.SendPropertyChanged("ReceivedDate")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lab_LatitudeGPS", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lab_LatitudeGPS() As String
		Get
			Return Me._Lab_LatitudeGPS
		End Get
		Set
               If (String.Equals(Me._Lab_LatitudeGPS, Value) = false) Then
                   Me.SendPropertyChanging
                   Me._Lab_LatitudeGPS = Value
                   Me.SendPropertyChanged("Lab_LatitudeGPS")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lab_LongitudeGPS", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lab_LongitudeGPS() As String
		Get
			Return Me._Lab_LongitudeGPS
		End Get
		Set
               If (String.Equals(Me._Lab_LongitudeGPS, Value) = false) Then
                   Me.SendPropertyChanging
                   Me._Lab_LongitudeGPS = Value
                   Me.SendPropertyChanged("Lab_LongitudeGPS")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lab_Altitude", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lab_Altitude() As String
		Get
			Return Me._Lab_Altitude
		End Get
		Set
               If (String.Equals(Me._Lab_Altitude, Value) = false) Then
                   Me.SendPropertyChanging
                   Me._Lab_Altitude = Value
                   Me.SendPropertyChanged("Lab_Altitude")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lab_GridReference", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lab_GridReference() As String
		Get
			Return Me._Lab_GridReference
		End Get
		Set
               If (String.Equals(Me._Lab_GridReference, Value) = false) Then
                   Me.SendPropertyChanging
                   Me._Lab_GridReference = Value
                   Me.SendPropertyChanged("Lab_GridReference")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LatitudeGPS", DbType:="Float", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property LatitudeGPS() As System.Nullable(Of Double)
		Get
			Return Me._LatitudeGPS
		End Get
		Set
               If (Me._LatitudeGPS.Equals(Value) = false) Then
                   Me.SendPropertyChanging
                   Me._LatitudeGPS = Value
                   Me.SendPropertyChanged("LatitudeGPS")
                   
               End If
               
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LongitudeGPS", DbType:="Float", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property LongitudeGPS() As System.Nullable(Of Double)
		Get
			Return Me._LongitudeGPS
		End Get
		Set
               If (Me._LongitudeGPS.Equals(Value) = false) Then
                   Me.SendPropertyChanging
                   Me._LongitudeGPS = Value
                   Me.SendPropertyChanged("LongitudeGPS")
                   
               End If
               
		End Set
	End Property

	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="LabTest_LabTestPrelogged", Storage:="_LabTestPreloggeds", ThisKey:="LabTestID", OtherKey:="LabTestID")>  _
	Public Property LabTestPreloggeds() As EntitySet(Of LabTestPrelogged)
		Get

			Return Me._LabTestPreloggeds

		End Get
		Set

			Me._LabTestPreloggeds.Assign(value)

		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="LabTest_LabTestAnalyte", Storage:="_LabTestAnalytes", ThisKey:="LabTestID", OtherKey:="LabTestID")>  _
	Public Property LabTestAnalytes() As EntitySet(Of LabTestAnalyte)
		Get

			Return Me._LabTestAnalytes

		End Get
		Set

			Me._LabTestAnalytes.Assign(value)

		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="LabTest_RecommendationEvaluation", Storage:="_RecommendationEvaluations", ThisKey:="LabTestID", OtherKey:="LabTestID")>  _
	Public Property RecommendationEvaluations() As EntitySet(Of RecommendationEvaluation)
		Get

			Return Me._RecommendationEvaluations

		End Get
		Set

			Me._RecommendationEvaluations.Assign(value)

		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()

		If ((Me.PropertyChangingEvent Is Nothing) _
		   = false) Then

			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)

		End If

	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])

		If ((Me.PropertyChangedEvent Is Nothing) _
		   = false) Then

			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))

		End If

	End Sub
	
	Private Sub attach_LabTestPreloggeds(ByVal entity As LabTestPrelogged)

		Me.SendPropertyChanging
		entity.LabTest = Me

	End Sub
	
	Private Sub detach_LabTestPreloggeds(ByVal entity As LabTestPrelogged)

		Me.SendPropertyChanging
		entity.LabTest = Nothing

	End Sub
	
	Private Sub attach_LabTestAnalytes(ByVal entity As LabTestAnalyte)

		Me.SendPropertyChanging
		entity.LabTest = Me

	End Sub
	
	Private Sub detach_LabTestAnalytes(ByVal entity As LabTestAnalyte)

		Me.SendPropertyChanging
		entity.LabTest = Nothing

	End Sub
	
	Private Sub attach_RecommendationEvaluations(ByVal entity As RecommendationEvaluation)

		Me.SendPropertyChanging
		entity.LabTest = Me

	End Sub
	
	Private Sub detach_RecommendationEvaluations(ByVal entity As RecommendationEvaluation)

		Me.SendPropertyChanging
		entity.LabTest = Nothing

	End Sub
	
End Class
