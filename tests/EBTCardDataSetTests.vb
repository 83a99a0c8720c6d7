''' <summary>
''' The EBT card jobs: FillEBTCardDataset with one card number and with two, and
''' SaveEBTCardDataSet.
''' </summary>
<Collection("SqlServer")>
Public Class EBTCardDataSetTests

    ''' <summary>
    ''' One shared generator serves every card number that this class creates.
    ''' </summary>
    Private Shared ReadOnly random As New Random()

    ''' <summary>
    ''' A new 19-digit card number that ends in 1.
    ''' </summary>
    Private Shared Function NewCardNr() As Decimal
        ' NextInt64 gives 18 digits, from 10^17 up to but not including 9×10^17. Times 10 plus 1
        ' gives 19 digits ending in 1, computed as Decimal. For example, 123456789012345678
        ' becomes 1234567890123456781.
        Return random.NextInt64(100000000000000000L, 900000000000000000L) * 10D + 1D
    End Function

    ''' <summary>
    ''' Writes a card with one card transaction, one issuance and one issued food.
    ''' </summary>
    Private Shared Sub InsertCard(ByVal cardId As Guid, ByVal cardNr As Decimal)
        Dim issuanceId As Guid = Guid.NewGuid()
        Dim stfpId As Guid = Guid.NewGuid()
        ' The fixed -5 hour offset lets the read test check that IssueDt keeps its offset.
        Dim day As New DateTimeOffset(2024, 4, 2, 10, 0, 0, TimeSpan.FromHours(-5))
        TestRows.Insert("EBTCard", "ID", cardId, "CardNr", cardNr, "InsertStfpID", stfpId, "InsertDt", Date.Now, "ModifyStfpID", stfpId, "ModifyDt", Date.Now)
        ' The transaction and issuance hang off cardId, and the issued food hangs off the
        ' issuance. That gives each card exactly one row in each child table.
        TestRows.Insert("EBTCardTransaction", "ID", Guid.NewGuid(), "EBTC_ID", cardId, "TransactionDt", day, "EBTTransactionTypeCd", "ISS",
                        "InsertStfpID", stfpId, "InsertDt", Date.Now, "ModifyStfpID", stfpId, "ModifyDt", Date.Now)
        TestRows.Insert("EBTIssuance", "ID", issuanceId, "EBTC_ID", cardId, "EBTIssueTypeCd", "N", "InsertStfpID", stfpId, "InsertDt", Date.Now,
                        "OfflineLoadIn", False, "IssueDt", day)
        TestRows.Insert("EBTIssuedFood", "ID", Guid.NewGuid(), "EBTI_ID", issuanceId, "PCon_ID", Guid.NewGuid(), "DirectShipIn", False,
                        "InsertStfpID", stfpId, "InsertDt", Date.Now, "Quantity", 2.5D, "FirstUseDt", day, "LastUseDt", day.AddDays(30))
    End Sub

    <Fact>
    Public Sub FillEBTCardDataset_OneCard_ReadsThatCardAndItsRows()
        Dim cardId As Guid = Guid.NewGuid()
        Dim cardNr As Decimal = NewCardNr()
        InsertCard(cardId, cardNr)
        ' cardNr + 1 ends in 2, so no NewCardNr value can equal it. Filling by cardNr must match
        ' that number exactly and exclude the neighbour.
        InsertCard(Guid.NewGuid(), cardNr + 1D)

        Dim ds As New EBTCardDataSet
        ds.FillEBTCardDataset(cardNr)

        Assert.Equal(1, ds.EBTCard.Count)
        Assert.Equal(cardNr, ds.EBTCard.FindByID(cardId).CardNr)
        Assert.Equal(1, ds.EBTCardTransaction.Count)
        Assert.Equal(1, ds.EBTIssuance.Count)
        Assert.Equal(1, ds.EBTIssuedFood.Count)
        Assert.Equal(2.5D, ds.EBTIssuedFood(0).Quantity)
        Assert.Equal(New DateTimeOffset(2024, 4, 2, 10, 0, 0, TimeSpan.FromHours(-5)), ds.EBTIssuance(0).IssueDt)
    End Sub

    <Fact>
    Public Sub FillEBTCardDataset_TwoCards_ReadsBothCardsAndNoOther()
        Dim firstId As Guid = Guid.NewGuid()
        Dim secondId As Guid = Guid.NewGuid()
        Dim firstNr As Decimal = NewCardNr()
        Dim secondNr As Decimal = NewCardNr()
        InsertCard(firstId, firstNr)
        InsertCard(secondId, secondNr)
        ' A third card is stored but not asked for, so the counts of 2 show that the fill reads
        ' only the two listed numbers and their children.
        InsertCard(Guid.NewGuid(), NewCardNr())

        Dim ds As New EBTCardDataSet
        ds.FillEBTCardDataset(firstNr, secondNr)

        Assert.Equal(2, ds.EBTCard.Count)
        Assert.NotNull(ds.EBTCard.FindByID(firstId))
        Assert.NotNull(ds.EBTCard.FindByID(secondId))
        Assert.Equal(2, ds.EBTCardTransaction.Count)
        Assert.Equal(2, ds.EBTIssuance.Count)
        Assert.Equal(2, ds.EBTIssuedFood.Count)
    End Sub

    <Fact>
    Public Sub SaveEBTCardDataSet_SendsNewChangedAndDeletedRows()
        Dim stfpId As Guid = Guid.NewGuid()
        Dim cardNr As Decimal = NewCardNr()
        Dim day As New DateTimeOffset(2024, 6, 1, 8, 0, 0, TimeSpan.Zero)
        Dim ds As New EBTCardDataSet
        ' A new dataset holding only added rows, so the first save sends inserts for the card and
        ' its issuance.
        Dim card As EBTCardDataSet.EBTCardRow = ds.EBTCard.AddEBTCardRow(Guid.NewGuid(), cardNr, Guid.NewGuid(), stfpId, Date.Now, stfpId, Date.Now)
        Dim issuance As EBTCardDataSet.EBTIssuanceRow = ds.EBTIssuance.NewEBTIssuanceRow()
        issuance.ID = Guid.NewGuid()
        issuance.EBTC_ID = card.ID
        issuance.EBTIssueTypeCd = "N"
        issuance.InsertStfpID = stfpId
        issuance.InsertDt = Date.Now
        issuance.OfflineLoadIn = True
        issuance.IssueDt = day
        ds.EBTIssuance.AddEBTIssuanceRow(issuance)
        ds.SaveEBTCardDataSet()

        Dim saved As New EBTCardDataSet
        ' After a refill, the card's IncF_ID and the issuance's OfflineLoadIn must match what was
        ' written.
        saved.FillEBTCardDataset(cardNr)
        Assert.Equal(card.IncF_ID, saved.EBTCard.FindByID(card.ID).IncF_ID)
        Assert.True(saved.EBTIssuance.FindByID(issuance.ID).OfflineLoadIn)

        ' The second round changes the card, deletes its issuance and adds a transaction, all sent
        ' in one save.
        Dim incomeFamilyId As Guid = Guid.NewGuid()
        saved.EBTCard.FindByID(card.ID).IncF_ID = incomeFamilyId
        saved.EBTIssuance.FindByID(issuance.ID).Delete()
        Dim transactionId As Guid = Guid.NewGuid()
        ' The transaction is linked by passing the parent EBTCard row itself, not its id.
        saved.EBTCardTransaction.AddEBTCardTransactionRow(transactionId, saved.EBTCard.FindByID(card.ID), "HOT", "LOST", Guid.NewGuid(), Guid.NewGuid(),
                                                          stfpId, Date.Now, stfpId, Date.Now, day, day, day, "send.txt")
        saved.SaveEBTCardDataSet()

        Dim again As New EBTCardDataSet
        again.FillEBTCardDataset(cardNr)
        Assert.Equal(incomeFamilyId, again.EBTCard.FindByID(card.ID).IncF_ID)
        Assert.Equal(0, again.EBTIssuance.Count)
        ' Trim allows for a padded transaction type code.
        Assert.Equal("HOT", again.EBTCardTransaction.FindByID(transactionId).EBTTransactionTypeCd.Trim())
    End Sub

End Class
