' Maps the dbo.LabTestAnalyte table as a LINQ to SQL entity in which each row ties one LabTest to
' one Ref_Analyte and carries a text and/or numeric result, two timestamps and a rowversion. Each
' column setter acts only on a real change. It then calls the partial Changing hook, raises
' PropertyChanging, writes the field, raises PropertyChanged and calls the Changed hook. The two
' association setters keep both sides in step by moving this row between the parents'
' LabTestAnalytes collections and copying the parent's key. Once a parent reference is loaded or
' assigned, change the parent object rather than the raw ID.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.LabTestAnalyte")>  _
Partial Public Class LabTestAnalyte
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' A single shared instance is reused for every PropertyChanging notification, so no allocation
	''' happens per set. Its empty property name means listeners are not told which property is
	''' about to change.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	''' <summary>
	''' The database fills this identity key on insert (AutoSync.OnInsert). Until then it holds the
	''' Integer default of 0.
	''' </summary>
	Private _LabTestAnalyteID As Integer
	
	Private _LabTestID As Integer
	
	Private _AnalyteID As Integer
	
	Private _ResultText As String
	
	Private _ResultValue As System.Nullable(Of Double)
	
	Private _DateCreated As Date
	
	Private _DateModified As Date
	
	''' <summary>
	''' Rowversion column marked IsVersion, with AutoSync.Always, so it is read back after every
	''' insert and update. With UpdateCheck.Never on every other column, this value alone decides
	''' optimistic concurrency conflicts.
	''' </summary>
	Private _UpdateVer As System.Data.Linq.Binary
	
	''' <summary>
	''' Lazily loadable parent reference. Its entity and _LabTestID must agree, which the LabTestID
	''' and LabTest setters enforce.
	''' </summary>
	Private _LabTest As EntityRef(Of LabTest)
	
	Private _Ref_Analyte As EntityRef(Of Ref_Analyte)
	
	#Region "Extensibility Method Definitions"
	Partial Private Sub OnLoaded()
	End Sub
	Partial Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
	End Sub
	Partial Private Sub OnCreated()
	End Sub
	Partial Private Sub OnLabTestAnalyteIDChanging(ByVal value As Integer)
	End Sub
	Partial Private Sub OnLabTestAnalyteIDChanged()
	End Sub
	Partial Private Sub OnLabTestIDChanging(ByVal value As Integer)
	End Sub
	Partial Private Sub OnLabTestIDChanged()
	End Sub
	Partial Private Sub OnAnalyteIDChanging(ByVal value As Integer)
	End Sub
	Partial Private Sub OnAnalyteIDChanged()
	End Sub
	Partial Private Sub OnResultTextChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnResultTextChanged()
	End Sub
	Partial Private Sub OnResultValueChanging(ByVal value As System.Nullable(Of Double))
	End Sub
	Partial Private Sub OnResultValueChanged()
	End Sub
	Partial Private Sub OnDateCreatedChanging(ByVal value As Date)
	End Sub
	Partial Private Sub OnDateCreatedChanged()
	End Sub
	Partial Private Sub OnDateModifiedChanging(ByVal value As Date)
	End Sub
	Partial Private Sub OnDateModifiedChanged()
	End Sub
	Partial Private Sub OnUpdateVerChanging(ByVal value As System.Data.Linq.Binary)
	End Sub
	Partial Private Sub OnUpdateVerChanged()
	End Sub
	#End Region
	
	Public Sub New()
		MyBase.New
		Me._LabTest = New EntityRef(Of LabTest)
		Me._Ref_Analyte = New EntityRef(Of Ref_Analyte)
		' The hook runs only after both references exist, so it can use the associations.
		OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LabTestAnalyteID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property LabTestAnalyteID() As Integer
		Get
			Return Me._LabTestAnalyteID
		End Get
		Set
			' Assigning the current value does nothing: no hooks run and no events are raised.
			If ((Me._LabTestAnalyteID = value)  _
						= false) Then
				Me.OnLabTestAnalyteIDChanging(value)
				' Raised before the field is written, so listeners still see the old value.
				Me.SendPropertyChanging
				Me._LabTestAnalyteID = value
				Me.SendPropertyChanged("LabTestAnalyteID")
				Me.OnLabTestAnalyteIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LabTestID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property LabTestID() As Integer
		Get
			Return Me._LabTestID
		End Get
		Set
			If ((Me._LabTestID = value)  _
						= false) Then
				' With the LabTest reference loaded or assigned, writing a different key would
				' leave the key and the object disagreeing, so the setter throws instead. Assign
				' LabTest instead, which sets the key itself.
				If Me._LabTest.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.OnLabTestIDChanging(value)
				Me.SendPropertyChanging
				Me._LabTestID = value
				Me.SendPropertyChanged("LabTestID")
				Me.OnLabTestIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AnalyteID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property AnalyteID() As Integer
		Get
			Return Me._AnalyteID
		End Get
		Set
			If ((Me._AnalyteID = value)  _
						= false) Then
				' The same rule for the Ref_Analyte reference. Change the parent object, not
				' AnalyteID.
				If Me._Ref_Analyte.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.OnAnalyteIDChanging(value)
				Me.SendPropertyChanging
				Me._AnalyteID = value
				Me.SendPropertyChanged("AnalyteID")
				Me.OnAnalyteIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ResultText", DbType:="VarChar(100)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ResultText() As String
		Get
			Return Me._ResultText
		End Get
		Set
			' The shared String.Equals accepts Nothing on either side. Going from Nothing to ""
			' still counts as a change.
			If (String.Equals(Me._ResultText, value) = false) Then
				Me.OnResultTextChanging(value)
				Me.SendPropertyChanging
				Me._ResultText = value
				Me.SendPropertyChanged("ResultText")
				Me.OnResultTextChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ResultValue", DbType:="Float", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ResultValue() As System.Nullable(Of Double)
		Get
			Return Me._ResultValue
		End Get
		Set
			' Nullable.Equals treats two Nothing values as equal. Nothing versus 0.0 is a change.
			If (Me._ResultValue.Equals(value) = false) Then
				Me.OnResultValueChanging(value)
				Me.SendPropertyChanging
				Me._ResultValue = value
				Me.SendPropertyChanged("ResultValue")
				Me.OnResultValueChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DateCreated", DbType:="DateTime NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property DateCreated() As Date
		Get
			Return Me._DateCreated
		End Get
		Set
			If ((Me._DateCreated = value)  _
						= false) Then
				Me.OnDateCreatedChanging(value)
				Me.SendPropertyChanging
				Me._DateCreated = value
				Me.SendPropertyChanged("DateCreated")
				Me.OnDateCreatedChanged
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
				Me.OnDateModifiedChanging(value)
				Me.SendPropertyChanging
				Me._DateModified = value
				Me.SendPropertyChanged("DateModified")
				Me.OnDateModifiedChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UpdateVer", AutoSync:=AutoSync.Always, DbType:="rowversion NOT NULL", CanBeNull:=false, IsDbGenerated:=true, IsVersion:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property UpdateVer() As System.Data.Linq.Binary
		Get
			Return Me._UpdateVer
		End Get
		Set
			' Object.Equals tolerates Nothing on either side, which applies before the database
			' first supplies the version.
			If (Object.Equals(Me._UpdateVer, value) = false) Then
				Me.OnUpdateVerChanging(value)
				Me.SendPropertyChanging
				Me._UpdateVer = value
				Me.SendPropertyChanged("UpdateVer")
				Me.OnUpdateVerChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="LabTest_LabTestAnalyte", Storage:="_LabTest", ThisKey:="LabTestID", OtherKey:="LabTestID", IsForeignKey:=true)>  _
	Public Property LabTest() As LabTest
		Get
			Return Me._LabTest.Entity
		End Get
		Set
			Dim previousValue As LabTest = Me._LabTest.Entity
			' The setter also proceeds when the values are equal but the reference was never
			' loaded or assigned. Assigning Nothing to an untouched reference therefore marks it
			' assigned and resets the key.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._LabTest.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					' The reference is emptied before Remove, so if Remove calls back into this
					' setter it finds no previous parent.
					Me._LabTest.Entity = Nothing
					previousValue.LabTestAnalytes.Remove(Me)
				End If
				Me._LabTest.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.LabTestAnalytes.Add(Me)
					' Writing the field directly bypasses the LabTestID setter, which would throw
					' now that the reference is assigned, and raises no LabTestID events. Example:
					' a parent with LabTestID 42 sets _LabTestID to 42.
					Me._LabTestID = value.LabTestID
				Else
					' Nothing converts to 0 for an Integer, so clearing the parent leaves
					' LabTestID as 0.
					Me._LabTestID = Nothing
				End If
				Me.SendPropertyChanged("LabTest")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Ref_Analyte_LabTestAnalyte", Storage:="_Ref_Analyte", ThisKey:="AnalyteID", OtherKey:="AnalyteID", IsForeignKey:=true)>  _
	Public Property Ref_Analyte() As Ref_Analyte
		Get
			Return Me._Ref_Analyte.Entity
		End Get
		Set
			Dim previousValue As Ref_Analyte = Me._Ref_Analyte.Entity
			' The same entry rule as the LabTest setter.
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._Ref_Analyte.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If ((previousValue Is Nothing)  _
							= false) Then
					Me._Ref_Analyte.Entity = Nothing
					' The same ordering as in the LabTest setter: empty the reference first, then
					' detach from the old parent's collection.
					previousValue.LabTestAnalytes.Remove(Me)
				End If
				Me._Ref_Analyte.Entity = value
				If ((value Is Nothing)  _
							= false) Then
					value.LabTestAnalytes.Add(Me)
					' Copied straight into the field so that the AnalyteID guard, which would
					' throw now, is skipped.
					Me._AnalyteID = value.AnalyteID
				Else
					' Resets AnalyteID to 0.
					Me._AnalyteID = Nothing
				End If
				Me.SendPropertyChanged("Ref_Analyte")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		' PropertyChangingEvent is the backing delegate Visual Basic creates for the event. It is
		' Nothing when there are no subscribers, and the event is raised only when it is not.
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			' Unlike PropertyChanging, this builds new args carrying the property name, so
			' listeners learn which property changed.
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
