' Two LINQ to SQL entity classes map rows of dbo.RecommendationBlend and
' dbo.RecommendationBlendActual, and each row belongs to one Recommendation through
' RecommendationID. Every column setter compares the new value with the stored one and, only on a
' difference, raises PropertyChanging before the write and PropertyChanged after it, which is how
' a DataContext change tracker learns which rows to update. The Recommendation association setter
' keeps both ends consistent by detaching the row from the old parent's collection, attaching it
' to the new one and copying the parent's key. Once the parent reference has been loaded or
' assigned, change the parent through Recommendation, because writing RecommendationID directly
' then throws.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Collections.Generic
Imports System.ComponentModel

''' <summary>
''' One row of dbo.RecommendationBlend, tied to its parent Recommendation through the
''' RecommendationBlends collection on that parent.
''' </summary>
<Table(Name:="dbo.RecommendationBlend")>  _
Public Class RecommendationBlend
    Inherits Object
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    ''' <summary>
    ''' PropertyChanging is always raised with an empty property name, so a single shared instance
    ''' is reused instead of allocating one per change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _RecommendationBlendID As Integer
    
    Private _RecommendationID As Integer
    
    Private _FPDBlendID As System.Nullable(Of Integer)
    
    Private _OtherBlendID As System.Nullable(Of Integer)
    
    Private _ApplicationCommentID As Integer
    
    Private _TimingCommentID As Integer
    
    Private _FPDApplicationTypeID As Integer
    
    Private _Sequence As Integer
    
    Private _UpdateVer As Binary
    
    Private _Sugar_CropCycleID As System.Nullable(Of Integer)
    
    Private _Cost As System.Nullable(Of Decimal)
    
    Private _CostUnit As String
    
    Private _DateModified As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Parent reference; its HasLoadedOrAssignedValue flag decides whether RecommendationID may
    ''' still be written directly.
    ''' </summary>
    Private _Recommendation As EntityRef(Of Recommendation)
    
    #Region "Extensibility Method Definitions"
    #End Region
    
    Public Sub New()
        MyBase.New
        ' A fresh EntityRef starts with no loaded or assigned value, so RecommendationID can be
        ' set freely until a parent is attached or loaded.
        Me._Recommendation = New EntityRef(Of Recommendation)
    End Sub
    
    ''' <summary>
    ''' Identity key produced by the database; AutoSync OnInsert reads the generated number back
    ''' into this property after the insert, so a new object holds 0 until then.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RecommendationBlendID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property RecommendationBlendID() As Integer
        Get
            Return Me._RecommendationBlendID
        End Get
        Set
            If ((Me._RecommendationBlendID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._RecommendationBlendID = value
                Me.SendPropertyChanged("RecommendationBlendID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' UpdateCheck Never on this and the other plain columns keeps them out of the update's WHERE
    ''' clause, leaving UpdateVer as the only concurrency check.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RecommendationID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property RecommendationID() As Integer
        Get
            Return Me._RecommendationID
        End Get
        Set
            If ((Me._RecommendationID = value)  _
                        = false) Then
                ' The key and the loaded parent must agree, so once a parent is present the key
                ' can only change through Recommendation, which copies the parent's key; for
                ' example setting 7 after a parent with key 5 was loaded throws here.
                If Me._Recommendation.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._RecommendationID = value
                Me.SendPropertyChanged("RecommendationID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FPDBlendID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property FPDBlendID() As System.Nullable(Of Integer)
        Get
            Return Me._FPDBlendID
        End Get
        Set
            ' Nullable Equals treats two Nothing values as equal, so Nothing to Nothing raises no
            ' events while Nothing to 5 raises both.
            If (Me._FPDBlendID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._FPDBlendID = value
                Me.SendPropertyChanged("FPDBlendID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OtherBlendID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property OtherBlendID() As System.Nullable(Of Integer)
        Get
            Return Me._OtherBlendID
        End Get
        Set
            If (Me._OtherBlendID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._OtherBlendID = value
                Me.SendPropertyChanged("OtherBlendID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ApplicationCommentID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ApplicationCommentID() As Integer
        Get
            Return Me._ApplicationCommentID
        End Get
        Set
            If ((Me._ApplicationCommentID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ApplicationCommentID = value
                Me.SendPropertyChanged("ApplicationCommentID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TimingCommentID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property TimingCommentID() As Integer
        Get
            Return Me._TimingCommentID
        End Get
        Set
            If ((Me._TimingCommentID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._TimingCommentID = value
                Me.SendPropertyChanged("TimingCommentID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FPDApplicationTypeID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property FPDApplicationTypeID() As Integer
        Get
            Return Me._FPDApplicationTypeID
        End Get
        Set
            If ((Me._FPDApplicationTypeID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._FPDApplicationTypeID = value
                Me.SendPropertyChanged("FPDApplicationTypeID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sequence", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Sequence() As Integer
        Get
            Return Me._Sequence
        End Get
        Set
            ' Stored as given; the setter neither checks nor renumbers Sequence against other rows
            ' of the same Recommendation.
            If ((Me._Sequence = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._Sequence = value
                Me.SendPropertyChanged("Sequence")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Rowversion column the database changes on every write; IsVersion makes LINQ to SQL compare
    ''' it when updating or deleting, and AutoSync Always refreshes it after each insert and update.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UpdateVer", AutoSync:=AutoSync.Always, CanBeNull:=false, DbType:="rowversion NOT NULL", IsDbGenerated:=true, IsVersion:=true, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property UpdateVer() As Binary
        Get
            Return Me._UpdateVer
        End Get
        Set
            ' Object.Equals handles Nothing on either side before deferring to Binary's own
            ' Equals.
            If (Object.Equals(Me._UpdateVer, value) = false) Then
                Me.SendPropertyChanging
                Me._UpdateVer = value
                Me.SendPropertyChanged("UpdateVer")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sugar_CropCycleID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Sugar_CropCycleID() As System.Nullable(Of Integer)
        Get
            Return Me._Sugar_CropCycleID
        End Get
        Set
            If (Me._Sugar_CropCycleID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Sugar_CropCycleID = value
                Me.SendPropertyChanged("Sugar_CropCycleID")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal equality compares numeric value, so changing 1.5 to 1.50 raises no events; the
    ''' column keeps two decimal places.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cost", DbType:="Decimal(18,2)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property Cost() As System.Nullable(Of Decimal)
        Get
            Return Me._Cost
        End Get
        Set
            If (Me._Cost.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Cost = value
                Me.SendPropertyChanged("Cost")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CostUnit", DbType:="VarChar(20)", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property CostUnit() As String
        Get
            Return Me._CostUnit
        End Get
        Set
            ' String.Equals here is ordinal and case-sensitive and accepts Nothing, so "kg" to
            ' "KG" counts as a change while Nothing to Nothing does not.
            If (String.Equals(Me._CostUnit, value) = false) Then
                Me.SendPropertyChanging
                Me._CostUnit = value
                Me.SendPropertyChanged("CostUnit")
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
                Me.SendPropertyChanging
                Me._DateModified = value
                Me.SendPropertyChanged("DateModified")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' IsForeignKey marks this side as the holder of the key: RecommendationID here matches
    ''' RecommendationID on the parent.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Recommendation_RecommendationBlend", Storage:="_Recommendation", ThisKey:="RecommendationID", OtherKey:="RecommendationID", IsForeignKey:=true)>  _
    Public Property Recommendation() As Recommendation
        Get
            Return Me._Recommendation.Entity
        End Get
        Set
            Dim previousValue As Recommendation = Me._Recommendation.Entity
            ' Assigning the same parent again does nothing once the reference is loaded or
            ' assigned; the second test still lets the first assignment through even when the
            ' value equals the empty reference's Nothing.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._Recommendation.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' The reference is cleared before removal from the old parent's collection, so
                    ' anything that runs during Remove already sees this row as detached.
                    Me._Recommendation.Entity = Nothing
                    previousValue.RecommendationBlends.Remove(Me)
                End If
                Me._Recommendation.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    ' Joins the new parent's collection and copies its key, so parent, collection
                    ' and RecommendationID stay in step; for example moving the row from parent 5
                    ' to parent 9 leaves RecommendationID at 9.
                    value.RecommendationBlends.Add(Me)
                    Me._RecommendationID = value.RecommendationID
                Else
                    ' Without a parent the key falls back to 0, the Integer default, because the
                    ' column is not nullable.
                    Me._RecommendationID = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("Recommendation")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Called before every field write so listeners can capture the object's state before it
    ''' changes.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Raised after the write with the property's name, so bound listeners know which value to
    ''' reread.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' One row of dbo.RecommendationBlendActual, with the same key, blend, comment, type, sequence and
''' version columns as RecommendationBlend but without Sugar_CropCycleID, Cost, CostUnit or
''' DateModified; it joins its parent through the RecommendationBlendActuals collection.
''' </summary>
<Table(Name:="dbo.RecommendationBlendActual")>  _
Public Class RecommendationBlendActual
    Inherits Object
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    ''' <summary>
    ''' Shared by all instances of this class, since the changing notification never carries a
    ''' property name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    Private _RecommendationBlendActualID As Integer
    
    Private _RecommendationID As Integer
    
    Private _FPDBlendID As System.Nullable(Of Integer)
    
    Private _OtherBlendID As System.Nullable(Of Integer)
    
    Private _ApplicationCommentID As Integer
    
    Private _TimingCommentID As Integer
    
    Private _FPDApplicationTypeID As Integer
    
    Private _Sequence As Integer
    
    Private _UpdateVer As Binary
    
    ''' <summary>
    ''' Parent reference used both to reach the Recommendation and to block direct key writes once
    ''' it is loaded or assigned.
    ''' </summary>
    Private _Recommendation As EntityRef(Of Recommendation)
    
    #Region "Extensibility Method Definitions"
    #End Region
    
    Public Sub New()
        MyBase.New
        ' Starts empty, so RecommendationID stays writable until a parent is attached or loaded.
        Me._Recommendation = New EntityRef(Of Recommendation)
    End Sub
    
    ''' <summary>
    ''' Database identity key, read back after insert by AutoSync OnInsert and therefore 0 on a new
    ''' unsaved object.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RecommendationBlendActualID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property RecommendationBlendActualID() As Integer
        Get
            Return Me._RecommendationBlendActualID
        End Get
        Set
            If ((Me._RecommendationBlendActualID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._RecommendationBlendActualID = value
                Me.SendPropertyChanged("RecommendationBlendActualID")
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
                ' Writing the key while a parent is present would make the key and the reference
                ' disagree, so it throws; move the row through Recommendation instead.
                If Me._Recommendation.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._RecommendationID = value
                Me.SendPropertyChanged("RecommendationID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FPDBlendID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property FPDBlendID() As System.Nullable(Of Integer)
        Get
            Return Me._FPDBlendID
        End Get
        Set
            ' Nullable comparison: equal values, including two Nothing values, skip both
            ' notifications.
            If (Me._FPDBlendID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._FPDBlendID = value
                Me.SendPropertyChanged("FPDBlendID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_OtherBlendID", DbType:="Int", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property OtherBlendID() As System.Nullable(Of Integer)
        Get
            Return Me._OtherBlendID
        End Get
        Set
            If (Me._OtherBlendID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._OtherBlendID = value
                Me.SendPropertyChanged("OtherBlendID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ApplicationCommentID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property ApplicationCommentID() As Integer
        Get
            Return Me._ApplicationCommentID
        End Get
        Set
            If ((Me._ApplicationCommentID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ApplicationCommentID = value
                Me.SendPropertyChanged("ApplicationCommentID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TimingCommentID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property TimingCommentID() As Integer
        Get
            Return Me._TimingCommentID
        End Get
        Set
            If ((Me._TimingCommentID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._TimingCommentID = value
                Me.SendPropertyChanged("TimingCommentID")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FPDApplicationTypeID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)>  _
    Public Property FPDApplicationTypeID() As Integer
        Get
            Return Me._FPDApplicationTypeID
        End Get
        Set
            If ((Me._FPDApplicationTypeID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._FPDApplicationTypeID = value
                Me.SendPropertyChanged("FPDApplicationTypeID")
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
                Me.SendPropertyChanging
                Me._Sequence = value
                Me.SendPropertyChanged("Sequence")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Rowversion column used as the only optimistic concurrency check for this table and refreshed
    ''' from the database after every insert and update.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UpdateVer", AutoSync:=AutoSync.Always, CanBeNull:=false, DbType:="rowversion NOT NULL", IsDbGenerated:=true, IsVersion:=true, UpdateCheck:=UpdateCheck.Never)>  _
    Public Property UpdateVer() As Binary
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
    
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Recommendation_RecommendationBlendActual", Storage:="_Recommendation", ThisKey:="RecommendationID", OtherKey:="RecommendationID", IsForeignKey:=true)>  _
    Public Property Recommendation() As Recommendation
        Get
            Return Me._Recommendation.Entity
        End Get
        Set
            Dim previousValue As Recommendation = Me._Recommendation.Entity
            ' A repeated assignment of the same parent ends here; the first assignment proceeds
            ' because the reference has not yet been loaded or assigned.
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._Recommendation.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    ' Detach first so this row no longer points at the old parent while it is
                    ' removed from that parent's RecommendationBlendActuals.
                    Me._Recommendation.Entity = Nothing
                    previousValue.RecommendationBlendActuals.Remove(Me)
                End If
                Me._Recommendation.Entity = value
                If ((value Is Nothing)  _
                            = false) Then
                    ' Attaches to the new parent's collection and copies its key; for example
                    ' parent 12 gives RecommendationID 12.
                    value.RecommendationBlendActuals.Add(Me)
                    Me._RecommendationID = value.RecommendationID
                Else
                    ' Clearing the parent resets the non-nullable key to 0.
                    Me._RecommendationID = CType(Nothing,Integer)
                End If
                Me.SendPropertyChanged("Recommendation")
            End If
        End Set
    End Property
    
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raised with the shared empty-name arguments before any column or association write.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Raised after the write, naming the property that changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
