Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping



<Table(Name:="dbo.Evaluation")>  _
Public Class Evaluation
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private _EvaluationID As Integer
    
    Private _EvaluationRef As String
    
    Private _EvaluationName As String
    
    Private _CropID As Integer
    
    Private _SampleTypeID As Integer
    
    Private _DateLastUpdate As System.Nullable(Of Date)
    
    Private _MaintainedByUserID As Integer
    
    Private _Active As Boolean
    
    Private _TypicalYield As String
    
    Private _ReferenceDetails As String
    
    Private _UpdateVer As System.Data.Linq.Binary
    
    Private _IsDevelopment As Boolean
    
    Private _IsTemplate As Boolean
    
    Private _LabTestPreloggeds As EntitySet(Of LabTestPrelogged)
    
    Private _RecommendationEvaluations As EntitySet(Of RecommendationEvaluation)
    
    Private _EvaluationAnalyteEvalModels As EntitySet(Of EvaluationAnalyteEvalModel)
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Public Sub New()
        MyBase.New
        Me._LabTestPreloggeds = New EntitySet(Of LabTestPrelogged)(AddressOf Me.attach_LabTestPreloggeds, AddressOf Me.detach_LabTestPreloggeds)
        Me._RecommendationEvaluations = New EntitySet(Of RecommendationEvaluation)(AddressOf Me.attach_RecommendationEvaluations, AddressOf Me.detach_RecommendationEvaluations)
        Me._EvaluationAnalyteEvalModels = New EntitySet(Of EvaluationAnalyteEvalModel)(AddressOf Me.attach_EvaluationAnalyteEvalModels, AddressOf Me.detach_EvaluationAnalyteEvalModels)
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EvaluationID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property EvaluationID() As Integer
        Get
            Return Me._EvaluationID
        End Get
        Set
            If ((Me._EvaluationID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._EvaluationID = value
                Me.SendPropertyChanged("EvaluationID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EvaluationRef", DbType:="VarChar(15) NOT NULL", CanBeNull:=false)>  _
    Public Property EvaluationRef() As String
        Get
            Return Me._EvaluationRef
        End Get
        Set
            If (String.Equals(Me._EvaluationRef, value) = false) Then
                Me.SendPropertyChanging
                Me._EvaluationRef = value
                Me.SendPropertyChanged("EvaluationRef")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EvaluationName", DbType:="VarChar(80) NOT NULL", CanBeNull:=false)>  _
    Public Property EvaluationName() As String
        Get
            Return Me._EvaluationName
        End Get
        Set
            If (String.Equals(Me._EvaluationName, value) = false) Then
                Me.SendPropertyChanging
                Me._EvaluationName = value
                Me.SendPropertyChanged("EvaluationName")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CropID", DbType:="Int NOT NULL")>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SampleTypeID", DbType:="Int NOT NULL")>  _
    Public Property SampleTypeID() As Integer
        Get
            Return Me._SampleTypeID
        End Get
        Set
            If ((Me._SampleTypeID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._SampleTypeID = value
                Me.SendPropertyChanged("SampleTypeID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DateLastUpdate", DbType:="DateTime")>  _
    Public Property DateLastUpdate() As System.Nullable(Of Date)
        Get
            Return Me._DateLastUpdate
        End Get
        Set
            If (Me._DateLastUpdate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._DateLastUpdate = value
                Me.SendPropertyChanged("DateLastUpdate")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MaintainedByUserID", DbType:="Int NOT NULL")>  _
    Public Property MaintainedByUserID() As Integer
        Get
            Return Me._MaintainedByUserID
        End Get
        Set
            If ((Me._MaintainedByUserID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._MaintainedByUserID = value
                Me.SendPropertyChanged("MaintainedByUserID")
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TypicalYield", DbType:="VarChar(50)")>  _
    Public Property TypicalYield() As String
        Get
            Return Me._TypicalYield
        End Get
        Set
            If (String.Equals(Me._TypicalYield, value) = false) Then
                Me.SendPropertyChanging
                Me._TypicalYield = value
                Me.SendPropertyChanged("TypicalYield")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ReferenceDetails", DbType:="Text", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ReferenceDetails() As String
        Get
            Return Me._ReferenceDetails
        End Get
        Set
            If (String.Equals(Me._ReferenceDetails, value) = false) Then
                Me.SendPropertyChanging
                Me._ReferenceDetails = value
                Me.SendPropertyChanged("ReferenceDetails")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UpdateVer", DbType:="Binary(8) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsDevelopment", DbType:="Bit NOT NULL")>  _
    Public Property IsDevelopment() As Boolean
        Get
            Return Me._IsDevelopment
        End Get
        Set
            If ((Me._IsDevelopment = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._IsDevelopment = value
                Me.SendPropertyChanged("IsDevelopment")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsTemplate", DbType:="Bit NOT NULL")>  _
    Public Property IsTemplate() As Boolean
        Get
            Return Me._IsTemplate
        End Get
        Set
            If ((Me._IsTemplate = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._IsTemplate = value
                Me.SendPropertyChanged("IsTemplate")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Evaluation_LabTestPrelogged", Storage:="_LabTestPreloggeds", ThisKey:="EvaluationID", OtherKey:="EvaluationID")>  _
    Public Property LabTestPreloggeds() As EntitySet(Of LabTestPrelogged)
        Get
            Return Me._LabTestPreloggeds
        End Get
        Set
            Me._LabTestPreloggeds.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Evaluation_RecommendationEvaluation", Storage:="_RecommendationEvaluations", ThisKey:="EvaluationID", OtherKey:="EvaluationID")>  _
    Public Property RecommendationEvaluations() As EntitySet(Of RecommendationEvaluation)
        Get
            Return Me._RecommendationEvaluations
        End Get
        Set
            Me._RecommendationEvaluations.Assign(value)
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Evaluation_EvaluationAnalyteEvalModel", Storage:="_EvaluationAnalyteEvalModels", ThisKey:="EvaluationID", OtherKey:="EvaluationID")>  _
    Public Property EvaluationAnalyteEvalModels() As EntitySet(Of EvaluationAnalyteEvalModel)
        Get
            Return Me._EvaluationAnalyteEvalModels
        End Get
        Set
            Me._EvaluationAnalyteEvalModels.Assign(value)
        End Set
    End Property
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Private Sub attach_LabTestPreloggeds(ByVal entity As LabTestPrelogged)
        Me.SendPropertyChanging
        entity.Evaluation = Me
    End Sub
    
    Private Sub detach_LabTestPreloggeds(ByVal entity As LabTestPrelogged)
        Me.SendPropertyChanging
        entity.Evaluation = Nothing
    End Sub
    
    Private Sub attach_RecommendationEvaluations(ByVal entity As RecommendationEvaluation)
        Me.SendPropertyChanging
        entity.Evaluation = Me
    End Sub
    
    Private Sub detach_RecommendationEvaluations(ByVal entity As RecommendationEvaluation)
        Me.SendPropertyChanging
        entity.Evaluation = Nothing
    End Sub
    
    Private Sub attach_EvaluationAnalyteEvalModels(ByVal entity As EvaluationAnalyteEvalModel)
        Me.SendPropertyChanging
        entity.Evaluation = Me
    End Sub
    
    Private Sub detach_EvaluationAnalyteEvalModels(ByVal entity As EvaluationAnalyteEvalModel)
        Me.SendPropertyChanging
        entity.Evaluation = Nothing
    End Sub
End Class

<Table(Name:="dbo.EvaluationAnalyteEvalModel")>  _
Public Class EvaluationAnalyteEvalModel
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    Private _EvaluationAnalyteEvalModelID As Integer
    
    Private _EvaluationID As Integer
    
    Private _AnalyteID As Integer
    
    Private _ModelStatus As System.Nullable(Of Integer)
    
    Private _AnalyteStatusID As Integer
    
    Private _ApplyAmount As System.Nullable(Of Double)
    
    Private _Comments As String
    
    Private _UpdateVer As System.Data.Linq.Binary
    
    Private _GraphRangeID As Integer
    
    Private _Evaluation As EntityRef(Of Evaluation)
    
    Private _Ref_Analyte As EntityRef(Of Ref_Analyte)
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Public Sub New()
        MyBase.New
        Me._Evaluation = New EntityRef(Of Evaluation)()
        Me._Ref_Analyte = New EntityRef(Of Ref_Analyte)()
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EvaluationAnalyteEvalModelID", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property EvaluationAnalyteEvalModelID() As Integer
        Get
            Return Me._EvaluationAnalyteEvalModelID
        End Get
        Set
            If ((Me._EvaluationAnalyteEvalModelID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._EvaluationAnalyteEvalModelID = value
                Me.SendPropertyChanged("EvaluationAnalyteEvalModelID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EvaluationID", DbType:="Int NOT NULL")>  _
    Public Property EvaluationID() As Integer
        Get
            Return Me._EvaluationID
        End Get
        Set
            If ((Me._EvaluationID = value)  _
                        = false) Then
                If Me._Evaluation.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._EvaluationID = value
                Me.SendPropertyChanged("EvaluationID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AnalyteID", DbType:="Int NOT NULL")>  _
    Public Property AnalyteID() As Integer
        Get
            Return Me._AnalyteID
        End Get
        Set
            If ((Me._AnalyteID = value)  _
                        = false) Then
                If Me._Ref_Analyte.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                End If
                Me.SendPropertyChanging
                Me._AnalyteID = value
                Me.SendPropertyChanged("AnalyteID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ModelStatus", DbType:="Int")>  _
    Public Property ModelStatus() As System.Nullable(Of Integer)
        Get
            Return Me._ModelStatus
        End Get
        Set
            If (Me._ModelStatus.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ModelStatus = value
                Me.SendPropertyChanged("ModelStatus")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AnalyteStatusID", DbType:="Int NOT NULL")>  _
    Public Property AnalyteStatusID() As Integer
        Get
            Return Me._AnalyteStatusID
        End Get
        Set
            If ((Me._AnalyteStatusID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._AnalyteStatusID = value
                Me.SendPropertyChanged("AnalyteStatusID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ApplyAmount", DbType:="Float")>  _
    Public Property ApplyAmount() As System.Nullable(Of Double)
        Get
            Return Me._ApplyAmount
        End Get
        Set
            If (Me._ApplyAmount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ApplyAmount = value
                Me.SendPropertyChanged("ApplyAmount")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Comments", DbType:="Text", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Comments() As String
        Get
            Return Me._Comments
        End Get
        Set
            If (String.Equals(Me._Comments, value) = false) Then
                Me.SendPropertyChanging
                Me._Comments = value
                Me.SendPropertyChanged("Comments")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UpdateVer", DbType:="Binary(8) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GraphRangeID", DbType:="Int NOT NULL")>  _
    Public Property GraphRangeID() As Integer
        Get
            Return Me._GraphRangeID
        End Get
        Set
            If ((Me._GraphRangeID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._GraphRangeID = value
                Me.SendPropertyChanged("GraphRangeID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Evaluation_EvaluationAnalyteEvalModel", Storage:="_Evaluation", ThisKey:="EvaluationID", OtherKey:="EvaluationID", IsForeignKey:=true)>  _
    Public Property Evaluation() As Evaluation
        Get
            Return Me._Evaluation.Entity
        End Get
        Set
            Dim previousValue As Evaluation = Me._Evaluation.Entity
            If ((Object.Equals(previousValue, value)  _
                        = false)  _
                        OrElse (Me._Evaluation.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._Evaluation.Entity = Nothing
                    previousValue.EvaluationAnalyteEvalModels.Remove(Me)
                End If
                Me._Evaluation.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.EvaluationAnalyteEvalModels.Add(Me)
                    Me._EvaluationID = value.EvaluationID
                Else
                    Me._EvaluationID = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("Evaluation")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Ref_Analyte_EvaluationAnalyteEvalModel", Storage:="_Ref_Analyte", ThisKey:="AnalyteID", OtherKey:="AnalyteID", IsForeignKey:=true)>  _
    Public Property Ref_Analyte() As Ref_Analyte
        Get
            Return Me._Ref_Analyte.Entity
        End Get
        Set
            Dim previousValue As Ref_Analyte = Me._Ref_Analyte.Entity
            If ((Object.Equals(previousValue, value)  _
                        = false)  _
                        OrElse (Me._Ref_Analyte.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._Ref_Analyte.Entity = Nothing
                    previousValue.EvaluationAnalyteEvalModels.Remove(Me)
                End If
                Me._Ref_Analyte.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    value.EvaluationAnalyteEvalModels.Add(Me)
                    Me._AnalyteID = value.AnalyteID
                Else
                    Me._AnalyteID = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("Ref_Analyte")
            End If
        End Set
    End Property
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
