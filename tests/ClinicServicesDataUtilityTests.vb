' The ClinicServicesDataUtility jobs, each run through its own method against the SQL Server
' stand-in, on rows the test writes.

<Collection("SqlServer")>
Public Class ClinicServicesDataUtilityTests

    ''' <summary>
    ''' xUnit builds a new class instance for each test, so every test gets its own utility.
    ''' </summary>
    Private ReadOnly utility As New ClinicServicesDataUtility

    ''' <summary>
    ''' Takes flat pairs of (product container id, quantity), and each pair becomes one SFIContents
    ''' row of a new StateFI. With no arguments it stores a StateFI with no contents. An odd count
    ''' fails on contents(i + 1).
    ''' </summary>
    Private Shared Function StoreStateFI(ByVal ParamArray contents() As Object) As Guid
        Dim id As Guid = Guid.NewGuid
        ' @p0 appears twice, so the new id also fills InsertStfpID.
        Sql("INSERT INTO StateFI (ID, InsertStfpID, InsertDt) VALUES (@p0, @p0, GETDATE())", id)
        For i As Integer = 0 To contents.Length - 1 Step 2
            Sql("INSERT INTO SFIContents (ID, PCon_ID, SFI_ID, ItemQt, InsertStfpID, InsertDt) VALUES (@p0, @p1, @p2, @p3, @p0, GETDATE())",
                Guid.NewGuid, contents(i), id, contents(i + 1))
        Next
        Return id
    End Function

    ''' <summary>
    ''' Takes flat pairs of (StateFI id, FI sequence number), and each pair becomes one SRxContents
    ''' row of a new StateRx.
    ''' </summary>
    Private Shared Function StoreStateRx(ByVal ParamArray contents() As Object) As Guid
        Dim id As Guid = Guid.NewGuid
        Sql("INSERT INTO StateRx (ID, InsertStfpID, InsertDt) VALUES (@p0, @p0, GETDATE())", id)
        For i As Integer = 0 To contents.Length - 1 Step 2
            Sql("INSERT INTO SRxContents (ID, SRx_ID, SFI_ID, FISeqNr, InsertStfpID, InsertDt) VALUES (@p0, @p1, @p2, @p3, @p0, GETDATE())",
                Guid.NewGuid, id, contents(i), contents(i + 1))
        Next
        Return id
    End Function

    <Fact>
    Public Sub GetStateFIs_MatchesStoredInstrumentsByContents()
        Dim milk As Guid = Guid.NewGuid
        Dim cereal As Guid = Guid.NewGuid
        ' The stored instrument holds milk 2 and cereal 1.5.
        Dim stored As Guid = StoreStateFI(milk, 2D, cereal, 1.5D)
        Dim same As Guid = Guid.NewGuid
        Dim other As Guid = Guid.NewGuid
        ' 'same' lists the stored items in reverse order, so the match must ignore order. 'other'
        ' holds milk 3, which matches nothing. Ids and contents are child elements here; the
        ' prescription test uses attributes.
        Dim doc As New XDocument(New XElement("StateFIs",
            New XElement("StateFI", New XElement("ID", same)),
            New XElement("SFIContents", New XElement("SFI_ID", same), New XElement("PCon_ID", cereal), New XElement("ItemQt", 1.5D)),
            New XElement("SFIContents", New XElement("SFI_ID", same), New XElement("PCon_ID", milk), New XElement("ItemQt", 2D)),
            New XElement("StateFI", New XElement("ID", other)),
            New XElement("SFIContents", New XElement("SFI_ID", other), New XElement("PCon_ID", milk), New XElement("ItemQt", 3D))))

        ' The result is keyed by each id in the document. Its value is the matching stored id, or
        ' Nothing when no stored instrument matches.
        Dim result As Dictionary(Of Guid, Guid?) = utility.GetStateFIs(doc)

        Assert.Equal(2, result.Count)
        Assert.Equal(stored, result(same).Value)
        ' No match: the id is still a key, with no value.
        Assert.True(result.ContainsKey(other))
        Assert.False(result(other).HasValue)
    End Sub

    <Fact>
    Public Sub GetStateRxs_MatchesStoredPrescriptionsByContents()
        ' Empty StateFIs are enough here, because only their ids are used as prescription
        ' contents.
        Dim first As Guid = StoreStateFI()
        Dim second As Guid = StoreStateFI()
        ' The stored prescription has first at sequence 1 and second at sequence 2.
        Dim stored As Guid = StoreStateRx(first, 1, second, 2)
        Dim same As Guid = Guid.NewGuid
        Dim other As Guid = Guid.NewGuid
        ' 'same' repeats those pairs in reverse order. 'other' puts first at sequence 2, so a
        ' different sequence number is enough to miss.
        Dim doc As New XDocument(New XElement("StateRxs",
            New XElement("StateRx", New XAttribute("ID", same)),
            New XElement("SRxContents", New XAttribute("SRx_ID", same), New XAttribute("SFI_ID", second), New XAttribute("FISeqNr", 2)),
            New XElement("SRxContents", New XAttribute("SRx_ID", same), New XAttribute("SFI_ID", first), New XAttribute("FISeqNr", 1)),
            New XElement("StateRx", New XAttribute("ID", other)),
            New XElement("SRxContents", New XAttribute("SRx_ID", other), New XAttribute("SFI_ID", first), New XAttribute("FISeqNr", 2))))

        Dim result As Dictionary(Of Guid, Guid?) = utility.GetStateRxs(doc)

        Assert.Equal(stored, result(same).Value)
        Assert.True(result.ContainsKey(other))
        Assert.False(result(other).HasValue)
    End Sub

    <Fact>
    Public Sub GetStateFIsAndRxs_SameIdTwiceThrows()
        Dim id As Guid = Guid.NewGuid
        ' Each document repeats one id across two entries, and the test expects an
        ' ArgumentException from both lookups.
        Dim fis As New XDocument(New XElement("StateFIs",
            New XElement("StateFI", New XElement("ID", id)), New XElement("StateFI", New XElement("ID", id))))
        Dim rxs As New XDocument(New XElement("StateRxs",
            New XElement("StateRx", New XElement("ID", id)), New XElement("StateRx", New XElement("ID", id))))

        Assert.Throws(Of ArgumentException)(Function() utility.GetStateFIs(fis))
        Assert.Throws(Of ArgumentException)(Function() utility.GetStateRxs(rxs))
    End Sub

    <Fact>
    Public Sub GetStateFI_FindsTheInstrumentWithExactlyTheItems()
        Dim milk As Guid = Guid.NewGuid
        Dim cereal As Guid = Guid.NewGuid
        Dim stored As Guid = StoreStateFI(milk, 2D, cereal, 1.5D)

        ' Items are passed as comma-separated "id:quantity" text plus an item count. The single
        ' "milk:2" is a strict subset of the stored contents, and it finds nothing.
        Assert.Equal(stored, utility.GetStateFI(milk.ToString & ":2," & cereal.ToString & ":1.5", 2).Value)
        ' A NULL output comes back as Nothing.
        Assert.False(utility.GetStateFI(milk.ToString & ":2", 1).HasValue)
    End Sub

    <Fact>
    Public Sub GetStateRx_FindsThePrescriptionWithExactlyTheItems()
        Dim first As Guid = StoreStateFI()
        Dim second As Guid = StoreStateFI()
        Dim stored As Guid = StoreStateRx(first, 1, second, 2)

        ' The items are listed out of sequence order and still match, while first alone at
        ' sequence 1 does not.
        Assert.Equal(stored, utility.GetStateRx(second.ToString & ":2," & first.ToString & ":1", 2).Value)
        Assert.False(utility.GetStateRx(first.ToString & ":1", 1).HasValue)
    End Sub

    <Fact>
    Public Sub UpdateRetrieveParticipants_MovesListedMembersOrSaysWhyNot()
        Dim oldFamily As Guid = Guid.NewGuid
        Dim newFamily As Guid = Guid.NewGuid
        Sql("INSERT INTO BenefitFamily (ID) VALUES (@p0)", oldFamily)
        Sql("INSERT INTO BenefitFamily (ID) VALUES (@p0)", newFamily)
        ' A random number of at least 100000000 keeps these FFMemberIDs apart from other rows. It
        ' also keeps first - 1 and first - 2 positive.
        Dim first As Integer = Random.Shared.Next(100000000, Integer.MaxValue)
        Dim second As Integer = first - 1
        Sql("INSERT INTO FamilyMember (ID, FFMemberID, BFam_ID) VALUES (@p0, @p1, @p2)", Guid.NewGuid, first, oldFamily)
        Sql("INSERT INTO FamilyMember (ID, FFMemberID, BFam_ID) VALUES (@p0, @p1, @p2)", Guid.NewGuid, second, oldFamily)
        Dim count As String = "SELECT COUNT(*) FROM FamilyMember WHERE BFam_ID = @p0"

        ' Members are named by a comma-joined list of FFMemberIDs, and the returned message
        ' reports the count moved.
        Dim message As String = utility.UpdateRetrieveParticipants(newFamily, first & "," & second, Guid.NewGuid)

        Assert.Contains("Moved 2", message)
        Assert.Equal(2, CInt(Sql(count, newFamily)))

        Dim unknown As Integer = first - 2
        ' The list mixes a known member with one that does not exist. The message names the
        ' unknown id, and newFamily still holds both members, so the known one is not moved
        ' either.
        message = utility.UpdateRetrieveParticipants(oldFamily, first & "," & unknown, Guid.NewGuid)

        Assert.Contains(unknown.ToString, message)
        Assert.Equal(2, CInt(Sql(count, newFamily)))
    End Sub

    <Fact>
    Public Sub WaitingListUpdate_AddsAndRemovesTheParticipant()
        Dim participant As Guid = Guid.NewGuid
        Dim count As String = "SELECT COUNT(*) FROM ParticipantWaitlist WHERE Part_ID = @p0"

        ' The code "A" adds the participant to the waitlist and "R" removes it, as the counts
        ' after each call show.
        utility.WaitingListUpdate(participant, "A", Guid.NewGuid)
        Assert.Equal(1, CInt(Sql(count, participant)))

        utility.WaitingListUpdate(participant, "R", Guid.NewGuid)
        Assert.Equal(0, CInt(Sql(count, participant)))
    End Sub

    <Fact>
    Public Sub BFPCAssignment_SetsAndClearsTheFamilysBFPC()
        Dim family As Guid = Guid.NewGuid
        Dim bfpc As Guid = Guid.NewGuid
        Sql("INSERT INTO BenefitFamily (ID) VALUES (@p0)", family)
        Dim query As String = "SELECT BFPC_ID FROM BenefitFamily WHERE ID = @p0"

        utility.BFPCAssignment(family, bfpc, Guid.NewGuid)
        Assert.Equal(bfpc, CType(Sql(query, family), Guid))

        ' Passing Nothing sets BFPC_ID to NULL, which the query returns as DBNull.
        utility.BFPCAssignment(family, Nothing, Guid.NewGuid)
        Assert.IsType(Of DBNull)(Sql(query, family))
    End Sub

    <Fact>
    Public Sub ManualFIUpdate_SetsParticipantAndUseDates()
        Dim fi As Guid = Guid.NewGuid
        Dim participant As Guid = Guid.NewGuid
        Sql("INSERT INTO FI (ID) VALUES (@p0)", fi)

        ' VB date literals are month/day, so these are March 5 and April 4. The columns read back
        ' as DateTimeOffset and are compared through .DateTime, which ignores the offset.
        utility.ManualFIUpdate(fi, participant, #3/5/2024#, #4/4/2024#)

        Assert.Equal(participant, CType(Sql("SELECT Part_ID FROM FI WHERE ID = @p0", fi), Guid))
        Assert.Equal(#3/5/2024#, CType(Sql("SELECT FirstUseDt FROM FI WHERE ID = @p0", fi), DateTimeOffset).DateTime)
        Assert.Equal(#4/4/2024#, CType(Sql("SELECT LastUseDt FROM FI WHERE ID = @p0", fi), DateTimeOffset).DateTime)
    End Sub

    <Fact>
    Public Sub GetClinicIdByEconmicUnitNumber_GivesTheCurrentClinicOrNothing()
        Dim family As Guid = Guid.NewGuid
        Dim closedFamily As Guid = Guid.NewGuid
        Dim current As Guid = Guid.NewGuid
        ' The upper bound is exclusive, so unit is at most Long.MaxValue - 2 and unit + 1 cannot
        ' overflow.
        Dim unit As Long = Random.Shared.NextInt64(1, Long.MaxValue - 1)
        Dim insertIncome As String = "INSERT INTO IncomeFamily (ID, BFam_ID, EconomicUnitNr) VALUES (@p0, @p1, @p2)"
        Dim insertClinic As String = "INSERT INTO FamilyClinic (ID, Cln_ID, BFam_ID, EffectiveDt, EndDt) VALUES (@p0, @p1, @p2, @p3, @p4)"
        Sql(insertIncome, Guid.NewGuid, family, unit)
        ' This family has a clinic period that has ended and an open one, with no EndDt, for
        ' current. closedFamily below has only an ended period.
        Sql(insertClinic, Guid.NewGuid, Guid.NewGuid, family, DateTimeOffset.Now.AddYears(-2), DateTimeOffset.Now.AddYears(-1))
        Sql(insertClinic, Guid.NewGuid, current, family, DateTimeOffset.Now.AddYears(-1), Nothing)
        Sql(insertIncome, Guid.NewGuid, closedFamily, unit + 1)
        Sql(insertClinic, Guid.NewGuid, Guid.NewGuid, closedFamily, DateTimeOffset.Now.AddYears(-2), DateTimeOffset.Now.AddYears(-1))

        Assert.Equal(current, utility.GetClinicIdByEconmicUnitNumber(unit).Value)
        ' An economic unit whose family has no current clinic gives Nothing.
        Assert.False(utility.GetClinicIdByEconmicUnitNumber(unit + 1).HasValue)
    End Sub

    <Fact>
    Public Sub UpdateAppointmentForTodayToSeen_MarksOnlyTodaysAppointments()
        Dim family As Guid = Guid.NewGuid
        Dim today As Guid = Guid.NewGuid
        Dim yesterday As Guid = Guid.NewGuid
        Dim staff As Guid = Guid.NewGuid
        ' Both appointments start with status 'P'. Only today's appointment gets a participant
        ' row.
        Dim insert As String = "INSERT INTO Appointment (ID, BFam_ID, StartTime, AppointmentStatusCd) VALUES (@p0, @p1, @p2, 'P')"
        Sql(insert, today, family, DateTimeOffset.Now)
        Sql(insert, yesterday, family, DateTimeOffset.Now.AddDays(-1))
        Sql("INSERT INTO AppointmentParticipant (ID, APT_Id, AppointmentStatusCd) VALUES (@p0, @p1, 'P')", Guid.NewGuid, today)
        Dim status As String = "SELECT AppointmentStatusCd FROM Appointment WHERE ID = @p0"

        utility.UpdateAppointmentForTodayToSeen(family, staff)

        ' Trim allows for padded status codes. Today's appointment and its participant become 'S'
        ' stamped with the staff id, while yesterday's stays 'P'.
        Assert.Equal("S", Sql(status, today).ToString.Trim)
        Assert.Equal(staff, CType(Sql("SELECT ModifyStfpID FROM Appointment WHERE ID = @p0", today), Guid))
        Assert.Equal("S", Sql("SELECT AppointmentStatusCd FROM AppointmentParticipant WHERE APT_Id = @p0", today).ToString.Trim)
        Assert.Equal("P", Sql(status, yesterday).ToString.Trim)
    End Sub

    <Fact>
    Public Sub UpdateFINumbersIssued_AddsToTheClinicsCount()
        Dim clinic As Guid = Guid.NewGuid
        Sql("INSERT INTO Clinic (ID, FIsIssuedNr) VALUES (@p0, 5)", clinic)

        ' 5 + 3 = 8, so the call adds to FIsIssuedNr rather than replacing it.
        utility.UpdateFINumbersIssued(clinic, 3)

        Assert.Equal(8, CInt(Sql("SELECT FIsIssuedNr FROM Clinic WHERE ID = @p0", clinic)))
    End Sub

    <Fact>
    Public Sub CheckForFMCoupons_BoundsAreInclusive_EnclosedBookCounts_OwnBookNeverCounts()
        Dim owner As Guid = Guid.NewGuid
        Dim other As Guid = Guid.NewGuid
        Dim season As Guid = Guid.NewGuid
        ' The owner's book covers checks 100 to 150 in this season.
        Sql("INSERT INTO FMCheckBook (ID, Part_ID, FMGS_ID, FirstCheckNr, LastCheckNr) VALUES (@p0, @p1, @p2, 100, 150)",
            Guid.NewGuid, owner, season)

        ' 140–160 overlaps and 150–170 touches at 150, so the bounds are inclusive. 151–170
        ' misses. 90–160 encloses the whole book. The owner's own book is never counted against
        ' them.
        Assert.True(utility.CheckForFMCoupons(other, 140, 160, season))
        Assert.True(utility.CheckForFMCoupons(other, 150, 170, season))
        Assert.False(utility.CheckForFMCoupons(other, 151, 170, season))
        Assert.True(utility.CheckForFMCoupons(other, 90, 160, season))
        Assert.False(utility.CheckForFMCoupons(owner, 140, 160, season))
    End Sub

End Class
