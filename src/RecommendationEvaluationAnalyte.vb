' Maps one row of the dbo.RecommendationEvaluationAnalyte table to an object that LINQ to SQL can
' load, track and save. Each column sits in a private field behind a property. The setter compares
' the new value with the old one and, only when they differ, raises PropertyChanging before the
' write and PropertyChanged after it, so a DataContext can record the original state. The foreign
' keys RecommendationEvaluationID and AnalyteID each have an EntityRef partner, and the
' association setters keep the key, the referenced entity and that entity's
' RecommendationEvaluationAnalytes collection in step. The rowversion column UpdateVer is filled
' by the database.
Option Strict On
Option Explicit On

Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' The Table attribute binds the class to the named table, and each Column attribute below binds
''' one property to a column through the private field named in Storage. LINQ to SQL reads and
''' writes those fields directly when it materializes or saves a row, so loading from the database
''' raises none of the change events.
''' </summary>
<Table(Name:="dbo.RecommendationEvaluationAnalyte")> _
Public Class RecommendationEvaluationAnalyte
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' A single instance is shared by every entity and reused for each PropertyChanging event. Its
    ''' empty property name tells listeners that some value is about to change, but not which one,
    ''' and it avoids an allocation on every set.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Holds the identity primary key. It stays 0, the Integer default, until an insert is
    ''' submitted and the database value is copied back.
    ''' </summary>
    Private _RecommendationEvaluationAnalyteID As Integer

    Private _RecommendationEvaluationID As Integer

    Private _AnalyteID As Integer

    Private _AnalyteSourceID As Integer

    Private _EvalModelIOModeID As Integer

    Private _ActualAnalyteStatus As System.Nullable(Of Integer)

    Private _AnalyteResult As System.Nullable(Of Double)

    Private _ActualApplyAmount As System.Nullable(Of Double)

    Private _ActualComment As String

    Private _AdjustedAnalyteStatus As System.Nullable(Of Integer)

    Private _AdjustedApplyAmount As System.Nullable(Of Double)

    Private _AdjustedComment As String

    ''' <summary>
    ''' Holds the row version read from the database. It is Nothing on a new entity until the first
    ''' insert is synchronized back.
    ''' </summary>
    Private _UpdateVer As System.Data.Linq.Binary

    ''' <summary>
    ''' The numbered Actual and Adjusted fields, 2 through 5, are separate nullable columns that
    ''' mirror the unnumbered set. Each has its own property and change notification, and nothing
    ''' here links one number to another.
    ''' </summary>
    Private _ActualAnalyteStatus2 As System.Nullable(Of Integer)

    Private _ActualAnalyteStatus3 As System.Nullable(Of Integer)

    Private _ActualApplyAmount2 As System.Nullable(Of Double)

    Private _ActualApplyAmount3 As System.Nullable(Of Double)

    Private _ActualComment2 As String

    Private _ActualComment3 As String

    Private _AdjustedAnalyteStatus2 As System.Nullable(Of Integer)

    Private _AdjustedAnalyteStatus3 As System.Nullable(Of Integer)

    Private _AdjustedApplyAmount2 As System.Nullable(Of Double)

    Private _AdjustedApplyAmount3 As System.Nullable(Of Double)

    Private _AdjustedComment2 As String

    Private _AdjustedComment3 As String

    Private _ActualAnalyteStatus4 As System.Nullable(Of Integer)

    Private _ActualAnalyteStatus5 As System.Nullable(Of Integer)

    Private _ActualApplyAmount4 As System.Nullable(Of Double)

    Private _ActualApplyAmount5 As System.Nullable(Of Double)

    Private _ActualComment4 As String

    Private _ActualComment5 As String

    ''' <summary>
    ''' These fields, and the properties and notification strings below, begin with a lower-case
    ''' letter. Code that matches property names from PropertyChanged events must use them exactly
    ''' as written.
    ''' </summary>
    Private _adjustedAnalyteStatus4 As System.Nullable(Of Integer)

    Private _adjustedAnalyteStatus5 As System.Nullable(Of Integer)

    Private _adjustedApplyAmount4 As System.Nullable(Of Double)

    Private _adjustedApplyAmount5 As System.Nullable(Of Double)

    Private _adjustedComment4 As String

    Private _adjustedComment5 As String

    Private _DateModified As System.Nullable(Of Date)

    ''' <summary>
    ''' Holds the lazily loaded parent evaluation for RecommendationEvaluationID. Whether it has
    ''' been loaded or assigned decides whether the raw key may still be changed.
    ''' </summary>
    Private _RecommendationEvaluation As EntityRef(Of RecommendationEvaluation)

    Private _Ref_Analyte As EntityRef(Of Ref_Analyte)

    ''' <summary>
    ''' EntityRef is a structure, so CType(Nothing, ...) resets each reference to its default, empty
    ''' state. HasLoadedOrAssignedValue is then False until LINQ to SQL loads the entity or the
    ''' association property is set.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me._RecommendationEvaluation = CType(Nothing, EntityRef(Of RecommendationEvaluation))
        Me._Ref_Analyte = CType(Nothing, EntityRef(Of Ref_Analyte))
    End Sub

    ''' <summary>
    ''' IsDbGenerated means the insert omits this column and the database assigns it.
    ''' AutoSync.OnInsert copies the generated value back into the field after SubmitChanges. For
    ''' example, a new entity reads 0 before the insert and the assigned identity afterwards.
    ''' </summary>
    <Column(Storage:="_RecommendationEvaluationAnalyteID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=UpdateCheck.Never)> _
    Public Property RecommendationEvaluationAnalyteID() As Integer
        Get
            Return Me._RecommendationEvaluationAnalyteID
        End Get
        Set(ByVal value As Integer)
            ' The events fire only on a real change, so assigning the current value leaves the
            ' entity unmodified in the change tracker. For example, setting 5 when the key is
            ' already 5 does nothing.
            If ((Me._RecommendationEvaluationAnalyteID = value) _
                = False) Then
                Me.SendPropertyChanging()
                Me._RecommendationEvaluationAnalyteID = value
                Me.SendPropertyChanged("RecommendationEvaluationAnalyteID")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Not-null foreign key to the parent evaluation. Every Column here uses UpdateCheck.Never, so
    ''' ordinary columns are left out of the concurrency check that LINQ to SQL adds to update and
    ''' delete statements.
    ''' </summary>
    <Column(Storage:="_RecommendationEvaluationID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property RecommendationEvaluationID() As Integer
        Get
            Return Me._RecommendationEvaluationID
        End Get
        Set(ByVal value As Integer)
            If ((Me._RecommendationEvaluationID = value) _
                        = False) Then
                ' Once the parent entity is loaded or assigned, a differing raw key would
                ' contradict it, so the setter throws ForeignKeyReferenceAlreadyHasValueException.
                ' For example, with the parent loaded and the key at 7, setting 7 passes silently
                ' and setting 8 throws. To move the row to another parent, assign the
                ' RecommendationEvaluation property instead.
                If Me._RecommendationEvaluation.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If

                ' PropertyChanging must come before the write so the tracker can snapshot the
                ' original values while the field still holds the old key.
                Me.SendPropertyChanging()
                Me._RecommendationEvaluationID = value
                Me.SendPropertyChanged("RecommendationEvaluationID")
            End If

        End Set
    End Property

    <Column(Storage:="_AnalyteID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property AnalyteID() As Integer
        Get
            Return Me._AnalyteID
        End Get
        Set(ByVal value As Integer)
            If ((Me._AnalyteID = value) _
                        = False) Then
                ' The same guard applies to the analyte key. After Ref_Analyte has been loaded or
                ' assigned, a differing AnalyteID throws, and the association property must be
                ' used instead.
                If Me._Ref_Analyte.HasLoadedOrAssignedValue Then
                    Throw New ForeignKeyReferenceAlreadyHasValueException
                End If

                Me.SendPropertyChanging()
                Me._AnalyteID = value
                Me.SendPropertyChanged("AnalyteID")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Not-null Integer column with no association in this class, so it can be set freely at any
    ''' time.
    ''' </summary>
    <Column(Storage:="_AnalyteSourceID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property AnalyteSourceID() As Integer
        Get
            Return Me._AnalyteSourceID
        End Get
        Set(ByVal value As Integer)
            If ((Me._AnalyteSourceID = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._AnalyteSourceID = value
                Me.SendPropertyChanged("AnalyteSourceID")
            End If

        End Set
    End Property

    <Column(Storage:="_EvalModelIOModeID", DbType:="Int NOT NULL", UpdateCheck:=UpdateCheck.Never)> _
    Public Property EvalModelIOModeID() As Integer
        Get
            Return Me._EvalModelIOModeID
        End Get
        Set(ByVal value As Integer)
            If ((Me._EvalModelIOModeID = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._EvalModelIOModeID = value
                Me.SendPropertyChanged("EvalModelIOModeID")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Nullable(Of Integer).Equals treats two Nothing values as equal but Nothing and 0 as
    ''' different. Clearing a stored 0 to Nothing therefore raises both events and marks the row
    ''' changed.
    ''' </summary>
    <Column(Storage:="_ActualAnalyteStatus", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ActualAnalyteStatus() As System.Nullable(Of Integer)
        Get
            Return Me._ActualAnalyteStatus
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ActualAnalyteStatus.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ActualAnalyteStatus = value
                Me.SendPropertyChanged("ActualAnalyteStatus")
            End If

        End Set
    End Property

    ''' <summary>
    ''' The SQL Float type maps to Double. Nullable(Of Double).Equals delegates to Double.Equals,
    ''' which treats NaN as equal to NaN and 0.0 as equal to -0.0. Replacing either with its
    ''' counterpart raises no events.
    ''' </summary>
    <Column(Storage:="_AnalyteResult", DbType:="Float", UpdateCheck:=UpdateCheck.Never)> _
    Public Property AnalyteResult() As System.Nullable(Of Double)
        Get
            Return Me._AnalyteResult
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._AnalyteResult.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._AnalyteResult = value
                Me.SendPropertyChanged("AnalyteResult")
            End If

        End Set
    End Property

    <Column(Storage:="_ActualApplyAmount", DbType:="Float", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ActualApplyAmount() As System.Nullable(Of Double)
        Get
            Return Me._ActualApplyAmount
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._ActualApplyAmount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ActualApplyAmount = value
                Me.SendPropertyChanged("ActualApplyAmount")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Text column held as a String. The shared String.Equals overload accepts Nothing on either
    ''' side and compares ordinally. Nothing and "" count as different, as do "abc" and "ABC", so
    ''' either replacement raises the events.
    ''' </summary>
    <Column(Storage:="_ActualComment", DbType:="Text", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ActualComment() As String
        Get
            Return Me._ActualComment
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ActualComment, value) = False) Then
                Me.SendPropertyChanging()
                Me._ActualComment = value
                Me.SendPropertyChanged("ActualComment")
            End If

        End Set
    End Property

    ''' <summary>
    ''' The adjusted status is a separate column from ActualAnalyteStatus. Setting one never touches
    ''' the other.
    ''' </summary>
    <Column(Storage:="_AdjustedAnalyteStatus", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property AdjustedAnalyteStatus() As System.Nullable(Of Integer)
        Get
            Return Me._AdjustedAnalyteStatus
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._AdjustedAnalyteStatus.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._AdjustedAnalyteStatus = value
                Me.SendPropertyChanged("AdjustedAnalyteStatus")
            End If

        End Set
    End Property

    <Column(Storage:="_AdjustedApplyAmount", DbType:="Float", UpdateCheck:=UpdateCheck.Never)> _
    Public Property AdjustedApplyAmount() As System.Nullable(Of Double)
        Get
            Return Me._AdjustedApplyAmount
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._AdjustedApplyAmount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._AdjustedApplyAmount = value
                Me.SendPropertyChanged("AdjustedApplyAmount")
            End If

        End Set
    End Property

    <Column(Storage:="_AdjustedComment", DbType:="Text", UpdateCheck:=UpdateCheck.Never)> _
    Public Property AdjustedComment() As String
        Get
            Return Me._AdjustedComment
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._AdjustedComment, value) = False) Then
                Me.SendPropertyChanging()
                Me._AdjustedComment = value
                Me.SendPropertyChanged("AdjustedComment")
            End If

        End Set
    End Property

    ''' <summary>
    ''' A rowversion column. IsVersion makes LINQ to SQL put this value in the WHERE clause of
    ''' updates and deletes. If another writer has changed the row, no row matches and a change
    ''' conflict is reported. AutoSync.Always re-reads the new version after each insert and update,
    ''' so the field matches the database for the next submit.
    ''' </summary>
    <Column(Storage:="_UpdateVer", AutoSync:=AutoSync.Always, DbType:="rowversion NOT NULL", CanBeNull:=False, IsDbGenerated:=True, IsVersion:=True, UpdateCheck:=UpdateCheck.Never)> _
    Public Property UpdateVer() As System.Data.Linq.Binary
        Get
            Return Me._UpdateVer
        End Get
        Set(ByVal value As System.Data.Linq.Binary)
            ' Object.Equals accepts Nothing on either side before deferring to Binary's own
            ' Equals. A first assignment onto a Nothing field therefore counts as a change.
            If (Object.Equals(Me._UpdateVer, value) = False) Then
                Me.SendPropertyChanging()
                Me._UpdateVer = value
                Me.SendPropertyChanged("UpdateVer")
            End If

        End Set
    End Property

    ''' <summary>
    ''' The status and amount properties from here to the end follow the same Nullable Equals rule
    ''' as ActualAnalyteStatus and AnalyteResult.
    ''' </summary>
    <Column(Storage:="_ActualAnalyteStatus2", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ActualAnalyteStatus2() As System.Nullable(Of Integer)
        Get
            Return Me._ActualAnalyteStatus2
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ActualAnalyteStatus2.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ActualAnalyteStatus2 = value
                Me.SendPropertyChanged("ActualAnalyteStatus2")
            End If

        End Set
    End Property

    <Column(Storage:="_ActualAnalyteStatus3", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ActualAnalyteStatus3() As System.Nullable(Of Integer)
        Get
            Return Me._ActualAnalyteStatus3
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ActualAnalyteStatus3.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ActualAnalyteStatus3 = value
                Me.SendPropertyChanged("ActualAnalyteStatus3")
            End If

        End Set
    End Property

    <Column(Storage:="_ActualApplyAmount2", DbType:="Float", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ActualApplyAmount2() As System.Nullable(Of Double)
        Get
            Return Me._ActualApplyAmount2
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._ActualApplyAmount2.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ActualApplyAmount2 = value
                Me.SendPropertyChanged("ActualApplyAmount2")
            End If

        End Set
    End Property

    <Column(Storage:="_ActualApplyAmount3", DbType:="Float", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ActualApplyAmount3() As System.Nullable(Of Double)
        Get
            Return Me._ActualApplyAmount3
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._ActualApplyAmount3.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ActualApplyAmount3 = value
                Me.SendPropertyChanged("ActualApplyAmount3")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Like ActualComment, this uses ordinal, null-aware String.Equals, so case-only edits and
    ''' Nothing-to-empty edits register as changes. The same holds for the other comment properties
    ''' below.
    ''' </summary>
    <Column(Storage:="_ActualComment2", DbType:="Text", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ActualComment2() As String
        Get
            Return Me._ActualComment2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ActualComment2, value) = False) Then
                Me.SendPropertyChanging()
                Me._ActualComment2 = value
                Me.SendPropertyChanged("ActualComment2")
            End If

        End Set
    End Property

    <Column(Storage:="_ActualComment3", DbType:="Text", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ActualComment3() As String
        Get
            Return Me._ActualComment3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ActualComment3, value) = False) Then
                Me.SendPropertyChanging()
                Me._ActualComment3 = value
                Me.SendPropertyChanged("ActualComment3")
            End If

        End Set
    End Property

    <Column(Storage:="_AdjustedAnalyteStatus2", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property AdjustedAnalyteStatus2() As System.Nullable(Of Integer)
        Get
            Return Me._AdjustedAnalyteStatus2
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._AdjustedAnalyteStatus2.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._AdjustedAnalyteStatus2 = value
                Me.SendPropertyChanged("AdjustedAnalyteStatus2")
            End If

        End Set
    End Property

    <Column(Storage:="_AdjustedAnalyteStatus3", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property AdjustedAnalyteStatus3() As System.Nullable(Of Integer)
        Get
            Return Me._AdjustedAnalyteStatus3
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._AdjustedAnalyteStatus3.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._AdjustedAnalyteStatus3 = value
                Me.SendPropertyChanged("AdjustedAnalyteStatus3")
            End If

        End Set
    End Property

    <Column(Storage:="_AdjustedApplyAmount2", DbType:="Float", UpdateCheck:=UpdateCheck.Never)> _
    Public Property AdjustedApplyAmount2() As System.Nullable(Of Double)
        Get
            Return Me._AdjustedApplyAmount2
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._AdjustedApplyAmount2.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._AdjustedApplyAmount2 = value
                Me.SendPropertyChanged("AdjustedApplyAmount2")
            End If

        End Set
    End Property

    <Column(Storage:="_AdjustedApplyAmount3", DbType:="Float", UpdateCheck:=UpdateCheck.Never)> _
    Public Property AdjustedApplyAmount3() As System.Nullable(Of Double)
        Get
            Return Me._AdjustedApplyAmount3
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._AdjustedApplyAmount3.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._AdjustedApplyAmount3 = value
                Me.SendPropertyChanged("AdjustedApplyAmount3")
            End If

        End Set
    End Property

    <Column(Storage:="_AdjustedComment2", DbType:="Text", UpdateCheck:=UpdateCheck.Never)> _
    Public Property AdjustedComment2() As String
        Get
            Return Me._AdjustedComment2
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._AdjustedComment2, value) = False) Then
                Me.SendPropertyChanging()
                Me._AdjustedComment2 = value
                Me.SendPropertyChanged("AdjustedComment2")
            End If

        End Set
    End Property

    <Column(Storage:="_AdjustedComment3", DbType:="Text", UpdateCheck:=UpdateCheck.Never)> _
    Public Property AdjustedComment3() As String
        Get
            Return Me._AdjustedComment3
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._AdjustedComment3, value) = False) Then
                Me.SendPropertyChanging()
                Me._AdjustedComment3 = value
                Me.SendPropertyChanged("AdjustedComment3")
            End If

        End Set
    End Property

    <Column(Storage:="_ActualAnalyteStatus4", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ActualAnalyteStatus4() As System.Nullable(Of Integer)
        Get
            Return Me._ActualAnalyteStatus4
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ActualAnalyteStatus4.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ActualAnalyteStatus4 = value
                Me.SendPropertyChanged("ActualAnalyteStatus4")
            End If

        End Set
    End Property

    <Column(Storage:="_ActualAnalyteStatus5", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ActualAnalyteStatus5() As System.Nullable(Of Integer)
        Get
            Return Me._ActualAnalyteStatus5
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ActualAnalyteStatus5.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ActualAnalyteStatus5 = value
                Me.SendPropertyChanged("ActualAnalyteStatus5")
            End If

        End Set
    End Property

    <Column(Storage:="_ActualApplyAmount4", DbType:="Float", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ActualApplyAmount4() As System.Nullable(Of Double)
        Get
            Return Me._ActualApplyAmount4
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._ActualApplyAmount4.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ActualApplyAmount4 = value
                Me.SendPropertyChanged("ActualApplyAmount4")
            End If

        End Set
    End Property

    <Column(Storage:="_ActualApplyAmount5", DbType:="Float", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ActualApplyAmount5() As System.Nullable(Of Double)
        Get
            Return Me._ActualApplyAmount5
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._ActualApplyAmount5.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ActualApplyAmount5 = value
                Me.SendPropertyChanged("ActualApplyAmount5")
            End If

        End Set
    End Property

    <Column(Storage:="_ActualComment4", DbType:="Text", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ActualComment4() As String
        Get
            Return Me._ActualComment4
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ActualComment4, value) = False) Then
                Me.SendPropertyChanging()
                Me._ActualComment4 = value
                Me.SendPropertyChanged("ActualComment4")
            End If

        End Set
    End Property

    <Column(Storage:="_ActualComment5", DbType:="Text", UpdateCheck:=UpdateCheck.Never)> _
    Public Property ActualComment5() As String
        Get
            Return Me._ActualComment5
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ActualComment5, value) = False) Then
                Me.SendPropertyChanging()
                Me._ActualComment5 = value
                Me.SendPropertyChanged("ActualComment5")
            End If

        End Set
    End Property

    ''' <summary>
    ''' The property name passed to SendPropertyChanged keeps the lower-case initial, matching the
    ''' property itself.
    ''' </summary>
    <Column(Storage:="_adjustedAnalyteStatus4", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property adjustedAnalyteStatus4() As System.Nullable(Of Integer)
        Get
            Return Me._adjustedAnalyteStatus4
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._adjustedAnalyteStatus4.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._adjustedAnalyteStatus4 = value
                Me.SendPropertyChanged("adjustedAnalyteStatus4")
            End If

        End Set
    End Property

    <Column(Storage:="_adjustedAnalyteStatus5", DbType:="Int", UpdateCheck:=UpdateCheck.Never)> _
    Public Property adjustedAnalyteStatus5() As System.Nullable(Of Integer)
        Get
            Return Me._adjustedAnalyteStatus5
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._adjustedAnalyteStatus5.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._adjustedAnalyteStatus5 = value
                Me.SendPropertyChanged("adjustedAnalyteStatus5")
            End If

        End Set
    End Property

    <Column(Storage:="_adjustedApplyAmount4", DbType:="Float", UpdateCheck:=UpdateCheck.Never)> _
    Public Property adjustedApplyAmount4() As System.Nullable(Of Double)
        Get
            Return Me._adjustedApplyAmount4
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._adjustedApplyAmount4.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._adjustedApplyAmount4 = value
                Me.SendPropertyChanged("adjustedApplyAmount4")
            End If

        End Set
    End Property

    <Column(Storage:="_adjustedApplyAmount5", DbType:="Float", UpdateCheck:=UpdateCheck.Never)> _
    Public Property adjustedApplyAmount5() As System.Nullable(Of Double)
        Get
            Return Me._adjustedApplyAmount5
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._adjustedApplyAmount5.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._adjustedApplyAmount5 = value
                Me.SendPropertyChanged("adjustedApplyAmount5")
            End If

        End Set
    End Property

    <Column(Storage:="_adjustedComment4", DbType:="Text", UpdateCheck:=UpdateCheck.Never)> _
    Public Property adjustedComment4() As String
        Get
            Return Me._adjustedComment4
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._adjustedComment4, value) = False) Then
                Me.SendPropertyChanging()
                Me._adjustedComment4 = value
                Me.SendPropertyChanged("adjustedComment4")
            End If

        End Set
    End Property

    <Column(Storage:="_adjustedComment5", DbType:="Text", UpdateCheck:=UpdateCheck.Never)> _
    Public Property adjustedComment5() As String
        Get
            Return Me._adjustedComment5
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._adjustedComment5, value) = False) Then
                Me.SendPropertyChanging()
                Me._adjustedComment5 = value
                Me.SendPropertyChanged("adjustedComment5")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Nullable(Of Date).Equals relies on Date.Equals, which compares ticks only and ignores Kind.
    ''' Assigning the same instant with a different Kind raises no events and is not saved as a
    ''' change.
    ''' </summary>
    <Column(Storage:="_DateModified", DbType:="DateTime", UpdateCheck:=UpdateCheck.Never)> _
    Public Property DateModified() As System.Nullable(Of Date)
        Get
            Return Me._DateModified
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._DateModified.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._DateModified = value
                Me.SendPropertyChanged("DateModified")
            End If

        End Set
    End Property

    ''' <summary>
    ''' IsForeignKey marks this entity as the child side. ThisKey and OtherKey pair the local
    ''' RecommendationEvaluationID with the parent's key, and the parent exposes the reverse
    ''' RecommendationEvaluationAnalytes collection that this setter maintains.
    ''' </summary>
    <Association(Name:="RecommendationEvaluation_RecommendationEvaluationAnalyte", Storage:="_RecommendationEvaluation", ThisKey:="RecommendationEvaluationID", OtherKey:="RecommendationEvaluationID", IsForeignKey:=True)> _
    Public Property RecommendationEvaluation() As RecommendationEvaluation
        Get
            Return Me._RecommendationEvaluation.Entity
        End Get
        Set(ByVal value As RecommendationEvaluation)
            Dim previousValue As RecommendationEvaluation = Me._RecommendationEvaluation.Entity
            ' The OrElse branch lets a first assignment proceed even when it equals the current
            ' empty value. For example, setting Nothing on a never-loaded reference still marks
            ' the reference as assigned. After that, the RecommendationEvaluationID setter rejects
            ' any differing key.
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._RecommendationEvaluation.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' The old parent is cleared from the EntityRef before this row is removed from its
                ' collection. If that removal sets this property again, the re-entrant call sees
                ' Nothing on both sides with the reference assigned and returns without looping.
                If (Not (previousValue) Is Nothing) Then
                    Me._RecommendationEvaluation.Entity = Nothing
                    previousValue.RecommendationEvaluationAnalytes.Remove(Me)
                End If

                Me._RecommendationEvaluation.Entity = value
                If (Not (value) Is Nothing) Then
                    ' The key is copied into the private field, not through the
                    ' RecommendationEvaluationID property. That setter would throw here, because
                    ' the reference now counts as assigned, and it would also raise a second pair
                    ' of events.
                    value.RecommendationEvaluationAnalytes.Add(Me)
                    Me._RecommendationEvaluationID = value.RecommendationEvaluationID
                Else
                    ' CType(Nothing, Integer) is 0. Detaching a parent whose key was 12 therefore
                    ' leaves RecommendationEvaluationID at 0 rather than unset.
                    Me._RecommendationEvaluationID = CType(Nothing, Integer)
                End If

                ' Only the association name is announced, even though the key field changed too.
                ' Listeners bound to RecommendationEvaluationID get no notification of its new
                ' value.
                Me.SendPropertyChanged("RecommendationEvaluation")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Same pattern for the analyte reference. The setter updates the EntityRef and both sides'
    ''' collections, then writes AnalyteID directly so the key stays consistent with the referenced
    ''' Ref_Analyte.
    ''' </summary>
    <Association(Name:="Ref_Analyte_RecommendationEvaluationAnalyte", Storage:="_Ref_Analyte", ThisKey:="AnalyteID", OtherKey:="AnalyteID", IsForeignKey:=True)> _
    Public Property Ref_Analyte() As Ref_Analyte
        Get
            Return Me._Ref_Analyte.Entity
        End Get
        Set(ByVal value As Ref_Analyte)
            Dim previousValue As Ref_Analyte = Me._Ref_Analyte.Entity
            If ((Object.Equals(previousValue, value) = False) _
                        OrElse (Me._Ref_Analyte.HasLoadedOrAssignedValue = False)) Then
                Me.SendPropertyChanging()
                ' Clearing the EntityRef before removing this row from the old analyte's
                ' collection stops a re-entrant set from detaching twice.
                If (Not (previousValue) Is Nothing) Then
                    Me._Ref_Analyte.Entity = Nothing
                    previousValue.RecommendationEvaluationAnalytes.Remove(Me)
                End If

                Me._Ref_Analyte.Entity = value
                If (Not (value) Is Nothing) Then
                    value.RecommendationEvaluationAnalytes.Add(Me)
                    Me._AnalyteID = value.AnalyteID
                Else
                    ' A Nothing analyte leaves AnalyteID at 0, the Integer default.
                    Me._AnalyteID = CType(Nothing, Integer)
                End If

                Me.SendPropertyChanged("Ref_Analyte")
            End If

        End Set
    End Property

    ''' <summary>
    ''' The DataContext subscribes to this event and uses it as the cue to copy original values
    ''' before any modification.
    ''' </summary>
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' PropertyChangingEvent is the backing delegate that Visual Basic creates for the event; it is
    ''' Nothing when no handler is attached. Every raise passes the shared empty-name arguments. The
    ''' method is Overridable, so a subclass can intercept every change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Unlike PropertyChanging, each call allocates new event arguments carrying the exact property
    ''' name the setter supplied. Setters call this only after the field holds the new value, so
    ''' handlers read the updated state.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If

    End Sub

End Class
