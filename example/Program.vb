Imports System.Data.Linq

''' <summary>
''' Stores a lab test and a recommendation in the database file named on the command line, then
''' reads back with a second DataContext all that the file holds.
''' </summary>
Module Program
    ''' <summary>
    ''' Main needs the database file path as args(0) and throws IndexOutOfRangeException when no
    ''' argument is given. Both DataContexts use StandInConnection on the same path, so the second
    ''' one can only see what the first committed.
    ''' </summary>
    Sub Main(args As String())
        Using db As New DataContext(New SqlServer.StandInConnection(args(0)))
            ' ReportRef adds the current time as six digits, so 14:05:09 gives "R140509". Runs in
            ' different seconds therefore save different report refs.
            Dim labTest As New LabTest With {.ReportRef = "R" & Date.Now.ToString("HHmmss"), .SampleBagRef = "B1", .SampleDate = Date.Today, .UniqueRefLocal = Guid.NewGuid(), .DateCreated = Date.Now, .DateModified = Date.Now}
            For Each id As Integer In {1, 2}
                ' Each analyte is looked up before it is created, so a second run reuses analytes
                ' 1 and 2 instead of inserting the same AnalyteID again. SingleOrDefault gives
                ' Nothing when the row is absent.
                Dim analyte As Ref_Analyte = db.GetTable(Of Ref_Analyte)().SingleOrDefault(Function(a) a.AnalyteID = id)
                If analyte Is Nothing Then
                    ' Byte(7) sets the upper bound, so UpdateVer gets an eight-byte array.
                    analyte = New Ref_Analyte With {.AnalyteID = id, .Description = If(id = 1, "Nitrate nitrogen", "Colwell phosphorus"), .AbbrName = If(id = 1, "NO3-N", "P"), .Unit = "mg/kg", .UpdateVer = New Binary(New Byte(7) {})}
                End If
                ' ResultValue is 10.5 for id 1 and 21 for id 2. An analyte created just above is
                ' saved with the lab test, because it is reachable from the lab test. An analyte
                ' loaded through db is already tracked and is not inserted again.
                labTest.LabTestAnalytes.Add(New LabTestAnalyte With {.Ref_Analyte = analyte, .ResultValue = id * 10.5, .DateCreated = Date.Now, .DateModified = Date.Now})
            Next
            ' Only labTest and recommendation go to InsertOnSubmit. This sample reaches the
            ' database through the recommendation's soil row, and it points at labTest.
            Dim sample As New LabTestPrelogged With {.LabTest = labTest, .Description = "0-10 cm", .Barcode = "BC1", .UniqueRefLocal = Guid.NewGuid(), .DateCreated = Date.Now, .DateModified = Date.Now}
            Dim recommendation As New Recommendation With {.RecommendationName = "Phosphorus for " & labTest.ReportRef, .UniqueRefLocal = Guid.NewGuid(), .DateCreated = Date.Now, .DateModified = Date.Now}
            recommendation.RecommendationSoilMates.Add(New RecommendationSoilMate With {.Sequence = 1, .LabTestPrelogged = sample, .SampleDepthFrom = 0, .SampleDepthTo = 10})
            db.GetTable(Of LabTest)().InsertOnSubmit(labTest)
            db.GetTable(Of Recommendation)().InsertOnSubmit(recommendation)
            ' One SubmitChanges writes both object graphs, and it fills in the generated keys that
            ' the second context later prints.
            db.SubmitChanges()
        End Using

        Using db As New DataContext(New SqlServer.StandInConnection(args(0)))
            ' ToList reads every lab test first. Each LabTestAnalytes collection then loads with
            ' its own deferred query when the inner loop enumerates it.
            For Each labTest As LabTest In db.GetTable(Of LabTest)().ToList()
                Console.WriteLine("LabTest {0} ({1})", labTest.LabTestID, labTest.ReportRef)
                For Each result As LabTestAnalyte In labTest.LabTestAnalytes
                    Console.WriteLine("  result {0}: {1} = {2} {3}", result.LabTestAnalyteID, result.Ref_Analyte.Description, result.ResultValue, result.Ref_Analyte.Unit)
                Next
            Next
            For Each recommendation As Recommendation In db.GetTable(Of Recommendation)().ToList()
                Console.WriteLine("Recommendation {0} ({1})", recommendation.RecommendationID, recommendation.RecommendationName)
                For Each soil As RecommendationSoilMate In recommendation.RecommendationSoilMates
                    ' Both the stored key LabTestPreloggedID and the loaded sample are printed, so
                    ' the output shows that the key and the reference agree.
                    Console.WriteLine("  soil {0}: sample {1} '{2}' of LabTest {3}, {4}-{5} cm", soil.RecommendationSoilMateID, soil.LabTestPreloggedID, soil.LabTestPrelogged.Description, soil.LabTestPrelogged.LabTestID, soil.SampleDepthFrom, soil.SampleDepthTo)
                Next
            Next
        End Using
    End Sub
End Module
