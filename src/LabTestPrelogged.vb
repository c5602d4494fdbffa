' Maps each row of the dbo.LabTestPrelogged table to a LINQ to SQL entity that reports its own
' edits to whoever is tracking it. Each column property setter compares the incoming value with
' its backing field and, only when they differ, raises PropertyChanging, stores the value and
' raises PropertyChanged; a DataContext uses this sequence to record modifications. Three
' reference properties (the parent row of the same table, LabTest and Evaluation) keep their raw
' key fields in step with the linked object and move this row between the other side's
' collections. Two child collections call back into attach and detach handlers that set or clear
' each child's reference to this row. Once a reference has been loaded or assigned, its raw key
' property throws on change, so links must then be changed through the reference. Concurrency
' checks rest on the rowversion column UpdateVer, since every column here is marked
' UpdateCheck.Never.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
''' <summary>
''' LINQ to SQL reads this attribute to bind the class to dbo.LabTestPrelogged. It builds instances
''' from query results through the parameterless constructor further down, the only constructor the
''' class has.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.LabTestPrelogged")>  _
Public Class LabTestPrelogged
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A single shared instance with an empty property name, reused by every PropertyChanging
    ''' raise. Listeners learn only that this object is about to change, not which member;
    ''' PropertyChanged, by contrast, always carries the member's name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' Holds the identity primary key. An object created in code keeps 0 here until it is inserted,
    ''' after which AutoSync copies the generated value back.
    ''' </summary>
    Private _LabTestPreloggedID As Integer
    
    ''' <summary>
    ''' Raw key of the parent row in this same table. The LabTestPrelogged reference setter writes
    ''' this field directly, so the two stay in step without going through the guarded property.
    ''' </summary>
    Private _ParentLabTestPreloggedID As System.Nullable(Of Integer)
    
    Private _Sequence As Integer
    
    Private _Description As String
    
    Private _Barcode As String
    
    Private _LabTestID As System.Nullable(Of Integer)
    
    Private _PaddockSectionID As System.Nullable(Of Integer)
    
    Private _EvaluationID As System.Nullable(Of Integer)
    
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
    
    Private _UniqueRefLocal As System.Guid
    
    Private _DateCreated As Date
    
    Private _DateModified As Date
    
    ''' <summary>
    ''' Holds the database rowversion. It stays Nothing on a new object until an insert fills it,
    ''' and it is refreshed after each insert or update.
    ''' </summary>
    Private _UpdateVer As System.Data.Linq.Binary
    
    Private _CottonCropTypeID As System.Nullable(Of Integer)
    
    Private _CottonCompactionFactorID As System.Nullable(Of Integer)
    
    Private _CottonNAppliedPreplant As System.Nullable(Of Integer)
    
    Private _LabID As System.Nullable(Of Integer)
    
    Private _TestTypeID As System.Nullable(Of Integer)
    
    Private _PurchaseOrderNo As String
    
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
    
    Private _LatitudeGPS As System.Nullable(Of Double)
    
    Private _LongitudeGPS As System.Nullable(Of Double)
    
    Private _TargetYieldLow As System.Nullable(Of Decimal)
    
    Private _TargetYieldHigh As System.Nullable(Of Decimal)
    
    Private _TargetProteinLow As System.Nullable(Of Decimal)
    
    Private _TargetProteinHigh As System.Nullable(Of Decimal)
    
    Private _HarvestIndexAvg As System.Nullable(Of Decimal)
    
    Private _OverrideNTransferEfficiency As System.Nullable(Of Decimal)
    
    Private _InCropN As System.Nullable(Of Boolean)
    
    Private _ZaddocksDays As System.Nullable(Of Integer)
    
    Private _CropInfo As String
    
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
    
    Private _PreLogTypeID As System.Nullable(Of Integer)
    
    Private _LabTestPreloggedIDBatch As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Child rows whose ParentLabTestPreloggedID points at this row's LabTestPreloggedID, which
    ''' makes the table a tree of pre-logged entries.
    ''' </summary>
    Private _LabTestPreloggeds As EntitySet(Of LabTestPrelogged)
    
    ''' <summary>
    ''' RecommendationSoilMate rows linked to this row through LabTestPreloggedID. Their attach and
    ''' detach callbacks set or clear the child's back reference.
    ''' </summary>
    Private _RecommendationSoilMates As EntitySet(Of RecommendationSoilMate)
    
    ''' <summary>
    ''' Holds the parent row of this same type. It is the counterpart of _ParentLabTestPreloggedID
    ''' and starts out neither loaded nor assigned.
    ''' </summary>
    Private _LabTestPrelogged As EntityRef(Of LabTestPrelogged)
    
    Private _LabTest As EntityRef(Of LabTest)
    
    Private _Evaluation As EntityRef(Of Evaluation)
    
    ''' <summary>
    ''' Both collections are wired to callbacks here, so adding or removing a child through either
    ''' set updates the child's reference to this row without the caller doing it.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' The two AddressOf arguments are the attach and detach handlers at the end of the class.
        ' The EntitySet invokes them as items enter or leave it.
        Me._LabTestPreloggeds = New EntitySet(Of LabTestPrelogged)(AddressOf Me.attach_LabTestPreloggeds, AddressOf Me.detach_LabTestPreloggeds)
        Me._RecommendationSoilMates = New EntitySet(Of RecommendationSoilMate)(AddressOf Me.attach_RecommendationSoilMates, AddressOf Me.detach_RecommendationSoilMates)
        ' CType(Nothing, EntityRef(...)) gives the default structure, which has no entity and
        ' reports HasLoadedOrAssignedValue as False. Because of this, the first assignment to a
        ' reference goes through even when the value is Nothing.
        Me._LabTestPrelogged = CType(Nothing, EntityRef(Of LabTestPrelogged))
        Me._LabTest = CType(Nothing, EntityRef(Of LabTest))
        Me._Evaluation = CType(Nothing, EntityRef(Of Evaluation))
    End Sub
    
    ''' <summary>
    ''' Primary key generated by the database identity. AutoSync.OnInsert reads the new value back
    ''' after the insert, so code should not need to assign it for new rows.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LabTestPreloggedID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property LabTestPreloggedID() As Integer
        Get
            Return Me._LabTestPreloggedID
        End Get
        Set
            ' Plain Integer equality decides whether anything is raised. Assigning the same number
            ' twice produces no notifications and no tracked change.
            If ((Me._LabTestPreloggedID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._LabTestPreloggedID = value
                Me.SendPropertyChanged("LabTestPreloggedID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable key to the parent row in this table. The LabTestPrelogged association setter also
    ''' writes its backing field directly, and that path raises no change event for this name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ParentLabTestPreloggedID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ParentLabTestPreloggedID() As System.Nullable(Of Integer)
        Get
            Return Me._ParentLabTestPreloggedID
        End Get
        Set
            If (Me._ParentLabTestPreloggedID.Equals(value) = false) Then
                ' Once the parent reference has been loaded or set, changing only the raw key
                ' would leave it pointing at a different row than the reference does. The setter
                ' therefore refuses and throws; assign the LabTestPrelogged property instead.
                If Me._LabTestPrelogged.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._ParentLabTestPreloggedID = value
                Me.SendPropertyChanged("ParentLabTestPreloggedID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NOT NULL integer column. A new object holds 0 until code sets it, and 0 is what gets
    ''' inserted if nothing else is assigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sequence", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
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
    
    ''' <summary>
    ''' The column is VarChar(100) NOT NULL and CanBeNull is False, so a row must carry a string of
    ''' at most 100 characters before it is submitted. The setter itself checks neither the length
    ''' nor Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Description", DbType:="VarChar(100) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set
            ' String.Equals does an ordinal, case-sensitive comparison that treats Nothing and an
            ' empty string as different. Changing "abc" to "ABC", or Nothing to "", counts as a
            ' change and raises both events.
            If (String.Equals(Me._Description, value) = false) Then
                Me.SendPropertyChanging
                Me._Description = value
                Me.SendPropertyChanged("Description")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The barcode column is VarChar(20) NOT NULL with CanBeNull False. Values longer than 20
    ''' characters do not fit the column, and the setter does not check length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Barcode", DbType:="VarChar(20) NOT NULL", CanBeNull:=false, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Barcode() As String
        Get
            Return Me._Barcode
        End Get
        Set
            If (String.Equals(Me._Barcode, value) = false) Then
                Me.SendPropertyChanging
                Me._Barcode = value
                Me.SendPropertyChanged("Barcode")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable key to the LabTest row. It is guarded in the same way as ParentLabTestPreloggedID
    ''' because the LabTest reference property below also maps to it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LabTestID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property LabTestID() As System.Nullable(Of Integer)
        Get
            Return Me._LabTestID
        End Get
        Set
            If (Me._LabTestID.Equals(value) = false) Then
                ' Throws when the LabTest reference is already loaded or assigned, which keeps
                ' LabTestID and the LabTest object from disagreeing. Set LabTest to relink the
                ' row.
                If Me._LabTest.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._LabTestID = value
                Me.SendPropertyChanged("LabTestID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This key has no reference property in this class, so the setter has no lock-out check and
    ''' accepts any value. The class itself does not match it against another row.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PaddockSectionID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PaddockSectionID() As System.Nullable(Of Integer)
        Get
            Return Me._PaddockSectionID
        End Get
        Set
            ' Nullable(Of Integer).Equals treats two empty values as equal and an empty value as
            ' unequal to any number. Nothing to Nothing raises nothing, while Nothing to 5 or 5 to
            ' Nothing raises both events.
            If (Me._PaddockSectionID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PaddockSectionID = value
                Me.SendPropertyChanged("PaddockSectionID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable key to the Evaluation row. It becomes read-only, in effect, once the Evaluation
    ''' reference has been loaded or assigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EvaluationID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property EvaluationID() As System.Nullable(Of Integer)
        Get
            Return Me._EvaluationID
        End Get
        Set
            If (Me._EvaluationID.Equals(value) = false) Then
                ' Throws for the same reason as the LabTestID guard. Changing the Evaluation link
                ' after the reference is in use has to go through the Evaluation property.
                If Me._Evaluation.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._EvaluationID = value
                Me.SendPropertyChanged("EvaluationID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Plain nullable integer column with no association in this class. Its setter accepts any
    ''' value, including Nothing, without checks.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LocationID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property LocationID() As System.Nullable(Of Integer)
        Get
            Return Me._LocationID
        End Get
        Set
            If (Me._LocationID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._LocationID = value
                Me.SendPropertyChanged("LocationID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable integer stored as given. No reference property maps to it here, so nothing else in
    ''' the class rewrites it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LocationSoilID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property LocationSoilID() As System.Nullable(Of Integer)
        Get
            Return Me._LocationSoilID
        End Get
        Set
            If (Me._LocationSoilID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._LocationSoilID = value
                Me.SendPropertyChanged("LocationSoilID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Mapped to SQL DateTime, which has a narrower range than .NET Date and stores time in steps
    ''' of about 3 milliseconds. A value read back can therefore differ slightly from the one
    ''' assigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SampleDate", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property SampleDate() As System.Nullable(Of Date)
        Get
            Return Me._SampleDate
        End Get
        Set
            If (Me._SampleDate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SampleDate = value
                Me.SendPropertyChanged("SampleDate")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as a nullable DateTime like SampleDate. The class does not check how PlantingDate,
    ''' SampleDate and HarvestDate are ordered relative to each other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PlantingDate", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PlantingDate() As System.Nullable(Of Date)
        Get
            Return Me._PlantingDate
        End Get
        Set
            If (Me._PlantingDate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PlantingDate = value
                Me.SendPropertyChanged("PlantingDate")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable DateTime. An empty value is a legitimate state here and is stored as NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HarvestDate", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property HarvestDate() As System.Nullable(Of Date)
        Get
            Return Me._HarvestDate
        End Get
        Set
            If (Me._HarvestDate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._HarvestDate = value
                Me.SendPropertyChanged("HarvestDate")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal(18,2) allows 16 digits before the point and 2 after, so a value such as 1.234 does
    ''' not round-trip exactly. The class does not enforce that SampleDepthFrom stays at or below
    ''' SampleDepthTo.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SampleDepthFrom", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property SampleDepthFrom() As System.Nullable(Of Decimal)
        Get
            Return Me._SampleDepthFrom
        End Get
        Set
            ' Decimal equality ignores trailing zeros: with 1.5 stored, assigning 1.50 compares
            ' equal and raises no events, even though the two values print differently.
            If (Me._SampleDepthFrom.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SampleDepthFrom = value
                Me.SendPropertyChanged("SampleDepthFrom")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Lower bound partner of SampleDepthFrom, with the same Decimal(18,2) storage and no
    ''' cross-check between the two.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SampleDepthTo", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property SampleDepthTo() As System.Nullable(Of Decimal)
        Get
            Return Me._SampleDepthTo
        End Get
        Set
            If (Me._SampleDepthTo.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SampleDepthTo = value
                Me.SendPropertyChanged("SampleDepthTo")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Decimal(18,2) stored as given. No range is enforced, so zero and negative values
    ''' are accepted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BulkDensity", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property BulkDensity() As System.Nullable(Of Decimal)
        Get
            Return Me._BulkDensity
        End Get
        Set
            If (Me._BulkDensity.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._BulkDensity = value
                Me.SendPropertyChanged("BulkDensity")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Single target value kept alongside the separate TargetYieldLow and TargetYieldHigh columns.
    ''' The class does not derive any of the three from the others.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TargetYield", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property TargetYield() As System.Nullable(Of Decimal)
        Get
            Return Me._TargetYield
        End Get
        Set
            If (Me._TargetYield.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._TargetYield = value
                Me.SendPropertyChanged("TargetYield")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Single protein target, independent of TargetProteinLow and TargetProteinHigh further down.
    ''' No relation between them is enforced here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TargetProtein", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property TargetProtein() As System.Nullable(Of Decimal)
        Get
            Return Me._TargetProtein
        End Get
        Set
            If (Me._TargetProtein.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._TargetProtein = value
                Me.SendPropertyChanged("TargetProtein")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' First of three numbered PUm past-crop columns (PUm1 to PUm3). Each is an independent
    ''' nullable integer without an association, so any of them may be set or empty regardless of
    ''' the others.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm1PastPaddockCropID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PUm1PastPaddockCropID() As System.Nullable(Of Integer)
        Get
            Return Me._PUm1PastPaddockCropID
        End Get
        Set
            If (Me._PUm1PastPaddockCropID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PUm1PastPaddockCropID = value
                Me.SendPropertyChanged("PUm1PastPaddockCropID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Second of the numbered past-crop slots. Its setter behaves the same as
    ''' PUm1PastPaddockCropID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm2PastPaddockCropID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PUm2PastPaddockCropID() As System.Nullable(Of Integer)
        Get
            Return Me._PUm2PastPaddockCropID
        End Get
        Set
            If (Me._PUm2PastPaddockCropID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PUm2PastPaddockCropID = value
                Me.SendPropertyChanged("PUm2PastPaddockCropID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Third past-crop slot, with no ordering or uniqueness check against the other two.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm3PastPaddockCropID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PUm3PastPaddockCropID() As System.Nullable(Of Integer)
        Get
            Return Me._PUm3PastPaddockCropID
        End Get
        Set
            If (Me._PUm3PastPaddockCropID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PUm3PastPaddockCropID = value
                Me.SendPropertyChanged("PUm3PastPaddockCropID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Start of four numbered manure groups (PUm1 to PUm4), each made of a type ID, an application
    ''' ID and a rate. The class does not require the three members of a group to be filled
    ''' together.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm1ManureTypeID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PUm1ManureTypeID() As System.Nullable(Of Integer)
        Get
            Return Me._PUm1ManureTypeID
        End Get
        Set
            If (Me._PUm1ManureTypeID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PUm1ManureTypeID = value
                Me.SendPropertyChanged("PUm1ManureTypeID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Application ID for group 1. It is stored independently of PUm1ManureTypeID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm1ManureApplicationID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PUm1ManureApplicationID() As System.Nullable(Of Integer)
        Get
            Return Me._PUm1ManureApplicationID
        End Get
        Set
            If (Me._PUm1ManureApplicationID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PUm1ManureApplicationID = value
                Me.SendPropertyChanged("PUm1ManureApplicationID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Rate for manure group 1, kept to two decimal places by the column. A rate may be present
    ''' while the type is empty, since nothing here links them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm1ManureRate", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PUm1ManureRate() As System.Nullable(Of Decimal)
        Get
            Return Me._PUm1ManureRate
        End Get
        Set
            If (Me._PUm1ManureRate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PUm1ManureRate = value
                Me.SendPropertyChanged("PUm1ManureRate")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Type ID for manure group 2, with the same independent storage as group 1.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm2ManureTypeID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PUm2ManureTypeID() As System.Nullable(Of Integer)
        Get
            Return Me._PUm2ManureTypeID
        End Get
        Set
            If (Me._PUm2ManureTypeID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PUm2ManureTypeID = value
                Me.SendPropertyChanged("PUm2ManureTypeID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Application ID for manure group 2.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm2ManureApplicationID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PUm2ManureApplicationID() As System.Nullable(Of Integer)
        Get
            Return Me._PUm2ManureApplicationID
        End Get
        Set
            If (Me._PUm2ManureApplicationID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PUm2ManureApplicationID = value
                Me.SendPropertyChanged("PUm2ManureApplicationID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Rate for manure group 2, mapped as Decimal(18,2).
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm2ManureRate", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PUm2ManureRate() As System.Nullable(Of Decimal)
        Get
            Return Me._PUm2ManureRate
        End Get
        Set
            If (Me._PUm2ManureRate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PUm2ManureRate = value
                Me.SendPropertyChanged("PUm2ManureRate")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Type ID for manure group 3.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm3ManureTypeID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PUm3ManureTypeID() As System.Nullable(Of Integer)
        Get
            Return Me._PUm3ManureTypeID
        End Get
        Set
            If (Me._PUm3ManureTypeID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PUm3ManureTypeID = value
                Me.SendPropertyChanged("PUm3ManureTypeID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Application ID for manure group 3.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm3ManureApplicationID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PUm3ManureApplicationID() As System.Nullable(Of Integer)
        Get
            Return Me._PUm3ManureApplicationID
        End Get
        Set
            If (Me._PUm3ManureApplicationID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PUm3ManureApplicationID = value
                Me.SendPropertyChanged("PUm3ManureApplicationID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Rate for manure group 3, mapped as Decimal(18,2).
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm3ManureRate", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PUm3ManureRate() As System.Nullable(Of Decimal)
        Get
            Return Me._PUm3ManureRate
        End Get
        Set
            If (Me._PUm3ManureRate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PUm3ManureRate = value
                Me.SendPropertyChanged("PUm3ManureRate")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Type ID for the fourth and last manure group. Unlike the past-crop columns, which stop at
    ''' three slots, the manure groups run to four.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm4ManureTypeID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PUm4ManureTypeID() As System.Nullable(Of Integer)
        Get
            Return Me._PUm4ManureTypeID
        End Get
        Set
            If (Me._PUm4ManureTypeID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PUm4ManureTypeID = value
                Me.SendPropertyChanged("PUm4ManureTypeID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Application ID for manure group 4.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm4ManureApplicationID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PUm4ManureApplicationID() As System.Nullable(Of Integer)
        Get
            Return Me._PUm4ManureApplicationID
        End Get
        Set
            If (Me._PUm4ManureApplicationID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PUm4ManureApplicationID = value
                Me.SendPropertyChanged("PUm4ManureApplicationID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Rate for manure group 4, mapped as Decimal(18,2).
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PUm4ManureRate", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PUm4ManureRate() As System.Nullable(Of Decimal)
        Get
            Return Me._PUm4ManureRate
        End Get
        Set
            If (Me._PUm4ManureRate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PUm4ManureRate = value
                Me.SendPropertyChanged("PUm4ManureRate")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NOT NULL uniqueidentifier that is not generated by the database. Whatever Guid the object
    ''' holds at insert time is what gets written, so code creating rows has to supply it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UniqueRefLocal", DbType:="UniqueIdentifier NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property UniqueRefLocal() As System.Guid
        Get
            Return Me._UniqueRefLocal
        End Get
        Set
            ' Guid equality compares all 128 bits. Reassigning an equal Guid raises no events.
            If ((Me._UniqueRefLocal = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._UniqueRefLocal = value
                Me.SendPropertyChanged("UniqueRefLocal")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' NOT NULL DateTime that is not database-generated. The default .NET Date lies below the SQL
    ''' DateTime range, so a new row must have this set before it is submitted.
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
    
    ''' <summary>
    ''' Not touched automatically by this class. Any code that edits a row and wants this column
    ''' current has to assign it itself.
    ''' </summary>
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
    ''' Rowversion column marked IsVersion. LINQ to SQL compares it on update and delete to detect
    ''' concurrent edits, and AutoSync.Always re-reads it after each insert and update. Code
    ''' normally should not assign it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UpdateVer", AutoSync:=AutoSync.Always, DbType:="rowversion NOT NULL", CanBeNull:=false, IsDbGenerated:=true, IsVersion:=true, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property UpdateVer() As System.Data.Linq.Binary
        Get
            Return Me._UpdateVer
        End Get
        Set
            ' Object.Equals compares Binary values by content, and two Nothing values count as
            ' equal. An equal byte sequence therefore raises no events.
            If (Object.Equals(Me._UpdateVer, value) = false) Then
                Me.SendPropertyChanging
                Me._UpdateVer = value
                Me.SendPropertyChanged("UpdateVer")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' First of several cotton-specific nullable IDs without associations. They are stored as given
    ''' and carry no link to other tables in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CottonCropTypeID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property CottonCropTypeID() As System.Nullable(Of Integer)
        Get
            Return Me._CottonCropTypeID
        End Get
        Set
            If (Me._CottonCropTypeID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CottonCropTypeID = value
                Me.SendPropertyChanged("CottonCropTypeID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable integer with no checks, sitting beside CottonCropTypeID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CottonCompactionFactorID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property CottonCompactionFactorID() As System.Nullable(Of Integer)
        Get
            Return Me._CottonCompactionFactorID
        End Get
        Set
            If (Me._CottonCompactionFactorID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CottonCompactionFactorID = value
                Me.SendPropertyChanged("CottonCompactionFactorID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Mapped as Int, not Decimal, so only whole numbers can be held. Any fractional input has to
    ''' be converted before assignment.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CottonNAppliedPreplant", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property CottonNAppliedPreplant() As System.Nullable(Of Integer)
        Get
            Return Me._CottonNAppliedPreplant
        End Get
        Set
            If (Me._CottonNAppliedPreplant.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CottonNAppliedPreplant = value
                Me.SendPropertyChanged("CottonNAppliedPreplant")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Plain nullable integer. No Lab reference exists in this class, so it is never locked against
    ''' change.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LabID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property LabID() As System.Nullable(Of Integer)
        Get
            Return Me._LabID
        End Get
        Set
            If (Me._LabID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._LabID = value
                Me.SendPropertyChanged("LabID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable integer stored without validation and not tied to any reference property here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TestTypeID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property TestTypeID() As System.Nullable(Of Integer)
        Get
            Return Me._TestTypeID
        End Get
        Set
            If (Me._TestTypeID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._TestTypeID = value
                Me.SendPropertyChanged("TestTypeID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Optional text column, VarChar(20) and nullable, so Nothing is stored as NULL. It uses the
    ''' same ordinal comparison as Description.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PurchaseOrderNo", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PurchaseOrderNo() As String
        Get
            Return Me._PurchaseOrderNo
        End Get
        Set
            If (String.Equals(Me._PurchaseOrderNo, value) = false) Then
                Me.SendPropertyChanging
                Me._PurchaseOrderNo = value
                Me.SendPropertyChanged("PurchaseOrderNo")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable integer without an association. DistrictYieldPotential below is not looked up from
    ''' it by this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DistrictID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DistrictID() As System.Nullable(Of Integer)
        Get
            Return Me._DistrictID
        End Get
        Set
            If (Me._DistrictID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._DistrictID = value
                Me.SendPropertyChanged("DistrictID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Stored value, not computed here. The yield columns that follow are likewise independent of
    ''' each other in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DistrictYieldPotential", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property DistrictYieldPotential() As System.Nullable(Of Decimal)
        Get
            Return Me._DistrictYieldPotential
        End Get
        Set
            If (Me._DistrictYieldPotential.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._DistrictYieldPotential = value
                Me.SendPropertyChanged("DistrictYieldPotential")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Decimal(18,2) stored as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AvgBlockYield", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property AvgBlockYield() As System.Nullable(Of Decimal)
        Get
            Return Me._AvgBlockYield
        End Get
        Set
            If (Me._AvgBlockYield.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._AvgBlockYield = value
                Me.SendPropertyChanged("AvgBlockYield")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Held as its own column. Nothing in this class recalculates it when DistrictYieldPotential or
    ''' AvgBlockYield changes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AdjustedYieldPotential", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property AdjustedYieldPotential() As System.Nullable(Of Decimal)
        Get
            Return Me._AdjustedYieldPotential
        End Get
        Set
            If (Me._AdjustedYieldPotential.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._AdjustedYieldPotential = value
                Me.SendPropertyChanged("AdjustedYieldPotential")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Decimal(18,2) stored without checks.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NonTestedNitricK", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property NonTestedNitricK() As System.Nullable(Of Decimal)
        Get
            Return Me._NonTestedNitricK
        End Get
        Set
            If (Me._NonTestedNitricK.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._NonTestedNitricK = value
                Me.SendPropertyChanged("NonTestedNitricK")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' First of the sugar-specific nullable IDs. Like the cotton group, these are stored as given
    ''' and have no associations.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sugar_CropClassID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Sugar_CropClassID() As System.Nullable(Of Integer)
        Get
            Return Me._Sugar_CropClassID
        End Get
        Set
            If (Me._Sugar_CropClassID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Sugar_CropClassID = value
                Me.SendPropertyChanged("Sugar_CropClassID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable integer stored as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sugar_PlantTypeID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Sugar_PlantTypeID() As System.Nullable(Of Integer)
        Get
            Return Me._Sugar_PlantTypeID
        End Get
        Set
            If (Me._Sugar_PlantTypeID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Sugar_PlantTypeID = value
                Me.SendPropertyChanged("Sugar_PlantTypeID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable integer. It is kept independently of LegumeCropHarvested, which describes the same
    ''' crop.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sugar_LegumeCropID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Sugar_LegumeCropID() As System.Nullable(Of Integer)
        Get
            Return Me._Sugar_LegumeCropID
        End Get
        Set
            If (Me._Sugar_LegumeCropID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Sugar_LegumeCropID = value
                Me.SendPropertyChanged("Sugar_LegumeCropID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Bit, so three states are possible: True, False and empty. Code reading it has to
    ''' handle the empty case as well as the two Boolean values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LegumeCropHarvested", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property LegumeCropHarvested() As System.Nullable(Of Boolean)
        Get
            Return Me._LegumeCropHarvested
        End Get
        Set
            If (Me._LegumeCropHarvested.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._LegumeCropHarvested = value
                Me.SendPropertyChanged("LegumeCropHarvested")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable integer stored as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sugar_DryMass_RateID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Sugar_DryMass_RateID() As System.Nullable(Of Integer)
        Get
            Return Me._Sugar_DryMass_RateID
        End Get
        Set
            If (Me._Sugar_DryMass_RateID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Sugar_DryMass_RateID = value
                Me.SendPropertyChanged("Sugar_DryMass_RateID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Bit with three states. IrrigationVolume is stored independently, so a volume can
    ''' exist while this flag is False or empty.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Irrigation", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Irrigation() As System.Nullable(Of Boolean)
        Get
            Return Me._Irrigation
        End Get
        Set
            If (Me._Irrigation.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Irrigation = value
                Me.SendPropertyChanged("Irrigation")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Decimal(18,2) with no link to the Irrigation flag.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IrrigationVolume", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property IrrigationVolume() As System.Nullable(Of Decimal)
        Get
            Return Me._IrrigationVolume
        End Get
        Set
            If (Me._IrrigationVolume.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IrrigationVolume = value
                Me.SendPropertyChanged("IrrigationVolume")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The N, S and K pairs each keep a concentration and an estimate as separate stored columns.
    ''' None of the estimates is derived from its concentration in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_N_Concentration", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property N_Concentration() As System.Nullable(Of Decimal)
        Get
            Return Me._N_Concentration
        End Get
        Set
            If (Me._N_Concentration.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._N_Concentration = value
                Me.SendPropertyChanged("N_Concentration")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Stored estimate. Changing N_Concentration does not update it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_N_Estimate", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property N_Estimate() As System.Nullable(Of Decimal)
        Get
            Return Me._N_Estimate
        End Get
        Set
            If (Me._N_Estimate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._N_Estimate = value
                Me.SendPropertyChanged("N_Estimate")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Sulfur concentration column, mapped as Decimal(18,2).
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_S_Concentration", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property S_Concentration() As System.Nullable(Of Decimal)
        Get
            Return Me._S_Concentration
        End Get
        Set
            If (Me._S_Concentration.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._S_Concentration = value
                Me.SendPropertyChanged("S_Concentration")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Stored sulfur estimate, independent of S_Concentration.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_S_Estimate", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property S_Estimate() As System.Nullable(Of Decimal)
        Get
            Return Me._S_Estimate
        End Get
        Set
            If (Me._S_Estimate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._S_Estimate = value
                Me.SendPropertyChanged("S_Estimate")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Potassium concentration column, mapped as Decimal(18,2).
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_Concentration", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property K_Concentration() As System.Nullable(Of Decimal)
        Get
            Return Me._K_Concentration
        End Get
        Set
            If (Me._K_Concentration.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._K_Concentration = value
                Me.SendPropertyChanged("K_Concentration")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Stored potassium estimate, independent of K_Concentration.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_K_Estimate", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property K_Estimate() As System.Nullable(Of Decimal)
        Get
            Return Me._K_Estimate
        End Get
        Set
            If (Me._K_Estimate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._K_Estimate = value
                Me.SendPropertyChanged("K_Estimate")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable integer stored as given. Sugar_MillByProduct_AppRate is not required to accompany
    ''' it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sugar_MillByProductID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Sugar_MillByProductID() As System.Nullable(Of Integer)
        Get
            Return Me._Sugar_MillByProductID
        End Get
        Set
            If (Me._Sugar_MillByProductID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Sugar_MillByProductID = value
                Me.SendPropertyChanged("Sugar_MillByProductID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Decimal(18,2) application rate.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sugar_MillByProduct_AppRate", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Sugar_MillByProduct_AppRate() As System.Nullable(Of Decimal)
        Get
            Return Me._Sugar_MillByProduct_AppRate
        End Get
        Set
            If (Me._Sugar_MillByProduct_AppRate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Sugar_MillByProduct_AppRate = value
                Me.SendPropertyChanged("Sugar_MillByProduct_AppRate")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' SQL Float mapped to Double, the only floating-point columns in the class. No range check
    ''' limits latitude or longitude.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LatitudeGPS", DbType:="Float", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property LatitudeGPS() As System.Nullable(Of Double)
        Get
            Return Me._LatitudeGPS
        End Get
        Set
            ' Double equality is exact, so a value that differs only in its last binary digits
            ' counts as a change and raises both events.
            If (Me._LatitudeGPS.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._LatitudeGPS = value
                Me.SendPropertyChanged("LatitudeGPS")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Partner of LatitudeGPS with the same Double storage. The class does not require both
    ''' coordinates to be set together.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LongitudeGPS", DbType:="Float", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property LongitudeGPS() As System.Nullable(Of Double)
        Get
            Return Me._LongitudeGPS
        End Get
        Set
            If (Me._LongitudeGPS.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._LongitudeGPS = value
                Me.SendPropertyChanged("LongitudeGPS")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Lower end of a yield range. The class does not enforce that it stays at or below
    ''' TargetYieldHigh.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TargetYieldLow", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property TargetYieldLow() As System.Nullable(Of Decimal)
        Get
            Return Me._TargetYieldLow
        End Get
        Set
            If (Me._TargetYieldLow.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._TargetYieldLow = value
                Me.SendPropertyChanged("TargetYieldLow")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Upper end of the yield range, stored without comparison against TargetYieldLow.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TargetYieldHigh", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property TargetYieldHigh() As System.Nullable(Of Decimal)
        Get
            Return Me._TargetYieldHigh
        End Get
        Set
            If (Me._TargetYieldHigh.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._TargetYieldHigh = value
                Me.SendPropertyChanged("TargetYieldHigh")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Lower end of a protein range, with no ordering check against TargetProteinHigh.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TargetProteinLow", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property TargetProteinLow() As System.Nullable(Of Decimal)
        Get
            Return Me._TargetProteinLow
        End Get
        Set
            If (Me._TargetProteinLow.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._TargetProteinLow = value
                Me.SendPropertyChanged("TargetProteinLow")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Upper end of the protein range.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TargetProteinHigh", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property TargetProteinHigh() As System.Nullable(Of Decimal)
        Get
            Return Me._TargetProteinHigh
        End Get
        Set
            If (Me._TargetProteinHigh.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._TargetProteinHigh = value
                Me.SendPropertyChanged("TargetProteinHigh")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Decimal(18,2) stored as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HarvestIndexAvg", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property HarvestIndexAvg() As System.Nullable(Of Decimal)
        Get
            Return Me._HarvestIndexAvg
        End Get
        Set
            If (Me._HarvestIndexAvg.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._HarvestIndexAvg = value
                Me.SendPropertyChanged("HarvestIndexAvg")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Decimal(18,2). An empty value is stored as NULL, and the class itself gives it no
    ''' default.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OverrideNTransferEfficiency", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property OverrideNTransferEfficiency() As System.Nullable(Of Decimal)
        Get
            Return Me._OverrideNTransferEfficiency
        End Get
        Set
            If (Me._OverrideNTransferEfficiency.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._OverrideNTransferEfficiency = value
                Me.SendPropertyChanged("OverrideNTransferEfficiency")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Bit with three states: True, False or empty.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_InCropN", DbType:="Bit", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property InCropN() As System.Nullable(Of Boolean)
        Get
            Return Me._InCropN
        End Get
        Set
            If (Me._InCropN.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._InCropN = value
                Me.SendPropertyChanged("InCropN")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Int, so whole numbers only, with no lower or upper bound enforced.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ZaddocksDays", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ZaddocksDays() As System.Nullable(Of Integer)
        Get
            Return Me._ZaddocksDays
        End Get
        Set
            If (Me._ZaddocksDays.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ZaddocksDays = value
                Me.SendPropertyChanged("ZaddocksDays")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Optional text of at most 500 characters, stored as NULL when Nothing. Length is not checked
    ''' by the setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CropInfo", DbType:="VarChar(500)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property CropInfo() As String
        Get
            Return Me._CropInfo
        End Get
        Set
            If (String.Equals(Me._CropInfo, value) = false) Then
                Me.SendPropertyChanging
                Me._CropInfo = value
                Me.SendPropertyChanged("CropInfo")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The Cotton_* factor IDs are independent nullable integers without associations in this
    ''' class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cotton_PreviousCrop_FactorID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Cotton_PreviousCrop_FactorID() As System.Nullable(Of Integer)
        Get
            Return Me._Cotton_PreviousCrop_FactorID
        End Get
        Set
            If (Me._Cotton_PreviousCrop_FactorID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Cotton_PreviousCrop_FactorID = value
                Me.SendPropertyChanged("Cotton_PreviousCrop_FactorID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable integer stored as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cotton_ProductionTypeID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Cotton_ProductionTypeID() As System.Nullable(Of Integer)
        Get
            Return Me._Cotton_ProductionTypeID
        End Get
        Set
            If (Me._Cotton_ProductionTypeID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Cotton_ProductionTypeID = value
                Me.SendPropertyChanged("Cotton_ProductionTypeID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable integer stored as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cotton_SoilStructure_FactorID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Cotton_SoilStructure_FactorID() As System.Nullable(Of Integer)
        Get
            Return Me._Cotton_SoilStructure_FactorID
        End Get
        Set
            If (Me._Cotton_SoilStructure_FactorID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Cotton_SoilStructure_FactorID = value
                Me.SendPropertyChanged("Cotton_SoilStructure_FactorID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable integer stored as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cotton_SoilType_FactorID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Cotton_SoilType_FactorID() As System.Nullable(Of Integer)
        Get
            Return Me._Cotton_SoilType_FactorID
        End Get
        Set
            If (Me._Cotton_SoilType_FactorID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Cotton_SoilType_FactorID = value
                Me.SendPropertyChanged("Cotton_SoilType_FactorID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable integer stored as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cotton_GreenManure_FactorID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Cotton_GreenManure_FactorID() As System.Nullable(Of Integer)
        Get
            Return Me._Cotton_GreenManure_FactorID
        End Get
        Set
            If (Me._Cotton_GreenManure_FactorID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Cotton_GreenManure_FactorID = value
                Me.SendPropertyChanged("Cotton_GreenManure_FactorID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal(18,2) values for P and K, kept separately from each other.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cotton_BuildUp_Period_P", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Cotton_BuildUp_Period_P() As System.Nullable(Of Decimal)
        Get
            Return Me._Cotton_BuildUp_Period_P
        End Get
        Set
            If (Me._Cotton_BuildUp_Period_P.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Cotton_BuildUp_Period_P = value
                Me.SendPropertyChanged("Cotton_BuildUp_Period_P")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Stored independently of Cotton_BuildUp_Period_P.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cotton_BuildUp_Period_K", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Cotton_BuildUp_Period_K() As System.Nullable(Of Decimal)
        Get
            Return Me._Cotton_BuildUp_Period_K
        End Get
        Set
            If (Me._Cotton_BuildUp_Period_K.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Cotton_BuildUp_Period_K = value
                Me.SendPropertyChanged("Cotton_BuildUp_Period_K")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable integer without an association.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ClimateID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ClimateID() As System.Nullable(Of Integer)
        Get
            Return Me._ClimateID
        End Get
        Set
            If (Me._ClimateID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ClimateID = value
                Me.SendPropertyChanged("ClimateID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The two Pct columns are Decimal(18,2) with no 0 to 100 check, so out-of-range percentages
    ''' are accepted here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SodiumBaseSatPct", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property SodiumBaseSatPct() As System.Nullable(Of Decimal)
        Get
            Return Me._SodiumBaseSatPct
        End Get
        Set
            If (Me._SodiumBaseSatPct.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SodiumBaseSatPct = value
                Me.SendPropertyChanged("SodiumBaseSatPct")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Decimal(18,2) percentage with no range check.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ExchHPct", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ExchHPct() As System.Nullable(Of Decimal)
        Get
            Return Me._ExchHPct
        End Get
        Set
            If (Me._ExchHPct.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ExchHPct = value
                Me.SendPropertyChanged("ExchHPct")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Five decimal and three integer GenericParam slots carry values whose meaning is not fixed by
    ''' this class. Each is stored as given.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GenericParamD01", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property GenericParamD01() As System.Nullable(Of Decimal)
        Get
            Return Me._GenericParamD01
        End Get
        Set
            If (Me._GenericParamD01.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._GenericParamD01 = value
                Me.SendPropertyChanged("GenericParamD01")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Second decimal GenericParam slot.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GenericParamD02", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property GenericParamD02() As System.Nullable(Of Decimal)
        Get
            Return Me._GenericParamD02
        End Get
        Set
            If (Me._GenericParamD02.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._GenericParamD02 = value
                Me.SendPropertyChanged("GenericParamD02")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Third decimal GenericParam slot.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GenericParamD03", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property GenericParamD03() As System.Nullable(Of Decimal)
        Get
            Return Me._GenericParamD03
        End Get
        Set
            If (Me._GenericParamD03.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._GenericParamD03 = value
                Me.SendPropertyChanged("GenericParamD03")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Fourth decimal GenericParam slot.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GenericParamD04", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property GenericParamD04() As System.Nullable(Of Decimal)
        Get
            Return Me._GenericParamD04
        End Get
        Set
            If (Me._GenericParamD04.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._GenericParamD04 = value
                Me.SendPropertyChanged("GenericParamD04")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Last of the decimal GenericParam slots.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GenericParamD05", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property GenericParamD05() As System.Nullable(Of Decimal)
        Get
            Return Me._GenericParamD05
        End Get
        Set
            If (Me._GenericParamD05.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._GenericParamD05 = value
                Me.SendPropertyChanged("GenericParamD05")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Integer GenericParam slots are mapped as Int, so fractional values cannot be held.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GenericParamI01", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property GenericParamI01() As System.Nullable(Of Integer)
        Get
            Return Me._GenericParamI01
        End Get
        Set
            If (Me._GenericParamI01.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._GenericParamI01 = value
                Me.SendPropertyChanged("GenericParamI01")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Second integer GenericParam slot.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GenericParamI02", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property GenericParamI02() As System.Nullable(Of Integer)
        Get
            Return Me._GenericParamI02
        End Get
        Set
            If (Me._GenericParamI02.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._GenericParamI02 = value
                Me.SendPropertyChanged("GenericParamI02")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Last of the integer GenericParam slots.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GenericParamI03", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property GenericParamI03() As System.Nullable(Of Integer)
        Get
            Return Me._GenericParamI03
        End Get
        Set
            If (Me._GenericParamI03.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._GenericParamI03 = value
                Me.SendPropertyChanged("GenericParamI03")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable integer stored without validation.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PreLogTypeID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property PreLogTypeID() As System.Nullable(Of Integer)
        Get
            Return Me._PreLogTypeID
        End Get
        Set
            If (Me._PreLogTypeID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PreLogTypeID = value
                Me.SendPropertyChanged("PreLogTypeID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Another key-like Int into this table's ID space, but unlike ParentLabTestPreloggedID it has
    ''' no association here. It is never locked and is not kept in step with any object.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LabTestPreloggedIDBatch", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property LabTestPreloggedIDBatch() As System.Nullable(Of Integer)
        Get
            Return Me._LabTestPreloggedIDBatch
        End Get
        Set
            If (Me._LabTestPreloggedIDBatch.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._LabTestPreloggedIDBatch = value
                Me.SendPropertyChanged("LabTestPreloggedIDBatch")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Lists this row's children: rows whose ParentLabTestPreloggedID equals this row's
    ''' LabTestPreloggedID. It is the one-to-many side of the same self-association whose other side
    ''' is the LabTestPrelogged property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="LabTestPrelogged_LabTestPrelogged", Storage:="_LabTestPreloggeds", ThisKey:="LabTestPreloggedID", OtherKey:="ParentLabTestPreloggedID")>  _
    Public Property LabTestPreloggeds() As EntitySet(Of LabTestPrelogged)
        Get
            Return Me._LabTestPreloggeds
        End Get
        Set
            ' Assign replaces the set's contents with the given sequence. Items leaving the set
            ' pass through detach_LabTestPreloggeds and items entering it pass through
            ' attach_LabTestPreloggeds, so each child's parent link follows.
            Me._LabTestPreloggeds.Assign(value)
        End Set
    End Property
    
    ''' <summary>
    ''' Lists RecommendationSoilMate rows whose LabTestPreloggedID equals this row's key.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="LabTestPrelogged_RecommendationSoilMate", Storage:="_RecommendationSoilMates", ThisKey:="LabTestPreloggedID", OtherKey:="LabTestPreloggedID")>  _
    Public Property RecommendationSoilMates() As EntitySet(Of RecommendationSoilMate)
        Get
            Return Me._RecommendationSoilMates
        End Get
        Set
            ' Replaces the set's contents. Each removed item goes through
            ' detach_RecommendationSoilMates and each added one through
            ' attach_RecommendationSoilMates.
            Me._RecommendationSoilMates.Assign(value)
        End Set
    End Property
    
    ''' <summary>
    ''' The many-to-one side of the self-association. It returns the parent row whose
    ''' LabTestPreloggedID matches ParentLabTestPreloggedID.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="LabTestPrelogged_LabTestPrelogged", Storage:="_LabTestPrelogged", ThisKey:="ParentLabTestPreloggedID", OtherKey:="LabTestPreloggedID", IsForeignKey:=true)>  _
    Public Property LabTestPrelogged() As LabTestPrelogged
        Get
            Return Me._LabTestPrelogged.Entity
        End Get
        Set
            ' The old parent is captured first because the setter must take this row out of that
            ' parent's child collection before linking the new one.
            Dim previousValue As LabTestPrelogged = Me._LabTestPrelogged.Entity
            ' Skips work when the same parent is assigned again, unless the reference has never
            ' been loaded or assigned. In that case even assigning Nothing proceeds: it marks the
            ' reference as assigned and clears the key.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._LabTestPrelogged.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                ' Clearing Entity before calling Remove matters. Remove runs the old parent's
                ' detach_LabTestPreloggeds, which sets this property to Nothing again; that nested
                ' call then finds Nothing equal to Nothing on an assigned reference and returns at
                ' once instead of recursing.
                If (Not (previousValue) Is Nothing) Then
                    Me._LabTestPrelogged.Entity = Nothing
                    previousValue.LabTestPreloggeds.Remove(Me)
                End If
                ' Entity is set before calling Add for the same reason. When Add runs the new
                ' parent's attach_LabTestPreloggeds and reassigns this property, the nested call
                ' sees the value already in place and does nothing.
                Me._LabTestPrelogged.Entity = value
                If (Not (value) Is Nothing) Then
                    ' Example: with C already under parent A, setting C.LabTestPrelogged = B
                    ' clears the reference, removes C from A's children, points C at B and adds C
                    ' to B's children.
                    value.LabTestPreloggeds.Add(Me)
                    ' Copies the parent's key directly into the field, bypassing the guarded key
                    ' property, which would throw now that the reference is assigned. With B's ID
                    ' at 9, ParentLabTestPreloggedID becomes 9; an unsaved parent still holds 0 at
                    ' this point.
                    Me._ParentLabTestPreloggedID = value.LabTestPreloggedID
                Else
                    ' A Nothing parent also empties the raw key, so the row is saved with a NULL
                    ' parent.
                    Me._ParentLabTestPreloggedID = CType(Nothing, Nullable(Of Integer))
                End If
                ' Only the reference's name is announced. A listener watching
                ' "ParentLabTestPreloggedID" is not told that the key changed through this path.
                Me.SendPropertyChanged("LabTestPrelogged")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Many-to-one link to LabTest through LabTestID. Its setter follows the same sequence as the
    ''' parent-row setter above.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="LabTest_LabTestPrelogged", Storage:="_LabTest", ThisKey:="LabTestID", OtherKey:="LabTestID", IsForeignKey:=true)>  _
    Public Property LabTest() As LabTest
        Get
            Return Me._LabTest.Entity
        End Get
        Set
            ' The previous LabTest is read first so that this row can be removed from that test's
            ' LabTestPreloggeds collection.
            Dim previousValue As LabTest = Me._LabTest.Entity
            ' Proceeds when the value differs, or when the reference has not yet been loaded or
            ' assigned. A first assignment of Nothing therefore still clears LabTestID.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._LabTest.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    ' The reference is emptied before the old test's collection is touched,
                    ' matching the ordering used for the parent row, so that a callback coming
                    ' back into this setter sees no change to make.
                    Me._LabTest.Entity = Nothing
                    previousValue.LabTestPreloggeds.Remove(Me)
                End If
                ' The new test is stored before this row is added to its collection, so a
                ' reassignment triggered by that Add finds the same value already present.
                Me._LabTest.Entity = value
                If (Not (value) Is Nothing) Then
                    value.LabTestPreloggeds.Add(Me)
                    ' Copies the test's LabTestID straight into the field. The LabTestID property
                    ' setter would throw here because the reference is now assigned.
                    Me._LabTestID = value.LabTestID
                Else
                    ' With no test, the key becomes empty and is stored as NULL.
                    Me._LabTestID = CType(Nothing, Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("LabTest")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Many-to-one link to Evaluation through EvaluationID. It uses the same setter sequence as
    ''' LabTest.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Evaluation_LabTestPrelogged", Storage:="_Evaluation", ThisKey:="EvaluationID", OtherKey:="EvaluationID", IsForeignKey:=true)>  _
    Public Property Evaluation() As Evaluation
        Get
            Return Me._Evaluation.Entity
        End Get
        Set
            ' The previous Evaluation is kept so that this row can be taken out of its
            ' LabTestPreloggeds collection.
            Dim previousValue As Evaluation = Me._Evaluation.Entity
            ' Same test as the other references: act on a different value, or on any value when
            ' the reference has never been loaded or assigned.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._Evaluation.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    ' The reference is cleared first, then this row is removed from the old
                    ' evaluation's collection.
                    Me._Evaluation.Entity = Nothing
                    previousValue.LabTestPreloggeds.Remove(Me)
                End If
                ' The new evaluation is stored before this row is added to its collection,
                ' following the same order as the other two references.
                Me._Evaluation.Entity = value
                If (Not (value) Is Nothing) Then
                    value.LabTestPreloggeds.Add(Me)
                    ' Keeps EvaluationID equal to the linked evaluation's key without going
                    ' through the guarded EvaluationID setter.
                    Me._EvaluationID = value.EvaluationID
                Else
                    ' Detaching from any evaluation leaves EvaluationID empty.
                    Me._EvaluationID = CType(Nothing, Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("Evaluation")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Raised with the shared empty-name arguments just before any mapped member changes. A
    ''' DataContext can use it to record a row's original values before the first edit.
    ''' </summary>
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    ''' <summary>
    ''' Raised after a member has changed, with that member's name. For reference changes the name
    ''' is the reference's, not the key's.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Overridable, so a subclass can add work before each change. Every setter calls it before
    ''' writing its field, and the attach and detach handlers call it too.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden backing field VB creates for the event. Checking it
        ' first avoids raising when no one has subscribed.
        If ((Me.PropertyChangingEvent Is Nothing) = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Builds new arguments for each call from the name passed in. The names are plain strings, so
    ''' renaming a property without updating its string breaks listeners that match on names.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing) = false) Then
            ' Raised only when at least one handler is attached; with no handlers the call does
            ' nothing.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' Runs when a child row enters LabTestPreloggeds, including through Assign. This row raises
    ''' its own changing notice because its collection is changing.
    ''' </summary>
    Private Sub attach_LabTestPreloggeds(ByVal entity As LabTestPrelogged)
        Me.SendPropertyChanging
        ' Sets the child's parent reference to this row. The child's setter then copies this row's
        ' LabTestPreloggedID into the child's ParentLabTestPreloggedID.
        entity.LabTestPrelogged = Me
    End Sub
    
    ''' <summary>
    ''' Runs when a child row leaves LabTestPreloggeds. The child is released from this row rather
    ''' than deleted by this code.
    ''' </summary>
    Private Sub detach_LabTestPreloggeds(ByVal entity As LabTestPrelogged)
        Me.SendPropertyChanging
        ' Clears the child's parent reference. Through the setter this also empties the child's
        ' ParentLabTestPreloggedID, so the child is saved with a NULL parent unless it is
        ' re-parented first.
        entity.LabTestPrelogged = Nothing
    End Sub
    
    ''' <summary>
    ''' Runs when a RecommendationSoilMate is added to this row's collection. It raises this row's
    ''' changing notice before linking the child.
    ''' </summary>
    Private Sub attach_RecommendationSoilMates(ByVal entity As RecommendationSoilMate)
        Me.SendPropertyChanging
        ' Points the added RecommendationSoilMate's LabTestPrelogged reference at this row.
        entity.LabTestPrelogged = Me
    End Sub
    
    ''' <summary>
    ''' Runs when a RecommendationSoilMate is removed from this row's collection.
    ''' </summary>
    Private Sub detach_RecommendationSoilMates(ByVal entity As RecommendationSoilMate)
        Me.SendPropertyChanging
        ' Clears the removed RecommendationSoilMate's reference to this row.
        entity.LabTestPrelogged = Nothing
    End Sub
End Class
