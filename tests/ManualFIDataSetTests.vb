''' <summary>
''' The manual FI jobs: FillManualFIDataset reads the FIs of a list of FI numbers and their
''' product containers, FillProductContainerDataset only the containers.
''' </summary>
<Collection("SqlServer")>
Public Class ManualFIDataSetTests

    ''' <summary>
    ''' One shared generator for FI numbers.
    ''' </summary>
    Private Shared ReadOnly random As New Random()

    ''' <summary>
    ''' Writes a state FI holding two product containers (2 and 1 of them) and three FIs on it;
    ''' returns the three FI numbers.
    ''' </summary>
    Private Shared Function InsertFIs() As String()
        Dim stateFIId As Guid = Guid.NewGuid()
        TestRows.Insert("StateFI", "ID", stateFIId, "InsertStfpID", Guid.NewGuid(), "InsertDt", Date.Now)
        ' Each container's label is built from its quantity, "Milk 2" or "Milk 1", so the tests
        ' can find a container by what it holds.
        For Each quantity As Decimal In {2D, 1D}
            Dim containerId As Guid = Guid.NewGuid()
            TestRows.Insert("ProductContainer", "ID", containerId, "FIDc", "Milk " & quantity, "OPCon_ID", Guid.NewGuid())
            TestRows.Insert("SFIContents", "ID", Guid.NewGuid(), "PCon_ID", containerId, "SFI_ID", stateFIId, "ItemQt", quantity,
                            "InsertStfpID", Guid.NewGuid(), "InsertDt", Date.Now)
        Next
        Dim numbers(2) As String
        For i As Integer = 0 To 2
            ' Ten-digit random numbers stored as text keep these FIs apart from other rows.
            numbers(i) = random.NextInt64(1000000000L, 9999999999L).ToString()
            ' All three FIs point at the same state FI, with FISeqNr 1 to 3.
            TestRows.Insert("FI", "ID", Guid.NewGuid(), "FI_Nr", numbers(i), "Cln_ID", Guid.NewGuid(), "SFI_ID", stateFIId, "Part_ID", Guid.NewGuid(),
                            "Stfp_ID", Guid.NewGuid(), "ReissuedFIIn", False, "ComplianceBuyIn", False, "BankExtractIn", False, "BankExtractCtr", CShort(0),
                            "MailedIn", False, "ReissuedToVendorIn", False, "FISeqNr", CByte(i + 1), "InsertStfpID", Guid.NewGuid(), "InsertDt", Date.Now,
                            "DirectShipIn", False, "CashValueVoucherIn", False, "FirstUseDt", New DateTimeOffset(2024, 7, 1, 0, 0, 0, TimeSpan.Zero))
        Next
        Return numbers
    End Function

    <Fact>
    Public Sub FillManualFIDataset_ReadsTheListedFIsAndTheirContainers()
        Dim numbers As String() = InsertFIs()

        Dim ds As New ManualFIDataSet
        ' FI numbers are passed as a comma-separated list, here the first and third.
        ds.FillManualFIDataset(numbers(0) & "," & numbers(2))

        Assert.Equal(2, ds.FI.Count)
        ' Both sides are sorted, so the fill's row order does not matter. Trim allows for padded
        ' FI numbers.
        Assert.Equal({numbers(0), numbers(2)}.OrderBy(Function(n) n), ds.FI.Select(Function(r) r.FI_Nr.Trim()).OrderBy(Function(n) n))
        Assert.Equal(New DateTimeOffset(2024, 7, 1, 0, 0, 0, TimeSpan.Zero), ds.FI(0).FirstUseDt)
        ' 4 = 2 FIs × 2 containers, so containers are returned once for each FI and not merged.
        Assert.Equal(4, ds.ProductContainer.Count)
        Assert.Equal(2, ds.ProductContainer.Where(Function(r) r.FIDc = "Milk 2").Count())
        ' ItemQt is written as a Decimal and read back as a Short.
        Assert.Equal(CShort(2), ds.ProductContainer.First(Function(r) r.FIDc = "Milk 2").ItemQt)
    End Sub

    <Fact>
    Public Sub FillProductContainerDataset_ReadsOnlyTheContainers()
        Dim numbers As String() = InsertFIs()

        Dim ds As New ManualFIDataSet
        ' One FI number fills only the container table. FI stays empty and the state FI's two
        ' containers are read.
        ds.FillProductContainerDataset(numbers(1))

        Assert.Equal(0, ds.FI.Count)
        Assert.Equal(2, ds.ProductContainer.Count)
        Assert.Equal(CShort(1), ds.ProductContainer.First(Function(r) r.FIDc = "Milk 1").ItemQt)
    End Sub

End Class
