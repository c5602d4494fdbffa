Imports System.Data.Linq
Imports Xunit

''' <summary>
''' One test for each job in shared/jobs.md: saved with one DataContext, read back with a second.
''' </summary>
Public Class JobTests
    Inherits DatabaseTest

    <Fact>
    Public Sub LabTestResults()
        ' The lab test is created outside the Using block, so its generated keys can still be
        ' checked after the first context is disposed.
        Dim labTest As LabTest = NewLabTest("R1")
        Using db As DataContext = Open()
            ' Analyte 1 gets only a numeric result and analyte 2 only a text result. Reading back
            ' therefore checks each column on its own row.
            labTest.LabTestAnalytes.Add(New LabTestAnalyte With {.Ref_Analyte = NewAnalyte(1), .ResultValue = 12.5})
            labTest.LabTestAnalytes.Add(New LabTestAnalyte With {.Ref_Analyte = NewAnalyte(2), .ResultText = "trace"})
            ' Only the lab test is queued. Both result rows and both new analytes are reached
            ' through it and saved by the same SubmitChanges.
            db.GetTable(Of LabTest)().InsertOnSubmit(labTest)
            db.SubmitChanges()
        End Using
        ' After the save, LabTestID, each LabTestAnalyteID and an eight-byte UpdateVer have been
        ' written back into the objects.
        Assert.NotEqual(0, labTest.LabTestID)
        Assert.All(labTest.LabTestAnalytes, Sub(a) Assert.NotEqual(0, a.LabTestAnalyteID))
        Assert.Equal(8, labTest.UpdateVer.Length)
        Using db As DataContext = Open()
            ' A second context reads from the file, so every value checked below comes from
            ' storage.
            Dim found As LabTest = db.GetTable(Of LabTest)().Single(Function(t) t.LabTestID = labTest.LabTestID)
            Assert.Equal(labTest.UpdateVer, found.UpdateVer)
            Assert.Equal("R1", found.ReportRef)
            ' Ordering by AnalyteID puts analyte 1 (12.5) at index 0 and analyte 2 ("trace") at
            ' index 1. The index-based asserts below depend on this order.
            Dim analytes As List(Of LabTestAnalyte) = found.LabTestAnalytes.OrderBy(Function(a) a.AnalyteID).ToList()
            ' Comparing the sorted keys saved with the keys read back also shows that no extra
            ' result rows were stored.
            Assert.Equal(labTest.LabTestAnalytes.Select(Function(a) a.LabTestAnalyteID).OrderBy(Function(i) i), analytes.Select(Function(a) a.LabTestAnalyteID))
            Assert.Equal({"Analyte 1", "Analyte 2"}, analytes.Select(Function(a) a.Ref_Analyte.Description))
            Assert.Equal(12.5, analytes(0).ResultValue)
            Assert.Equal("trace", analytes(1).ResultText)
            ' Going from a result to its analyte and back gives the very same instance, because
            ' one context holds one object per row. Analyte 2 has exactly one result.
            Assert.Same(analytes(1), analytes(1).Ref_Analyte.LabTestAnalytes.Single())
        End Using
    End Sub

    <Fact>
    Public Sub PreloggedSamples()
        Dim labTest As LabTest = NewLabTest("R1"), evaluation As Evaluation = NewEvaluation(7)
        ' The parent sample is the root, and top and bottom become its children.
        Dim parent As LabTestPrelogged = NewPrelogged("paddock"), top As LabTestPrelogged = NewPrelogged("0-10"), bottom As LabTestPrelogged = NewPrelogged("10-30")
        Using db As DataContext = Open()
            ' The child link is made from both sides: top sets its parent reference, and bottom is
            ' added to the parent's collection.
            top.LabTestPrelogged = parent
            parent.LabTestPreloggeds.Add(bottom)
            ' All three samples share the one lab test and evaluation 7.
            For Each sample As LabTestPrelogged In {parent, top, bottom}
                sample.LabTest = labTest
                evaluation.LabTestPreloggeds.Add(sample)
            Next
            ' Only the parent is queued. Its children, the lab test and the evaluation are saved
            ' because they are reachable through its links.
            db.GetTable(Of LabTestPrelogged)().InsertOnSubmit(parent)
            db.SubmitChanges()
        End Using
        Using db As DataContext = Open()
            Dim found As LabTestPrelogged = db.GetTable(Of LabTestPrelogged)().Single(Function(p) p.LabTestPreloggedID = parent.LabTestPreloggedID)
            ' The root sample has no parent key.
            Assert.Null(found.ParentLabTestPreloggedID)
            ' An ordinal string order puts "0-10" before "10-30".
            Assert.Equal({"0-10", "10-30"}, found.LabTestPreloggeds.Select(Function(p) p.Description).OrderBy(Function(d) d))
            Assert.All(found.LabTestPreloggeds, Sub(p) Assert.Same(found, p.LabTestPrelogged))
            Assert.Equal(parent.LabTestPreloggedID, found.LabTestPreloggeds.First().ParentLabTestPreloggedID)
            ' Counting 3 shows that the lab test's collection holds the parent as well as both
            ' children.
            Assert.Equal(3, found.LabTest.LabTestPreloggeds.Count)
            Assert.Equal(labTest.LabTestID, found.LabTestID)
            ' EvaluationID 7 was set in NewEvaluation, so it is stored as given rather than
            ' generated.
            Assert.Equal(7, found.EvaluationID)
            Assert.Equal(3, found.Evaluation.LabTestPreloggeds.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Evaluations()
        Using db As DataContext = Open()
            Dim evaluation As Evaluation = NewEvaluation(7)
            For id As Integer = 1 To 2
                ' Each model has an explicit key and its own new analyte. Model 1 gets ApplyAmount
                ' 1.5 and model 2 gets 3.0.
                evaluation.EvaluationAnalyteEvalModels.Add(New EvaluationAnalyteEvalModel With {.EvaluationAnalyteEvalModelID = id, .Ref_Analyte = NewAnalyte(id), .ApplyAmount = id * 1.5, .UpdateVer = Version})
            Next
            db.GetTable(Of Evaluation)().InsertOnSubmit(evaluation)
            db.SubmitChanges()
        End Using
        Using db As DataContext = Open()
            ' Single with no filter depends on the fresh database holding exactly the one
            ' evaluation.
            Dim found As Evaluation = db.GetTable(Of Evaluation)().Single()
            Assert.Equal("Evaluation 7", found.EvaluationName)
            Dim models As List(Of EvaluationAnalyteEvalModel) = found.EvaluationAnalyteEvalModels.OrderBy(Function(m) m.EvaluationAnalyteEvalModelID).ToList()
            Assert.Equal({1.5, 3.0}, models.Select(Function(m) m.ApplyAmount.Value))
            Assert.Equal({1, 2}, models.Select(Function(m) m.Ref_Analyte.AnalyteID))
            ' Querying analyte 2 separately reaches the same model instance that was already
            ' loaded through the evaluation, so the link works in both directions.
            Assert.Same(models(1), db.GetTable(Of Ref_Analyte)().Single(Function(a) a.AnalyteID = 2).EvaluationAnalyteEvalModels.Single())
        End Using
    End Sub

    <Fact>
    Public Sub Recommendations()
        Dim older As Recommendation = NewRecommendation("first"), newer As Recommendation = NewRecommendation("second")
        Using db As DataContext = Open()
            ' The second blend is left without a Cost, and only the first one's 10.25 is checked
            ' later.
            older.RecommendationBlends.Add(New RecommendationBlend With {.Sequence = 1, .Cost = 10.25D})
            older.RecommendationBlends.Add(New RecommendationBlend With {.Sequence = 2})
            older.RecommendationBlendActuals.Add(New RecommendationBlendActual With {.Sequence = 3})
            ' Adding newer to older.Recommendations fills newer.UpdatedRecommendationID with
            ' older's generated key on save, as the assert after SubmitChanges checks.
            older.Recommendations.Add(newer)
            ' Only older is queued. Its blends, its actual blend and newer are saved through its
            ' collections.
            db.GetTable(Of Recommendation)().InsertOnSubmit(older)
            db.SubmitChanges()
        End Using
        Assert.Equal(older.RecommendationID, newer.UpdatedRecommendationID)
        Using db As DataContext = Open()
            Dim found As Recommendation = db.GetTable(Of Recommendation)().Single(Function(r) r.RecommendationID = older.RecommendationID)
            Assert.Equal({1, 2}, found.RecommendationBlends.Select(Function(b) b.Sequence).OrderBy(Function(s) s))
            Assert.Equal(10.25D, found.RecommendationBlends.Single(Function(b) b.Sequence = 1).Cost)
            Assert.Equal(3, found.RecommendationBlendActuals.Single().Sequence)
            ' UpdateVer was never set on the actual blend, yet it reads back as eight bytes.
            Assert.Equal(8, found.RecommendationBlendActuals.Single().UpdateVer.Length)
            Dim replacement As Recommendation = found.Recommendations.Single()
            Assert.Equal("second", replacement.RecommendationName)
            ' Recommendation1 is the reference from the newer recommendation back to the one it
            ' updates. The older recommendation updates none, so its reference is Nothing.
            Assert.Same(found, replacement.Recommendation1)
            Assert.Null(found.Recommendation1)
        End Using
    End Sub

    <Fact>
    Public Sub RecommendationEvaluations()
        Dim recommendation As Recommendation = NewRecommendation("first")
        Using db As DataContext = Open()
            ' Queuing this one review saves its recommendation, a new lab test, evaluation 7 and
            ' both analyte rows, because all of them are reachable from it.
            Dim review As New RecommendationEvaluation With {.Recommendation = recommendation, .LabTest = NewLabTest("R1"), .Evaluation = NewEvaluation(7), .TargetYield = 3.5}
            review.RecommendationEvaluationAnalytes.Add(New RecommendationEvaluationAnalyte With {.Ref_Analyte = NewAnalyte(1), .AnalyteResult = 0.8})
            review.RecommendationEvaluationAnalytes.Add(New RecommendationEvaluationAnalyte With {.Ref_Analyte = NewAnalyte(2), .AdjustedComment = "raise"})
            db.GetTable(Of RecommendationEvaluation)().InsertOnSubmit(review)
            db.SubmitChanges()
        End Using
        Using db As DataContext = Open()
            ' The review is reached from the single recommendation, which checks the link from
            ' that side.
            Dim review As RecommendationEvaluation = db.GetTable(Of Recommendation)().Single().RecommendationEvaluations.Single()
            Assert.Equal(3.5, review.TargetYield)
            Assert.Equal("R1", review.LabTest.ReportRef)
            ' The lab test and the evaluation each list this same review instance as their only
            ' one.
            Assert.Same(review, review.LabTest.RecommendationEvaluations.Single())
            Assert.Same(review, review.Evaluation.RecommendationEvaluations.Single())
            ' Ordering by AnalyteID puts analyte 1's result of 0.8 first and analyte 2's comment
            ' second.
            Dim results As List(Of RecommendationEvaluationAnalyte) = review.RecommendationEvaluationAnalytes.OrderBy(Function(a) a.AnalyteID).ToList()
            Assert.Equal(0.8, results(0).AnalyteResult)
            Assert.Equal("raise", results(1).AdjustedComment)
            Assert.Same(results(1), results(1).Ref_Analyte.RecommendationEvaluationAnalytes.Single())
        End Using
    End Sub

    <Fact>
    Public Sub SoilInputsOfARecommendation()
        Dim recommendation As Recommendation = NewRecommendation("first"), sample As LabTestPrelogged = NewPrelogged("0-10")
        Using db As DataContext = Open()
            ' Both soil rows share one texture object and one sample object. Each of those must be
            ' saved once, with both soil rows pointing to it.
            Dim texture As Ref_SoilTexture = NewSoilTexture(4)
            For sequence As Integer = 1 To 2
                recommendation.RecommendationSoilMates.Add(New RecommendationSoilMate With {.Sequence = sequence, .LabTestPrelogged = sample, .Ref_SoilTexture = texture, .BulkDensity = 1.25D})
            Next
            db.GetTable(Of Recommendation)().InsertOnSubmit(recommendation)
            db.SubmitChanges()
        End Using
        Using db As DataContext = Open()
            Dim soils As List(Of RecommendationSoilMate) = db.GetTable(Of Recommendation)().Single().RecommendationSoilMates.OrderBy(Function(s) s.Sequence).ToList()
            Assert.Equal({1, 2}, soils.Select(Function(s) s.Sequence))
            Assert.Equal(1.25D, soils(0).BulkDensity)
            ' The sample's LabTestPreloggedID was filled on save, and the stored soil row holds
            ' that same key.
            Assert.Equal(sample.LabTestPreloggedID, soils(0).LabTestPreloggedID)
            ' The shared sample and texture each list both soil rows.
            Assert.Equal(2, soils(0).LabTestPrelogged.RecommendationSoilMates.Count)
            Assert.Equal("Texture 4", soils(1).Ref_SoilTexture.Description)
            Assert.Equal(12.5D, soils(1).Ref_SoilTexture.ClayPercent)
            Assert.Equal(2, soils(1).Ref_SoilTexture.RecommendationSoilMates.Count)
        End Using
    End Sub

    <Fact>
    Public Sub BAcreGrain()
        Using db As DataContext = Open()
            ' The crop uses explicit key 3 and gets two prices with explicit keys.
            Dim crop As New Ref_RALTEVIABacreCrop With {.RALTEVIABacreCropID = 3, .Description = "Wheat", .UpdateVer = Version}
            crop.Ref_WA_Crop_Prices.Add(New Ref_WA_Crop_Price With {.WA_Crop_PriceID = 1, .Price = 310.5D})
            crop.Ref_WA_Crop_Prices.Add(New Ref_WA_Crop_Price With {.WA_Crop_PriceID = 2, .Price = 295D})
            ' The soil row is the root and brings a new recommendation and a new sample with it.
            Dim soil As New RecommendationSoilMate With {.Recommendation = NewRecommendation("first"), .LabTestPrelogged = NewPrelogged("0-10")}
            ' Both grain rows use the one crop. Their different prices (300 and 320) later fix
            ' their order.
            soil.RecommendationWBAcreGrains.Add(New RecommendationWBAcreGrain With {.Ref_RALTEVIABacreCrop = crop, .ExpectedGrainPrice = 300D, .TargetYield = 2.5D})
            soil.RecommendationWBAcreGrains.Add(New RecommendationWBAcreGrain With {.Ref_RALTEVIABacreCrop = crop, .ExpectedGrainPrice = 320D, .TargetYield = 3D})
            ' Queuing the soil row alone saves the recommendation, the sample, the crop, its
            ' prices and both grain rows.
            db.GetTable(Of RecommendationSoilMate)().InsertOnSubmit(soil)
            db.SubmitChanges()
            For Each cropID As Integer In {3, 5}
                ' These rows are written with raw SQL after the save. ExecuteCommand sends {0} and
                ' {1} as parameters, and cropID fills both the row key and the crop column, giving
                ' rows 3 and 5.
                db.ExecuteCommand("INSERT INTO [dbo].[REF_WA_BAcre_PKS] ([WA_BAcre_PKSID], [RALTEVIABacreCropID], [CFertP], [CstP], [PMaint], [CFertK], [CstK], [KMaint], [SoilCritS], [SpecSUpt], [Int], [SMaint], [LastUpdatedDate]) VALUES ({0}, {0}, 1.5, 2, 3, 4, 5, 6, 7, 8, 9.25, 10, {1})", cropID, New Date(2026, 1, 1))
            Next
        End Using
        Using db As DataContext = Open()
            ' Ordering by grain price puts the 300 row, with yield 2.5, first.
            Dim grains As List(Of RecommendationWBAcreGrain) = db.GetTable(Of RecommendationSoilMate)().Single().RecommendationWBAcreGrains.OrderBy(Function(g) g.ExpectedGrainPrice).ToList()
            Assert.Equal({2.5D, 3D}, grains.Select(Function(g) g.TargetYield))
            Dim crop As Ref_RALTEVIABacreCrop = grains(0).Ref_RALTEVIABacreCrop
            Assert.Equal("Wheat", crop.Description)
            Assert.Equal(2, crop.RecommendationWBAcreGrains.Count)
            Assert.Equal({295D, 310.5D}, crop.Ref_WA_Crop_Prices.Select(Function(p) p.Price).OrderBy(Function(p) p))
            ' Filtering by crop 3 picks one of the two raw rows, so Single finds exactly one.
            Dim constants As REF_WA_BAcre_PKS = db.GetTable(Of REF_WA_BAcre_PKS)().Single(Function(k) k.RALTEVIABacreCropID = crop.RALTEVIABacreCropID)
            Assert.Equal(1.5D, constants.CFertP)
            Assert.Equal(9.25D, constants.Int)
            ' The date written through the raw SQL parameter reads back unchanged.
            Assert.Equal(New Date(2026, 1, 1), constants.LastUpdatedDate)
        End Using
    End Sub

    <Fact>
    Public Sub BAcrePasture()
        Using db As DataContext = Open()
            ' The zone and the composition use explicit keys and are linked only through the
            ' pasture rows.
            Dim zone As New Ref_WA_RainfallZone With {.WA_RainfallZoneID = 2, .Description = "High", .a = 1.25D}
            Dim composition As New Ref_WA_PastureComposition With {.WA_PastureCompositionID = 3, .Description = "Clover", .TargetS = 0.5D}
            Dim texture As Ref_SoilTexture = NewSoilTexture(4)
            ' The texture gets two K factors with Crit_K values of 1.5 and 2.5.
            texture.Ref_WA_TextureKFactors.Add(New Ref_WA_TextureKFactor With {.WA_TextureKFactorID = 1, .Crit_K = 1.5D})
            texture.Ref_WA_TextureKFactors.Add(New Ref_WA_TextureKFactor With {.WA_TextureKFactorID = 2, .Crit_K = 2.5D})
            Dim soil As New RecommendationSoilMate With {.Recommendation = NewRecommendation("first"), .LabTestPrelogged = NewPrelogged("0-10")}
            For Each target As Decimal In {10D, 12.5D}
                ' Each pasture row links the same zone, composition and texture. The rows differ
                ' only in StockingRateTarget, which is later the sort key.
                soil.RecommendationWBAcrePastures.Add(New RecommendationWBAcrePasture With {.Ref_WA_RainfallZone = zone, .Ref_WA_PastureComposition = composition, .Ref_SoilTexture = texture, .StockingRateTarget = target})
            Next
            db.GetTable(Of RecommendationSoilMate)().InsertOnSubmit(soil)
            ' The constant and the PBI status have no links, so each is queued on its own table.
            ' The eight decimal places check that the stored value keeps all of them.
            db.GetTable(Of Ref_WA_PastureConstant)().InsertOnSubmit(New Ref_WA_PastureConstant With {.WA_PastureConstantID = 1, .Constant = "PBI", .Crit_ColwellPBI = 0.12345678D})
            db.GetTable(Of Ref_WA_PBIStatus)().InsertOnSubmit(New Ref_WA_PBIStatus With {.WA_PBIStatusID = 6, .PBI = 35, .Status = "Low"})
            ' One SubmitChanges saves the soil graph and both unlinked rows.
            db.SubmitChanges()
        End Using
        Using db As DataContext = Open()
            Dim pastures As List(Of RecommendationWBAcrePasture) = db.GetTable(Of RecommendationSoilMate)().Single().RecommendationWBAcrePastures.OrderBy(Function(p) p.StockingRateTarget).ToList()
            Assert.Equal({10D, 12.5D}, pastures.Select(Function(p) p.StockingRateTarget))
            Assert.Equal(1.25D, pastures(0).Ref_WA_RainfallZone.a)
            ' Each shared parent lists both pasture rows.
            Assert.Equal(2, pastures(0).Ref_WA_RainfallZone.RecommendationWBAcrePastures.Count)
            Assert.Equal("Clover", pastures(1).Ref_WA_PastureComposition.Description)
            Assert.Equal(2, pastures(1).Ref_WA_PastureComposition.RecommendationWBAcrePastures.Count)
            Dim texture As Ref_SoilTexture = pastures(1).Ref_SoilTexture
            Assert.Equal(2, texture.RecommendationWBAcrePastures.Count)
            Assert.Equal({1.5D, 2.5D}, texture.Ref_WA_TextureKFactors.Select(Function(k) k.Crit_K).OrderBy(Function(k) k))
            ' A K factor's texture reference is the same instance as the texture it was reached
            ' from.
            Assert.Same(texture, texture.Ref_WA_TextureKFactors.First().Ref_SoilTexture)
            Assert.Equal(0.12345678D, db.GetTable(Of Ref_WA_PastureConstant)().Single(Function(c) c.Constant = "PBI").Crit_ColwellPBI)
            Assert.Equal("Low", db.GetTable(Of Ref_WA_PBIStatus)().Single(Function(s) s.WA_PBIStatusID = 6).Status)
        End Using
    End Sub

    <Fact>
    Public Sub ChangingAndRemovingSavedRows()
        ' The lab test is saved in its own context, and the returned object keeps the UpdateVer
        ' from the insert.
        Dim labTest As LabTest = SaveLabTest()
        Dim changed As LabTest
        Using db As DataContext = Open()
            changed = db.GetTable(Of LabTest)().Single()
            changed.ReportRef = "R2"
            ' Changing the lab test and deleting its only result both go into one SubmitChanges.
            db.GetTable(Of LabTestAnalyte)().DeleteOnSubmit(changed.LabTestAnalytes.Single())
            db.SubmitChanges()
        End Using
        ' The update writes a new UpdateVer back into changed, which differs from the one given at
        ' insert.
        Assert.NotEqual(labTest.UpdateVer, changed.UpdateVer)
        Using db As DataContext = Open()
            Dim found As LabTest = db.GetTable(Of LabTest)().Single()
            Assert.Equal("R2", found.ReportRef)
            Assert.Equal(changed.UpdateVer, found.UpdateVer)
            ' The result row is gone from the table as well as from the collection, so it was
            ' deleted, not just unlinked.
            Assert.Empty(found.LabTestAnalytes)
            Assert.Empty(db.GetTable(Of LabTestAnalyte)())
        End Using
    End Sub

    <Fact>
    Public Sub LinkingRowsInMemoryBeforeSaving()
        ' No context is used until the save below, so every check before it is about the objects
        ' alone.
        Dim labTest As LabTest = NewLabTest("R1"), other As LabTest = NewLabTest("R2")
        Dim linked As New LabTestAnalyte With {.ResultText = "linked"}, added As New LabTestAnalyte With {.ResultText = "added"}
        ' Setting the reference adds linked to labTest's collection, and adding to the collection
        ' sets the reference, as the next asserts show.
        linked.LabTest = labTest
        Assert.Same(linked, labTest.LabTestAnalytes.Single())
        labTest.LabTestAnalytes.Add(added)
        Assert.Same(labTest, added.LabTest)
        added.Ref_Analyte = NewAnalyte(1)
        ' Both results share one analyte object.
        linked.Ref_Analyte = added.Ref_Analyte
        ' Once linked has a LabTest reference, assigning LabTestID directly throws. The key
        ' changes only through the reference.
        Assert.Throws(Of ForeignKeyReferenceAlreadyHasValueException)(Sub() linked.LabTestID = 5)
        ' Moving linked to other also removes it from labTest's collection.
        other.LabTestAnalytes.Add(linked)
        Assert.Same(other, linked.LabTest)
        Assert.Same(added, labTest.LabTestAnalytes.Single())
        ' Removing linked from the collection clears its reference. Its key stays 0 because it was
        ' never saved.
        other.LabTestAnalytes.Remove(linked)
        Assert.Null(linked.LabTest)
        Assert.Equal(0, linked.LabTestID)
        ' Linked is relinked before the save, so both results go in with labTest. The lab test
        ' other is never saved.
        linked.LabTest = labTest
        Using db As DataContext = Open()
            db.GetTable(Of LabTest)().InsertOnSubmit(labTest)
            db.SubmitChanges()
        End Using
        ' The key of the relinked result is filled with the generated LabTestID.
        Assert.Equal(labTest.LabTestID, linked.LabTestID)
        Using db As DataContext = Open()
            Dim found As LabTest = db.GetTable(Of LabTest)().Single()
            Assert.Equal({"added", "linked"}, found.LabTestAnalytes.Select(Function(a) a.ResultText).OrderBy(Function(t) t))
            ' Counting 2 shows the shared analyte was stored once, with both results pointing to
            ' it.
            Assert.Equal(2, found.LabTestAnalytes.First().Ref_Analyte.LabTestAnalytes.Count)
        End Using
    End Sub
End Class
