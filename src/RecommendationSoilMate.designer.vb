Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.RecommendationSoilMate")>  _
Partial Public Class RecommendationSoilMate
	Inherits Object
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _RecommendationSoilMateID As Integer
	
	Private _RecommendationID As Integer
	
	Private _Sequence As Integer
	
	Private _LabTestPreloggedID As Integer
	
	Private _LocationID As System.Nullable(Of Integer)
	
	Private _LocationSoilID As System.Nullable(Of Integer)
	
	Private _SampleDate As System.Nullable(Of Date)
	
	Private _PlantingDate As System.Nullable(Of Date)
	
	Private _HarvestDate As System.Nullable(Of Date)
	
	Private _SampleDepthFrom As System.Nullable(Of Decimal)
	
	Private _SampleDepthTo As System.Nullable(Of Decimal)
	
	Private _BulkDensity As System.Nullable(Of Decimal)
	
	Private _TargetYield As System.Nullable(Of Decimal)
	
	Private _TargetProtein As System.Nullable(Of Decimal)
	
	Private _PUm1PastPaddockCropID As System.Nullable(Of Integer)
	
	Private _PUm2PastPaddockCropID As System.Nullable(Of Integer)
	
	Private _PUm3PastPaddockCropID As System.Nullable(Of Integer)
	
	Private _PUm1ManureTypeID As System.Nullable(Of Integer)
	
	Private _PUm1ManureApplicationID As System.Nullable(Of Integer)
	
	Private _PUm1ManureRate As System.Nullable(Of Decimal)
	
	Private _PUm2ManureTypeID As System.Nullable(Of Integer)
	
	Private _PUm2ManureApplicationID As System.Nullable(Of Integer)
	
	Private _PUm2ManureRate As System.Nullable(Of Decimal)
	
	Private _PUm3ManureTypeID As System.Nullable(Of Integer)
	
	Private _PUm3ManureApplicationID As System.Nullable(Of Integer)
	
	Private _PUm3ManureRate As System.Nullable(Of Decimal)
	
	Private _PUm4ManureTypeID As System.Nullable(Of Integer)
	
	Private _PUm4ManureApplicationID As System.Nullable(Of Integer)
	
	Private _PUm4ManureRate As System.Nullable(Of Decimal)
	
	Private _UpdateVer As System.Data.Linq.Binary
	
	Private _NonTestedOrganicC As System.Nullable(Of Decimal)
	
	Private _OverrideNTransferEfficiency As System.Nullable(Of Decimal)
	
	Private _CottonCropTypeID As System.Nullable(Of Integer)
	
	Private _CottonCompactionFactorID As System.Nullable(Of Integer)
	
	Private _CottonNAppliedPreplant As System.Nullable(Of Integer)
	
	Private _Comments As String
	
	Private _SoilTextureID As System.Nullable(Of Integer)
	
	Private _OverwriteSoilTexture As Boolean
	
	Private _TargetpH As System.Nullable(Of Decimal)
	
	Private _pH_CaCl2_H2O_Diff As System.Nullable(Of Decimal)
	
	Private _UsepHCaCl2 As System.Nullable(Of Boolean)
	
	Private _ForceCalcLimeMate As System.Nullable(Of Boolean)
	
	Private _LimeEffectiveNeutralisingValue As System.Nullable(Of Decimal)
	
	Private _SodiCalcProductID As System.Nullable(Of Integer)
	
	Private _BaseESP As System.Nullable(Of Decimal)
	
	Private _BaseEMP As System.Nullable(Of Decimal)
	
	Private _GypsumPurity As System.Nullable(Of Decimal)
	
	Private _GypsumProductCost As System.Nullable(Of Decimal)
	
	Private _GypsumDeliveryCost As System.Nullable(Of Decimal)
	
	Private _GypsumSpreadCost As System.Nullable(Of Decimal)
	
	Private _GypsumBlendCost As System.Nullable(Of Decimal)
	
	Private _SoilAdjustmentComments As String
	
	Private _Lime_ProductName As String
	
	Private _Lime_Range1Pcnt As System.Nullable(Of Decimal)
	
	Private _Lime_Range2Pcnt As System.Nullable(Of Decimal)
	
	Private _Lime_Range3Pcnt As System.Nullable(Of Decimal)
	
	Private _Lime_Range4Pcnt As System.Nullable(Of Decimal)
	
	Private _Lime_Range5Pcnt As System.Nullable(Of Decimal)
	
	Private _Lime_Range1NV As System.Nullable(Of Decimal)
	
	Private _Lime_Range2NV As System.Nullable(Of Decimal)
	
	Private _Lime_Range3NV As System.Nullable(Of Decimal)
	
	Private _Lime_Range4NV As System.Nullable(Of Decimal)
	
	Private _Lime_Range5NV As System.Nullable(Of Decimal)
	
	Private _LimeProductCost As System.Nullable(Of Decimal)
	
	Private _LimeDeliveryCost As System.Nullable(Of Decimal)
	
	Private _LimeSpreadCost As System.Nullable(Of Decimal)
	
	Private _Lime_ProductName2 As String
	
	Private _Lime_Range1Pcnt2 As System.Nullable(Of Decimal)
	
	Private _Lime_Range2Pcnt2 As System.Nullable(Of Decimal)
	
	Private _Lime_Range3Pcnt2 As System.Nullable(Of Decimal)
	
	Private _Lime_Range4Pcnt2 As System.Nullable(Of Decimal)
	
	Private _Lime_Range5Pcnt2 As System.Nullable(Of Decimal)
	
	Private _Lime_Range1NV2 As System.Nullable(Of Decimal)
	
	Private _Lime_Range2NV2 As System.Nullable(Of Decimal)
	
	Private _Lime_Range3NV2 As System.Nullable(Of Decimal)
	
	Private _Lime_Range4NV2 As System.Nullable(Of Decimal)
	
	Private _Lime_Range5NV2 As System.Nullable(Of Decimal)
	
	Private _LimeProductCost2 As System.Nullable(Of Decimal)
	
	Private _LimeDeliveryCost2 As System.Nullable(Of Decimal)
	
	Private _LimeSpreadCost2 As System.Nullable(Of Decimal)
	
	Private _DistrictID As System.Nullable(Of Integer)
	
	Private _DistrictYieldPotential As System.Nullable(Of Decimal)
	
	Private _AvgBlockYield As System.Nullable(Of Decimal)
	
	Private _AdjustedYieldPotential As System.Nullable(Of Decimal)
	
	Private _NonTestedNitricK As System.Nullable(Of Decimal)
	
	Private _Sugar_CropClassID As System.Nullable(Of Integer)
	
	Private _Sugar_PlantTypeID As System.Nullable(Of Integer)
	
	Private _Sugar_LegumeCropID As System.Nullable(Of Integer)
	
	Private _LegumeCropHarvested As System.Nullable(Of Boolean)
	
	Private _Sugar_DryMass_RateID As System.Nullable(Of Integer)
	
	Private _Irrigation As System.Nullable(Of Boolean)
	
	Private _IrrigationVolume As System.Nullable(Of Decimal)
	
	Private _N_Concentration As System.Nullable(Of Decimal)
	
	Private _N_Estimate As System.Nullable(Of Decimal)
	
	Private _S_Concentration As System.Nullable(Of Decimal)
	
	Private _S_Estimate As System.Nullable(Of Decimal)
	
	Private _K_Concentration As System.Nullable(Of Decimal)
	
	Private _K_Estimate As System.Nullable(Of Decimal)
	
	Private _Sugar_MillByProductID As System.Nullable(Of Integer)
	
	Private _Sugar_MillByProduct_AppRate As System.Nullable(Of Decimal)
	
	Private _TargetYieldLow As System.Nullable(Of Decimal)
	
	Private _TargetYieldHigh As System.Nullable(Of Decimal)
	
	Private _TargetProteinLow As System.Nullable(Of Decimal)
	
	Private _TargetProteinHigh As System.Nullable(Of Decimal)
	
	Private _OverrideNTransferEfficiencyLow As System.Nullable(Of Decimal)
	
	Private _OverrideNTransferEfficiencyHigh As System.Nullable(Of Decimal)
	
	Private _HarvestIndexAvg As System.Nullable(Of Decimal)
	
	Private _InCropN As System.Nullable(Of Boolean)
	
	Private _ZaddocksDays As System.Nullable(Of Integer)
	
	Private _DepthWeighting As System.Nullable(Of Decimal)
	
	Private _Cotton_PreviousCrop_FactorID As System.Nullable(Of Integer)
	
	Private _Cotton_ProductionTypeID As System.Nullable(Of Integer)
	
	Private _Cotton_SoilStructure_FactorID As System.Nullable(Of Integer)
	
	Private _Cotton_SoilType_FactorID As System.Nullable(Of Integer)
	
	Private _Cotton_GreenManure_FactorID As System.Nullable(Of Integer)
	
	Private _Cotton_BuildUp_Period_P As System.Nullable(Of Decimal)
	
	Private _Cotton_BuildUp_Period_K As System.Nullable(Of Decimal)
	
	Private _ClimateID As System.Nullable(Of Integer)
	
	Private _SodiumBaseSatPct As System.Nullable(Of Decimal)
	
	Private _ExchHPct As System.Nullable(Of Decimal)
	
	Private _GenericParamD01 As System.Nullable(Of Decimal)
	
	Private _GenericParamD02 As System.Nullable(Of Decimal)
	
	Private _GenericParamD03 As System.Nullable(Of Decimal)
	
	Private _GenericParamD04 As System.Nullable(Of Decimal)
	
	Private _GenericParamD05 As System.Nullable(Of Decimal)
	
	Private _GenericParamI01 As System.Nullable(Of Integer)
	
	Private _GenericParamI02 As System.Nullable(Of Integer)
	
	Private _GenericParamI03 As System.Nullable(Of Integer)
	
	Private _RunNModel As System.Nullable(Of Boolean)
	
	Private _AboveGroundDM As System.Nullable(Of Decimal)
	
	Private _AboveGroundDMLow As System.Nullable(Of Decimal)
	
	Private _AboveGroundDMHigh As System.Nullable(Of Decimal)
	
	Private _DateModified As System.Nullable(Of Date)
	
	Private _RecommendationWBAcreGrains As EntitySet(Of RecommendationWBAcreGrain)
	
	Private _RecommendationWBAcrePastures As EntitySet(Of RecommendationWBAcrePasture)
	
	Private _LabTestPrelogged As EntityRef(Of LabTestPrelogged)
	
	Private _Recommendation As EntityRef(Of Recommendation)
	
	Private _Ref_SoilTexture As EntityRef(Of Ref_SoilTexture)
	
	#Region "Extensibility Method Definitions"
	Partial Private Sub OnLoaded()
	End Sub
	Partial Private Sub OnValidate(ByVal action As System.Data.Linq.ChangeAction)
	End Sub
	Partial Private Sub OnCreated()
	End Sub
	Partial Private Sub OnRecommendationSoilMateIDChanging(ByVal value As Integer)
	End Sub
	Partial Private Sub OnRecommendationSoilMateIDChanged()
	End Sub
	Partial Private Sub OnRecommendationIDChanging(ByVal value As Integer)
	End Sub
	Partial Private Sub OnRecommendationIDChanged()
	End Sub
	Partial Private Sub OnSequenceChanging(ByVal value As Integer)
	End Sub
	Partial Private Sub OnSequenceChanged()
	End Sub
	Partial Private Sub OnLabTestPreloggedIDChanging(ByVal value As Integer)
	End Sub
	Partial Private Sub OnLabTestPreloggedIDChanged()
	End Sub
	Partial Private Sub OnLocationIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnLocationIDChanged()
	End Sub
	Partial Private Sub OnLocationSoilIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnLocationSoilIDChanged()
	End Sub
	Partial Private Sub OnSampleDateChanging(ByVal value As System.Nullable(Of Date))
	End Sub
	Partial Private Sub OnSampleDateChanged()
	End Sub
	Partial Private Sub OnPlantingDateChanging(ByVal value As System.Nullable(Of Date))
	End Sub
	Partial Private Sub OnPlantingDateChanged()
	End Sub
	Partial Private Sub OnHarvestDateChanging(ByVal value As System.Nullable(Of Date))
	End Sub
	Partial Private Sub OnHarvestDateChanged()
	End Sub
	Partial Private Sub OnSampleDepthFromChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnSampleDepthFromChanged()
	End Sub
	Partial Private Sub OnSampleDepthToChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnSampleDepthToChanged()
	End Sub
	Partial Private Sub OnBulkDensityChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnBulkDensityChanged()
	End Sub
	Partial Private Sub OnTargetYieldChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnTargetYieldChanged()
	End Sub
	Partial Private Sub OnTargetProteinChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnTargetProteinChanged()
	End Sub
	Partial Private Sub OnPUm1PastPaddockCropIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnPUm1PastPaddockCropIDChanged()
	End Sub
	Partial Private Sub OnPUm2PastPaddockCropIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnPUm2PastPaddockCropIDChanged()
	End Sub
	Partial Private Sub OnPUm3PastPaddockCropIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnPUm3PastPaddockCropIDChanged()
	End Sub
	Partial Private Sub OnPUm1ManureTypeIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnPUm1ManureTypeIDChanged()
	End Sub
	Partial Private Sub OnPUm1ManureApplicationIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnPUm1ManureApplicationIDChanged()
	End Sub
	Partial Private Sub OnPUm1ManureRateChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnPUm1ManureRateChanged()
	End Sub
	Partial Private Sub OnPUm2ManureTypeIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnPUm2ManureTypeIDChanged()
	End Sub
	Partial Private Sub OnPUm2ManureApplicationIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnPUm2ManureApplicationIDChanged()
	End Sub
	Partial Private Sub OnPUm2ManureRateChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnPUm2ManureRateChanged()
	End Sub
	Partial Private Sub OnPUm3ManureTypeIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnPUm3ManureTypeIDChanged()
	End Sub
	Partial Private Sub OnPUm3ManureApplicationIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnPUm3ManureApplicationIDChanged()
	End Sub
	Partial Private Sub OnPUm3ManureRateChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnPUm3ManureRateChanged()
	End Sub
	Partial Private Sub OnPUm4ManureTypeIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnPUm4ManureTypeIDChanged()
	End Sub
	Partial Private Sub OnPUm4ManureApplicationIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnPUm4ManureApplicationIDChanged()
	End Sub
	Partial Private Sub OnPUm4ManureRateChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnPUm4ManureRateChanged()
	End Sub
	Partial Private Sub OnUpdateVerChanging(ByVal value As System.Data.Linq.Binary)
	End Sub
	Partial Private Sub OnUpdateVerChanged()
	End Sub
	Partial Private Sub OnNonTestedOrganicCChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnNonTestedOrganicCChanged()
	End Sub
	Partial Private Sub OnOverrideNTransferEfficiencyChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnOverrideNTransferEfficiencyChanged()
	End Sub
	Partial Private Sub OnCottonCropTypeIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnCottonCropTypeIDChanged()
	End Sub
	Partial Private Sub OnCottonCompactionFactorIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnCottonCompactionFactorIDChanged()
	End Sub
	Partial Private Sub OnCottonNAppliedPreplantChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnCottonNAppliedPreplantChanged()
	End Sub
	Partial Private Sub OnCommentsChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnCommentsChanged()
	End Sub
	Partial Private Sub OnSoilTextureIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnSoilTextureIDChanged()
	End Sub
	Partial Private Sub OnOverwriteSoilTextureChanging(ByVal value As Boolean)
	End Sub
	Partial Private Sub OnOverwriteSoilTextureChanged()
	End Sub
	Partial Private Sub OnTargetpHChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnTargetpHChanged()
	End Sub
	Partial Private Sub OnpH_CaCl2_H2O_DiffChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnpH_CaCl2_H2O_DiffChanged()
	End Sub
	Partial Private Sub OnUsepHCaCl2Changing(ByVal value As System.Nullable(Of Boolean))
	End Sub
	Partial Private Sub OnUsepHCaCl2Changed()
	End Sub
	Partial Private Sub OnForceCalcLimeMateChanging(ByVal value As System.Nullable(Of Boolean))
	End Sub
	Partial Private Sub OnForceCalcLimeMateChanged()
	End Sub
	Partial Private Sub OnLimeEffectiveNeutralisingValueChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLimeEffectiveNeutralisingValueChanged()
	End Sub
	Partial Private Sub OnSodiCalcProductIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnSodiCalcProductIDChanged()
	End Sub
	Partial Private Sub OnBaseESPChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnBaseESPChanged()
	End Sub
	Partial Private Sub OnBaseEMPChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnBaseEMPChanged()
	End Sub
	Partial Private Sub OnGypsumPurityChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnGypsumPurityChanged()
	End Sub
	Partial Private Sub OnGypsumProductCostChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnGypsumProductCostChanged()
	End Sub
	Partial Private Sub OnGypsumDeliveryCostChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnGypsumDeliveryCostChanged()
	End Sub
	Partial Private Sub OnGypsumSpreadCostChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnGypsumSpreadCostChanged()
	End Sub
	Partial Private Sub OnGypsumBlendCostChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnGypsumBlendCostChanged()
	End Sub
	Partial Private Sub OnSoilAdjustmentCommentsChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnSoilAdjustmentCommentsChanged()
	End Sub
	Partial Private Sub OnLime_ProductNameChanging(ByVal value As String)
	End Sub
	Partial Private Sub OnLime_ProductNameChanged()
	End Sub
	Partial Private Sub OnLime_Range1PcntChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLime_Range1PcntChanged()
	End Sub
	Partial Private Sub OnLime_Range2PcntChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLime_Range2PcntChanged()
	End Sub
	Partial Private Sub OnLime_Range3PcntChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLime_Range3PcntChanged()
	End Sub
	Partial Private Sub OnLime_Range4PcntChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLime_Range4PcntChanged()
	End Sub
	Partial Private Sub OnLime_Range5PcntChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLime_Range5PcntChanged()
	End Sub
	Partial Private Sub OnLime_Range1NVChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLime_Range1NVChanged()
	End Sub
	Partial Private Sub OnLime_Range2NVChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLime_Range2NVChanged()
	End Sub
	Partial Private Sub OnLime_Range3NVChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLime_Range3NVChanged()
	End Sub
	Partial Private Sub OnLime_Range4NVChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLime_Range4NVChanged()
	End Sub
	Partial Private Sub OnLime_Range5NVChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLime_Range5NVChanged()
	End Sub
	Partial Private Sub OnLimeProductCostChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLimeProductCostChanged()
	End Sub
	Partial Private Sub OnLimeDeliveryCostChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLimeDeliveryCostChanged()
	End Sub
	Partial Private Sub OnLimeSpreadCostChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLimeSpreadCostChanged()
	End Sub
	Partial Private Sub OnLime_ProductName2Changing(ByVal value As String)
	End Sub
	Partial Private Sub OnLime_ProductName2Changed()
	End Sub
	Partial Private Sub OnLime_Range1Pcnt2Changing(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLime_Range1Pcnt2Changed()
	End Sub
	Partial Private Sub OnLime_Range2Pcnt2Changing(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLime_Range2Pcnt2Changed()
	End Sub
	Partial Private Sub OnLime_Range3Pcnt2Changing(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLime_Range3Pcnt2Changed()
	End Sub
	Partial Private Sub OnLime_Range4Pcnt2Changing(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLime_Range4Pcnt2Changed()
	End Sub
	Partial Private Sub OnLime_Range5Pcnt2Changing(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLime_Range5Pcnt2Changed()
	End Sub
	Partial Private Sub OnLime_Range1NV2Changing(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLime_Range1NV2Changed()
	End Sub
	Partial Private Sub OnLime_Range2NV2Changing(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLime_Range2NV2Changed()
	End Sub
	Partial Private Sub OnLime_Range3NV2Changing(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLime_Range3NV2Changed()
	End Sub
	Partial Private Sub OnLime_Range4NV2Changing(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLime_Range4NV2Changed()
	End Sub
	Partial Private Sub OnLime_Range5NV2Changing(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLime_Range5NV2Changed()
	End Sub
	Partial Private Sub OnLimeProductCost2Changing(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLimeProductCost2Changed()
	End Sub
	Partial Private Sub OnLimeDeliveryCost2Changing(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLimeDeliveryCost2Changed()
	End Sub
	Partial Private Sub OnLimeSpreadCost2Changing(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnLimeSpreadCost2Changed()
	End Sub
	Partial Private Sub OnDistrictIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnDistrictIDChanged()
	End Sub
	Partial Private Sub OnDistrictYieldPotentialChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnDistrictYieldPotentialChanged()
	End Sub
	Partial Private Sub OnAvgBlockYieldChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnAvgBlockYieldChanged()
	End Sub
	Partial Private Sub OnAdjustedYieldPotentialChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnAdjustedYieldPotentialChanged()
	End Sub
	Partial Private Sub OnNonTestedNitricKChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnNonTestedNitricKChanged()
	End Sub
	Partial Private Sub OnSugar_CropClassIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnSugar_CropClassIDChanged()
	End Sub
	Partial Private Sub OnSugar_PlantTypeIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnSugar_PlantTypeIDChanged()
	End Sub
	Partial Private Sub OnSugar_LegumeCropIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnSugar_LegumeCropIDChanged()
	End Sub
	Partial Private Sub OnLegumeCropHarvestedChanging(ByVal value As System.Nullable(Of Boolean))
	End Sub
	Partial Private Sub OnLegumeCropHarvestedChanged()
	End Sub
	Partial Private Sub OnSugar_DryMass_RateIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnSugar_DryMass_RateIDChanged()
	End Sub
	Partial Private Sub OnIrrigationChanging(ByVal value As System.Nullable(Of Boolean))
	End Sub
	Partial Private Sub OnIrrigationChanged()
	End Sub
	Partial Private Sub OnIrrigationVolumeChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnIrrigationVolumeChanged()
	End Sub
	Partial Private Sub OnN_ConcentrationChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnN_ConcentrationChanged()
	End Sub
	Partial Private Sub OnN_EstimateChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnN_EstimateChanged()
	End Sub
	Partial Private Sub OnS_ConcentrationChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnS_ConcentrationChanged()
	End Sub
	Partial Private Sub OnS_EstimateChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnS_EstimateChanged()
	End Sub
	Partial Private Sub OnK_ConcentrationChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnK_ConcentrationChanged()
	End Sub
	Partial Private Sub OnK_EstimateChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnK_EstimateChanged()
	End Sub
	Partial Private Sub OnSugar_MillByProductIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnSugar_MillByProductIDChanged()
	End Sub
	Partial Private Sub OnSugar_MillByProduct_AppRateChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnSugar_MillByProduct_AppRateChanged()
	End Sub
	Partial Private Sub OnTargetYieldLowChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnTargetYieldLowChanged()
	End Sub
	Partial Private Sub OnTargetYieldHighChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnTargetYieldHighChanged()
	End Sub
	Partial Private Sub OnTargetProteinLowChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnTargetProteinLowChanged()
	End Sub
	Partial Private Sub OnTargetProteinHighChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnTargetProteinHighChanged()
	End Sub
	Partial Private Sub OnOverrideNTransferEfficiencyLowChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnOverrideNTransferEfficiencyLowChanged()
	End Sub
	Partial Private Sub OnOverrideNTransferEfficiencyHighChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnOverrideNTransferEfficiencyHighChanged()
	End Sub
	Partial Private Sub OnHarvestIndexAvgChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnHarvestIndexAvgChanged()
	End Sub
	Partial Private Sub OnInCropNChanging(ByVal value As System.Nullable(Of Boolean))
	End Sub
	Partial Private Sub OnInCropNChanged()
	End Sub
	Partial Private Sub OnZaddocksDaysChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnZaddocksDaysChanged()
	End Sub
	Partial Private Sub OnDepthWeightingChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnDepthWeightingChanged()
	End Sub
	Partial Private Sub OnCotton_PreviousCrop_FactorIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnCotton_PreviousCrop_FactorIDChanged()
	End Sub
	Partial Private Sub OnCotton_ProductionTypeIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnCotton_ProductionTypeIDChanged()
	End Sub
	Partial Private Sub OnCotton_SoilStructure_FactorIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnCotton_SoilStructure_FactorIDChanged()
	End Sub
	Partial Private Sub OnCotton_SoilType_FactorIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnCotton_SoilType_FactorIDChanged()
	End Sub
	Partial Private Sub OnCotton_GreenManure_FactorIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnCotton_GreenManure_FactorIDChanged()
	End Sub
	Partial Private Sub OnCotton_BuildUp_Period_PChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnCotton_BuildUp_Period_PChanged()
	End Sub
	Partial Private Sub OnCotton_BuildUp_Period_KChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnCotton_BuildUp_Period_KChanged()
	End Sub
	Partial Private Sub OnClimateIDChanging(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnClimateIDChanged()
	End Sub
	Partial Private Sub OnSodiumBaseSatPctChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnSodiumBaseSatPctChanged()
	End Sub
	Partial Private Sub OnExchHPctChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnExchHPctChanged()
	End Sub
	Partial Private Sub OnGenericParamD01Changing(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnGenericParamD01Changed()
	End Sub
	Partial Private Sub OnGenericParamD02Changing(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnGenericParamD02Changed()
	End Sub
	Partial Private Sub OnGenericParamD03Changing(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnGenericParamD03Changed()
	End Sub
	Partial Private Sub OnGenericParamD04Changing(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnGenericParamD04Changed()
	End Sub
	Partial Private Sub OnGenericParamD05Changing(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnGenericParamD05Changed()
	End Sub
	Partial Private Sub OnGenericParamI01Changing(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnGenericParamI01Changed()
	End Sub
	Partial Private Sub OnGenericParamI02Changing(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnGenericParamI02Changed()
	End Sub
	Partial Private Sub OnGenericParamI03Changing(ByVal value As System.Nullable(Of Integer))
	End Sub
	Partial Private Sub OnGenericParamI03Changed()
	End Sub
	Partial Private Sub OnRunNModelChanging(ByVal value As System.Nullable(Of Boolean))
	End Sub
	Partial Private Sub OnRunNModelChanged()
	End Sub
	Partial Private Sub OnAboveGroundDMChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnAboveGroundDMChanged()
	End Sub
	Partial Private Sub OnAboveGroundDMLowChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnAboveGroundDMLowChanged()
	End Sub
	Partial Private Sub OnAboveGroundDMHighChanging(ByVal value As System.Nullable(Of Decimal))
	End Sub
	Partial Private Sub OnAboveGroundDMHighChanged()
	End Sub
	Partial Private Sub OnDateModifiedChanging(ByVal value As System.Nullable(Of Date))
	End Sub
	Partial Private Sub OnDateModifiedChanged()
	End Sub
	#End Region
	
	Public Sub New()
		MyBase.New
		Me._RecommendationWBAcreGrains = New EntitySet(Of RecommendationWBAcreGrain)(AddressOf Me.attach_RecommendationWBAcreGrains, AddressOf Me.detach_RecommendationWBAcreGrains)
		Me._RecommendationWBAcrePastures = New EntitySet(Of RecommendationWBAcrePasture)(AddressOf Me.attach_RecommendationWBAcrePastures, AddressOf Me.detach_RecommendationWBAcrePastures)
		Me._LabTestPrelogged = CType(Nothing,EntityRef(Of LabTestPrelogged))
		Me._Recommendation = CType(Nothing,EntityRef(Of Recommendation))
		Me._Ref_SoilTexture = CType(Nothing,EntityRef(Of Ref_SoilTexture))
		OnCreated
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RecommendationSoilMateID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property RecommendationSoilMateID() As Integer
		Get
			Return Me._RecommendationSoilMateID
		End Get
		Set
			If ((Me._RecommendationSoilMateID = value)  _
						= false) Then
				Me.OnRecommendationSoilMateIDChanging(value)
				Me.SendPropertyChanging
				Me._RecommendationSoilMateID = value
				Me.SendPropertyChanged("RecommendationSoilMateID")
				Me.OnRecommendationSoilMateIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RecommendationID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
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
				Me.OnRecommendationIDChanging(value)
				Me.SendPropertyChanging
				Me._RecommendationID = value
				Me.SendPropertyChanged("RecommendationID")
				Me.OnRecommendationIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sequence", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Sequence() As Integer
		Get
			Return Me._Sequence
		End Get
		Set
			If ((Me._Sequence = value)  _
						= false) Then
				Me.OnSequenceChanging(value)
				Me.SendPropertyChanging
				Me._Sequence = value
				Me.SendPropertyChanged("Sequence")
				Me.OnSequenceChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LabTestPreloggedID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property LabTestPreloggedID() As Integer
		Get
			Return Me._LabTestPreloggedID
		End Get
		Set
			If ((Me._LabTestPreloggedID = value)  _
						= false) Then
				If Me._LabTestPrelogged.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.OnLabTestPreloggedIDChanging(value)
				Me.SendPropertyChanging
				Me._LabTestPreloggedID = value
				Me.SendPropertyChanged("LabTestPreloggedID")
				Me.OnLabTestPreloggedIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LocationID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property LocationID() As System.Nullable(Of Integer)
		Get
			Return Me._LocationID
		End Get
		Set
			If (Me._LocationID.Equals(value) = false) Then
				Me.OnLocationIDChanging(value)
				Me.SendPropertyChanging
				Me._LocationID = value
				Me.SendPropertyChanged("LocationID")
				Me.OnLocationIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LocationSoilID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property LocationSoilID() As System.Nullable(Of Integer)
		Get
			Return Me._LocationSoilID
		End Get
		Set
			If (Me._LocationSoilID.Equals(value) = false) Then
				Me.OnLocationSoilIDChanging(value)
				Me.SendPropertyChanging
				Me._LocationSoilID = value
				Me.SendPropertyChanged("LocationSoilID")
				Me.OnLocationSoilIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SampleDate", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property SampleDate() As System.Nullable(Of Date)
		Get
			Return Me._SampleDate
		End Get
		Set
			If (Me._SampleDate.Equals(value) = false) Then
				Me.OnSampleDateChanging(value)
				Me.SendPropertyChanging
				Me._SampleDate = value
				Me.SendPropertyChanged("SampleDate")
				Me.OnSampleDateChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PlantingDate", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PlantingDate() As System.Nullable(Of Date)
		Get
			Return Me._PlantingDate
		End Get
		Set
			If (Me._PlantingDate.Equals(value) = false) Then
				Me.OnPlantingDateChanging(value)
				Me.SendPropertyChanging
				Me._PlantingDate = value
				Me.SendPropertyChanged("PlantingDate")
				Me.OnPlantingDateChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HarvestDate", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property HarvestDate() As System.Nullable(Of Date)
		Get
			Return Me._HarvestDate
		End Get
		Set
			If (Me._HarvestDate.Equals(value) = false) Then
				Me.OnHarvestDateChanging(value)
				Me.SendPropertyChanging
				Me._HarvestDate = value
				Me.SendPropertyChanged("HarvestDate")
				Me.OnHarvestDateChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SampleDepthFrom", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property SampleDepthFrom() As System.Nullable(Of Decimal)
		Get
			Return Me._SampleDepthFrom
		End Get
		Set
			If (Me._SampleDepthFrom.Equals(value) = false) Then
				Me.OnSampleDepthFromChanging(value)
				Me.SendPropertyChanging
				Me._SampleDepthFrom = value
				Me.SendPropertyChanged("SampleDepthFrom")
				Me.OnSampleDepthFromChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SampleDepthTo", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property SampleDepthTo() As System.Nullable(Of Decimal)
		Get
			Return Me._SampleDepthTo
		End Get
		Set
			If (Me._SampleDepthTo.Equals(value) = false) Then
				Me.OnSampleDepthToChanging(value)
				Me.SendPropertyChanging
				Me._SampleDepthTo = value
				Me.SendPropertyChanged("SampleDepthTo")
				Me.OnSampleDepthToChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BulkDensity", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property BulkDensity() As System.Nullable(Of Decimal)
		Get
			Return Me._BulkDensity
		End Get
		Set
			If (Me._BulkDensity.Equals(value) = false) Then
				Me.OnBulkDensityChanging(value)
				Me.SendPropertyChanging
				Me._BulkDensity = value
				Me.SendPropertyChanged("BulkDensity")
				Me.OnBulkDensityChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TargetYield", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property TargetYield() As System.Nullable(Of Decimal)
		Get
			Return Me._TargetYield
		End Get
		Set
			If (Me._TargetYield.Equals(value) = false) Then
				Me.OnTargetYieldChanging(value)
				Me.SendPropertyChanging
				Me._TargetYield = value
				Me.SendPropertyChanged("TargetYield")
				Me.OnTargetYieldChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TargetProtein", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property TargetProtein() As System.Nullable(Of Decimal)
		Get
			Return Me._TargetProtein
		End Get
		Set
			If (Me._TargetProtein.Equals(value) = false) Then
				Me.OnTargetProteinChanging(value)
				Me.SendPropertyChanging
				Me._TargetProtein = value
				Me.SendPropertyChanged("TargetProtein")
				Me.OnTargetProteinChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm1PastPaddockCropID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PUm1PastPaddockCropID() As System.Nullable(Of Integer)
		Get
			Return Me._PUm1PastPaddockCropID
		End Get
		Set
			If (Me._PUm1PastPaddockCropID.Equals(value) = false) Then
				Me.OnPUm1PastPaddockCropIDChanging(value)
				Me.SendPropertyChanging
				Me._PUm1PastPaddockCropID = value
				Me.SendPropertyChanged("PUm1PastPaddockCropID")
				Me.OnPUm1PastPaddockCropIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm2PastPaddockCropID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PUm2PastPaddockCropID() As System.Nullable(Of Integer)
		Get
			Return Me._PUm2PastPaddockCropID
		End Get
		Set
			If (Me._PUm2PastPaddockCropID.Equals(value) = false) Then
				Me.OnPUm2PastPaddockCropIDChanging(value)
				Me.SendPropertyChanging
				Me._PUm2PastPaddockCropID = value
				Me.SendPropertyChanged("PUm2PastPaddockCropID")
				Me.OnPUm2PastPaddockCropIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm3PastPaddockCropID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PUm3PastPaddockCropID() As System.Nullable(Of Integer)
		Get
			Return Me._PUm3PastPaddockCropID
		End Get
		Set
			If (Me._PUm3PastPaddockCropID.Equals(value) = false) Then
				Me.OnPUm3PastPaddockCropIDChanging(value)
				Me.SendPropertyChanging
				Me._PUm3PastPaddockCropID = value
				Me.SendPropertyChanged("PUm3PastPaddockCropID")
				Me.OnPUm3PastPaddockCropIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm1ManureTypeID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PUm1ManureTypeID() As System.Nullable(Of Integer)
		Get
			Return Me._PUm1ManureTypeID
		End Get
		Set
			If (Me._PUm1ManureTypeID.Equals(value) = false) Then
				Me.OnPUm1ManureTypeIDChanging(value)
				Me.SendPropertyChanging
				Me._PUm1ManureTypeID = value
				Me.SendPropertyChanged("PUm1ManureTypeID")
				Me.OnPUm1ManureTypeIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm1ManureApplicationID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PUm1ManureApplicationID() As System.Nullable(Of Integer)
		Get
			Return Me._PUm1ManureApplicationID
		End Get
		Set
			If (Me._PUm1ManureApplicationID.Equals(value) = false) Then
				Me.OnPUm1ManureApplicationIDChanging(value)
				Me.SendPropertyChanging
				Me._PUm1ManureApplicationID = value
				Me.SendPropertyChanged("PUm1ManureApplicationID")
				Me.OnPUm1ManureApplicationIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm1ManureRate", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PUm1ManureRate() As System.Nullable(Of Decimal)
		Get
			Return Me._PUm1ManureRate
		End Get
		Set
			If (Me._PUm1ManureRate.Equals(value) = false) Then
				Me.OnPUm1ManureRateChanging(value)
				Me.SendPropertyChanging
				Me._PUm1ManureRate = value
				Me.SendPropertyChanged("PUm1ManureRate")
				Me.OnPUm1ManureRateChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm2ManureTypeID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PUm2ManureTypeID() As System.Nullable(Of Integer)
		Get
			Return Me._PUm2ManureTypeID
		End Get
		Set
			If (Me._PUm2ManureTypeID.Equals(value) = false) Then
				Me.OnPUm2ManureTypeIDChanging(value)
				Me.SendPropertyChanging
				Me._PUm2ManureTypeID = value
				Me.SendPropertyChanged("PUm2ManureTypeID")
				Me.OnPUm2ManureTypeIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm2ManureApplicationID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PUm2ManureApplicationID() As System.Nullable(Of Integer)
		Get
			Return Me._PUm2ManureApplicationID
		End Get
		Set
			If (Me._PUm2ManureApplicationID.Equals(value) = false) Then
				Me.OnPUm2ManureApplicationIDChanging(value)
				Me.SendPropertyChanging
				Me._PUm2ManureApplicationID = value
				Me.SendPropertyChanged("PUm2ManureApplicationID")
				Me.OnPUm2ManureApplicationIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm2ManureRate", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PUm2ManureRate() As System.Nullable(Of Decimal)
		Get
			Return Me._PUm2ManureRate
		End Get
		Set
			If (Me._PUm2ManureRate.Equals(value) = false) Then
				Me.OnPUm2ManureRateChanging(value)
				Me.SendPropertyChanging
				Me._PUm2ManureRate = value
				Me.SendPropertyChanged("PUm2ManureRate")
				Me.OnPUm2ManureRateChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm3ManureTypeID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PUm3ManureTypeID() As System.Nullable(Of Integer)
		Get
			Return Me._PUm3ManureTypeID
		End Get
		Set
			If (Me._PUm3ManureTypeID.Equals(value) = false) Then
				Me.OnPUm3ManureTypeIDChanging(value)
				Me.SendPropertyChanging
				Me._PUm3ManureTypeID = value
				Me.SendPropertyChanged("PUm3ManureTypeID")
				Me.OnPUm3ManureTypeIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm3ManureApplicationID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PUm3ManureApplicationID() As System.Nullable(Of Integer)
		Get
			Return Me._PUm3ManureApplicationID
		End Get
		Set
			If (Me._PUm3ManureApplicationID.Equals(value) = false) Then
				Me.OnPUm3ManureApplicationIDChanging(value)
				Me.SendPropertyChanging
				Me._PUm3ManureApplicationID = value
				Me.SendPropertyChanged("PUm3ManureApplicationID")
				Me.OnPUm3ManureApplicationIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm3ManureRate", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PUm3ManureRate() As System.Nullable(Of Decimal)
		Get
			Return Me._PUm3ManureRate
		End Get
		Set
			If (Me._PUm3ManureRate.Equals(value) = false) Then
				Me.OnPUm3ManureRateChanging(value)
				Me.SendPropertyChanging
				Me._PUm3ManureRate = value
				Me.SendPropertyChanged("PUm3ManureRate")
				Me.OnPUm3ManureRateChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm4ManureTypeID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PUm4ManureTypeID() As System.Nullable(Of Integer)
		Get
			Return Me._PUm4ManureTypeID
		End Get
		Set
			If (Me._PUm4ManureTypeID.Equals(value) = false) Then
				Me.OnPUm4ManureTypeIDChanging(value)
				Me.SendPropertyChanging
				Me._PUm4ManureTypeID = value
				Me.SendPropertyChanged("PUm4ManureTypeID")
				Me.OnPUm4ManureTypeIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm4ManureApplicationID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PUm4ManureApplicationID() As System.Nullable(Of Integer)
		Get
			Return Me._PUm4ManureApplicationID
		End Get
		Set
			If (Me._PUm4ManureApplicationID.Equals(value) = false) Then
				Me.OnPUm4ManureApplicationIDChanging(value)
				Me.SendPropertyChanging
				Me._PUm4ManureApplicationID = value
				Me.SendPropertyChanged("PUm4ManureApplicationID")
				Me.OnPUm4ManureApplicationIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm4ManureRate", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property PUm4ManureRate() As System.Nullable(Of Decimal)
		Get
			Return Me._PUm4ManureRate
		End Get
		Set
			If (Me._PUm4ManureRate.Equals(value) = false) Then
				Me.OnPUm4ManureRateChanging(value)
				Me.SendPropertyChanging
				Me._PUm4ManureRate = value
				Me.SendPropertyChanged("PUm4ManureRate")
				Me.OnPUm4ManureRateChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UpdateVer", AutoSync:=AutoSync.Always, DbType:="rowversion", IsDbGenerated:=true, IsVersion:=true, UpdateCheck:=UpdateCheck.Never)>  _
	Public Property UpdateVer() As System.Data.Linq.Binary
		Get
			Return Me._UpdateVer
		End Get
		Set
			If (Object.Equals(Me._UpdateVer, value) = false) Then
				Me.OnUpdateVerChanging(value)
				Me.SendPropertyChanging
				Me._UpdateVer = value
				Me.SendPropertyChanged("UpdateVer")
				Me.OnUpdateVerChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NonTestedOrganicC", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property NonTestedOrganicC() As System.Nullable(Of Decimal)
		Get
			Return Me._NonTestedOrganicC
		End Get
		Set
			If (Me._NonTestedOrganicC.Equals(value) = false) Then
				Me.OnNonTestedOrganicCChanging(value)
				Me.SendPropertyChanging
				Me._NonTestedOrganicC = value
				Me.SendPropertyChanged("NonTestedOrganicC")
				Me.OnNonTestedOrganicCChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OverrideNTransferEfficiency", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property OverrideNTransferEfficiency() As System.Nullable(Of Decimal)
		Get
			Return Me._OverrideNTransferEfficiency
		End Get
		Set
			If (Me._OverrideNTransferEfficiency.Equals(value) = false) Then
				Me.OnOverrideNTransferEfficiencyChanging(value)
				Me.SendPropertyChanging
				Me._OverrideNTransferEfficiency = value
				Me.SendPropertyChanged("OverrideNTransferEfficiency")
				Me.OnOverrideNTransferEfficiencyChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CottonCropTypeID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property CottonCropTypeID() As System.Nullable(Of Integer)
		Get
			Return Me._CottonCropTypeID
		End Get
		Set
			If (Me._CottonCropTypeID.Equals(value) = false) Then
				Me.OnCottonCropTypeIDChanging(value)
				Me.SendPropertyChanging
				Me._CottonCropTypeID = value
				Me.SendPropertyChanged("CottonCropTypeID")
				Me.OnCottonCropTypeIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CottonCompactionFactorID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property CottonCompactionFactorID() As System.Nullable(Of Integer)
		Get
			Return Me._CottonCompactionFactorID
		End Get
		Set
			If (Me._CottonCompactionFactorID.Equals(value) = false) Then
				Me.OnCottonCompactionFactorIDChanging(value)
				Me.SendPropertyChanging
				Me._CottonCompactionFactorID = value
				Me.SendPropertyChanged("CottonCompactionFactorID")
				Me.OnCottonCompactionFactorIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CottonNAppliedPreplant", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property CottonNAppliedPreplant() As System.Nullable(Of Integer)
		Get
			Return Me._CottonNAppliedPreplant
		End Get
		Set
			If (Me._CottonNAppliedPreplant.Equals(value) = false) Then
				Me.OnCottonNAppliedPreplantChanging(value)
				Me.SendPropertyChanging
				Me._CottonNAppliedPreplant = value
				Me.SendPropertyChanged("CottonNAppliedPreplant")
				Me.OnCottonNAppliedPreplantChanged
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
				Me.OnCommentsChanging(value)
				Me.SendPropertyChanging
				Me._Comments = value
				Me.SendPropertyChanged("Comments")
				Me.OnCommentsChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SoilTextureID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property SoilTextureID() As System.Nullable(Of Integer)
		Get
			Return Me._SoilTextureID
		End Get
		Set
			If (Me._SoilTextureID.Equals(value) = false) Then
				If Me._Ref_SoilTexture.HasLoadedOrAssignedValue Then
					Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
				End If
				Me.OnSoilTextureIDChanging(value)
				Me.SendPropertyChanging
				Me._SoilTextureID = value
				Me.SendPropertyChanged("SoilTextureID")
				Me.OnSoilTextureIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OverwriteSoilTexture", DbType:="Bit NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property OverwriteSoilTexture() As Boolean
		Get
			Return Me._OverwriteSoilTexture
		End Get
		Set
			If ((Me._OverwriteSoilTexture = value)  _
						= false) Then
				Me.OnOverwriteSoilTextureChanging(value)
				Me.SendPropertyChanging
				Me._OverwriteSoilTexture = value
				Me.SendPropertyChanged("OverwriteSoilTexture")
				Me.OnOverwriteSoilTextureChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TargetpH", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property TargetpH() As System.Nullable(Of Decimal)
		Get
			Return Me._TargetpH
		End Get
		Set
			If (Me._TargetpH.Equals(value) = false) Then
				Me.OnTargetpHChanging(value)
				Me.SendPropertyChanging
				Me._TargetpH = value
				Me.SendPropertyChanged("TargetpH")
				Me.OnTargetpHChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_pH_CaCl2_H2O_Diff", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property pH_CaCl2_H2O_Diff() As System.Nullable(Of Decimal)
		Get
			Return Me._pH_CaCl2_H2O_Diff
		End Get
		Set
			If (Me._pH_CaCl2_H2O_Diff.Equals(value) = false) Then
				Me.OnpH_CaCl2_H2O_DiffChanging(value)
				Me.SendPropertyChanging
				Me._pH_CaCl2_H2O_Diff = value
				Me.SendPropertyChanged("pH_CaCl2_H2O_Diff")
				Me.OnpH_CaCl2_H2O_DiffChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UsepHCaCl2", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property UsepHCaCl2() As System.Nullable(Of Boolean)
		Get
			Return Me._UsepHCaCl2
		End Get
		Set
			If (Me._UsepHCaCl2.Equals(value) = false) Then
				Me.OnUsepHCaCl2Changing(value)
				Me.SendPropertyChanging
				Me._UsepHCaCl2 = value
				Me.SendPropertyChanged("UsepHCaCl2")
				Me.OnUsepHCaCl2Changed
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ForceCalcLimeMate", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ForceCalcLimeMate() As System.Nullable(Of Boolean)
		Get
			Return Me._ForceCalcLimeMate
		End Get
		Set
			If (Me._ForceCalcLimeMate.Equals(value) = false) Then
				Me.OnForceCalcLimeMateChanging(value)
				Me.SendPropertyChanging
				Me._ForceCalcLimeMate = value
				Me.SendPropertyChanged("ForceCalcLimeMate")
				Me.OnForceCalcLimeMateChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LimeEffectiveNeutralisingValue", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property LimeEffectiveNeutralisingValue() As System.Nullable(Of Decimal)
		Get
			Return Me._LimeEffectiveNeutralisingValue
		End Get
		Set
			If (Me._LimeEffectiveNeutralisingValue.Equals(value) = false) Then
				Me.OnLimeEffectiveNeutralisingValueChanging(value)
				Me.SendPropertyChanging
				Me._LimeEffectiveNeutralisingValue = value
				Me.SendPropertyChanged("LimeEffectiveNeutralisingValue")
				Me.OnLimeEffectiveNeutralisingValueChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SodiCalcProductID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property SodiCalcProductID() As System.Nullable(Of Integer)
		Get
			Return Me._SodiCalcProductID
		End Get
		Set
			If (Me._SodiCalcProductID.Equals(value) = false) Then
				Me.OnSodiCalcProductIDChanging(value)
				Me.SendPropertyChanging
				Me._SodiCalcProductID = value
				Me.SendPropertyChanged("SodiCalcProductID")
				Me.OnSodiCalcProductIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BaseESP", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property BaseESP() As System.Nullable(Of Decimal)
		Get
			Return Me._BaseESP
		End Get
		Set
			If (Me._BaseESP.Equals(value) = false) Then
				Me.OnBaseESPChanging(value)
				Me.SendPropertyChanging
				Me._BaseESP = value
				Me.SendPropertyChanged("BaseESP")
				Me.OnBaseESPChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BaseEMP", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property BaseEMP() As System.Nullable(Of Decimal)
		Get
			Return Me._BaseEMP
		End Get
		Set
			If (Me._BaseEMP.Equals(value) = false) Then
				Me.OnBaseEMPChanging(value)
				Me.SendPropertyChanging
				Me._BaseEMP = value
				Me.SendPropertyChanged("BaseEMP")
				Me.OnBaseEMPChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GypsumPurity", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property GypsumPurity() As System.Nullable(Of Decimal)
		Get
			Return Me._GypsumPurity
		End Get
		Set
			If (Me._GypsumPurity.Equals(value) = false) Then
				Me.OnGypsumPurityChanging(value)
				Me.SendPropertyChanging
				Me._GypsumPurity = value
				Me.SendPropertyChanged("GypsumPurity")
				Me.OnGypsumPurityChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GypsumProductCost", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property GypsumProductCost() As System.Nullable(Of Decimal)
		Get
			Return Me._GypsumProductCost
		End Get
		Set
			If (Me._GypsumProductCost.Equals(value) = false) Then
				Me.OnGypsumProductCostChanging(value)
				Me.SendPropertyChanging
				Me._GypsumProductCost = value
				Me.SendPropertyChanged("GypsumProductCost")
				Me.OnGypsumProductCostChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GypsumDeliveryCost", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property GypsumDeliveryCost() As System.Nullable(Of Decimal)
		Get
			Return Me._GypsumDeliveryCost
		End Get
		Set
			If (Me._GypsumDeliveryCost.Equals(value) = false) Then
				Me.OnGypsumDeliveryCostChanging(value)
				Me.SendPropertyChanging
				Me._GypsumDeliveryCost = value
				Me.SendPropertyChanged("GypsumDeliveryCost")
				Me.OnGypsumDeliveryCostChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GypsumSpreadCost", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property GypsumSpreadCost() As System.Nullable(Of Decimal)
		Get
			Return Me._GypsumSpreadCost
		End Get
		Set
			If (Me._GypsumSpreadCost.Equals(value) = false) Then
				Me.OnGypsumSpreadCostChanging(value)
				Me.SendPropertyChanging
				Me._GypsumSpreadCost = value
				Me.SendPropertyChanged("GypsumSpreadCost")
				Me.OnGypsumSpreadCostChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GypsumBlendCost", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property GypsumBlendCost() As System.Nullable(Of Decimal)
		Get
			Return Me._GypsumBlendCost
		End Get
		Set
			If (Me._GypsumBlendCost.Equals(value) = false) Then
				Me.OnGypsumBlendCostChanging(value)
				Me.SendPropertyChanging
				Me._GypsumBlendCost = value
				Me.SendPropertyChanged("GypsumBlendCost")
				Me.OnGypsumBlendCostChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SoilAdjustmentComments", DbType:="Text", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property SoilAdjustmentComments() As String
		Get
			Return Me._SoilAdjustmentComments
		End Get
		Set
			If (String.Equals(Me._SoilAdjustmentComments, value) = false) Then
				Me.OnSoilAdjustmentCommentsChanging(value)
				Me.SendPropertyChanging
				Me._SoilAdjustmentComments = value
				Me.SendPropertyChanged("SoilAdjustmentComments")
				Me.OnSoilAdjustmentCommentsChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lime_ProductName", DbType:="VarChar(100)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lime_ProductName() As String
		Get
			Return Me._Lime_ProductName
		End Get
		Set
			If (String.Equals(Me._Lime_ProductName, value) = false) Then
				Me.OnLime_ProductNameChanging(value)
				Me.SendPropertyChanging
				Me._Lime_ProductName = value
				Me.SendPropertyChanged("Lime_ProductName")
				Me.OnLime_ProductNameChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lime_Range1Pcnt", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lime_Range1Pcnt() As System.Nullable(Of Decimal)
		Get
			Return Me._Lime_Range1Pcnt
		End Get
		Set
			If (Me._Lime_Range1Pcnt.Equals(value) = false) Then
				Me.OnLime_Range1PcntChanging(value)
				Me.SendPropertyChanging
				Me._Lime_Range1Pcnt = value
				Me.SendPropertyChanged("Lime_Range1Pcnt")
				Me.OnLime_Range1PcntChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lime_Range2Pcnt", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lime_Range2Pcnt() As System.Nullable(Of Decimal)
		Get
			Return Me._Lime_Range2Pcnt
		End Get
		Set
			If (Me._Lime_Range2Pcnt.Equals(value) = false) Then
				Me.OnLime_Range2PcntChanging(value)
				Me.SendPropertyChanging
				Me._Lime_Range2Pcnt = value
				Me.SendPropertyChanged("Lime_Range2Pcnt")
				Me.OnLime_Range2PcntChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lime_Range3Pcnt", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lime_Range3Pcnt() As System.Nullable(Of Decimal)
		Get
			Return Me._Lime_Range3Pcnt
		End Get
		Set
			If (Me._Lime_Range3Pcnt.Equals(value) = false) Then
				Me.OnLime_Range3PcntChanging(value)
				Me.SendPropertyChanging
				Me._Lime_Range3Pcnt = value
				Me.SendPropertyChanged("Lime_Range3Pcnt")
				Me.OnLime_Range3PcntChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lime_Range4Pcnt", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lime_Range4Pcnt() As System.Nullable(Of Decimal)
		Get
			Return Me._Lime_Range4Pcnt
		End Get
		Set
			If (Me._Lime_Range4Pcnt.Equals(value) = false) Then
				Me.OnLime_Range4PcntChanging(value)
				Me.SendPropertyChanging
				Me._Lime_Range4Pcnt = value
				Me.SendPropertyChanged("Lime_Range4Pcnt")
				Me.OnLime_Range4PcntChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lime_Range5Pcnt", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lime_Range5Pcnt() As System.Nullable(Of Decimal)
		Get
			Return Me._Lime_Range5Pcnt
		End Get
		Set
			If (Me._Lime_Range5Pcnt.Equals(value) = false) Then
				Me.OnLime_Range5PcntChanging(value)
				Me.SendPropertyChanging
				Me._Lime_Range5Pcnt = value
				Me.SendPropertyChanged("Lime_Range5Pcnt")
				Me.OnLime_Range5PcntChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lime_Range1NV", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lime_Range1NV() As System.Nullable(Of Decimal)
		Get
			Return Me._Lime_Range1NV
		End Get
		Set
			If (Me._Lime_Range1NV.Equals(value) = false) Then
				Me.OnLime_Range1NVChanging(value)
				Me.SendPropertyChanging
				Me._Lime_Range1NV = value
				Me.SendPropertyChanged("Lime_Range1NV")
				Me.OnLime_Range1NVChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lime_Range2NV", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lime_Range2NV() As System.Nullable(Of Decimal)
		Get
			Return Me._Lime_Range2NV
		End Get
		Set
			If (Me._Lime_Range2NV.Equals(value) = false) Then
				Me.OnLime_Range2NVChanging(value)
				Me.SendPropertyChanging
				Me._Lime_Range2NV = value
				Me.SendPropertyChanged("Lime_Range2NV")
				Me.OnLime_Range2NVChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lime_Range3NV", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lime_Range3NV() As System.Nullable(Of Decimal)
		Get
			Return Me._Lime_Range3NV
		End Get
		Set
			If (Me._Lime_Range3NV.Equals(value) = false) Then
				Me.OnLime_Range3NVChanging(value)
				Me.SendPropertyChanging
				Me._Lime_Range3NV = value
				Me.SendPropertyChanged("Lime_Range3NV")
				Me.OnLime_Range3NVChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lime_Range4NV", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lime_Range4NV() As System.Nullable(Of Decimal)
		Get
			Return Me._Lime_Range4NV
		End Get
		Set
			If (Me._Lime_Range4NV.Equals(value) = false) Then
				Me.OnLime_Range4NVChanging(value)
				Me.SendPropertyChanging
				Me._Lime_Range4NV = value
				Me.SendPropertyChanged("Lime_Range4NV")
				Me.OnLime_Range4NVChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lime_Range5NV", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lime_Range5NV() As System.Nullable(Of Decimal)
		Get
			Return Me._Lime_Range5NV
		End Get
		Set
			If (Me._Lime_Range5NV.Equals(value) = false) Then
				Me.OnLime_Range5NVChanging(value)
				Me.SendPropertyChanging
				Me._Lime_Range5NV = value
				Me.SendPropertyChanged("Lime_Range5NV")
				Me.OnLime_Range5NVChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LimeProductCost", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property LimeProductCost() As System.Nullable(Of Decimal)
		Get
			Return Me._LimeProductCost
		End Get
		Set
			If (Me._LimeProductCost.Equals(value) = false) Then
				Me.OnLimeProductCostChanging(value)
				Me.SendPropertyChanging
				Me._LimeProductCost = value
				Me.SendPropertyChanged("LimeProductCost")
				Me.OnLimeProductCostChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LimeDeliveryCost", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property LimeDeliveryCost() As System.Nullable(Of Decimal)
		Get
			Return Me._LimeDeliveryCost
		End Get
		Set
			If (Me._LimeDeliveryCost.Equals(value) = false) Then
				Me.OnLimeDeliveryCostChanging(value)
				Me.SendPropertyChanging
				Me._LimeDeliveryCost = value
				Me.SendPropertyChanged("LimeDeliveryCost")
				Me.OnLimeDeliveryCostChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LimeSpreadCost", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property LimeSpreadCost() As System.Nullable(Of Decimal)
		Get
			Return Me._LimeSpreadCost
		End Get
		Set
			If (Me._LimeSpreadCost.Equals(value) = false) Then
				Me.OnLimeSpreadCostChanging(value)
				Me.SendPropertyChanging
				Me._LimeSpreadCost = value
				Me.SendPropertyChanged("LimeSpreadCost")
				Me.OnLimeSpreadCostChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lime_ProductName2", DbType:="VarChar(100)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lime_ProductName2() As String
		Get
			Return Me._Lime_ProductName2
		End Get
		Set
			If (String.Equals(Me._Lime_ProductName2, value) = false) Then
				Me.OnLime_ProductName2Changing(value)
				Me.SendPropertyChanging
				Me._Lime_ProductName2 = value
				Me.SendPropertyChanged("Lime_ProductName2")
				Me.OnLime_ProductName2Changed
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lime_Range1Pcnt2", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lime_Range1Pcnt2() As System.Nullable(Of Decimal)
		Get
			Return Me._Lime_Range1Pcnt2
		End Get
		Set
			If (Me._Lime_Range1Pcnt2.Equals(value) = false) Then
				Me.OnLime_Range1Pcnt2Changing(value)
				Me.SendPropertyChanging
				Me._Lime_Range1Pcnt2 = value
				Me.SendPropertyChanged("Lime_Range1Pcnt2")
				Me.OnLime_Range1Pcnt2Changed
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lime_Range2Pcnt2", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lime_Range2Pcnt2() As System.Nullable(Of Decimal)
		Get
			Return Me._Lime_Range2Pcnt2
		End Get
		Set
			If (Me._Lime_Range2Pcnt2.Equals(value) = false) Then
				Me.OnLime_Range2Pcnt2Changing(value)
				Me.SendPropertyChanging
				Me._Lime_Range2Pcnt2 = value
				Me.SendPropertyChanged("Lime_Range2Pcnt2")
				Me.OnLime_Range2Pcnt2Changed
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lime_Range3Pcnt2", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lime_Range3Pcnt2() As System.Nullable(Of Decimal)
		Get
			Return Me._Lime_Range3Pcnt2
		End Get
		Set
			If (Me._Lime_Range3Pcnt2.Equals(value) = false) Then
				Me.OnLime_Range3Pcnt2Changing(value)
				Me.SendPropertyChanging
				Me._Lime_Range3Pcnt2 = value
				Me.SendPropertyChanged("Lime_Range3Pcnt2")
				Me.OnLime_Range3Pcnt2Changed
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lime_Range4Pcnt2", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lime_Range4Pcnt2() As System.Nullable(Of Decimal)
		Get
			Return Me._Lime_Range4Pcnt2
		End Get
		Set
			If (Me._Lime_Range4Pcnt2.Equals(value) = false) Then
				Me.OnLime_Range4Pcnt2Changing(value)
				Me.SendPropertyChanging
				Me._Lime_Range4Pcnt2 = value
				Me.SendPropertyChanged("Lime_Range4Pcnt2")
				Me.OnLime_Range4Pcnt2Changed
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lime_Range5Pcnt2", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lime_Range5Pcnt2() As System.Nullable(Of Decimal)
		Get
			Return Me._Lime_Range5Pcnt2
		End Get
		Set
			If (Me._Lime_Range5Pcnt2.Equals(value) = false) Then
				Me.OnLime_Range5Pcnt2Changing(value)
				Me.SendPropertyChanging
				Me._Lime_Range5Pcnt2 = value
				Me.SendPropertyChanged("Lime_Range5Pcnt2")
				Me.OnLime_Range5Pcnt2Changed
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lime_Range1NV2", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lime_Range1NV2() As System.Nullable(Of Decimal)
		Get
			Return Me._Lime_Range1NV2
		End Get
		Set
			If (Me._Lime_Range1NV2.Equals(value) = false) Then
				Me.OnLime_Range1NV2Changing(value)
				Me.SendPropertyChanging
				Me._Lime_Range1NV2 = value
				Me.SendPropertyChanged("Lime_Range1NV2")
				Me.OnLime_Range1NV2Changed
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lime_Range2NV2", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lime_Range2NV2() As System.Nullable(Of Decimal)
		Get
			Return Me._Lime_Range2NV2
		End Get
		Set
			If (Me._Lime_Range2NV2.Equals(value) = false) Then
				Me.OnLime_Range2NV2Changing(value)
				Me.SendPropertyChanging
				Me._Lime_Range2NV2 = value
				Me.SendPropertyChanged("Lime_Range2NV2")
				Me.OnLime_Range2NV2Changed
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lime_Range3NV2", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lime_Range3NV2() As System.Nullable(Of Decimal)
		Get
			Return Me._Lime_Range3NV2
		End Get
		Set
			If (Me._Lime_Range3NV2.Equals(value) = false) Then
				Me.OnLime_Range3NV2Changing(value)
				Me.SendPropertyChanging
				Me._Lime_Range3NV2 = value
				Me.SendPropertyChanged("Lime_Range3NV2")
				Me.OnLime_Range3NV2Changed
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lime_Range4NV2", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lime_Range4NV2() As System.Nullable(Of Decimal)
		Get
			Return Me._Lime_Range4NV2
		End Get
		Set
			If (Me._Lime_Range4NV2.Equals(value) = false) Then
				Me.OnLime_Range4NV2Changing(value)
				Me.SendPropertyChanging
				Me._Lime_Range4NV2 = value
				Me.SendPropertyChanged("Lime_Range4NV2")
				Me.OnLime_Range4NV2Changed
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Lime_Range5NV2", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Lime_Range5NV2() As System.Nullable(Of Decimal)
		Get
			Return Me._Lime_Range5NV2
		End Get
		Set
			If (Me._Lime_Range5NV2.Equals(value) = false) Then
				Me.OnLime_Range5NV2Changing(value)
				Me.SendPropertyChanging
				Me._Lime_Range5NV2 = value
				Me.SendPropertyChanged("Lime_Range5NV2")
				Me.OnLime_Range5NV2Changed
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LimeProductCost2", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property LimeProductCost2() As System.Nullable(Of Decimal)
		Get
			Return Me._LimeProductCost2
		End Get
		Set
			If (Me._LimeProductCost2.Equals(value) = false) Then
				Me.OnLimeProductCost2Changing(value)
				Me.SendPropertyChanging
				Me._LimeProductCost2 = value
				Me.SendPropertyChanged("LimeProductCost2")
				Me.OnLimeProductCost2Changed
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LimeDeliveryCost2", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property LimeDeliveryCost2() As System.Nullable(Of Decimal)
		Get
			Return Me._LimeDeliveryCost2
		End Get
		Set
			If (Me._LimeDeliveryCost2.Equals(value) = false) Then
				Me.OnLimeDeliveryCost2Changing(value)
				Me.SendPropertyChanging
				Me._LimeDeliveryCost2 = value
				Me.SendPropertyChanged("LimeDeliveryCost2")
				Me.OnLimeDeliveryCost2Changed
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LimeSpreadCost2", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property LimeSpreadCost2() As System.Nullable(Of Decimal)
		Get
			Return Me._LimeSpreadCost2
		End Get
		Set
			If (Me._LimeSpreadCost2.Equals(value) = false) Then
				Me.OnLimeSpreadCost2Changing(value)
				Me.SendPropertyChanging
				Me._LimeSpreadCost2 = value
				Me.SendPropertyChanged("LimeSpreadCost2")
				Me.OnLimeSpreadCost2Changed
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DistrictID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property DistrictID() As System.Nullable(Of Integer)
		Get
			Return Me._DistrictID
		End Get
		Set
			If (Me._DistrictID.Equals(value) = false) Then
				Me.OnDistrictIDChanging(value)
				Me.SendPropertyChanging
				Me._DistrictID = value
				Me.SendPropertyChanged("DistrictID")
				Me.OnDistrictIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DistrictYieldPotential", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property DistrictYieldPotential() As System.Nullable(Of Decimal)
		Get
			Return Me._DistrictYieldPotential
		End Get
		Set
			If (Me._DistrictYieldPotential.Equals(value) = false) Then
				Me.OnDistrictYieldPotentialChanging(value)
				Me.SendPropertyChanging
				Me._DistrictYieldPotential = value
				Me.SendPropertyChanged("DistrictYieldPotential")
				Me.OnDistrictYieldPotentialChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AvgBlockYield", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property AvgBlockYield() As System.Nullable(Of Decimal)
		Get
			Return Me._AvgBlockYield
		End Get
		Set
			If (Me._AvgBlockYield.Equals(value) = false) Then
				Me.OnAvgBlockYieldChanging(value)
				Me.SendPropertyChanging
				Me._AvgBlockYield = value
				Me.SendPropertyChanged("AvgBlockYield")
				Me.OnAvgBlockYieldChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AdjustedYieldPotential", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property AdjustedYieldPotential() As System.Nullable(Of Decimal)
		Get
			Return Me._AdjustedYieldPotential
		End Get
		Set
			If (Me._AdjustedYieldPotential.Equals(value) = false) Then
				Me.OnAdjustedYieldPotentialChanging(value)
				Me.SendPropertyChanging
				Me._AdjustedYieldPotential = value
				Me.SendPropertyChanged("AdjustedYieldPotential")
				Me.OnAdjustedYieldPotentialChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NonTestedNitricK", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property NonTestedNitricK() As System.Nullable(Of Decimal)
		Get
			Return Me._NonTestedNitricK
		End Get
		Set
			If (Me._NonTestedNitricK.Equals(value) = false) Then
				Me.OnNonTestedNitricKChanging(value)
				Me.SendPropertyChanging
				Me._NonTestedNitricK = value
				Me.SendPropertyChanged("NonTestedNitricK")
				Me.OnNonTestedNitricKChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sugar_CropClassID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Sugar_CropClassID() As System.Nullable(Of Integer)
		Get
			Return Me._Sugar_CropClassID
		End Get
		Set
			If (Me._Sugar_CropClassID.Equals(value) = false) Then
				Me.OnSugar_CropClassIDChanging(value)
				Me.SendPropertyChanging
				Me._Sugar_CropClassID = value
				Me.SendPropertyChanged("Sugar_CropClassID")
				Me.OnSugar_CropClassIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sugar_PlantTypeID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Sugar_PlantTypeID() As System.Nullable(Of Integer)
		Get
			Return Me._Sugar_PlantTypeID
		End Get
		Set
			If (Me._Sugar_PlantTypeID.Equals(value) = false) Then
				Me.OnSugar_PlantTypeIDChanging(value)
				Me.SendPropertyChanging
				Me._Sugar_PlantTypeID = value
				Me.SendPropertyChanged("Sugar_PlantTypeID")
				Me.OnSugar_PlantTypeIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sugar_LegumeCropID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Sugar_LegumeCropID() As System.Nullable(Of Integer)
		Get
			Return Me._Sugar_LegumeCropID
		End Get
		Set
			If (Me._Sugar_LegumeCropID.Equals(value) = false) Then
				Me.OnSugar_LegumeCropIDChanging(value)
				Me.SendPropertyChanging
				Me._Sugar_LegumeCropID = value
				Me.SendPropertyChanged("Sugar_LegumeCropID")
				Me.OnSugar_LegumeCropIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LegumeCropHarvested", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property LegumeCropHarvested() As System.Nullable(Of Boolean)
		Get
			Return Me._LegumeCropHarvested
		End Get
		Set
			If (Me._LegumeCropHarvested.Equals(value) = false) Then
				Me.OnLegumeCropHarvestedChanging(value)
				Me.SendPropertyChanging
				Me._LegumeCropHarvested = value
				Me.SendPropertyChanged("LegumeCropHarvested")
				Me.OnLegumeCropHarvestedChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sugar_DryMass_RateID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Sugar_DryMass_RateID() As System.Nullable(Of Integer)
		Get
			Return Me._Sugar_DryMass_RateID
		End Get
		Set
			If (Me._Sugar_DryMass_RateID.Equals(value) = false) Then
				Me.OnSugar_DryMass_RateIDChanging(value)
				Me.SendPropertyChanging
				Me._Sugar_DryMass_RateID = value
				Me.SendPropertyChanged("Sugar_DryMass_RateID")
				Me.OnSugar_DryMass_RateIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Irrigation", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Irrigation() As System.Nullable(Of Boolean)
		Get
			Return Me._Irrigation
		End Get
		Set
			If (Me._Irrigation.Equals(value) = false) Then
				Me.OnIrrigationChanging(value)
				Me.SendPropertyChanging
				Me._Irrigation = value
				Me.SendPropertyChanged("Irrigation")
				Me.OnIrrigationChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IrrigationVolume", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property IrrigationVolume() As System.Nullable(Of Decimal)
		Get
			Return Me._IrrigationVolume
		End Get
		Set
			If (Me._IrrigationVolume.Equals(value) = false) Then
				Me.OnIrrigationVolumeChanging(value)
				Me.SendPropertyChanging
				Me._IrrigationVolume = value
				Me.SendPropertyChanged("IrrigationVolume")
				Me.OnIrrigationVolumeChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_N_Concentration", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property N_Concentration() As System.Nullable(Of Decimal)
		Get
			Return Me._N_Concentration
		End Get
		Set
			If (Me._N_Concentration.Equals(value) = false) Then
				Me.OnN_ConcentrationChanging(value)
				Me.SendPropertyChanging
				Me._N_Concentration = value
				Me.SendPropertyChanged("N_Concentration")
				Me.OnN_ConcentrationChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_N_Estimate", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property N_Estimate() As System.Nullable(Of Decimal)
		Get
			Return Me._N_Estimate
		End Get
		Set
			If (Me._N_Estimate.Equals(value) = false) Then
				Me.OnN_EstimateChanging(value)
				Me.SendPropertyChanging
				Me._N_Estimate = value
				Me.SendPropertyChanged("N_Estimate")
				Me.OnN_EstimateChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_S_Concentration", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property S_Concentration() As System.Nullable(Of Decimal)
		Get
			Return Me._S_Concentration
		End Get
		Set
			If (Me._S_Concentration.Equals(value) = false) Then
				Me.OnS_ConcentrationChanging(value)
				Me.SendPropertyChanging
				Me._S_Concentration = value
				Me.SendPropertyChanged("S_Concentration")
				Me.OnS_ConcentrationChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_S_Estimate", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property S_Estimate() As System.Nullable(Of Decimal)
		Get
			Return Me._S_Estimate
		End Get
		Set
			If (Me._S_Estimate.Equals(value) = false) Then
				Me.OnS_EstimateChanging(value)
				Me.SendPropertyChanging
				Me._S_Estimate = value
				Me.SendPropertyChanged("S_Estimate")
				Me.OnS_EstimateChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_Concentration", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property K_Concentration() As System.Nullable(Of Decimal)
		Get
			Return Me._K_Concentration
		End Get
		Set
			If (Me._K_Concentration.Equals(value) = false) Then
				Me.OnK_ConcentrationChanging(value)
				Me.SendPropertyChanging
				Me._K_Concentration = value
				Me.SendPropertyChanged("K_Concentration")
				Me.OnK_ConcentrationChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_Estimate", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property K_Estimate() As System.Nullable(Of Decimal)
		Get
			Return Me._K_Estimate
		End Get
		Set
			If (Me._K_Estimate.Equals(value) = false) Then
				Me.OnK_EstimateChanging(value)
				Me.SendPropertyChanging
				Me._K_Estimate = value
				Me.SendPropertyChanged("K_Estimate")
				Me.OnK_EstimateChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sugar_MillByProductID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Sugar_MillByProductID() As System.Nullable(Of Integer)
		Get
			Return Me._Sugar_MillByProductID
		End Get
		Set
			If (Me._Sugar_MillByProductID.Equals(value) = false) Then
				Me.OnSugar_MillByProductIDChanging(value)
				Me.SendPropertyChanging
				Me._Sugar_MillByProductID = value
				Me.SendPropertyChanged("Sugar_MillByProductID")
				Me.OnSugar_MillByProductIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sugar_MillByProduct_AppRate", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Sugar_MillByProduct_AppRate() As System.Nullable(Of Decimal)
		Get
			Return Me._Sugar_MillByProduct_AppRate
		End Get
		Set
			If (Me._Sugar_MillByProduct_AppRate.Equals(value) = false) Then
				Me.OnSugar_MillByProduct_AppRateChanging(value)
				Me.SendPropertyChanging
				Me._Sugar_MillByProduct_AppRate = value
				Me.SendPropertyChanged("Sugar_MillByProduct_AppRate")
				Me.OnSugar_MillByProduct_AppRateChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TargetYieldLow", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property TargetYieldLow() As System.Nullable(Of Decimal)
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TargetYieldHigh", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property TargetYieldHigh() As System.Nullable(Of Decimal)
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TargetProteinLow", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property TargetProteinLow() As System.Nullable(Of Decimal)
		Get
			Return Me._TargetProteinLow
		End Get
		Set
			If (Me._TargetProteinLow.Equals(value) = false) Then
				Me.OnTargetProteinLowChanging(value)
				Me.SendPropertyChanging
				Me._TargetProteinLow = value
				Me.SendPropertyChanged("TargetProteinLow")
				Me.OnTargetProteinLowChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TargetProteinHigh", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property TargetProteinHigh() As System.Nullable(Of Decimal)
		Get
			Return Me._TargetProteinHigh
		End Get
		Set
			If (Me._TargetProteinHigh.Equals(value) = false) Then
				Me.OnTargetProteinHighChanging(value)
				Me.SendPropertyChanging
				Me._TargetProteinHigh = value
				Me.SendPropertyChanged("TargetProteinHigh")
				Me.OnTargetProteinHighChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OverrideNTransferEfficiencyLow", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property OverrideNTransferEfficiencyLow() As System.Nullable(Of Decimal)
		Get
			Return Me._OverrideNTransferEfficiencyLow
		End Get
		Set
			If (Me._OverrideNTransferEfficiencyLow.Equals(value) = false) Then
				Me.OnOverrideNTransferEfficiencyLowChanging(value)
				Me.SendPropertyChanging
				Me._OverrideNTransferEfficiencyLow = value
				Me.SendPropertyChanged("OverrideNTransferEfficiencyLow")
				Me.OnOverrideNTransferEfficiencyLowChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OverrideNTransferEfficiencyHigh", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property OverrideNTransferEfficiencyHigh() As System.Nullable(Of Decimal)
		Get
			Return Me._OverrideNTransferEfficiencyHigh
		End Get
		Set
			If (Me._OverrideNTransferEfficiencyHigh.Equals(value) = false) Then
				Me.OnOverrideNTransferEfficiencyHighChanging(value)
				Me.SendPropertyChanging
				Me._OverrideNTransferEfficiencyHigh = value
				Me.SendPropertyChanged("OverrideNTransferEfficiencyHigh")
				Me.OnOverrideNTransferEfficiencyHighChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HarvestIndexAvg", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property HarvestIndexAvg() As System.Nullable(Of Decimal)
		Get
			Return Me._HarvestIndexAvg
		End Get
		Set
			If (Me._HarvestIndexAvg.Equals(value) = false) Then
				Me.OnHarvestIndexAvgChanging(value)
				Me.SendPropertyChanging
				Me._HarvestIndexAvg = value
				Me.SendPropertyChanged("HarvestIndexAvg")
				Me.OnHarvestIndexAvgChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_InCropN", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property InCropN() As System.Nullable(Of Boolean)
		Get
			Return Me._InCropN
		End Get
		Set
			If (Me._InCropN.Equals(value) = false) Then
				Me.OnInCropNChanging(value)
				Me.SendPropertyChanging
				Me._InCropN = value
				Me.SendPropertyChanged("InCropN")
				Me.OnInCropNChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZaddocksDays", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ZaddocksDays() As System.Nullable(Of Integer)
		Get
			Return Me._ZaddocksDays
		End Get
		Set
			If (Me._ZaddocksDays.Equals(value) = false) Then
				Me.OnZaddocksDaysChanging(value)
				Me.SendPropertyChanging
				Me._ZaddocksDays = value
				Me.SendPropertyChanged("ZaddocksDays")
				Me.OnZaddocksDaysChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DepthWeighting", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property DepthWeighting() As System.Nullable(Of Decimal)
		Get
			Return Me._DepthWeighting
		End Get
		Set
			If (Me._DepthWeighting.Equals(value) = false) Then
				Me.OnDepthWeightingChanging(value)
				Me.SendPropertyChanging
				Me._DepthWeighting = value
				Me.SendPropertyChanged("DepthWeighting")
				Me.OnDepthWeightingChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cotton_PreviousCrop_FactorID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Cotton_PreviousCrop_FactorID() As System.Nullable(Of Integer)
		Get
			Return Me._Cotton_PreviousCrop_FactorID
		End Get
		Set
			If (Me._Cotton_PreviousCrop_FactorID.Equals(value) = false) Then
				Me.OnCotton_PreviousCrop_FactorIDChanging(value)
				Me.SendPropertyChanging
				Me._Cotton_PreviousCrop_FactorID = value
				Me.SendPropertyChanged("Cotton_PreviousCrop_FactorID")
				Me.OnCotton_PreviousCrop_FactorIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cotton_ProductionTypeID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Cotton_ProductionTypeID() As System.Nullable(Of Integer)
		Get
			Return Me._Cotton_ProductionTypeID
		End Get
		Set
			If (Me._Cotton_ProductionTypeID.Equals(value) = false) Then
				Me.OnCotton_ProductionTypeIDChanging(value)
				Me.SendPropertyChanging
				Me._Cotton_ProductionTypeID = value
				Me.SendPropertyChanged("Cotton_ProductionTypeID")
				Me.OnCotton_ProductionTypeIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cotton_SoilStructure_FactorID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Cotton_SoilStructure_FactorID() As System.Nullable(Of Integer)
		Get
			Return Me._Cotton_SoilStructure_FactorID
		End Get
		Set
			If (Me._Cotton_SoilStructure_FactorID.Equals(value) = false) Then
				Me.OnCotton_SoilStructure_FactorIDChanging(value)
				Me.SendPropertyChanging
				Me._Cotton_SoilStructure_FactorID = value
				Me.SendPropertyChanged("Cotton_SoilStructure_FactorID")
				Me.OnCotton_SoilStructure_FactorIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cotton_SoilType_FactorID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Cotton_SoilType_FactorID() As System.Nullable(Of Integer)
		Get
			Return Me._Cotton_SoilType_FactorID
		End Get
		Set
			If (Me._Cotton_SoilType_FactorID.Equals(value) = false) Then
				Me.OnCotton_SoilType_FactorIDChanging(value)
				Me.SendPropertyChanging
				Me._Cotton_SoilType_FactorID = value
				Me.SendPropertyChanged("Cotton_SoilType_FactorID")
				Me.OnCotton_SoilType_FactorIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cotton_GreenManure_FactorID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Cotton_GreenManure_FactorID() As System.Nullable(Of Integer)
		Get
			Return Me._Cotton_GreenManure_FactorID
		End Get
		Set
			If (Me._Cotton_GreenManure_FactorID.Equals(value) = false) Then
				Me.OnCotton_GreenManure_FactorIDChanging(value)
				Me.SendPropertyChanging
				Me._Cotton_GreenManure_FactorID = value
				Me.SendPropertyChanged("Cotton_GreenManure_FactorID")
				Me.OnCotton_GreenManure_FactorIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cotton_BuildUp_Period_P", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Cotton_BuildUp_Period_P() As System.Nullable(Of Decimal)
		Get
			Return Me._Cotton_BuildUp_Period_P
		End Get
		Set
			If (Me._Cotton_BuildUp_Period_P.Equals(value) = false) Then
				Me.OnCotton_BuildUp_Period_PChanging(value)
				Me.SendPropertyChanging
				Me._Cotton_BuildUp_Period_P = value
				Me.SendPropertyChanged("Cotton_BuildUp_Period_P")
				Me.OnCotton_BuildUp_Period_PChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cotton_BuildUp_Period_K", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property Cotton_BuildUp_Period_K() As System.Nullable(Of Decimal)
		Get
			Return Me._Cotton_BuildUp_Period_K
		End Get
		Set
			If (Me._Cotton_BuildUp_Period_K.Equals(value) = false) Then
				Me.OnCotton_BuildUp_Period_KChanging(value)
				Me.SendPropertyChanging
				Me._Cotton_BuildUp_Period_K = value
				Me.SendPropertyChanged("Cotton_BuildUp_Period_K")
				Me.OnCotton_BuildUp_Period_KChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ClimateID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ClimateID() As System.Nullable(Of Integer)
		Get
			Return Me._ClimateID
		End Get
		Set
			If (Me._ClimateID.Equals(value) = false) Then
				Me.OnClimateIDChanging(value)
				Me.SendPropertyChanging
				Me._ClimateID = value
				Me.SendPropertyChanged("ClimateID")
				Me.OnClimateIDChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SodiumBaseSatPct", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property SodiumBaseSatPct() As System.Nullable(Of Decimal)
		Get
			Return Me._SodiumBaseSatPct
		End Get
		Set
			If (Me._SodiumBaseSatPct.Equals(value) = false) Then
				Me.OnSodiumBaseSatPctChanging(value)
				Me.SendPropertyChanging
				Me._SodiumBaseSatPct = value
				Me.SendPropertyChanged("SodiumBaseSatPct")
				Me.OnSodiumBaseSatPctChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ExchHPct", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property ExchHPct() As System.Nullable(Of Decimal)
		Get
			Return Me._ExchHPct
		End Get
		Set
			If (Me._ExchHPct.Equals(value) = false) Then
				Me.OnExchHPctChanging(value)
				Me.SendPropertyChanging
				Me._ExchHPct = value
				Me.SendPropertyChanged("ExchHPct")
				Me.OnExchHPctChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GenericParamD01", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property GenericParamD01() As System.Nullable(Of Decimal)
		Get
			Return Me._GenericParamD01
		End Get
		Set
			If (Me._GenericParamD01.Equals(value) = false) Then
				Me.OnGenericParamD01Changing(value)
				Me.SendPropertyChanging
				Me._GenericParamD01 = value
				Me.SendPropertyChanged("GenericParamD01")
				Me.OnGenericParamD01Changed
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GenericParamD02", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property GenericParamD02() As System.Nullable(Of Decimal)
		Get
			Return Me._GenericParamD02
		End Get
		Set
			If (Me._GenericParamD02.Equals(value) = false) Then
				Me.OnGenericParamD02Changing(value)
				Me.SendPropertyChanging
				Me._GenericParamD02 = value
				Me.SendPropertyChanged("GenericParamD02")
				Me.OnGenericParamD02Changed
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GenericParamD03", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property GenericParamD03() As System.Nullable(Of Decimal)
		Get
			Return Me._GenericParamD03
		End Get
		Set
			If (Me._GenericParamD03.Equals(value) = false) Then
				Me.OnGenericParamD03Changing(value)
				Me.SendPropertyChanging
				Me._GenericParamD03 = value
				Me.SendPropertyChanged("GenericParamD03")
				Me.OnGenericParamD03Changed
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GenericParamD04", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property GenericParamD04() As System.Nullable(Of Decimal)
		Get
			Return Me._GenericParamD04
		End Get
		Set
			If (Me._GenericParamD04.Equals(value) = false) Then
				Me.OnGenericParamD04Changing(value)
				Me.SendPropertyChanging
				Me._GenericParamD04 = value
				Me.SendPropertyChanged("GenericParamD04")
				Me.OnGenericParamD04Changed
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GenericParamD05", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property GenericParamD05() As System.Nullable(Of Decimal)
		Get
			Return Me._GenericParamD05
		End Get
		Set
			If (Me._GenericParamD05.Equals(value) = false) Then
				Me.OnGenericParamD05Changing(value)
				Me.SendPropertyChanging
				Me._GenericParamD05 = value
				Me.SendPropertyChanged("GenericParamD05")
				Me.OnGenericParamD05Changed
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GenericParamI01", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property GenericParamI01() As System.Nullable(Of Integer)
		Get
			Return Me._GenericParamI01
		End Get
		Set
			If (Me._GenericParamI01.Equals(value) = false) Then
				Me.OnGenericParamI01Changing(value)
				Me.SendPropertyChanging
				Me._GenericParamI01 = value
				Me.SendPropertyChanged("GenericParamI01")
				Me.OnGenericParamI01Changed
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GenericParamI02", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property GenericParamI02() As System.Nullable(Of Integer)
		Get
			Return Me._GenericParamI02
		End Get
		Set
			If (Me._GenericParamI02.Equals(value) = false) Then
				Me.OnGenericParamI02Changing(value)
				Me.SendPropertyChanging
				Me._GenericParamI02 = value
				Me.SendPropertyChanged("GenericParamI02")
				Me.OnGenericParamI02Changed
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GenericParamI03", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property GenericParamI03() As System.Nullable(Of Integer)
		Get
			Return Me._GenericParamI03
		End Get
		Set
			If (Me._GenericParamI03.Equals(value) = false) Then
				Me.OnGenericParamI03Changing(value)
				Me.SendPropertyChanging
				Me._GenericParamI03 = value
				Me.SendPropertyChanged("GenericParamI03")
				Me.OnGenericParamI03Changed
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RunNModel", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property RunNModel() As System.Nullable(Of Boolean)
		Get
			Return Me._RunNModel
		End Get
		Set
			If (Me._RunNModel.Equals(value) = false) Then
				Me.OnRunNModelChanging(value)
				Me.SendPropertyChanging
				Me._RunNModel = value
				Me.SendPropertyChanged("RunNModel")
				Me.OnRunNModelChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AboveGroundDM", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property AboveGroundDM() As System.Nullable(Of Decimal)
		Get
			Return Me._AboveGroundDM
		End Get
		Set
			If (Me._AboveGroundDM.Equals(value) = false) Then
				Me.OnAboveGroundDMChanging(value)
				Me.SendPropertyChanging
				Me._AboveGroundDM = value
				Me.SendPropertyChanged("AboveGroundDM")
				Me.OnAboveGroundDMChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AboveGroundDMLow", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property AboveGroundDMLow() As System.Nullable(Of Decimal)
		Get
			Return Me._AboveGroundDMLow
		End Get
		Set
			If (Me._AboveGroundDMLow.Equals(value) = false) Then
				Me.OnAboveGroundDMLowChanging(value)
				Me.SendPropertyChanging
				Me._AboveGroundDMLow = value
				Me.SendPropertyChanged("AboveGroundDMLow")
				Me.OnAboveGroundDMLowChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AboveGroundDMHigh", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property AboveGroundDMHigh() As System.Nullable(Of Decimal)
		Get
			Return Me._AboveGroundDMHigh
		End Get
		Set
			If (Me._AboveGroundDMHigh.Equals(value) = false) Then
				Me.OnAboveGroundDMHighChanging(value)
				Me.SendPropertyChanging
				Me._AboveGroundDMHigh = value
				Me.SendPropertyChanged("AboveGroundDMHigh")
				Me.OnAboveGroundDMHighChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DateModified", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
	Public Property DateModified() As System.Nullable(Of Date)
		Get
			Return Me._DateModified
		End Get
		Set
			If (Me._DateModified.Equals(value) = false) Then
				Me.OnDateModifiedChanging(value)
				Me.SendPropertyChanging
				Me._DateModified = value
				Me.SendPropertyChanged("DateModified")
				Me.OnDateModifiedChanged
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="RecommendationSoilMate_RecommendationWBAcreGrain", Storage:="_RecommendationWBAcreGrains", ThisKey:="RecommendationSoilMateID", OtherKey:="RecommendationSoilMateID")>  _
	Public Property RecommendationWBAcreGrains() As EntitySet(Of RecommendationWBAcreGrain)
		Get
			Return Me._RecommendationWBAcreGrains
		End Get
		Set
			Me._RecommendationWBAcreGrains.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="RecommendationSoilMate_RecommendationWBAcrePasture", Storage:="_RecommendationWBAcrePastures", ThisKey:="RecommendationSoilMateID", OtherKey:="RecommendationSoilMateID")>  _
	Public Property RecommendationWBAcrePastures() As EntitySet(Of RecommendationWBAcrePasture)
		Get
			Return Me._RecommendationWBAcrePastures
		End Get
		Set
			Me._RecommendationWBAcrePastures.Assign(value)
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="LabTestPrelogged_RecommendationSoilMate", Storage:="_LabTestPrelogged", ThisKey:="LabTestPreloggedID", OtherKey:="LabTestPreloggedID", IsForeignKey:=true)>  _
	Public Property LabTestPrelogged() As LabTestPrelogged
		Get
			Return Me._LabTestPrelogged.Entity
		End Get
		Set
			Dim previousValue As LabTestPrelogged = Me._LabTestPrelogged.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._LabTestPrelogged.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._LabTestPrelogged.Entity = Nothing
					previousValue.RecommendationSoilMates.Remove(Me)
				End If
				Me._LabTestPrelogged.Entity = value
				If (Not (value) Is Nothing) Then
					value.RecommendationSoilMates.Add(Me)
					Me._LabTestPreloggedID = value.LabTestPreloggedID
				Else
					Me._LabTestPreloggedID = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("LabTestPrelogged")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Recommendation_RecommendationSoilMate", Storage:="_Recommendation", ThisKey:="RecommendationID", OtherKey:="RecommendationID", IsForeignKey:=true)>  _
	Public Property Recommendation() As Recommendation
		Get
			Return Me._Recommendation.Entity
		End Get
		Set
			Dim previousValue As Recommendation = Me._Recommendation.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._Recommendation.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._Recommendation.Entity = Nothing
					previousValue.RecommendationSoilMates.Remove(Me)
				End If
				Me._Recommendation.Entity = value
				If (Not (value) Is Nothing) Then
					value.RecommendationSoilMates.Add(Me)
					Me._RecommendationID = value.RecommendationID
				Else
					Me._RecommendationID = CType(Nothing,Integer)
				End If
				Me.SendPropertyChanged("Recommendation")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Ref_SoilTexture_RecommendationSoilMate", Storage:="_Ref_SoilTexture", ThisKey:="SoilTextureID", OtherKey:="SoilTextureID", IsForeignKey:=true)>  _
	Public Property Ref_SoilTexture() As Ref_SoilTexture
		Get
			Return Me._Ref_SoilTexture.Entity
		End Get
		Set
			Dim previousValue As Ref_SoilTexture = Me._Ref_SoilTexture.Entity
			If ((Object.Equals(previousValue, value) = false)  _
						OrElse (Me._Ref_SoilTexture.HasLoadedOrAssignedValue = false)) Then
				Me.SendPropertyChanging
				If (Not (previousValue) Is Nothing) Then
					Me._Ref_SoilTexture.Entity = Nothing
					previousValue.RecommendationSoilMates.Remove(Me)
				End If
				Me._Ref_SoilTexture.Entity = value
				If (Not (value) Is Nothing) Then
					value.RecommendationSoilMates.Add(Me)
					Me._SoilTextureID = value.SoilTextureID
				Else
					Me._SoilTextureID = CType(Nothing,Integer?)
				End If
				Me.SendPropertyChanged("Ref_SoilTexture")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging() 
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String) 
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_RecommendationWBAcreGrains(ByVal entity As RecommendationWBAcreGrain) 
		Me.SendPropertyChanging
		entity.RecommendationSoilMate = Me
	End Sub
	
	Private Sub detach_RecommendationWBAcreGrains(ByVal entity As RecommendationWBAcreGrain) 
		Me.SendPropertyChanging
		entity.RecommendationSoilMate = Nothing
	End Sub
	
	Private Sub attach_RecommendationWBAcrePastures(ByVal entity As RecommendationWBAcrePasture) 
		Me.SendPropertyChanging
		entity.RecommendationSoilMate = Me
	End Sub
	
	Private Sub detach_RecommendationWBAcrePastures(ByVal entity As RecommendationWBAcrePasture) 
		Me.SendPropertyChanging
		entity.RecommendationSoilMate = Nothing
	End Sub
End Class
