' Maps each row of dbo.Ref_WA_RainfallZone to an object for LINQ to SQL and exposes, as a child
' collection, the RecommendationWBAcrePasture rows that share its WA_RainfallZoneID. The
' constructor builds that collection with attach and detach callbacks. Adding a child raises
' PropertyChanging on this zone and sets the child's back-reference; removing one raises the same
' event and clears it. Column setters follow the usual order of compare, notify-changing, store
' and notify-changed, so a DataContext can take a snapshot of the original values before an edit.
Imports System
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.Ref_WA_RainfallZone")> _
Public Class Ref_WA_RainfallZone
   Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

   Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

#Region "Private fields for all columns in table/view"
   Private _WA_RainfallZoneID As Integer
   Private _Description As String
   Private _a As Nullable(Of Decimal)
   Private _b As Nullable(Of Decimal)
   Private _Maint_S As Nullable(Of Decimal)
   ''' <summary>
   ''' This field is not nullable, so a new object carries DateTime's default value until a caller
   ''' sets it.
   ''' </summary>
   Private _LastUpdatedDate As DateTime
#End Region

#Region "Private fields for entities this entity has relationships to."
   ''' <summary>
   ''' Created once in the constructor and never replaced; the property setter changes only its
   ''' contents.
   ''' </summary>
   Private _RecommendationWBAcrePastures As EntitySet(Of RecommendationWBAcrePasture)
#End Region

#Region "Event declarations"
   Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
   Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
#End Region

   Public Sub New()
      MyBase.New()
      ' The EntitySet calls attach_ for each entity added and detach_ for each entity removed,
      ' which keeps both sides of the relationship in step.
      Me._RecommendationWBAcrePastures = New EntitySet(Of RecommendationWBAcrePasture)(AddressOf Me.attach_RecommendationWBAcrePastures, AddressOf Me.detach_RecommendationWBAcrePastures)
   End Sub

#Region "Column Mappings"

   <Column(Storage:="_WA_RainfallZoneID", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
   Public Property WA_RainfallZoneID() As Integer
      Get
         Return Me._WA_RainfallZoneID
      End Get
      Set(ByVal value As Integer)
         If ((Me._WA_RainfallZoneID = value) = False) Then
            Me.SendPropertyChanging()
            Me._WA_RainfallZoneID = value
            Me.SendPropertyChanged("WA_RainfallZoneID")
         End If
      End Set
   End Property

   ''' <summary>
   ''' CanBeNull False marks Description as required, but the setter itself does not reject Nothing.
   ''' </summary>
   <Column(Storage:="_Description", CanBeNull:=False, DbType:="VarChar(100) NOT NULL")> _
   Public Property Description() As String
      Get
         Return Me._Description
      End Get
      Set(ByVal value As String)
         If (String.Equals(Me._Description, value) = False) Then
            Me.SendPropertyChanging()
            Me._Description = value
            Me.SendPropertyChanged("Description")
         End If
      End Set
   End Property

   <Column(Storage:="_a", DbType:="Decimal(10,2)")> _
   Public Property a() As Nullable(Of Decimal)
      Get
         Return Me._a
      End Get
      Set(ByVal value As Nullable(Of Decimal))
         ' a and b compare as nullable decimals: going from 2.00 to 2 raises nothing, while going
         ' from Nothing to 0 raises both events.
         If (Me._a.Equals(value) = False) Then
            Me.SendPropertyChanging()
            Me._a = value
            Me.SendPropertyChanged("a")
         End If
      End Set
   End Property

   <Column(Storage:="_b", DbType:="Decimal(10,2)")> _
   Public Property b() As Nullable(Of Decimal)
      Get
         Return Me._b
      End Get
      Set(ByVal value As Nullable(Of Decimal))
         If (Me._b.Equals(value) = False) Then
            Me.SendPropertyChanging()
            Me._b = value
            Me.SendPropertyChanged("b")
         End If
      End Set
   End Property

   <Column(Storage:="_Maint_S", DbType:="Decimal(10,2)")> _
   Public Property Maint_S() As Nullable(Of Decimal)
      Get
         Return Me._Maint_S
      End Get
      Set(ByVal value As Nullable(Of Decimal))
         If (Me._Maint_S.Equals(value) = False) Then
            Me.SendPropertyChanging()
            Me._Maint_S = value
            Me.SendPropertyChanged("Maint_S")
         End If
      End Set
   End Property

   <Column(Storage:="_LastUpdatedDate", DbType:="DateTime NOT NULL")> _
   Public Property LastUpdatedDate() As DateTime
      Get
         Return Me._LastUpdatedDate
      End Get
      Set(ByVal value As DateTime)
         If ((Me._LastUpdatedDate = value) = False) Then
            Me.SendPropertyChanging()
            Me._LastUpdatedDate = value
            Me.SendPropertyChanged("LastUpdatedDate")
         End If
      End Set
   End Property
#End Region

#Region "Foreign Key Table Mappings"
   ''' <summary>
   ''' ThisKey and OtherKey both name WA_RainfallZoneID, so children whose key equals this zone's
   ''' key belong to the set.
   ''' </summary>
   <Association(Name:="Ref_WA_RainfallZone_RecommendationWBAcrePasture", Storage:="_RecommendationWBAcrePastures", ThisKey:="WA_RainfallZoneID", OtherKey:="WA_RainfallZoneID")> _
  Public Property RecommendationWBAcrePastures() As EntitySet(Of RecommendationWBAcrePasture)
      Get
         Return Me._RecommendationWBAcrePastures
      End Get
      Set(ByVal value As EntitySet(Of RecommendationWBAcrePasture))
         ' Assign changes the contents of the existing set instead of swapping the instance, so
         ' the callbacks given in the constructor still apply.
         Me._RecommendationWBAcrePastures.Assign(value)
      End Set
   End Property

#End Region
#Region "Property Changed Methods"
   Protected Overridable Sub SendPropertyChanging()
      If Not (Me.PropertyChangingEvent Is Nothing) Then
         RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
      End If
   End Sub

   Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
      If Not (Me.PropertyChangedEvent Is Nothing) Then
         RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
      End If
   End Sub

#End Region

   Private Sub attach_RecommendationWBAcrePastures(ByVal entity As RecommendationWBAcrePasture)
      ' Raised first, so this zone is marked as changing before the child's reference to it is
      ' set.
      Me.SendPropertyChanging()
      entity.Ref_WA_RainfallZone = Me
   End Sub

   Private Sub detach_RecommendationWBAcrePastures(ByVal entity As RecommendationWBAcrePasture)
      Me.SendPropertyChanging()
      ' Clearing the back-reference leaves the child with no zone once it leaves this set.
      entity.Ref_WA_RainfallZone = Nothing
   End Sub

End Class
