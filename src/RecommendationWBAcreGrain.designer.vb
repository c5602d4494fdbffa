#If Not Mono Then
Option Strict On
Option Explicit On

#End If

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.RecommendationWBAcreGrain")>  _
Partial Public Class RecommendationWBAcreGrain
    Implements Global.System.ComponentModel.INotifyPropertyChanging, Global.System.ComponentModel.INotifyPropertyChanged
    
    Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    Private _RecoBAcreGrainID As Integer
    
    Private _RecommendationSoilMateID As Global.System.Nullable(Of Integer)
    
    Private _ExpectedGrainPrice As Decimal
    
    Private _InterestRate As Decimal
    
    Private _InterestPeriod As Decimal
    
    Private _ExpPPrice As Decimal
    
    Private _ExpKPrice As Decimal
    
    Private _FutureValueP As Global.System.Nullable(Of Decimal)
    
    Private _FutureValueK As Global.System.Nullable(Of Decimal)
    
    Private _RALTEVIABacreCropID As Integer
    
    Private _TargetYield As Decimal
    
    Private _SWeightedMean As Global.System.Nullable(Of Decimal)
    
    Private _PAdjusted As Global.System.Nullable(Of Decimal)
    
    Private _KAdjusted As Global.System.Nullable(Of Decimal)
    
    Private _CropPrice As Global.System.Nullable(Of Decimal)
    
    Private _CFert_P As Global.System.Nullable(Of Decimal)
    
    Private _Cst_P As Global.System.Nullable(Of Decimal)
    
    Private _P_Maint As Global.System.Nullable(Of Decimal)
    
    Private _CFert_K As Global.System.Nullable(Of Decimal)
    
    Private _Cst_K As Global.System.Nullable(Of Decimal)
    
    Private _K_Maint As Global.System.Nullable(Of Decimal)
    
    Private _SoilCritS As Global.System.Nullable(Of Decimal)
    
    Private _Spec_SUpt As Global.System.Nullable(Of Decimal)
    
    Private _WABAcreInt As Global.System.Nullable(Of Decimal)
    
    Private _S_Maint As Global.System.Nullable(Of Decimal)
    
    Private _LabTestPreloggedID As Global.System.Nullable(Of Integer)
    
    Private _TargetYieldHigh As Global.System.Nullable(Of Decimal)
    
    Private _TargetYieldLow As Global.System.Nullable(Of Decimal)
    
    Private _Ref_RALTEVIABacreCrop As Global.System.Data.Linq.EntityRef(Of Ref_RALTEVIABacreCrop)
    
    Private _RecommendationSoilMate As Global.System.Data.Linq.EntityRef(Of RecommendationSoilMate)
    
    #Region "Extensibility Method Definitions"
    Partial Private Sub OnLoaded()
    End Sub
    Partial Private Sub OnValidate(action As Global.System.Data.Linq.ChangeAction)
    End Sub
    Partial Private Sub OnCreated()
    End Sub
    Partial Private Sub OnRecoBAcreGrainIDChanging(value As Integer)
    End Sub
    Partial Private Sub OnRecoBAcreGrainIDChanged()
    End Sub
    Partial Private Sub OnRecommendationSoilMateIDChanging(value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnRecommendationSoilMateIDChanged()
    End Sub
    Partial Private Sub OnExpectedGrainPriceChanging(value As Decimal)
    End Sub
    Partial Private Sub OnExpectedGrainPriceChanged()
    End Sub
    Partial Private Sub OnInterestRateChanging(value As Decimal)
    End Sub
    Partial Private Sub OnInterestRateChanged()
    End Sub
    Partial Private Sub OnInterestPeriodChanging(value As Decimal)
    End Sub
    Partial Private Sub OnInterestPeriodChanged()
    End Sub
    Partial Private Sub OnExpPPriceChanging(value As Decimal)
    End Sub
    Partial Private Sub OnExpPPriceChanged()
    End Sub
    Partial Private Sub OnExpKPriceChanging(value As Decimal)
    End Sub
    Partial Private Sub OnExpKPriceChanged()
    End Sub
    Partial Private Sub OnFutureValuePChanging(value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnFutureValuePChanged()
    End Sub
    Partial Private Sub OnFutureValueKChanging(value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnFutureValueKChanged()
    End Sub
    Partial Private Sub OnRALTEVIABacreCropIDChanging(value As Integer)
    End Sub
    Partial Private Sub OnRALTEVIABacreCropIDChanged()
    End Sub
    Partial Private Sub OnTargetYieldChanging(value As Decimal)
    End Sub
    Partial Private Sub OnTargetYieldChanged()
    End Sub
    Partial Private Sub OnSWeightedMeanChanging(value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnSWeightedMeanChanged()
    End Sub
    Partial Private Sub OnPAdjustedChanging(value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnPAdjustedChanged()
    End Sub
    Partial Private Sub OnKAdjustedChanging(value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnKAdjustedChanged()
    End Sub
    Partial Private Sub OnCropPriceChanging(value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnCropPriceChanged()
    End Sub
    Partial Private Sub OnCFert_PChanging(value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnCFert_PChanged()
    End Sub
    Partial Private Sub OnCst_PChanging(value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnCst_PChanged()
    End Sub
    Partial Private Sub OnP_MaintChanging(value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnP_MaintChanged()
    End Sub
    Partial Private Sub OnCFert_KChanging(value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnCFert_KChanged()
    End Sub
    Partial Private Sub OnCst_KChanging(value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnCst_KChanged()
    End Sub
    Partial Private Sub OnK_MaintChanging(value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnK_MaintChanged()
    End Sub
    Partial Private Sub OnSoilCritSChanging(value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnSoilCritSChanged()
    End Sub
    Partial Private Sub OnSpec_SUptChanging(value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnSpec_SUptChanged()
    End Sub
    Partial Private Sub OnWABAcreIntChanging(value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnWABAcreIntChanged()
    End Sub
    Partial Private Sub OnS_MaintChanging(value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnS_MaintChanged()
    End Sub
    Partial Private Sub OnLabTestPreloggedIDChanging(value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnLabTestPreloggedIDChanged()
    End Sub
    Partial Private Sub OnTargetYieldHighChanging(value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnTargetYieldHighChanged()
    End Sub
    Partial Private Sub OnTargetYieldLowChanging(value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnTargetYieldLowChanged()
    End Sub
    #End Region
    
    Public Sub New()
        MyBase.New
        Me._Ref_RALTEVIABacreCrop = CType(Nothing,Global.System.Data.Linq.EntityRef(Of Ref_RALTEVIABacreCrop))
        Me._RecommendationSoilMate = CType(Nothing,Global.System.Data.Linq.EntityRef(Of RecommendationSoilMate))
        OnCreated
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RecoBAcreGrainID", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property RecoBAcreGrainID() As Integer
        Get
            Return Me._RecoBAcreGrainID
        End Get
        Set
            If ((Me._RecoBAcreGrainID = value)  _
                        = false) Then
                Me.OnRecoBAcreGrainIDChanging(value)
                Me.SendPropertyChanging
                Me._RecoBAcreGrainID = value
                Me.SendPropertyChanged("RecoBAcreGrainID")
                Me.OnRecoBAcreGrainIDChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RecommendationSoilMateID", DbType:="Int NULL")>  _
    Public Property RecommendationSoilMateID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._RecommendationSoilMateID
        End Get
        Set
            If (Me._RecommendationSoilMateID.Equals(value) = false) Then
                If Me._RecommendationSoilMate.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.OnRecommendationSoilMateIDChanging(value)
                Me.SendPropertyChanging
                Me._RecommendationSoilMateID = value
                Me.SendPropertyChanged("RecommendationSoilMateID")
                Me.OnRecommendationSoilMateIDChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ExpectedGrainPrice", DbType:="Decimal(18,2) NOT NULL")>  _
    Public Property ExpectedGrainPrice() As Decimal
        Get
            Return Me._ExpectedGrainPrice
        End Get
        Set
            If ((Me._ExpectedGrainPrice = value)  _
                        = false) Then
                Me.OnExpectedGrainPriceChanging(value)
                Me.SendPropertyChanging
                Me._ExpectedGrainPrice = value
                Me.SendPropertyChanged("ExpectedGrainPrice")
                Me.OnExpectedGrainPriceChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_InterestRate", DbType:="Decimal(10,2) NOT NULL")>  _
    Public Property InterestRate() As Decimal
        Get
            Return Me._InterestRate
        End Get
        Set
            If ((Me._InterestRate = value)  _
                        = false) Then
                Me.OnInterestRateChanging(value)
                Me.SendPropertyChanging
                Me._InterestRate = value
                Me.SendPropertyChanged("InterestRate")
                Me.OnInterestRateChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_InterestPeriod", DbType:="Decimal(10,2) NOT NULL")>  _
    Public Property InterestPeriod() As Decimal
        Get
            Return Me._InterestPeriod
        End Get
        Set
            If ((Me._InterestPeriod = value)  _
                        = false) Then
                Me.OnInterestPeriodChanging(value)
                Me.SendPropertyChanging
                Me._InterestPeriod = value
                Me.SendPropertyChanged("InterestPeriod")
                Me.OnInterestPeriodChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ExpPPrice", DbType:="Decimal(10,2) NOT NULL")>  _
    Public Property ExpPPrice() As Decimal
        Get
            Return Me._ExpPPrice
        End Get
        Set
            If ((Me._ExpPPrice = value)  _
                        = false) Then
                Me.OnExpPPriceChanging(value)
                Me.SendPropertyChanging
                Me._ExpPPrice = value
                Me.SendPropertyChanged("ExpPPrice")
                Me.OnExpPPriceChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ExpKPrice", DbType:="Decimal(10,2) NOT NULL")>  _
    Public Property ExpKPrice() As Decimal
        Get
            Return Me._ExpKPrice
        End Get
        Set
            If ((Me._ExpKPrice = value)  _
                        = false) Then
                Me.OnExpKPriceChanging(value)
                Me.SendPropertyChanging
                Me._ExpKPrice = value
                Me.SendPropertyChanged("ExpKPrice")
                Me.OnExpKPriceChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FutureValueP", DbType:="Decimal(10,2)")>  _
    Public Property FutureValueP() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._FutureValueP
        End Get
        Set
            If (Me._FutureValueP.Equals(value) = false) Then
                Me.OnFutureValuePChanging(value)
                Me.SendPropertyChanging
                Me._FutureValueP = value
                Me.SendPropertyChanged("FutureValueP")
                Me.OnFutureValuePChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FutureValueK", DbType:="Decimal(10,2)")>  _
    Public Property FutureValueK() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._FutureValueK
        End Get
        Set
            If (Me._FutureValueK.Equals(value) = false) Then
                Me.OnFutureValueKChanging(value)
                Me.SendPropertyChanging
                Me._FutureValueK = value
                Me.SendPropertyChanged("FutureValueK")
                Me.OnFutureValueKChanged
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
                If Me._Ref_RALTEVIABacreCrop.HasLoadedOrAssignedValue Then
                    Throw New Global.System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.OnRALTEVIABacreCropIDChanging(value)
                Me.SendPropertyChanging
                Me._RALTEVIABacreCropID = value
                Me.SendPropertyChanged("RALTEVIABacreCropID")
                Me.OnRALTEVIABacreCropIDChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TargetYield", DbType:="Decimal(10,2) NOT NULL")>  _
    Public Property TargetYield() As Decimal
        Get
            Return Me._TargetYield
        End Get
        Set
            If ((Me._TargetYield = value)  _
                        = false) Then
                Me.OnTargetYieldChanging(value)
                Me.SendPropertyChanging
                Me._TargetYield = value
                Me.SendPropertyChanged("TargetYield")
                Me.OnTargetYieldChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SWeightedMean", DbType:="Decimal(10,2)")>  _
    Public Property SWeightedMean() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._SWeightedMean
        End Get
        Set
            If (Me._SWeightedMean.Equals(value) = false) Then
                Me.OnSWeightedMeanChanging(value)
                Me.SendPropertyChanging
                Me._SWeightedMean = value
                Me.SendPropertyChanged("SWeightedMean")
                Me.OnSWeightedMeanChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PAdjusted", DbType:="Decimal(10,2)")>  _
    Public Property PAdjusted() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._PAdjusted
        End Get
        Set
            If (Me._PAdjusted.Equals(value) = false) Then
                Me.OnPAdjustedChanging(value)
                Me.SendPropertyChanging
                Me._PAdjusted = value
                Me.SendPropertyChanged("PAdjusted")
                Me.OnPAdjustedChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KAdjusted", DbType:="Decimal(10,2)")>  _
    Public Property KAdjusted() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._KAdjusted
        End Get
        Set
            If (Me._KAdjusted.Equals(value) = false) Then
                Me.OnKAdjustedChanging(value)
                Me.SendPropertyChanging
                Me._KAdjusted = value
                Me.SendPropertyChanged("KAdjusted")
                Me.OnKAdjustedChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CropPrice", DbType:="Decimal(10,2)")>  _
    Public Property CropPrice() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._CropPrice
        End Get
        Set
            If (Me._CropPrice.Equals(value) = false) Then
                Me.OnCropPriceChanging(value)
                Me.SendPropertyChanging
                Me._CropPrice = value
                Me.SendPropertyChanged("CropPrice")
                Me.OnCropPriceChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CFert_P", DbType:="Decimal(10,2)")>  _
    Public Property CFert_P() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._CFert_P
        End Get
        Set
            If (Me._CFert_P.Equals(value) = false) Then
                Me.OnCFert_PChanging(value)
                Me.SendPropertyChanging
                Me._CFert_P = value
                Me.SendPropertyChanged("CFert_P")
                Me.OnCFert_PChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cst_P", DbType:="Decimal(10,2)")>  _
    Public Property Cst_P() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._Cst_P
        End Get
        Set
            If (Me._Cst_P.Equals(value) = false) Then
                Me.OnCst_PChanging(value)
                Me.SendPropertyChanging
                Me._Cst_P = value
                Me.SendPropertyChanged("Cst_P")
                Me.OnCst_PChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P_Maint", DbType:="Decimal(10,2)")>  _
    Public Property P_Maint() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._P_Maint
        End Get
        Set
            If (Me._P_Maint.Equals(value) = false) Then
                Me.OnP_MaintChanging(value)
                Me.SendPropertyChanging
                Me._P_Maint = value
                Me.SendPropertyChanged("P_Maint")
                Me.OnP_MaintChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CFert_K", DbType:="Decimal(10,2)")>  _
    Public Property CFert_K() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._CFert_K
        End Get
        Set
            If (Me._CFert_K.Equals(value) = false) Then
                Me.OnCFert_KChanging(value)
                Me.SendPropertyChanging
                Me._CFert_K = value
                Me.SendPropertyChanged("CFert_K")
                Me.OnCFert_KChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cst_K", DbType:="Decimal(10,2)")>  _
    Public Property Cst_K() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._Cst_K
        End Get
        Set
            If (Me._Cst_K.Equals(value) = false) Then
                Me.OnCst_KChanging(value)
                Me.SendPropertyChanging
                Me._Cst_K = value
                Me.SendPropertyChanged("Cst_K")
                Me.OnCst_KChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_Maint", DbType:="Decimal(10,2)")>  _
    Public Property K_Maint() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._K_Maint
        End Get
        Set
            If (Me._K_Maint.Equals(value) = false) Then
                Me.OnK_MaintChanging(value)
                Me.SendPropertyChanging
                Me._K_Maint = value
                Me.SendPropertyChanged("K_Maint")
                Me.OnK_MaintChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SoilCritS", DbType:="Decimal(10,2)")>  _
    Public Property SoilCritS() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._SoilCritS
        End Get
        Set
            If (Me._SoilCritS.Equals(value) = false) Then
                Me.OnSoilCritSChanging(value)
                Me.SendPropertyChanging
                Me._SoilCritS = value
                Me.SendPropertyChanged("SoilCritS")
                Me.OnSoilCritSChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Spec_SUpt", DbType:="Decimal(10,2)")>  _
    Public Property Spec_SUpt() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._Spec_SUpt
        End Get
        Set
            If (Me._Spec_SUpt.Equals(value) = false) Then
                Me.OnSpec_SUptChanging(value)
                Me.SendPropertyChanging
                Me._Spec_SUpt = value
                Me.SendPropertyChanged("Spec_SUpt")
                Me.OnSpec_SUptChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WABAcreInt", DbType:="Decimal(10,2)")>  _
    Public Property WABAcreInt() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._WABAcreInt
        End Get
        Set
            If (Me._WABAcreInt.Equals(value) = false) Then
                Me.OnWABAcreIntChanging(value)
                Me.SendPropertyChanging
                Me._WABAcreInt = value
                Me.SendPropertyChanged("WABAcreInt")
                Me.OnWABAcreIntChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_S_Maint", DbType:="Decimal(10,2)")>  _
    Public Property S_Maint() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._S_Maint
        End Get
        Set
            If (Me._S_Maint.Equals(value) = false) Then
                Me.OnS_MaintChanging(value)
                Me.SendPropertyChanging
                Me._S_Maint = value
                Me.SendPropertyChanged("S_Maint")
                Me.OnS_MaintChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LabTestPreloggedID", DbType:="INT NULL")>  _
    Public Property LabTestPreloggedID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._LabTestPreloggedID
        End Get
        Set
            If (Me._LabTestPreloggedID.Equals(value) = false) Then
                Me.OnLabTestPreloggedIDChanging(value)
                Me.SendPropertyChanging
                Me._LabTestPreloggedID = value
                Me.SendPropertyChanged("LabTestPreloggedID")
                Me.OnLabTestPreloggedIDChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TargetYieldHigh", DbType:="Decimal (10,2) NULL")>  _
    Public Property TargetYieldHigh() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._TargetYieldHigh
        End Get
        Set
            If (Me._TargetYieldHigh.Equals(value) = false) Then
                Me.OnTargetYieldHighChanging(value)
                Me.SendPropertyChanging
                Me._TargetYieldHigh = value
                Me.SendPropertyChanged("TargetYieldHigh")
                Me.OnTargetYieldHighChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TargetYieldLow", DbType:="Decimal (10,2) NULL")>  _
    Public Property TargetYieldLow() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._TargetYieldLow
        End Get
        Set
            If (Me._TargetYieldLow.Equals(value) = false) Then
                Me.OnTargetYieldLowChanging(value)
                Me.SendPropertyChanging
                Me._TargetYieldLow = value
                Me.SendPropertyChanged("TargetYieldLow")
                Me.OnTargetYieldLowChanged
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Ref_RALTEVIABacreCrop_RecommendationWBAcreGrain", Storage:="_Ref_RALTEVIABacreCrop", ThisKey:="RALTEVIABacreCropID", OtherKey:="RALTEVIABacreCropID", IsForeignKey:=true)>  _
    Public Property Ref_RALTEVIABacreCrop() As Ref_RALTEVIABacreCrop
        Get
            Return Me._Ref_RALTEVIABacreCrop.Entity
        End Get
        Set
            Dim previousValue As Ref_RALTEVIABacreCrop = Me._Ref_RALTEVIABacreCrop.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._Ref_RALTEVIABacreCrop.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (previousValue Is Nothing = false) Then
                    Me._Ref_RALTEVIABacreCrop.Entity = Nothing
                    previousValue.RecommendationWBAcreGrains.Remove(Me)
                End If
                Me._Ref_RALTEVIABacreCrop.Entity = value
                If (value Is Nothing = false) Then
                    value.RecommendationWBAcreGrains.Add(Me)
                    Me._RALTEVIABacreCropID = value.RALTEVIABacreCropID
                Else
                    Me._RALTEVIABacreCropID = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("Ref_RALTEVIABacreCrop")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="RecommendationSoilMate_RecommendationWBAcreGrain", Storage:="_RecommendationSoilMate", ThisKey:="RecommendationSoilMateID", OtherKey:="RecommendationSoilMateID", IsForeignKey:=true)>  _
    Public Property RecommendationSoilMate() As RecommendationSoilMate
        Get
            Return Me._RecommendationSoilMate.Entity
        End Get
        Set
            Dim previousValue As RecommendationSoilMate = Me._RecommendationSoilMate.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._RecommendationSoilMate.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (previousValue Is Nothing = false) Then
                    Me._RecommendationSoilMate.Entity = Nothing
                    previousValue.RecommendationWBAcreGrains.Remove(Me)
                End If
                Me._RecommendationSoilMate.Entity = value
                If (value Is Nothing = false) Then
                    value.RecommendationWBAcreGrains.Add(Me)
                    Me._RecommendationSoilMateID = value.RecommendationSoilMateID
                Else
                    Me._RecommendationSoilMateID = CType(Nothing,Global.System.Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("RecommendationSoilMate")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As Global.System.ComponentModel.PropertyChangingEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing) _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
End Class
