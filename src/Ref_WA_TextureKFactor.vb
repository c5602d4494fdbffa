' Maps each row of dbo.Ref_WA_TextureKFactor to an object for LINQ to SQL, holding three required
' decimal factors for one soil texture. The SoilTextureID column and the Ref_SoilTexture reference
' hold the same link in two forms. The key may be set directly only until the referenced entity
' has been loaded or assigned. After that, the reference setter is the one way to change the link,
' and it rewrites the key itself. The reference setter also moves this object from the old
' parent's Ref_WA_TextureKFactors collection to the new parent's.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.Ref_WA_TextureKFactor")> _
Public Class Ref_WA_TextureKFactor
   Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

   Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

#Region "Private fields for all columns in table/view"
   Private _WA_TextureKFactorID As Integer
   Private _SoilTextureID As Integer
   ''' <summary>
   ''' The factor columns are non-nullable decimals, so a new object holds 0 in each until they are
   ''' assigned.
   ''' </summary>
   Private _Crit_K As Decimal
   Private _Capital_K As Decimal
   Private _Maint_K As Decimal
   Private _LastUpdatedDate As DateTime
#End Region

#Region "Private fields for entities this entity has relationships to."
   ''' <summary>
   ''' Starts empty; HasLoadedOrAssignedValue stays False until the related texture is loaded or
   ''' assigned, and both setters below depend on that flag.
   ''' </summary>
   Private _Ref_SoilTexture As EntityRef(Of Ref_SoilTexture) = New EntityRef(Of Ref_SoilTexture)
#End Region

#Region "Event declarations"
   Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
   Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
#End Region

#Region "Column Mappings"

   <Column(Storage:="_WA_TextureKFactorID", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
   Public Property WA_TextureKFactorID() As Integer
      Get
         Return Me._WA_TextureKFactorID
      End Get
      Set(ByVal value As Integer)
         If ((Me._WA_TextureKFactorID = value) = False) Then
            Me.SendPropertyChanging()
            Me._WA_TextureKFactorID = value
            Me.SendPropertyChanged("WA_TextureKFactorID")
         End If
      End Set
   End Property

   <Column(Storage:="_SoilTextureID", DbType:="Int NOT NULL")> _
   Public Property SoilTextureID() As Integer
      Get
         Return Me._SoilTextureID
      End Get
      Set(ByVal value As Integer)
         If ((Me._SoilTextureID = value) = False) Then
            ' Once the reference holds an entity or an explicit Nothing, changing the raw key is
            ' refused. For example, after Ref_SoilTexture is set to texture 4, assigning
            ' SoilTextureID = 7 throws, while assigning 4 raises nothing because the equality test
            ' runs first.
            If Me._Ref_SoilTexture.HasLoadedOrAssignedValue Then
               Throw New ForeignKeyReferenceAlreadyHasValueException()
            End If
            Me.SendPropertyChanging()
            Me._SoilTextureID = value
            Me.SendPropertyChanged("SoilTextureID")
         End If
      End Set
   End Property

   <Column(Storage:="_Crit_K", DbType:="Decimal(10,2) NOT NULL")> _
   Public Property Crit_K() As Decimal
      Get
         Return Me._Crit_K
      End Get
      Set(ByVal value As Decimal)
         If ((Me._Crit_K = value) = False) Then
            Me.SendPropertyChanging()
            Me._Crit_K = value
            Me.SendPropertyChanged("Crit_K")
         End If
      End Set
   End Property

   <Column(Storage:="_Capital_K", DbType:="Decimal(10,2) NOT NULL")> _
   Public Property Capital_K() As Decimal
      Get
         Return Me._Capital_K
      End Get
      Set(ByVal value As Decimal)
         If ((Me._Capital_K = value) = False) Then
            Me.SendPropertyChanging()
            Me._Capital_K = value
            Me.SendPropertyChanged("Capital_K")
         End If
      End Set
   End Property

   <Column(Storage:="_Maint_K", DbType:="Decimal(10,2) NOT NULL")> _
   Public Property Maint_K() As Decimal
      Get
         Return Me._Maint_K
      End Get
      Set(ByVal value As Decimal)
         If ((Me._Maint_K = value) = False) Then
            Me.SendPropertyChanging()
            Me._Maint_K = value
            Me.SendPropertyChanged("Maint_K")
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
   <Association(Name:="Ref_SoilTexture_Ref_WA_TextureKFactor", Storage:="_Ref_SoilTexture", ThisKey:="SoilTextureID", OtherKey:="SoilTextureID", IsForeignKey:=True)> _
   Public Property Ref_SoilTexture() As Ref_SoilTexture
      Get
         Return Me._Ref_SoilTexture.Entity
      End Get
      Set(ByVal value As Ref_SoilTexture)
         Dim previousValue As Ref_SoilTexture = Me._Ref_SoilTexture.Entity
         ' Proceeds when the entity is different, or on any assignment while nothing has been
         ' loaded or assigned yet, so even assigning Nothing to a fresh object marks the reference
         ' as assigned.
         If ((Object.Equals(previousValue, value) = False) _
                     OrElse (Me._Ref_SoilTexture.HasLoadedOrAssignedValue = False)) Then
            Me.SendPropertyChanging()
            ' The reference is cleared before this object is removed from the old parent's
            ' collection, so during that removal this object no longer points at the old parent.
            If (Not (previousValue) Is Nothing) Then
               Me._Ref_SoilTexture.Entity = Nothing
               previousValue.Ref_WA_TextureKFactors.Remove(Me)
            End If
            Me._Ref_SoilTexture.Entity = value
            If (Not (value) Is Nothing) Then
               value.Ref_WA_TextureKFactors.Add(Me)
               ' The key is written to the field directly, bypassing the SoilTextureID setter and
               ' its exception. Moving from texture 2 to texture 5 removes this object from 2's
               ' collection, adds it to 5's, and leaves _SoilTextureID at 5.
               Me._SoilTextureID = value.SoilTextureID
            Else
               ' Assigning Nothing to an Integer field stores 0, so a row whose reference is
               ' cleared carries key 0.
               Me._SoilTextureID = Nothing
            End If
            ' Only the name Ref_SoilTexture is announced; no PropertyChanged is raised for
            ' SoilTextureID, even though its value changed.
            Me.SendPropertyChanged("Ref_SoilTexture")
         End If
      End Set
   End Property

#End Region

#Region "Property Changed Methods"
   Protected Overridable Sub SendPropertyChanging()
      ' Raises nothing while no handler is attached, so setters can call this method at no cost
      ' when nothing is listening.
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
