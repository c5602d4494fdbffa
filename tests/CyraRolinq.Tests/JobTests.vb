Imports System.Data.Linq
Imports System.IO
Imports Xunit

Public Class JobTests
    Implements IDisposable

    Private ReadOnly _file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".db")

    Private Function Open() As DataContext
        Dim db As New DataContext(New SqlServer.StandInConnection(_file))
        db.Log = Console.Out
        Return db
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(_file)
    End Sub

    Private Shared Function NewAnalyte(id As Integer) As Ref_Analyte
        Return New Ref_Analyte With {.AnalyteID = id, .Description = "Analyte " & id, .AbbrName = "A" & id, .UpdateVer = New Binary({0, 0, 0, 0, 0, 0, 0, 1})}
    End Function

    Private Shared Function NewLabTest() As LabTest
        Return New LabTest With {.ReportRef = "R1", .SampleBagRef = "B1", .SampleDate = New Date(2026, 3, 1), .UniqueRefLocal = Guid.NewGuid(), .DateCreated = New Date(2026, 3, 2), .DateModified = New Date(2026, 3, 2)}
    End Function

    <Fact>
    Public Sub LabTestResults()
        Dim labTest As LabTest = NewLabTest()
        Using db As DataContext = Open()
            Dim nitrogen As Ref_Analyte = NewAnalyte(1), phosphorus As Ref_Analyte = NewAnalyte(2)
            labTest.LabTestAnalytes.Add(New LabTestAnalyte With {.Ref_Analyte = nitrogen, .ResultValue = 12.5, .DateCreated = Date.Today, .DateModified = Date.Today})
            labTest.LabTestAnalytes.Add(New LabTestAnalyte With {.Ref_Analyte = phosphorus, .ResultText = "trace", .DateCreated = Date.Today, .DateModified = Date.Today})
            db.GetTable(Of LabTest)().InsertOnSubmit(labTest)
            db.SubmitChanges()
        End Using
        Assert.NotEqual(0, labTest.LabTestID)
        Assert.NotNull(labTest.UpdateVer)
        Using db As DataContext = Open()
            Dim found As LabTest = db.GetTable(Of LabTest)().Single(Function(t) t.LabTestID = labTest.LabTestID)
            Assert.Equal(labTest.UpdateVer, found.UpdateVer)
            Dim analytes = found.LabTestAnalytes.OrderBy(Function(a) a.AnalyteID).ToList()
            Assert.Equal({1, 2}, analytes.Select(Function(a) a.Ref_Analyte.AnalyteID))
            Assert.Equal(12.5, analytes(0).ResultValue)
            Assert.Equal("trace", analytes(1).ResultText)
            Assert.Same(analytes(0), analytes(0).Ref_Analyte.LabTestAnalytes.Single())
        End Using
    End Sub
End Class
