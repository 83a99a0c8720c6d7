''' <summary>
''' The family record jobs: FillBenefitFamilyDataset in both forms and its three flags,
''' SaveBenefitFamilyDataset, and FillStateRxDataset with SaveStateRxDataset.
''' </summary>
<Collection("SqlServer")>
Public Class BenefitFamilyDatasetTests

    ''' <summary>
    ''' A new family in ds: two members, a participant with rows in several child tables, and rows
    ''' in each flag's group (EBT card and issuance, FI with its merge rows, check book and detail)
    ''' and a certification snapshot.
    ''' </summary>
    Private Shared Function AddFamily(ByVal ds As BenefitFamilyDataset) As Guid
        ' FFFamilyID gets a random number so that the later FillByFFFamilyId call finds this
        ' family and not one left by another test; the new row's ID becomes the key that the other
        ' rows point to.
        Dim familyId As Guid = CType(TestRows.AddRow(ds.BenefitFamily, "HomePhoneNr", "5550100", "FFFamilyID", New Random().Next(), "HomePhoneTypeIn", True).Item("ID"), Guid)
        TestRows.AddRow(ds.FamilyMember, "BFam_ID", familyId, "FirstName", "Ann", "LastName", "Lake")
        Dim childId As Object = TestRows.AddRow(ds.FamilyMember, "BFam_ID", familyId, "FirstName", "Ben", "LastName", "Lake")("ID")
        Dim incomeId As Object = TestRows.AddRow(ds.IncomeFamily, "BFam_ID", familyId, "Description", "Lake household")("ID")
        TestRows.AddRow(ds.FamilyAddress, "BFam_ID", familyId, "City", "Salem")
        TestRows.AddRow(ds.ScannedDocument, "BFam_ID", familyId, "DocumentImage", New Byte() {1, 2, 3})
        ' The participant hangs off the second member, so deleting the first member later leaves
        ' the participant and its child rows in place.
        Dim partId As Object = TestRows.AddRow(ds.Participant, "FMem_ID", childId, "SexCd", "M")("ID")
        TestRows.AddRow(ds.Anthro, "Part_ID", partId, "WeightLBS", 21.5D)
        TestRows.AddRow(ds.BloodWork, "Part_ID", partId, "Hemoglobin", 11.2D)
        TestRows.AddRow(ds.ParticipantType, "Part_ID", partId, "ParticipantTypeCD", "C")
        TestRows.AddRow(ds.InterviewInfant, "Part_ID", partId, "FromBF", True)
        Dim rxId As Object = TestRows.AddRow(ds.ParticipantRX, "Part_ID", partId, "Name", "Child package")("ID")
        Dim fiId As Object = TestRows.AddRow(ds.FI, "Part_ID", partId, "PRX_ID", rxId, "FI_Nr", "1234567890")("ID")
        TestRows.AddRow(ds.FIPeerGroupPrice, "FI_ID", fiId, "AvgPriceAmt", 3.25D)
        TestRows.AddRow(ds.MFIGrouping, "FI_ID", fiId)
        Dim cardId As Object = TestRows.AddRow(ds.EBTCard, "IncF_ID", incomeId, "CardNr", 6012000000000001D)("ID")
        TestRows.AddRow(ds.EBTIssuance, "EBTC_ID", cardId)
        Dim bookId As Object = TestRows.AddRow(ds.FMCheckBook, "Part_ID", partId)("ID")
        TestRows.AddRow(ds.FMCheckBookDetail, "FMCB_ID", bookId, "CheckNr", 501)
        TestRows.AddRow(ds.CertificationSnapshot, "FMem_ID", childId, "FirstName", "Ben")
        Return familyId
    End Function

    ''' <summary>
    ''' These tables are compared row for row after each round trip. FI, ScannedDocument and the
    ''' food item tables are left out, because the flagged fill returns no FI and the family fill
    ''' reads no document images.
    ''' </summary>
    Private Shared ReadOnly SavedTables As String() = {"BenefitFamily", "FamilyMember", "IncomeFamily", "FamilyAddress", "Participant", "Anthro", "BloodWork",
        "ParticipantType", "InterviewInfant", "ParticipantRX", "Comment", "EBTCard", "EBTIssuance", "FIPeerGroupPrice", "MFIGrouping", "FMCheckBook",
        "FMCheckBookDetail", "CertificationSnapshot"}

    <Fact>
    Public Sub FillAndSaveBenefitFamilyDataset_RoundTripChangesNewRowsAndDeletions()
        Dim written As New BenefitFamilyDataset
        Dim familyId As Guid = AddFamily(written)
        ' An EBT state's save leaves FI pending; the second save sends it.
        written.SaveBenefitFamilyDataset(True, True, True)
        written.SaveBenefitFamilyDataset(False, False, False)
        ' The fill needs the snapshot's id, as text, to read the certification snapshot back.
        Dim snapshotId As String = written.CertificationSnapshot(0).ID.ToString()
        Dim categoryId As Guid = Guid.NewGuid()
        Dim containerId As Guid = Guid.NewGuid()
        ' The food category, the container and the state FI contents are inserted straight into
        ' the database under the saved FI's SFI_ID, so the fill can report them through FIFoodItem
        ' and SFIFoodItem.
        TestRows.Insert("FoodCategory", "ID", categoryId, "CategoryNr", CByte(2), "CategoryName", "Milk", "SubcategoryNr", CShort(1), "SubCategoryName", "Whole")
        TestRows.Insert("ProductContainer", "ID", containerId, "FoodCategoryID", categoryId, "FIDc", "Milk gallon", "UOMCd", "GAL", "DirectShipCandidateIn", False)
        TestRows.Insert("SFIContents", "ID", Guid.NewGuid(), "PCon_ID", containerId, "SFI_ID", written.FI(0).SFI_ID, "ItemQt", 2D,
                        "InsertStfpID", Guid.NewGuid(), "InsertDt", Date.Now)

        Dim ds As New BenefitFamilyDataset
        ' All three flags and the snapshot id are set, so every group in SavedTables is read.
        ds.FillBenefitFamilyDataset(familyId, True, True, True, snapshotId)
        For Each name As String In SavedTables
            TestRows.AssertSameRows(written.Tables(name), ds.Tables(name))
        Next
        ' With the flags set, the fill returns no FI rows even though one was saved.
        Assert.Equal(0, ds.FI.Count)
        ' The InterviewInfant row that was saved with FromBF set also shows up in the
        ' Breastfeeding table.
        Assert.True(ds.Breastfeeding(0).FromBF)
        Assert.Equal("Milk gallon", ds.FIFoodItem.Single().FIDc)
        Assert.Equal("I", ds.FIFoodItem(0).Status)
        Assert.Equal(containerId, ds.SFIFoodItem.Single().PCon_ID)

        ' These are changes, deletions and new rows across the family, participant and flagged
        ' groups, all sent by one flagged save.
        ds.BenefitFamily(0).HomePhoneNr = "5550199"
        ds.ScannedDocument(0).Description = "Lease"
        ds.BloodWork(0).Hemoglobin = 12.4D
        ds.EBTCard(0).CardNr = 6012000000000002D
        ds.FamilyMember.First(Function(m) m.FirstName = "Ann").Delete()
        ds.Anthro(0).Delete()
        ds.FMCheckBookDetail(0).Delete()
        TestRows.AddRow(ds.Comment, "Part_ID", ds.Participant(0).ID, "CommentText", "Moved")
        TestRows.AddRow(ds.FamilyAddress, "BFam_ID", familyId, "City", "Dover")
        TestRows.AddRow(ds.FMCheckBookDetail, "FMCB_ID", ds.FMCheckBook(0).ID, "CheckNr", 502)
        ds.SaveBenefitFamilyDataset(True, True, True)
        ' A family read by its FF family id and written back keeps every column, the phone flags too.
        Dim familyTA As New BenefitFamilyDatasetTableAdapters.BenefitFamilyTableAdapter
        Dim byFFFamilyId As New BenefitFamilyDataset.BenefitFamilyDataTable
        familyTA.FillByFFFamilyId(byFFFamilyId, ds.BenefitFamily(0).FFFamilyID)
        ' SetModified makes Update write the unchanged row, which puts each column through a read
        ' and then a write.
        byFFFamilyId(0).SetModified()
        familyTA.Update(byFFFamilyId)

        Dim again As New BenefitFamilyDataset
        again.FillBenefitFamilyDataset(familyId, True, True, True, snapshotId)
        For Each name As String In SavedTables
            TestRows.AssertSameRows(ds.Tables(name), again.Tables(name))
        Next
        Assert.Equal("5550199", again.BenefitFamily(0).HomePhoneNr)
        ' The family fill reads no images; saving an edited document keeps its stored image.
        Assert.Equal(New Byte() {1, 2, 3}, TestRows.Sql("SELECT DocumentImage FROM ScannedDocument WHERE ID = @p0", ds.ScannedDocument(0).ID))
        ' Only Ben is left, the Anthro row is gone, and the new check number 502 has taken the
        ' place of the deleted 501.
        Assert.Equal(1, again.FamilyMember.Count)
        Assert.Equal(0, again.Anthro.Count)
        Assert.Equal(502, again.FMCheckBookDetail(0).CheckNr)
    End Sub

    <Fact>
    Public Sub Flags_PickTheTableGroupsThatFillAndSaveTouch()
        Dim ds As New BenefitFamilyDataset
        Dim familyId As Guid = AddFamily(ds)
        ' A save with no flags writes FI and the snapshot but leaves the EBT card, MFI grouping
        ' and check book rows Added.
        ds.SaveBenefitFamilyDataset(False, False, False)
        Assert.Equal(DataRowState.Unchanged, ds.FI(0).RowState)
        Assert.Equal(DataRowState.Unchanged, ds.CertificationSnapshot(0).RowState)
        Assert.Equal(DataRowState.Added, ds.EBTCard(0).RowState)
        Assert.Equal(DataRowState.Added, ds.MFIGrouping(0).RowState)
        Assert.Equal(DataRowState.Added, ds.FMCheckBook(0).RowState)

        Dim plain As New BenefitFamilyDataset
        ' A fill with no flags reads FI, but it reads neither the snapshot, since no snapshot id
        ' is given, nor any flagged group.
        plain.FillBenefitFamilyDataset(familyId, False, False, False)
        TestRows.AssertSameRows(ds.FI, plain.FI)
        Assert.Equal(0, plain.CertificationSnapshot.Count)
        Assert.Equal(0, plain.EBTCard.Count + plain.MFIGrouping.Count + plain.FMCheckBook.Count)

        ' The flagged save now sends the rows that the first save left Added.
        ds.SaveBenefitFamilyDataset(True, True, True)
        Dim flagged As New BenefitFamilyDataset
        flagged.FillBenefitFamilyDataset(familyId, True, True, True)
        ' The flagged fill, again without a snapshot id, returns the flagged groups but no FI and
        ' no snapshot.
        Assert.Equal(0, flagged.FI.Count)
        Assert.Equal(0, flagged.CertificationSnapshot.Count)
        TestRows.AssertSameRows(ds.EBTCard, flagged.EBTCard)
        TestRows.AssertSameRows(ds.MFIGrouping, flagged.MFIGrouping)
        TestRows.AssertSameRows(ds.FMCheckBook, flagged.FMCheckBook)
    End Sub

    <Fact>
    Public Sub FillAndSaveStateRxDataset_RoundTripChangesNewRowsAndDeletions()
        Dim ds As New BenefitFamilyDataset
        Dim stateRxId As Object = TestRows.AddRow(ds.StateRx)("ID")
        Dim stateFIId As Object = TestRows.AddRow(ds.StateFI)("ID")
        Dim deleted As DataRow = TestRows.AddRow(ds.SRxContents, "SRx_ID", stateRxId, "SFI_ID", stateFIId, "FISeqNr", CByte(1))
        Dim changed As DataRow = TestRows.AddRow(ds.SFIContents, "SFI_ID", stateFIId, "ItemQt", 2D)
        ' One SRx contents row is later deleted and one SFI contents row is changed, so each is
        ' kept by reference for its ID.
        ds.SaveStateRxDataset()

        Dim filled As New BenefitFamilyDataset
        ' FillStateRxDataset takes no key, so the checks below look up this test's rows by ID.
        filled.FillStateRxDataset()
        For Each name As String In {"StateRx", "StateFI", "SRxContents", "SFIContents"}
            TestRows.AssertSameRows(ds.Tables(name), filled.Tables(name), True)
        Next

        filled.SRxContents.FindByID(CType(deleted("ID"), Guid)).Delete()
        filled.SFIContents.FindByID(CType(changed("ID"), Guid)).ItemQt = 3.5D
        Dim added As DataRow = TestRows.AddRow(filled.SRxContents, "SRx_ID", stateRxId, "SFI_ID", stateFIId, "FISeqNr", CByte(2))
        ' One save sends the deletion, the changed quantity and the new row together.
        filled.SaveStateRxDataset()

        Dim again As New BenefitFamilyDataset
        again.FillStateRxDataset()
        Assert.Null(again.SRxContents.FindByID(CType(deleted("ID"), Guid)))
        Assert.Equal(3.5D, again.SFIContents.FindByID(CType(changed("ID"), Guid)).ItemQt)
        Assert.Equal(CByte(2), again.SRxContents.FindByID(CType(added("ID"), Guid)).FISeqNr)
    End Sub

End Class
