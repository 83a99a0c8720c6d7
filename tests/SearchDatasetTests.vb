''' <summary>
''' The eleven searches, each through its dataset's own method, on two families written here of
''' which the filters pick one.
''' </summary>
<Collection("SqlServer")>
Public Class SearchDatasetTests

    ''' <summary>
    ''' A single shared Random supplies the FF numbers and keys, so each test's families get numbers
    ''' of their own. The tests pick them out by those numbers from whatever rows earlier tests left
    ''' in the same database.
    ''' </summary>
    Private Shared ReadOnly Numbers As New Random()

    ''' <summary>
    ''' The rows written for one family: a benefit family in a clinic, its one member and that
    ''' member's participant with a type, a WIC status and an address.
    ''' </summary>
    Private Class Family
        Public BFamId As Guid = Guid.NewGuid()
        Public FMemId As Guid = Guid.NewGuid()
        Public PartId As Guid = Guid.NewGuid()
        ''' <summary>
        ''' Next's upper bound is exclusive, so these draws are nine-digit numbers from 100000000 to
        ''' 999999998.
        ''' </summary>
        Public FFFamilyID As Integer = Numbers.Next(100000000, 999999999)
        Public FFMemberID As Integer = Numbers.Next(100000000, 999999999)
    End Class

    Private Class Clinic
        Public LAId As Guid = Guid.NewGuid()
        Public ClnId As Guid = Guid.NewGuid()
        ''' <summary>
        ''' The upper bound of 32000 stays below Short.MaxValue (32767), so CShort cannot overflow.
        ''' </summary>
        Public FFLocalAgencyID As Short = CShort(Numbers.Next(1000, 32000))
        Public FFClinicID As Integer = Numbers.Next(1000, 32000)
    End Class

    ''' <summary>
    ''' The LocalAgency row is written before the Clinic row because the clinic's LA_ID refers to
    ''' it.
    ''' </summary>
    Private Shared Function WriteClinic() As Clinic
        Dim c As New Clinic
        Sql("INSERT INTO LocalAgency (ID, FFLocalAgencyID) VALUES (@p0, @p1)", c.LAId, c.FFLocalAgencyID)
        Sql("INSERT INTO Clinic (ID, FFClinicID, LA_ID) VALUES (@p0, @p1, @p2)", c.ClnId, c.FFClinicID, c.LAId)
        Return c
    End Function

    ''' <summary>
    ''' Writes one family's rows with each parent before the rows that refer to it. The fixed phone,
    ''' zip, sex and status values are what later searches filter on. typeCd defaults to "C", and
    ''' the counselor tests pass "P".
    ''' </summary>
    Private Shared Function WriteFamily(ByVal c As Clinic, ByVal firstName As String, ByVal lastName As String,
                                        ByVal birthDt As Date, Optional ByVal typeCd As String = "C") As Family
        Dim f As New Family
        ' The same recorded instant serves every dated row of the family. It falls before the
        ' waiting-list window used further down, which writes its own dates.
        Dim recorded As New DateTimeOffset(2024, 1, 2, 0, 0, 0, TimeSpan.Zero)
        Dim appId As Guid = Guid.NewGuid()
        ' Area code 555, number 1234567 and, below, zip 12345 are the values
        ' RetParticipantAdvSearch passes back as filters.
        Sql("INSERT INTO BenefitFamily (ID, FFFamilyID, HomePhoneAreaCd, HomePhoneNr, DoNotCallIn, DoNotMailIn, ModifyDt) " &
                "VALUES (@p0, @p1, '555', '1234567', 0, 0, @p2)", f.BFamId, f.FFFamilyID, Date.Now)
        Sql("INSERT INTO FamilyClinic (ID, Cln_ID, BFam_ID, EffectiveDt) VALUES (@p0, @p1, @p2, @p3)",
                Guid.NewGuid(), c.ClnId, f.BFamId, recorded)
        Sql("INSERT INTO FamilyAddress (ID, BFam_ID, StreetAddrLine1, ZipCode, EffectiveDt) VALUES (@p0, @p1, '1 Main St', '12345', @p2)",
                Guid.NewGuid(), f.BFamId, recorded)
        ' The birth date is stored as a DateTimeOffset at offset zero. Searches that take
        ' "2021-03-04" therefore match, and row.BirthDt compares equal to #3/4/2021#.
        Sql("INSERT INTO FamilyMember (ID, FFMemberID, FirstName, LastName, BFam_ID, OldMemberID, BirthDt, ParentGuardianIn, ParentGuardian2In) " &
                "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, 0, 0)",
                f.FMemId, f.FFMemberID, firstName, lastName, f.BFamId, "O" & f.FFMemberID, New DateTimeOffset(birthDt, TimeSpan.Zero))
        ' SexCd 'F' is what DualParticipantSearch is given as its sex filter.
        Sql("INSERT INTO Participant (ID, FMem_ID, SexCd) VALUES (@p0, @p1, 'F')", f.PartId, f.FMemId)
        Sql("INSERT INTO ParticipantType (ID, Part_ID, ParticipantTypeCD, RecordedDt) VALUES (@p0, @p1, @p2, @p3)",
                Guid.NewGuid(), f.PartId, typeCd, recorded)
        Sql("INSERT INTO Application (ID, Part_ID, ApplicationDt, ApplicationTypeCd) VALUES (@p0, @p1, @p2, 'CERT')",
                appId, f.PartId, recorded)
        ' Status 'A' is asserted by the investigator test and passed as a filter to
        ' BFPCAssignmentSearch.
        Sql("INSERT INTO ParticipantStatus (ID, App_ID, WICStatusCd, RecordedDt) VALUES (@p0, @p1, 'A', @p2)",
                Guid.NewGuid(), appId, recorded)
        Return f
    End Function

    ''' <summary>
    ''' Each family gets an FI row whose number is its own member number as text. The filter has to
    ''' reject f2's, so exactly one row may come back, with ResultCount 1.
    ''' </summary>
    <Fact>
    Public Sub SearchFamilyFindsTheFamilyByItsFINumber()
        Dim c As Clinic = WriteClinic()
        Dim f1 As Family = WriteFamily(c, "Ann", "Adams", #3/4/2021#)
        Dim f2 As Family = WriteFamily(c, "Bea", "Brown", #3/4/2021#)
        Dim fiNr As String = CStr(f1.FFMemberID)
        Sql("INSERT INTO FI (ID, FI_Nr, Part_ID) VALUES (@p0, @p1, @p2)", Guid.NewGuid(), fiNr, f1.PartId)
        Sql("INSERT INTO FI (ID, FI_Nr, Part_ID) VALUES (@p0, @p1, @p2)", Guid.NewGuid(), CStr(f2.FFMemberID), f2.PartId)

        Dim ds As New FamilySearchDataset
        ' Only the fourth argument, the FI number, is set; every other filter is Nothing.
        ds.SearchFamily(Nothing, Nothing, Nothing, fiNr, Nothing, Nothing, Nothing, Nothing)

        Dim row As FamilySearchDataset.FamilySearchResultRow = Assert.Single(ds.FamilySearchResult)
        Assert.Equal(f1.FMemId, row.FMem_ID)
        Assert.Equal(fiNr, row.FI_NR)
        Assert.Equal(c.FFClinicID, row.FFClinicID)
        Assert.Equal(#3/4/2021#, row.BirthDt)
        Assert.Equal(1, row.ResultCount)
    End Sub

    ''' <summary>
    ''' Other tests' families may also be in the table, so both families are checked with Contains
    ''' rather than by count. ResultCount on the first row has to equal the number of rows returned.
    ''' </summary>
    <Fact>
    Public Sub SearchFamilyWithNoFilterFindsEveryFamily()
        Dim c As Clinic = WriteClinic()
        Dim f1 As Family = WriteFamily(c, "Ann", "Adams", #3/4/2021#)
        Dim f2 As Family = WriteFamily(c, "Bea", "Brown", #3/4/2021#)

        Dim ds As New FamilySearchDataset
        ds.SearchFamily(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)

        Dim members As List(Of Integer) = ds.FamilySearchResult.Select(Function(r) r.FFMemberID).ToList()
        Assert.Contains(f1.FFMemberID, members)
        Assert.Contains(f2.FFMemberID, members)
        Assert.Equal(ds.FamilySearchResult.Count, ds.FamilySearchResult(0).ResultCount)
    End Sub

    ''' <summary>
    ''' Smith and Smyth share the Soundex code S530 and Jones is J520. The search for "Smyth" in
    ''' this clinic, born 2021-03-04, therefore keeps only Smith.
    ''' </summary>
    <Fact>
    Public Sub AdvancedSearchComparesLastNamesBySoundex()
        Dim c As Clinic = WriteClinic()
        Dim f1 As Family = WriteFamily(c, "Ann", "Smith", #3/4/2021#)
        WriteFamily(c, "Bea", "Jones", #3/4/2021#)

        Dim ds As New FamilySearchNonSimpleDataset
        ds.AdvancedSearch(c.FFLocalAgencyID, c.FFClinicID, True, False, False, "Smyth", Nothing, "2021-03-04", Nothing, Nothing, Nothing)

        Dim row As FamilySearchNonSimpleDataset.FamilySearchResultRow = Assert.Single(ds.FamilySearchResult)
        Assert.Equal(f1.BFamId, row.BFam_ID)
        Assert.Equal("C", row.Part_TypeCd.Trim())
    End Sub

    ''' <summary>
    ''' Both StatewideList rows carry Ann Adams, so the "Ad" and "An" name filters match both. Only
    ''' the last argument, the second family's member number, can narrow the result to one row.
    ''' </summary>
    <Fact>
    Public Sub ParticipantSketchSearchReadsTheStatewideListRowOfTheMember()
        Dim c As Clinic = WriteClinic()
        Dim families As Family() = {WriteFamily(c, "Ann", "Adams", #3/4/2021#), WriteFamily(c, "Bea", "Adams", #3/4/2021#)}
        For Each f As Family In families
            Sql("INSERT INTO StatewideList (ID, FFMemberID, FFFamilyID, FFClinicID, FFLocalAgencyID, FirstName, LastName, WICStatusCd, BirthDt) " &
                    "VALUES (@p0, @p1, @p2, @p3, @p4, 'Ann', 'Adams', 'A', @p5)",
                    Guid.NewGuid(), f.FFMemberID, f.FFFamilyID, c.FFClinicID, c.FFLocalAgencyID, New DateTimeOffset(#3/4/2021#, TimeSpan.Zero))
        Next

        Dim ds As New FamilySearchNonSimpleDataset
        ds.ParticipantSketchSearch(c.FFLocalAgencyID, c.FFClinicID, False, False, "Ad", "An", Nothing, Nothing, Nothing, Nothing, families(1).FFMemberID)

        Dim row As FamilySearchNonSimpleDataset.FamilySearchResultRow = Assert.Single(ds.FamilySearchResult)
        Assert.Equal(families(1).FMemId, row.FMem_ID)
        Assert.Equal(c.FFClinicID, row.FFClinicID)
    End Sub

    ''' <summary>
    ''' Only f1's BenefitFamily gets InvestigatorCd 'FRD', so a search for that code in the agency
    ''' must return f1's participant alone.
    ''' </summary>
    <Fact>
    Public Sub SearchInvestigatorFamilyFindsTheFamiliesOfTheInvestigatorType()
        Dim c As Clinic = WriteClinic()
        Dim f1 As Family = WriteFamily(c, "Ann", "Adams", #3/4/2021#)
        WriteFamily(c, "Bea", "Brown", #3/4/2021#)
        Sql("UPDATE BenefitFamily SET InvestigatorCd = 'FRD' WHERE ID = @p0", f1.BFamId)

        Dim ds As New InvestigatorFamilySearchDataset
        ds.SearchInvestigatorFamily(c.FFLocalAgencyID, "FRD")

        Dim row As InvestigatorFamilySearchDataset.InvestigatorFamilySearchRow = Assert.Single(ds.InvestigatorFamilySearch)
        Assert.Equal(f1.PartId, row.PartID)
        Assert.Equal("A", row.WICStatusCd.Trim())
    End Sub

    <Fact>
    Public Sub DualParticipantSearchMatchesAWildFirstNameAndAnExactLastName()
        Dim c As Clinic = WriteClinic()
        ' The random suffix gives these two members a last name no other test writes, so the exact
        ' match sees only them.
        Dim lastName As String = "Dual" & Numbers.Next(100000, 999999)
        Dim f1 As Family = WriteFamily(c, "Annabel", lastName, #3/4/2021#)
        WriteFamily(c, "Bea", lastName, #3/4/2021#)

        Dim ds As New DualParticipantSearchDataset
        ' "Annabel" begins with "Ann" and "Bea" does not, so only f1 survives the first-name
        ' filter.
        ds.Fill(False, "Ann", True, lastName, False, "F", #3/4/2021#)

        Dim row As DualParticipantSearchDataset.DualParticipantSearchRow = Assert.Single(ds.DualParticipantSearch)
        Assert.Equal(f1.FMemId, row.FamilyMemberID)
        Assert.Equal(f1.BFamId, row.FamilyID)
    End Sub

    ''' <summary>
    ''' The family is selected by agency and FF family number; f2 shares the agency but not the
    ''' number.
    ''' </summary>
    <Fact>
    Public Sub RetParticipantSimpleSearchFindsTheMembersOfTheFamily()
        Dim c As Clinic = WriteClinic()
        Dim f1 As Family = WriteFamily(c, "Ann", "Adams", #3/4/2021#)
        WriteFamily(c, "Bea", "Brown", #3/4/2021#)

        Dim ds As New RetParticipantSimpleSearchDataset
        ds.Fill(c.FFLocalAgencyID, f1.FFFamilyID, Nothing, Nothing)

        Dim row As RetParticipantSimpleSearchDataset.RetParticipantSimpleSearchRow = Assert.Single(ds.RetParticipantSimpleSearch)
        Assert.Equal(f1.FFMemberID, row.FFMemberID)
        Assert.Equal(c.FFLocalAgencyID, row.FFAgencyID)
    End Sub

    ''' <summary>
    ''' f1 and f2 are identical in name, birth date, zip and phone. Passing f2's FFFamilyID as the
    ''' current family leaves f1 as the single match.
    ''' </summary>
    <Fact>
    Public Sub RetParticipantAdvSearchLeavesOutTheCurrentFamily()
        Dim c As Clinic = WriteClinic()
        Dim f1 As Family = WriteFamily(c, "Ann", "Adams", #3/4/2021#)
        Dim f2 As Family = WriteFamily(c, "Ann", "Adams", #3/4/2021#)

        Dim ds As New RetParticipantAdvSearchDataset
        ds.Fill(f2.FFFamilyID, c.FFLocalAgencyID, c.FFClinicID, "Adams", "Ann", "2021-03-04", False, False, "12345", "555", "1234567")

        Dim row As RetParticipantAdvSearchDataset.RetParticipantAdvSearchRow = Assert.Single(ds.RetParticipantAdvSearch)
        Assert.Equal(f1.FFFamilyID, row.FFFamilyID)
        Assert.Equal(1, row.ResultCount)
    End Sub

    ''' <summary>
    ''' Priorities 2 and 4 are written and the filter asks for 2. The window from 2024-05-01 to
    ''' 2024-05-31 contains the effective date of 6 May.
    ''' </summary>
    <Fact>
    Public Sub WaitingListSearchFindsTheParticipantsOfThePriority()
        Dim c As Clinic = WriteClinic()
        Dim f1 As Family = WriteFamily(c, "Ann", "Adams", #3/4/2021#)
        Dim f2 As Family = WriteFamily(c, "Bea", "Brown", #3/4/2021#)
        Dim effective As New DateTimeOffset(2024, 5, 6, 9, 0, 0, TimeSpan.Zero)
        Sql("INSERT INTO ParticipantWaitlist (ID, Part_ID, ExpectedPriorityNr, EffectiveDt) VALUES (@p0, @p1, 2, @p2)", Guid.NewGuid(), f1.PartId, effective)
        Sql("INSERT INTO ParticipantWaitlist (ID, Part_ID, ExpectedPriorityNr, EffectiveDt) VALUES (@p0, @p1, 4, @p2)", Guid.NewGuid(), f2.PartId, effective)

        Dim ds As New WaitingListSearchDataset
        ds.Fill(c.FFLocalAgencyID, c.FFClinicID, "C", 2, "2024-05-01", "2024-05-31")

        Dim row As WaitingListSearchDataset.WaitingListSearchRow = Assert.Single(ds.WaitingListSearch)
        Assert.Equal(f1.PartId, row.PartID)
        Assert.Equal(effective, row.EffectiveDt)
    End Sub

    ''' <summary>
    ''' Meyer and Maier both have the Soundex code M600. Only f1's family is linked to the
    ''' counselor, so one row comes back, and Fill's return value equals that row count.
    ''' </summary>
    <Fact>
    Public Sub BFPCAssignmentSearchFindsTheCounselorBySoundexAndCountsTheRows()
        Dim c As Clinic = WriteClinic()
        ' Type "P" and a 1995 birth date are used here instead of the defaults.
        Dim f1 As Family = WriteFamily(c, "Ann", "Adams", #3/4/1995#, "P")
        WriteFamily(c, "Bea", "Brown", #3/4/1995#, "P")
        Dim counselor As Guid = Guid.NewGuid()
        Sql("INSERT INTO StaffPerson (ID, FirstName, LastName) VALUES (@p0, 'Carol', 'Meyer')", counselor)
        Sql("UPDATE BenefitFamily SET BFPC_ID = @p0 WHERE ID = @p1", counselor, f1.BFamId)

        Dim ds As New BFPCAssignmentSearchDataset
        Dim count As Integer = ds.Fill(c.FFLocalAgencyID, c.FFClinicID, True, Nothing, "Maier", "P", Nothing, Nothing, "A")

        Assert.Equal(1, count)
        Dim row As BFPCAssignmentSearchDataset.BFPCAssigmentSearchRow = Assert.Single(ds.BFPCAssigmentSearch)
        Assert.Equal(f1.PartId, row.PartID)
        Assert.Equal("Meyer", row.stafflastname)
    End Sub

    ''' <summary>
    ''' f1's family is given a counselor and f2's has none, so f2 is expected to be the only row.
    ''' Its street address is the one WriteFamily writes.
    ''' </summary>
    <Fact>
    Public Sub BFPCCaseloadSearchFindsTheParticipantsWithoutCounselor()
        Dim c As Clinic = WriteClinic()
        Dim f1 As Family = WriteFamily(c, "Ann", "Adams", #3/4/1995#, "P")
        Dim f2 As Family = WriteFamily(c, "Bea", "Brown", #3/4/1995#, "P")
        Dim counselor As Guid = Guid.NewGuid()
        Sql("INSERT INTO StaffPerson (ID, FirstName, LastName) VALUES (@p0, 'Carol', 'Meyer')", counselor)
        Sql("UPDATE BenefitFamily SET BFPC_ID = @p0 WHERE ID = @p1", counselor, f1.BFamId)

        Dim ds As New BFPCCaseloadSearchDataset
        Dim count As Integer = ds.Fill(c.FFLocalAgencyID, c.FFClinicID, False, Nothing, Nothing, Nothing, Nothing, "P", True, False, Nothing)

        Assert.Equal(1, count)
        Dim row As BFPCCaseloadSearchDataset.BFPCCaseloadSearchRow = Assert.Single(ds.BFPCCaseloadSearch)
        Assert.Equal(f2.BFamId, row.BFam_ID)
        Assert.Equal("1 Main St", row.streetaddrline1)
    End Sub

    ''' <summary>
    ''' Each family gets an IncomeFamily carrying its own economic unit number and an undistributed
    ''' food row of quantity 2. The fill then names the first family's unit.
    ''' </summary>
    <Fact>
    Public Sub FillBenefitsAvailableDataSetFindsTheEconomicUnit()
        Dim c As Clinic = WriteClinic()
        Dim units As New List(Of Long)
        For Each f As Family In {WriteFamily(c, "Ann", "Adams", #3/4/2021#), WriteFamily(c, "Bea", "Brown", #3/4/2021#)}
            Dim incomeFamily As Guid = Guid.NewGuid()
            ' The product is taken as Long because 10 times a nine-digit number overflows Integer.
            ' For example, 999999998 × 10 = 9999999980, which exceeds 2147483647.
            units.Add(f.FFFamilyID * 10L)
            Sql("INSERT INTO IncomeFamily (ID, BFam_ID, Description, EconomicUnitNr) VALUES (@p0, @p1, 'Unit', @p2)", incomeFamily, f.BFamId, units.Last())
            Sql("INSERT INTO EBTUndistributedFood (ID, IncF_ID, Quantity) VALUES (@p0, @p1, 2)", Guid.NewGuid(), incomeFamily)
        Next

        Dim ds As New BenefitsAvailableDataSet
        ' This fill takes the agency's and clinic's Guid IDs, not their FF numbers, and the unit
        ' number as a string.
        ds.FillBenefitsAvailableDataSet(c.LAId, c.ClnId, Nothing, CStr(units(0)))

        Dim row As BenefitsAvailableDataSet.BenefitsAvailableRow = Assert.Single(ds.BenefitsAvailable)
        Assert.Equal(units(0), row.EconomicUnitNr)
        Assert.Equal(c.FFClinicID, CInt(row.FFclinicId))
    End Sub

End Class
