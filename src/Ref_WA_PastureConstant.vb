' Maps each row of dbo.Ref_WA_PastureConstant to an object for LINQ to SQL: an integer key, a
' short text column, two nullable decimals stored at eight decimal places, and a nullable update
' time. Each setter acts only when the new value differs from the stored one. It raises
' PropertyChanging before storing and PropertyChanged after, so a change-tracking DataContext can
' capture the original state first. The class holds no association to other entities.
Imports System
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.Ref_WA_PastureConstant")> _
Public Class Ref_WA_PastureConstant
   Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

   ''' <summary>
   ''' Reused for every PropertyChanging event, because the changing notification here never names
   ''' the property.
   ''' </summary>
   Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

#Region "Private fields for all columns in table/view"
   Private _WA_PastureConstantID As Integer
   Private _Constant As String
   Private _Crit_ColwellPBI As Nullable(Of Decimal)
   Private _Colwell_CapitalRate As Nullable(Of Decimal)
   Private _LastUpdatedDate As Nullable(Of DateTime)

#End Region

#Region "Event declarations"
   Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
   Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
#End Region

#Region "Column Mappings"

   <Column(Storage:="_WA_PastureConstantID", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
   Public Property WA_PastureConstantID() As Integer
      Get
         Return Me._WA_PastureConstantID
      End Get
      Set(ByVal value As Integer)
         ' Assigning the same key raises nothing, and a different key goes through the same
         ' changing/changed pair as any other column, with no further check here.
         If ((Me._WA_PastureConstantID = value) = False) Then
            Me.SendPropertyChanging()
            Me._WA_PastureConstantID = value
            Me.SendPropertyChanged("WA_PastureConstantID")
         End If
      End Set
   End Property

   <Column(Storage:="_Constant", DbType:="VarChar(10)")> _
   Public Property Constant() As String
      Get
         Return Me._Constant
      End Get
      Set(ByVal value As String)
         ' The setter does not enforce the VarChar(10) width, so string length is left to the
         ' database.
         If (String.Equals(Me._Constant, value) = False) Then
            Me.SendPropertyChanging()
            Me._Constant = value
            Me.SendPropertyChanged("Constant")
         End If
      End Set
   End Property

   <Column(Storage:="_Crit_ColwellPBI", DbType:="Decimal(18,8)")> _
   Public Property Crit_ColwellPBI() As Nullable(Of Decimal)
      Get
         Return Me._Crit_ColwellPBI
      End Get
      Set(ByVal value As Nullable(Of Decimal))
         ' Decimal equality ignores trailing zeros, so with 1.5 stored, assigning 1.50 raises no
         ' events, and Nothing compared with Nothing is also equal.
         If (Me._Crit_ColwellPBI.Equals(value) = False) Then
            Me.SendPropertyChanging()
            Me._Crit_ColwellPBI = value
            Me.SendPropertyChanged("Crit_ColwellPBI")
         End If
      End Set
   End Property

   <Column(Storage:="_Colwell_CapitalRate", DbType:="Decimal(18,8)")> _
   Public Property Colwell_CapitalRate() As Nullable(Of Decimal)
      Get
         Return Me._Colwell_CapitalRate
      End Get
      Set(ByVal value As Nullable(Of Decimal))
         If (Me._Colwell_CapitalRate.Equals(value) = False) Then
            Me.SendPropertyChanging()
            Me._Colwell_CapitalRate = value
            Me.SendPropertyChanged("Colwell_CapitalRate")
         End If
      End Set
   End Property

   <Column(Storage:="_LastUpdatedDate", DbType:="DateTime")> _
   Public Property LastUpdatedDate() As Nullable(Of DateTime)
      Get
         Return Me._LastUpdatedDate
      End Get
      Set(ByVal value As Nullable(Of DateTime))
         ' Only a real difference fires the notifications, and nothing in this class sets the
         ' timestamp, so callers must assign it.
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
      ' Skips raising the event when no handler is attached; the method is Overridable so a
      ' subclass can change how changes are announced.
      If Not (Me.PropertyChangingEvent Is Nothing) Then
         RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
      End If
   End Sub

   Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
      ' A new args object carries the name of the changed property, which listeners use to tell
      ' which column moved.
      If Not (Me.PropertyChangedEvent Is Nothing) Then
         RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
      End If
   End Sub

#End Region
End Class
