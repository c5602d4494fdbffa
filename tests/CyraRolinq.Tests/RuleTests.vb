Imports System.Data.Linq
Imports Xunit

''' <summary>
''' The rules the jobs rest on: optimistic concurrency on UpdateVer, and keys locked once their
''' reference is loaded or assigned.
''' </summary>
Public Class RuleTests
    Inherits DatabaseTest

    <Fact>
    Public Sub AStaleCopyCannotBeUpdatedOrDeleted()
        ' The saved graph is one lab test with one analyte result.
        SaveLabTest()
        ' Both contexts load the same rows before either one changes them, so both hold the same
        ' UpdateVer.
        Using stale As DataContext = Open(), current As DataContext = Open()
            Dim staleTest As LabTest = stale.GetTable(Of LabTest)().Single()
            Dim staleAnalyte As LabTestAnalyte = staleTest.LabTestAnalytes.Single()
            Dim currentTest As LabTest = current.GetTable(Of LabTest)().Single()
            currentTest.ReportRef = "current"
            currentTest.LabTestAnalytes.Single().ResultText = "current"
            ' The current context commits first, so the stored UpdateVer no longer matches the
            ' copies held by stale.
            current.SubmitChanges()

            staleTest.ReportRef = "stale"
            Assert.Throws(Of ChangeConflictException)(Sub() stale.SubmitChanges())
            ' OverwriteCurrentValues reloads staleTest from the file and drops the "stale" edit.
            ' The next submit then carries only the delete.
            stale.Refresh(RefreshMode.OverwriteCurrentValues, staleTest)
            stale.GetTable(Of LabTestAnalyte)().DeleteOnSubmit(staleAnalyte)
            Assert.Throws(Of ChangeConflictException)(Sub() stale.SubmitChanges())
            ' The conflict lists the analyte object, because its loaded UpdateVer is now out of
            ' date.
            Assert.Same(staleAnalyte, stale.ChangeConflicts.Single().Object)
        End Using
        Using db As DataContext = Open()
            Dim found As LabTest = db.GetTable(Of LabTest)().Single()
            ' Neither stale change reached the file.
            Assert.Equal("current", found.ReportRef)
            Assert.Equal("current", found.LabTestAnalytes.Single().ResultText)
        End Using
    End Sub

    <Fact>
    Public Sub AKeyIsLockedOnceItsReferenceIsLoadedOrAssigned()
        Dim saved As LabTest = SaveLabTest()
        Using db As DataContext = Open()
            Dim analyte As LabTestAnalyte = db.GetTable(Of LabTestAnalyte)().Single()
            ' Reading analyte.LabTest loads the reference. From then on the key is locked, so the
            ' assignment throws and LabTestID keeps its value.
            Assert.NotNull(analyte.LabTest)
            Assert.Throws(Of ForeignKeyReferenceAlreadyHasValueException)(Sub() analyte.LabTestID = saved.LabTestID + 1)
            Assert.Equal(saved.LabTestID, analyte.LabTestID)
        End Using
        ' The reference is assigned Nothing, yet that still locks the key, so setting
        ' ParentLabTestPreloggedID throws and the key stays Nothing.
        Dim sample As New LabTestPrelogged With {.LabTestPrelogged = Nothing}
        Assert.Throws(Of ForeignKeyReferenceAlreadyHasValueException)(Sub() sample.ParentLabTestPreloggedID = 3)
        Assert.Null(sample.ParentLabTestPreloggedID)
    End Sub
End Class
