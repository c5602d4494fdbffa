Imports System.Data.Linq
Imports System.IO

''' <summary>
''' Each test gets a new database file of its own, opened through the SQL Server stand-in as a
''' caller opens it, and removed afterwards.
''' </summary>
Public MustInherit Class DatabaseTest
    Implements IDisposable

    ''' <summary>
    ''' Each test object gets its own file path from a new Guid, so tests never share rows.
    ''' </summary>
    Private ReadOnly _file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".db")

    ''' <summary>
    ''' Every call gives a fresh DataContext with an empty identity cache. Tests save with one
    ''' context and read back with another, so the asserts see stored values rather than cached
    ''' objects. The caller disposes the context.
    ''' </summary>
    Protected Function Open() As DataContext
        Return New DataContext(New SqlServer.StandInConnection(_file))
    End Function

    ''' <summary>
    ''' xUnit disposes each test class instance after its test runs. File.Delete does nothing when
    ''' the file was never created.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(_file)
    End Sub

    ''' <summary>
    ''' This eight-byte value is given to UpdateVer on reference rows whose keys the tests set
    ''' explicitly.
    ''' </summary>
    Protected Shared ReadOnly Version As New Binary({0, 0, 0, 0, 0, 0, 0, 1})

    ''' <summary>
    ''' The id is the row key, so a test must pass distinct ids for distinct analytes. The "Analyte
    ''' n" description is what JobTests reads back.
    ''' </summary>
    Protected Shared Function NewAnalyte(id As Integer) As Ref_Analyte
        Return New Ref_Analyte With {.AnalyteID = id, .Description = "Analyte " & id, .AbbrName = "A" & id, .UpdateVer = Version}
    End Function

    Protected Shared Function NewLabTest(reportRef As String) As LabTest
        ' No key is set here. The tests expect LabTestID to be filled in by the save.
        Return New LabTest With {.ReportRef = reportRef, .SampleBagRef = "B1", .SampleDate = New Date(2026, 3, 1), .UniqueRefLocal = Guid.NewGuid()}
    End Function

    ''' <summary>
    ''' Saves a lab test with one analyte result and returns it with its keys filled in.
    ''' </summary>
    Protected Function SaveLabTest() As LabTest
        ' The lab test and its new analyte 1 are saved together, because the analyte row is
        ' reachable from the lab test.
        Dim labTest As LabTest = NewLabTest("R1")
        labTest.LabTestAnalytes.Add(New LabTestAnalyte With {.Ref_Analyte = NewAnalyte(1)})
        Using db As DataContext = Open()
            db.GetTable(Of LabTest)().InsertOnSubmit(labTest)
            db.SubmitChanges()
        End Using
        ' The object keeps its filled keys and UpdateVer after its context is disposed, so callers
        ' can compare against later contexts.
        Return labTest
    End Function

    Protected Shared Function NewEvaluation(id As Integer) As Evaluation
        Return New Evaluation With {.EvaluationID = id, .EvaluationRef = "E" & id, .EvaluationName = "Evaluation " & id, .UpdateVer = Version}
    End Function

    Protected Shared Function NewPrelogged(description As String) As LabTestPrelogged
        Return New LabTestPrelogged With {.Description = description, .Barcode = "BC", .UniqueRefLocal = Guid.NewGuid()}
    End Function

    Protected Shared Function NewRecommendation(name As String) As Recommendation
        Return New Recommendation With {.RecommendationName = name, .UniqueRefLocal = Guid.NewGuid()}
    End Function

    Protected Shared Function NewSoilTexture(id As Integer) As Ref_SoilTexture
        ' RecommendationSoilMate tests read back ClayPercent 12.5 and "Texture n".
        Return New Ref_SoilTexture With {.SoilTextureID = id, .Description = "Texture " & id, .ClayPercent = 12.5D, .UpdateVer = Version}
    End Function
End Class
