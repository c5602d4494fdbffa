' Maps one row of dbo.RecommendationWBAcrePasture for LINQ to SQL. The row has an identity key,
' four foreign-key columns, three required decimal settings, a run of nullable decimal values and
' one nullable integer that is not linked to another entity. Each column setter follows the same
' steps: compare with the stored value, raise PropertyChanging, store the value, then raise
' PropertyChanged with the property name, so a change-tracking DataContext only sees real edits.
' Four association properties keep related rows in EntityRef fields. Assigning one of them moves
' this object from the old parent's RecommendationWBAcrePastures collection to the new parent's
' and copies the parent's key into the matching ID field. After a reference is loaded or assigned,
' the matching ID setter throws on any new value, so a relation must be changed through the
' reference and not through its key.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
''' <summary>
''' Each ColumnAttribute below names a Storage field. When LINQ to SQL builds objects from query
''' results, it writes those private fields directly, so materializing a row runs none of the
''' setters, raises no events and does no foreign-key reference checks.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.RecommendationWBAcrePasture")>  _
Public Class RecommendationWBAcrePasture
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared args object with an empty property name serves every PropertyChanging event, so
    ''' no allocation is made per change. A handler therefore cannot learn from these args which
    ''' property is about to change; only the later PropertyChanged carries the name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' Identity primary key, filled in by the database on insert and read back through AutoSync; a
    ''' new, unsaved object holds 0 here.
    ''' </summary>
    Private _RecoBAcrePastureID As Integer
    
    ''' <summary>
    ''' Nullable foreign key; Nothing means no linked RecommendationSoilMate row. The
    ''' RecommendationSoilMate setter keeps it in step with _RecommendationSoilMate.
    ''' </summary>
    Private _RecommendationSoilMateID As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Non-nullable foreign key, so clearing the Ref_WA_PastureComposition reference leaves 0 here
    ''' rather than Nothing.
    ''' </summary>
    Private _WA_PastureCompositionID As Integer
    
    ''' <summary>
    ''' Non-nullable foreign key paired with _Ref_WA_RainfallZone; clearing that reference sets it
    ''' to 0.
    ''' </summary>
    Private _WA_RainfallZoneID As Integer
    
    ''' <summary>
    ''' This field and the next two are the only decimal columns declared NOT NULL, so they always
    ''' hold a value, starting at 0 on a new object.
    ''' </summary>
    Private _StockingRateTarget As Decimal
    
    Private _TargetSoilBuildUpDepth As Decimal
    
    Private _BuildUpDevPeriod As Decimal
    
    ''' <summary>
    ''' From here to _MaintS the decimals are nullable; Nothing is written as SQL NULL and a NULL
    ''' column loads back as Nothing, not 0.
    ''' </summary>
    Private _PColwellTarget As System.Nullable(Of Decimal)
    
    Private _PColwellIncrease As System.Nullable(Of Decimal)
    
    Private _PCapital As System.Nullable(Of Decimal)
    
    Private _PAnnualCapitalRate As System.Nullable(Of Decimal)
    
    Private _PMaintenanceRate As System.Nullable(Of Decimal)
    
    Private _KColwellTarget As System.Nullable(Of Decimal)
    
    Private _KColwellIncrease As System.Nullable(Of Decimal)
    
    Private _KCapital As System.Nullable(Of Decimal)
    
    Private _KAnnualCapitalRate As System.Nullable(Of Decimal)
    
    Private _KMaintenanceRate As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' The three ColwellCritPBI values and the four ColwellCapitalRate values map to Decimal(18,8)
    ''' columns: up to ten digits before the point and eight after. The other decimal columns here
    ''' are Decimal(10,2): eight digits before the point and two after.
    ''' </summary>
    Private _ColwellCritPBI_a As System.Nullable(Of Decimal)
    
    Private _ColwellCritPBI_b As System.Nullable(Of Decimal)
    
    Private _ColwellCritPBI_c As System.Nullable(Of Decimal)
    
    Private _ColwellCapitalRate_a As System.Nullable(Of Decimal)
    
    Private _ColwellCapitalRate_b As System.Nullable(Of Decimal)
    
    Private _ColwellCapitalRate_c As System.Nullable(Of Decimal)
    
    Private _ColwellCapitalRate_d As System.Nullable(Of Decimal)
    
    Private _STarget As System.Nullable(Of Decimal)
    
    Private _PastureMaintP As System.Nullable(Of Decimal)
    
    Private _PastureCritK As System.Nullable(Of Decimal)
    
    Private _PastureTargetS As System.Nullable(Of Decimal)
    
    Private _TextureCritK As System.Nullable(Of Decimal)
    
    Private _TextureCapitalK As System.Nullable(Of Decimal)
    
    Private _TextureMaintK As System.Nullable(Of Decimal)
    
    Private _Rainfall_a As System.Nullable(Of Decimal)
    
    Private _Rainfall_b As System.Nullable(Of Decimal)
    
    Private _MaintS As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' Nullable foreign key paired with _Ref_SoilTexture; Nothing means no soil texture is linked.
    ''' </summary>
    Private _SoilTextureID As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Has no association in this class, so its setter makes no reference check and can be changed
    ''' freely.
    ''' </summary>
    Private _LabTestPreloggedID As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Each EntityRef holds the related row, which the DataContext may load on first access.
    ''' HasLoadedOrAssignedValue reports whether that has happened or a value was assigned. The ID
    ''' setters and association setters both test it.
    ''' </summary>
    Private _RecommendationSoilMate As EntityRef(Of RecommendationSoilMate)
    
    Private _Ref_WA_RainfallZone As EntityRef(Of Ref_WA_RainfallZone)
    
    Private _Ref_WA_PastureComposition As EntityRef(Of Ref_WA_PastureComposition)
    
    Private _Ref_SoilTexture As EntityRef(Of Ref_SoilTexture)
    
    ''' <summary>
    ''' Resets every EntityRef to its default, empty state with nothing loaded or assigned. A new
    ''' object can therefore have its foreign-key IDs set directly without tripping the reference
    ''' checks in those setters.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me._RecommendationSoilMate = CType(Nothing,EntityRef(Of RecommendationSoilMate))
        Me._Ref_WA_RainfallZone = CType(Nothing,EntityRef(Of Ref_WA_RainfallZone))
        Me._Ref_WA_PastureComposition = CType(Nothing,EntityRef(Of Ref_WA_PastureComposition))
        Me._Ref_SoilTexture = CType(Nothing,EntityRef(Of Ref_SoilTexture))
    End Sub
    
    ''' <summary>
    ''' IsDbGenerated keeps this column out of inserts, so the database chooses the value.
    ''' AutoSync.OnInsert copies the generated identity back into _RecoBAcrePastureID after
    ''' SubmitChanges inserts the row.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RecoBAcrePastureID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property RecoBAcrePastureID() As Integer
        Get
            Return Me._RecoBAcrePastureID
        End Get
        Set
            ' Assigning the value already held returns without any event, so the entity is not
            ' reported as modified.
            If ((Me._RecoBAcrePastureID = value)  _
                        = false) Then
                ' The changing event has to come before the write: a change tracker listening to
                ' it can record the object's state before the field is altered. PropertyChanged
                ' follows only after the new value is stored.
                Me.SendPropertyChanging
                Me._RecoBAcrePastureID = value
                Me.SendPropertyChanged("RecoBAcrePastureID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RecommendationSoilMateID", DbType:="Int NULL")>  _
    Public Property RecommendationSoilMateID() As System.Nullable(Of Integer)
        Get
            Return Me._RecommendationSoilMateID
        End Get
        Set
            ' Nullable Equals treats Nothing and Nothing as equal and Nothing and 7 as unequal, so
            ' only a real change reaches the reference check and the events.
            If (Me._RecommendationSoilMateID.Equals(value) = false) Then
                ' Example: on a loaded row with key 7 whose RecommendationSoilMate has been read
                ' or assigned, setting 8 throws ForeignKeyReferenceAlreadyHasValueException, while
                ' setting 7 is caught by the equality test above and does nothing. To move the
                ' row, assign the RecommendationSoilMate property instead.
                If Me._RecommendationSoilMate.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._RecommendationSoilMateID = value
                Me.SendPropertyChanged("RecommendationSoilMateID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WA_PastureCompositionID", DbType:="Int NOT NULL")>  _
    Public Property WA_PastureCompositionID() As Integer
        Get
            Return Me._WA_PastureCompositionID
        End Get
        Set
            If ((Me._WA_PastureCompositionID = value)  _
                        = false) Then
                ' The key cannot drift from a loaded or assigned Ref_WA_PastureComposition; change
                ' the relation through that property, which rewrites this key itself.
                If Me._Ref_WA_PastureComposition.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._WA_PastureCompositionID = value
                Me.SendPropertyChanged("WA_PastureCompositionID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WA_RainfallZoneID", DbType:="Int NOT NULL")>  _
    Public Property WA_RainfallZoneID() As Integer
        Get
            Return Me._WA_RainfallZoneID
        End Get
        Set
            If ((Me._WA_RainfallZoneID = value)  _
                        = false) Then
                ' Same guard as for the pasture composition key: once Ref_WA_RainfallZone is
                ' loaded or assigned, only that property may change WA_RainfallZoneID.
                If Me._Ref_WA_RainfallZone.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._WA_RainfallZoneID = value
                Me.SendPropertyChanged("WA_RainfallZoneID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_StockingRateTarget", DbType:="Decimal(10,2) NOT NULL")>  _
    Public Property StockingRateTarget() As Decimal
        Get
            Return Me._StockingRateTarget
        End Get
        Set
            ' Plain value comparison is enough for non-nullable decimals; note that decimal
            ' equality ignores trailing zeros, so replacing 2.5 with 2.50 raises no events.
            If ((Me._StockingRateTarget = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._StockingRateTarget = value
                Me.SendPropertyChanged("StockingRateTarget")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TargetSoilBuildUpDepth", DbType:="Decimal(10,2) NOT NULL")>  _
    Public Property TargetSoilBuildUpDepth() As Decimal
        Get
            Return Me._TargetSoilBuildUpDepth
        End Get
        Set
            If ((Me._TargetSoilBuildUpDepth = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._TargetSoilBuildUpDepth = value
                Me.SendPropertyChanged("TargetSoilBuildUpDepth")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BuildUpDevPeriod", DbType:="Decimal(10,2) NOT NULL")>  _
    Public Property BuildUpDevPeriod() As Decimal
        Get
            Return Me._BuildUpDevPeriod
        End Get
        Set
            If ((Me._BuildUpDevPeriod = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._BuildUpDevPeriod = value
                Me.SendPropertyChanged("BuildUpDevPeriod")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PColwellTarget", DbType:="Decimal(10,2)")>  _
    Public Property PColwellTarget() As System.Nullable(Of Decimal)
        Get
            Return Me._PColwellTarget
        End Get
        Set
            ' Nullable Equals compares both presence and value: Nothing to 0 counts as a change,
            ' and so does 1.5 to Nothing.
            If (Me._PColwellTarget.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PColwellTarget = value
                Me.SendPropertyChanged("PColwellTarget")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PColwellIncrease", DbType:="Decimal(10,2)")>  _
    Public Property PColwellIncrease() As System.Nullable(Of Decimal)
        Get
            Return Me._PColwellIncrease
        End Get
        Set
            If (Me._PColwellIncrease.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PColwellIncrease = value
                Me.SendPropertyChanged("PColwellIncrease")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PCapital", DbType:="Decimal(10,2)")>  _
    Public Property PCapital() As System.Nullable(Of Decimal)
        Get
            Return Me._PCapital
        End Get
        Set
            If (Me._PCapital.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PCapital = value
                Me.SendPropertyChanged("PCapital")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PAnnualCapitalRate", DbType:="Decimal(10,2)")>  _
    Public Property PAnnualCapitalRate() As System.Nullable(Of Decimal)
        Get
            Return Me._PAnnualCapitalRate
        End Get
        Set
            If (Me._PAnnualCapitalRate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PAnnualCapitalRate = value
                Me.SendPropertyChanged("PAnnualCapitalRate")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PMaintenanceRate", DbType:="Decimal(10,2)")>  _
    Public Property PMaintenanceRate() As System.Nullable(Of Decimal)
        Get
            Return Me._PMaintenanceRate
        End Get
        Set
            If (Me._PMaintenanceRate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PMaintenanceRate = value
                Me.SendPropertyChanged("PMaintenanceRate")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KColwellTarget", DbType:="Decimal(10,2)")>  _
    Public Property KColwellTarget() As System.Nullable(Of Decimal)
        Get
            Return Me._KColwellTarget
        End Get
        Set
            If (Me._KColwellTarget.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._KColwellTarget = value
                Me.SendPropertyChanged("KColwellTarget")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KColwellIncrease", DbType:="Decimal(10,2)")>  _
    Public Property KColwellIncrease() As System.Nullable(Of Decimal)
        Get
            Return Me._KColwellIncrease
        End Get
        Set
            If (Me._KColwellIncrease.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._KColwellIncrease = value
                Me.SendPropertyChanged("KColwellIncrease")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KCapital", DbType:="Decimal(10,2)")>  _
    Public Property KCapital() As System.Nullable(Of Decimal)
        Get
            Return Me._KCapital
        End Get
        Set
            If (Me._KCapital.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._KCapital = value
                Me.SendPropertyChanged("KCapital")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KAnnualCapitalRate", DbType:="Decimal(10,2)")>  _
    Public Property KAnnualCapitalRate() As System.Nullable(Of Decimal)
        Get
            Return Me._KAnnualCapitalRate
        End Get
        Set
            If (Me._KAnnualCapitalRate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._KAnnualCapitalRate = value
                Me.SendPropertyChanged("KAnnualCapitalRate")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_KMaintenanceRate", DbType:="Decimal(10,2)")>  _
    Public Property KMaintenanceRate() As System.Nullable(Of Decimal)
        Get
            Return Me._KMaintenanceRate
        End Get
        Set
            If (Me._KMaintenanceRate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._KMaintenanceRate = value
                Me.SendPropertyChanged("KMaintenanceRate")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The value may carry up to eight decimal places, unlike the two-place columns above.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ColwellCritPBI_a", DbType:="Decimal(18,8)")>  _
    Public Property ColwellCritPBI_a() As System.Nullable(Of Decimal)
        Get
            Return Me._ColwellCritPBI_a
        End Get
        Set
            If (Me._ColwellCritPBI_a.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ColwellCritPBI_a = value
                Me.SendPropertyChanged("ColwellCritPBI_a")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ColwellCritPBI_b", DbType:="Decimal(18,8)")>  _
    Public Property ColwellCritPBI_b() As System.Nullable(Of Decimal)
        Get
            Return Me._ColwellCritPBI_b
        End Get
        Set
            If (Me._ColwellCritPBI_b.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ColwellCritPBI_b = value
                Me.SendPropertyChanged("ColwellCritPBI_b")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ColwellCritPBI_c", DbType:="Decimal(18,8)")>  _
    Public Property ColwellCritPBI_c() As System.Nullable(Of Decimal)
        Get
            Return Me._ColwellCritPBI_c
        End Get
        Set
            If (Me._ColwellCritPBI_c.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ColwellCritPBI_c = value
                Me.SendPropertyChanged("ColwellCritPBI_c")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Like ColwellCritPBI_a, this and the next three ColwellCapitalRate columns use the
    ''' eight-place Decimal(18,8) type.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ColwellCapitalRate_a", DbType:="Decimal(18,8)")>  _
    Public Property ColwellCapitalRate_a() As System.Nullable(Of Decimal)
        Get
            Return Me._ColwellCapitalRate_a
        End Get
        Set
            If (Me._ColwellCapitalRate_a.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ColwellCapitalRate_a = value
                Me.SendPropertyChanged("ColwellCapitalRate_a")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ColwellCapitalRate_b", DbType:="Decimal(18,8)")>  _
    Public Property ColwellCapitalRate_b() As System.Nullable(Of Decimal)
        Get
            Return Me._ColwellCapitalRate_b
        End Get
        Set
            If (Me._ColwellCapitalRate_b.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ColwellCapitalRate_b = value
                Me.SendPropertyChanged("ColwellCapitalRate_b")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ColwellCapitalRate_c", DbType:="Decimal(18,8)")>  _
    Public Property ColwellCapitalRate_c() As System.Nullable(Of Decimal)
        Get
            Return Me._ColwellCapitalRate_c
        End Get
        Set
            If (Me._ColwellCapitalRate_c.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ColwellCapitalRate_c = value
                Me.SendPropertyChanged("ColwellCapitalRate_c")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ColwellCapitalRate_d", DbType:="Decimal(18,8)")>  _
    Public Property ColwellCapitalRate_d() As System.Nullable(Of Decimal)
        Get
            Return Me._ColwellCapitalRate_d
        End Get
        Set
            If (Me._ColwellCapitalRate_d.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ColwellCapitalRate_d = value
                Me.SendPropertyChanged("ColwellCapitalRate_d")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Back to Decimal(10,2) from here through MaintS: at most eight integer digits and two
    ''' fractional digits.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STarget", DbType:="Decimal(10,2)")>  _
    Public Property STarget() As System.Nullable(Of Decimal)
        Get
            Return Me._STarget
        End Get
        Set
            If (Me._STarget.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._STarget = value
                Me.SendPropertyChanged("STarget")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PastureMaintP", DbType:="Decimal(10,2)")>  _
    Public Property PastureMaintP() As System.Nullable(Of Decimal)
        Get
            Return Me._PastureMaintP
        End Get
        Set
            If (Me._PastureMaintP.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PastureMaintP = value
                Me.SendPropertyChanged("PastureMaintP")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PastureCritK", DbType:="Decimal(10,2)")>  _
    Public Property PastureCritK() As System.Nullable(Of Decimal)
        Get
            Return Me._PastureCritK
        End Get
        Set
            If (Me._PastureCritK.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PastureCritK = value
                Me.SendPropertyChanged("PastureCritK")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PastureTargetS", DbType:="Decimal(10,2)")>  _
    Public Property PastureTargetS() As System.Nullable(Of Decimal)
        Get
            Return Me._PastureTargetS
        End Get
        Set
            If (Me._PastureTargetS.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PastureTargetS = value
                Me.SendPropertyChanged("PastureTargetS")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TextureCritK", DbType:="Decimal(10,2)")>  _
    Public Property TextureCritK() As System.Nullable(Of Decimal)
        Get
            Return Me._TextureCritK
        End Get
        Set
            If (Me._TextureCritK.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._TextureCritK = value
                Me.SendPropertyChanged("TextureCritK")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TextureCapitalK", DbType:="Decimal(10,2)")>  _
    Public Property TextureCapitalK() As System.Nullable(Of Decimal)
        Get
            Return Me._TextureCapitalK
        End Get
        Set
            If (Me._TextureCapitalK.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._TextureCapitalK = value
                Me.SendPropertyChanged("TextureCapitalK")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TextureMaintK", DbType:="Decimal(10,2)")>  _
    Public Property TextureMaintK() As System.Nullable(Of Decimal)
        Get
            Return Me._TextureMaintK
        End Get
        Set
            If (Me._TextureMaintK.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._TextureMaintK = value
                Me.SendPropertyChanged("TextureMaintK")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Rainfall_a", DbType:="Decimal(10,2)")>  _
    Public Property Rainfall_a() As System.Nullable(Of Decimal)
        Get
            Return Me._Rainfall_a
        End Get
        Set
            If (Me._Rainfall_a.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Rainfall_a = value
                Me.SendPropertyChanged("Rainfall_a")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Rainfall_b", DbType:="Decimal(10,2)")>  _
    Public Property Rainfall_b() As System.Nullable(Of Decimal)
        Get
            Return Me._Rainfall_b
        End Get
        Set
            If (Me._Rainfall_b.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Rainfall_b = value
                Me.SendPropertyChanged("Rainfall_b")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MaintS", DbType:="Decimal(10,2)")>  _
    Public Property MaintS() As System.Nullable(Of Decimal)
        Get
            Return Me._MaintS
        End Get
        Set
            If (Me._MaintS.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._MaintS = value
                Me.SendPropertyChanged("MaintS")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SoilTextureID", DbType:="Int NULL")>  _
    Public Property SoilTextureID() As System.Nullable(Of Integer)
        Get
            Return Me._SoilTextureID
        End Get
        Set
            If (Me._SoilTextureID.Equals(value) = false) Then
                ' The key cannot be changed while Ref_SoilTexture is loaded or assigned; assign
                ' Ref_SoilTexture instead, which also updates this key.
                If Me._Ref_SoilTexture.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._SoilTextureID = value
                Me.SendPropertyChanged("SoilTextureID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LabTestPreloggedID", DbType:="Int NULL")>  _
    Public Property LabTestPreloggedID() As System.Nullable(Of Integer)
        Get
            Return Me._LabTestPreloggedID
        End Get
        Set
            ' No reference guard here, since this column has no association in this class; the
            ' only check is the change test.
            If (Me._LabTestPreloggedID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._LabTestPreloggedID = value
                Me.SendPropertyChanged("LabTestPreloggedID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' ThisKey and OtherKey both name RecommendationSoilMateID, joining this row's key to the
    ''' parent's key. IsForeignKey marks this side as the one holding the key, so the setter below
    ''' must keep both the key field and the parent's child collection in step.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="RecommendationSoilMate_RecommendationWBAcrePasture", Storage:="_RecommendationSoilMate", ThisKey:="RecommendationSoilMateID", OtherKey:="RecommendationSoilMateID", IsForeignKey:=true)>  _
    Public Property RecommendationSoilMate() As RecommendationSoilMate
        Get
            ' Reading Entity may make the DataContext load the parent on first access when
            ' deferred loading is on; afterwards HasLoadedOrAssignedValue is true and the key
            ' setter refuses other values.
            Return Me._RecommendationSoilMate.Entity
        End Get
        Set
            ' The old parent is captured before anything changes, so it can be detached after the
            ' events start.
            Dim previousValue As RecommendationSoilMate = Me._RecommendationSoilMate.Entity
            ' The body also runs when the values are equal but nothing was loaded or assigned.
            ' Example: on a new object, assigning Nothing compares Nothing with Nothing, which is
            ' equal, but HasLoadedOrAssignedValue is False, so the body still runs, stores Nothing
            ' and clears the key.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._RecommendationSoilMate.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                ' Entity is cleared before this object leaves the old parent's collection. If that
                ' collection calls back into this setter with Nothing, it finds Nothing already
                ' stored and a loaded-or-assigned reference, treats the call as unchanged and
                ' returns, so the detach is not repeated.
                If (Not (previousValue) Is Nothing) Then
                    Me._RecommendationSoilMate.Entity = Nothing
                    previousValue.RecommendationWBAcrePastures.Remove(Me)
                End If
                ' Storing the new parent before joining its collection means a call back from Add
                ' with the same parent matches the stored one and returns at once.
                Me._RecommendationSoilMate.Entity = value
                If (Not (value) Is Nothing) Then
                    value.RecommendationWBAcrePastures.Add(Me)
                    ' The key is written to the backing field, not through the
                    ' RecommendationSoilMateID setter, because that setter throws once the
                    ' reference holds an assigned value. This also means no separate change event
                    ' is raised for RecommendationSoilMateID.
                    Me._RecommendationSoilMateID = value.RecommendationSoilMateID
                Else
                    ' Clearing the reference also clears the nullable key, so the row is saved
                    ' with a NULL RecommendationSoilMateID.
                    Me._RecommendationSoilMateID = CType(Nothing,System.Nullable(Of Integer))
                End If
                ' Only the reference property is named in the changed event; listeners bound to
                ' the ID property are not told its value moved.
                Me.SendPropertyChanged("RecommendationSoilMate")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Joins WA_RainfallZoneID on both sides. The key is non-nullable, so this reference can be
    ''' cleared in memory, but the cleared key becomes 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Ref_WA_RainfallZone_RecommendationWBAcrePasture", Storage:="_Ref_WA_RainfallZone", ThisKey:="WA_RainfallZoneID", OtherKey:="WA_RainfallZoneID", IsForeignKey:=true)>  _
    Public Property Ref_WA_RainfallZone() As Ref_WA_RainfallZone
        Get
            Return Me._Ref_WA_RainfallZone.Entity
        End Get
        Set
            ' Follows the same detach, assign and attach order as the RecommendationSoilMate
            ' setter, for the same call-back reasons.
            Dim previousValue As Ref_WA_RainfallZone = Me._Ref_WA_RainfallZone.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._Ref_WA_RainfallZone.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._Ref_WA_RainfallZone.Entity = Nothing
                    previousValue.RecommendationWBAcrePastures.Remove(Me)
                End If
                Me._Ref_WA_RainfallZone.Entity = value
                If (Not (value) Is Nothing) Then
                    value.RecommendationWBAcrePastures.Add(Me)
                    ' Example: assigning a zone whose WA_RainfallZoneID is 3 sets this row's key
                    ' to 3, and after that the WA_RainfallZoneID setter throws for any value other
                    ' than 3.
                    Me._WA_RainfallZoneID = value.WA_RainfallZoneID
                Else
                    ' The column is NOT NULL, so a cleared reference leaves key 0 instead of NULL;
                    ' saving in that state writes 0.
                    Me._WA_RainfallZoneID = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("Ref_WA_RainfallZone")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Joins WA_PastureCompositionID on both sides; like the rainfall zone, the key is
    ''' non-nullable.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Ref_WA_PastureComposition_RecommendationWBAcrePasture", Storage:="_Ref_WA_PastureComposition", ThisKey:="WA_PastureCompositionID", OtherKey:="WA_PastureCompositionID", IsForeignKey:=true)>  _
    Public Property Ref_WA_PastureComposition() As Ref_WA_PastureComposition
        Get
            Return Me._Ref_WA_PastureComposition.Entity
        End Get
        Set
            ' Same steps as the other association setters: take the old parent, detach from it,
            ' store the new one, attach, then copy or reset the key.
            Dim previousValue As Ref_WA_PastureComposition = Me._Ref_WA_PastureComposition.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._Ref_WA_PastureComposition.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._Ref_WA_PastureComposition.Entity = Nothing
                    previousValue.RecommendationWBAcrePastures.Remove(Me)
                End If
                Me._Ref_WA_PastureComposition.Entity = value
                If (Not (value) Is Nothing) Then
                    value.RecommendationWBAcrePastures.Add(Me)
                    ' The key is copied from the parent as it stands at assignment time; for
                    ' example a composition with WA_PastureCompositionID 12 sets this field to 12.
                    Me._WA_PastureCompositionID = value.WA_PastureCompositionID
                Else
                    ' The non-nullable key drops to 0 when the composition is cleared.
                    Me._WA_PastureCompositionID = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("Ref_WA_PastureComposition")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Joins SoilTextureID on both sides. Because the key is nullable, clearing this reference can
    ''' be saved as NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Ref_SoilTexture_RecommendationWBAcrePasture", Storage:="_Ref_SoilTexture", ThisKey:="SoilTextureID", OtherKey:="SoilTextureID", IsForeignKey:=true)>  _
    Public Property Ref_SoilTexture() As Ref_SoilTexture
        Get
            Return Me._Ref_SoilTexture.Entity
        End Get
        Set
            ' Uses the same detach-before-attach order as the other association setters, so a call
            ' back from the parent collections finds the stored reference already updated.
            Dim previousValue As Ref_SoilTexture = Me._Ref_SoilTexture.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._Ref_SoilTexture.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If (Not (previousValue) Is Nothing) Then
                    Me._Ref_SoilTexture.Entity = Nothing
                    previousValue.RecommendationWBAcrePastures.Remove(Me)
                End If
                Me._Ref_SoilTexture.Entity = value
                If (Not (value) Is Nothing) Then
                    value.RecommendationWBAcrePastures.Add(Me)
                    ' The nullable key takes the parent's SoilTextureID, which may itself be
                    ' Nothing if the parent's key is nullable.
                    Me._SoilTextureID = value.SoilTextureID
                Else
                    ' Clearing the texture sets the key to Nothing, written as NULL on save.
                    Me._SoilTextureID = CType(Nothing,System.Nullable(Of Integer))
                End If
                Me.SendPropertyChanged("Ref_SoilTexture")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Raised before a tracked value changes, with an empty property name, from
    ''' SendPropertyChanging.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    ''' <summary>
    ''' Raised after a value changes, naming the property that changed.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Does nothing when no handler is attached, which avoids building event data for objects
    ''' nobody tracks. Being Overridable, a subclass can change what happens before every setter
    ''' write.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Creates new args for each call so the property name reaches handlers. Like the changing
    ''' method, it is skipped when no handler is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
