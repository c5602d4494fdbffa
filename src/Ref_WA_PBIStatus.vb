' Maps each row of dbo.Ref_WA_PBIStatus to an object for LINQ to SQL, with one property per column
' and WA_PBIStatusID as the primary key. Every setter follows the same order: compare with the
' stored value, raise PropertyChanging, store, then raise PropertyChanged with the property's
' name. That order lets a listening DataContext record the old values before they are overwritten,
' and an assignment of an unchanged value raises nothing.
Imports System
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.Ref_WA_PBIStatus")> _
Public Class Ref_WA_PBIStatus
   Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

   ''' <summary>
   ''' One shared args instance serves every PropertyChanging event and carries an empty property
   ''' name, so listeners learn only that some column of this object is about to change.
   ''' </summary>
   Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

#Region "Private fields for all columns in table/view"
   Private _WA_PBIStatusID As Integer
   Private _PBI As Nullable(Of Integer)
   Private _Status As String
   Private _LastUpdatedDate As Nullable(Of DateTime)

#End Region

#Region "Event declarations"
   Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
   Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
#End Region

#Region "Column Mappings"

   <Column(Storage:="_WA_PBIStatusID", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
   Public Property WA_PBIStatusID() As Integer
      Get
         Return Me._WA_PBIStatusID
      End Get
      Set(ByVal value As Integer)
         If ((Me._WA_PBIStatusID = value) = False) Then
            Me.SendPropertyChanging()
            Me._WA_PBIStatusID = value
            Me.SendPropertyChanged("WA_PBIStatusID")
         End If
      End Set
   End Property

   <Column(Storage:="_PBI", DbType:="Int")> _
   Public Property PBI() As Nullable(Of Integer)
      Get
         Return Me._PBI
      End Get
      Set(ByVal value As Nullable(Of Integer))
         ' Nullable Equals treats two Nothing values as equal, so going from Nothing to Nothing
         ' raises no events, while going from Nothing to 0 does.
         If (Me._PBI.Equals(value) = False) Then
            Me.SendPropertyChanging()
            Me._PBI = value
            Me.SendPropertyChanged("PBI")
         End If
      End Set
   End Property

   <Column(Storage:="_Status", DbType:="VarChar(50)")> _
   Public Property Status() As String
      Get
         Return Me._Status
      End Get
      Set(ByVal value As String)
         ' Shared String.Equals accepts Nothing on either side and compares ordinally, so a change
         ' of case such as "Open" to "open" counts as a change.
         If (String.Equals(Me._Status, value) = False) Then
            Me.SendPropertyChanging()
            Me._Status = value
            Me.SendPropertyChanged("Status")
         End If
      End Set
   End Property

   <Column(Storage:="_LastUpdatedDate", DbType:="DateTime")> _
   Public Property LastUpdatedDate() As Nullable(Of DateTime)
      Get
         Return Me._LastUpdatedDate
      End Get
      Set(ByVal value As Nullable(Of DateTime))
         If (Me._LastUpdatedDate.Equals(value) = False) Then
            Me.SendPropertyChanging()
            Me._LastUpdatedDate = value
            Me.SendPropertyChanged("LastUpdatedDate")
         End If
      End Set
   End Property
#End Region

#Region "Foreign Key Table Mappings"
#End Region
#Region "Property Changed Methods"
   Protected Overridable Sub SendPropertyChanging()
      ' The event's backing field is Nothing while no handler is attached, and in that case
      ' nothing is raised.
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
End Class
