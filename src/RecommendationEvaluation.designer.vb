<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.RecommendationEvaluation")>  _
Public Class RecommendationEvaluation
	Inherits Object
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _RecommendationEvaluationID As Integer
	
	Private _RecommendationID As Integer
	
	Private _LabTestID As System.Nullable(Of Integer)
	
	Private _EvaluationID As System.Nullable(Of Integer)
	
	Private _PaddockSectionID As System.Nullable(Of Integer)
	
	Private _TargetYield As Double
	
	Private _CropID As Integer
	
	Private _CropOther As String
	
	Private _CropVariety As String
	
	Private _Sequence As Integer
	
	Private _UpdateVer As System.Data.Linq.Binary
	
	Private _DateModified As System.Nullable(Of Date)
	
	Private _RunNModel As System.Nullable(Of Boolean)
	
	Private _RecommendationEvaluationAnalytes As System.Data.Linq.EntitySet(Of RecommendationEvaluationAnalyte)
	
	Private _LabTest As System.Data.Linq.EntityRef(Of LabTest)
	
	Private _Recommendation As System.Data.Linq.EntityRef(Of Recommendation)
	
	Private _Evaluation As System.Data.Linq.EntityRef(Of Evaluation)
	
	Public Sub New()
		MyBase.New
		Me._RecommendationEvaluationAnalytes = New System.Data.Linq.EntitySet(Of RecommendationEvaluationAnalyte)(AddressOf Me.attach_RecommendationEvaluationAnalytes, AddressOf Me.detach_RecommendationEvaluationAnalytes)
		Me._LabTest = New System.Data.Linq.EntityRef(Of LabTest)
		Me._Recommendation = New System.Data.Linq.EntityRef(Of Recommendation)
		Me._Evaluation = New System.Data.Linq.EntityRef(Of Evaluation)
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RecommendationEvaluationID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property RecommendationEvaluationID() As Integer
		Get
			Return Me._RecommendationEvaluationID
		End Get
		Set
			If ((Me._RecommendationEvaluationID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._RecommendationEvaluationID = value
				Me.SendPropertyChanged("RecommendationEvaluationID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RecommendationID", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property RecommendationID() As Integer
		Get
			Return Me._RecommendationID
		End Get
		Set
			If ((Me._RecommendationID = value)  _
						= false) Then
				If Me._Recommendation.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._RecommendationID = value
				Me.SendPropertyChanged("RecommendationID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LabTestID", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property LabTestID() As System.Nullable(Of Integer)
		Get
			Return Me._LabTestID
		End Get
		Set
			If (Me._LabTestID.Equals(value) = false) Then
				If Me._LabTest.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._LabTestID = value
				Me.SendPropertyChanged("LabTestID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EvaluationID", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property EvaluationID() As System.Nullable(Of Integer)
		Get
			Return Me._EvaluationID
		End Get
		Set
			If (Me._EvaluationID.Equals(value) = false) Then
				If Me._Evaluation.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.SendPropertyChanging
				Me._EvaluationID = value
				Me.SendPropertyChanged("EvaluationID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PaddockSectionID", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property PaddockSectionID() As System.Nullable(Of Integer)
		Get
			Return Me._PaddockSectionID
		End Get
		Set
			If (Me._PaddockSectionID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._PaddockSectionID = value
				Me.SendPropertyChanged("PaddockSectionID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TargetYield", DbType:="Float NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property TargetYield() As Double
		Get
			Return Me._TargetYield
		End Get
		Set
			If ((Me._TargetYield = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._TargetYield = value
				Me.SendPropertyChanged("TargetYield")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CropID", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CropOther", DbType:="VarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property CropOther() As String
		Get
			Return Me._CropOther
		End Get
		Set
			If (String.Equals(Me._CropOther, value) = false) Then
				Me.SendPropertyChanging
				Me._CropOther = value
				Me.SendPropertyChanged("CropOther")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CropVariety", DbType:="VarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property CropVariety() As String
		Get
			Return Me._CropVariety
		End Get
		Set
			If (String.Equals(Me._CropVariety, value) = false) Then
				Me.SendPropertyChanging
				Me._CropVariety = value
				Me.SendPropertyChanged("CropVariety")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sequence", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Sequence() As Integer
		Get
			Return Me._Sequence
		End Get
		Set
			If ((Me._Sequence = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._Sequence = value
				Me.SendPropertyChanged("Sequence")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UpdateVer", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.Always, DbType:="rowversion NOT NULL", CanBeNull:=false, IsDbGenerated:=true, IsVersion:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property UpdateVer() As System.Data.Linq.Binary
		Get
			Return Me._UpdateVer
		End Get
		Set
			If (Object.Equals(Me._UpdateVer, value) = false) Then
				Me.SendPropertyChanging
				Me._UpdateVer = value
				Me.SendPropertyChanged("UpdateVer")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DateModified", DbType:="DateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property DateModified() As System.Nullable(Of Date)
		Get
			Return Me._DateModified
		End Get
		Set
			If (Me._DateModified.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._DateModified = value
				Me.SendPropertyChanged("DateModified")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RunNModel", DbType:="Bit", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property RunNModel() As System.Nullable(Of Boolean)
		Get
			Return Me._RunNModel
		End Get
		Set
			If (Me._RunNModel.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._RunNModel = value
				Me.SendPropertyChanged("RunNModel")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="RecommendationEvaluation_RecommendationEvaluationAnalyte", Storage:="_RecommendationEvaluationAnalytes", ThisKey:="RecommendationEvaluationID", OtherKey:="RecommendationEvaluationID")>  _
	Public Property RecommendationEvaluationAnalytes() As System.Data.Linq.EntitySet(Of RecommendationEvaluationAnalyte)
		Get
			Return Me._RecommendationEvaluationAnalytes
		End Get
		Set
			Me._RecommendationEvaluationAnalytes.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="LabTest_RecommendationEvaluation", Storage:="_LabTest", ThisKey:="LabTestID", OtherKey:="LabTestID", IsForeignKey:=true)>  _
	Public Property LabTest() As LabTest
		Get
			Return Me._LabTest.Entity
		End Get
		Set
			Dim previousValue As LabTest = Me._LabTest.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._LabTest.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._LabTest.Entity = Nothing
					previousValue.RecommendationEvaluations.Remove(Me)
				End If
				Me._LabTest.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.RecommendationEvaluations.Add(Me)
					Me._LabTestID = value.LabTestID
				Else
					Me._LabTestID = CType(Nothing,System.Nullable(Of Integer))
				End If
				Me.SendPropertyChanged("LabTest")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Recommendation_RecommendationEvaluation", Storage:="_Recommendation", ThisKey:="RecommendationID", OtherKey:="RecommendationID", IsForeignKey:=true)>  _
	Public Property Recommendation() As Recommendation
		Get
			Return Me._Recommendation.Entity
		End Get
		Set
			Dim previousValue As Recommendation = Me._Recommendation.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._Recommendation.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._Recommendation.Entity = Nothing
					previousValue.RecommendationEvaluations.Remove(Me)
				End If
				Me._Recommendation.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.RecommendationEvaluations.Add(Me)
					Me._RecommendationID = value.RecommendationID
				Else
					Me._RecommendationID = Nothing
				End If
				Me.SendPropertyChanged("Recommendation")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Evaluation_RecommendationEvaluation", Storage:="_Evaluation", ThisKey:="EvaluationID", OtherKey:="EvaluationID", IsForeignKey:=true)>  _
	Public Property Evaluation() As Evaluation
		Get
			Return Me._Evaluation.Entity
		End Get
		Set
			Dim previousValue As Evaluation = Me._Evaluation.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._Evaluation.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._Evaluation.Entity = Nothing
					previousValue.RecommendationEvaluations.Remove(Me)
				End If
				Me._Evaluation.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.RecommendationEvaluations.Add(Me)
					Me._EvaluationID = value.EvaluationID
				Else
					Me._EvaluationID = CType(Nothing,System.Nullable(Of Integer))
				End If
				Me.SendPropertyChanged("Evaluation")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		RaiseEvent PropertyChanging(Me,emptyChangingEventArgs)
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		RaiseEvent PropertyChanged(Me,New System.ComponentModel.PropertyChangedEventArgs(propertyName))
	End Sub
	
	Private Sub attach_RecommendationEvaluationAnalytes(ByVal entity As RecommendationEvaluationAnalyte)
		Me.SendPropertyChanging
		entity.RecommendationEvaluation = Me
	End Sub
	
	Private Sub detach_RecommendationEvaluationAnalytes(ByVal entity As RecommendationEvaluationAnalyte)
		Me.SendPropertyChanging
		entity.RecommendationEvaluation = Nothing
	End Sub
	
End Class
