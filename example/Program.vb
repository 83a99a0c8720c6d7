''' <summary>
''' Saves a small family through SaveBenefitFamilyDataset and reads it back through
''' FillBenefitFamilyDataset. The SQL Server stand-in must be running where
''' WICConnectionString points: dotnet run --project stubs/SqlServer
''' </summary>
Module Program

    ''' <summary>
    ''' One staff ID serves as the insert and modify stamp on every row this run creates: the
    ''' family, both members and the participant.
    ''' </summary>
    Private ReadOnly staffId As Guid = Guid.NewGuid()

    Sub Main()

        Dim family As New BenefitFamilyDataset

        ' NewBenefitFamilyRow only builds a row that follows the table's schema. The row has no
        ' part in the table or in a save until AddBenefitFamilyRow adds it below.
        Dim familyRow As BenefitFamilyDataset.BenefitFamilyRow = family.BenefitFamily.NewBenefitFamilyRow()
        familyRow.ID = Guid.NewGuid()
        familyRow.FFFamilyID = 1001
        familyRow.HomePhoneAreaCd = "555"
        familyRow.HomePhoneNr = "0100123"
        familyRow.NeedInterpreterIn = False
        familyRow.ReferredToWICCd = "SELF"
        familyRow.InsertStfpID = staffId
        familyRow.InsertDt = Date.Now
        familyRow.ModifyStfpID = staffId
        familyRow.ModifyDt = Date.Now
        family.BenefitFamily.AddBenefitFamilyRow(familyRow)

        ' Both members point at the family through BFam_ID. Only the second member's row is kept,
        ' because the participant built below refers to it.
        AddMember(family, familyRow.ID, 2001, "Ann", "Lake", True)
        Dim child As BenefitFamilyDataset.FamilyMemberRow = AddMember(family, familyRow.ID, 2002, "Ben", "Lake", False)

        Dim participant As BenefitFamilyDataset.ParticipantRow = family.Participant.NewParticipantRow()
        participant.ID = Guid.NewGuid()
        ' FMem_ID ties the participant to the child member. The save writes FamilyMember before
        ' Participant, so the member already exists when the participant insert runs.
        participant.FMem_ID = child.ID
        participant.SexCd = "M"
        participant.FosterChildIn = False
        participant.FMEligibleIn = False
        participant.InsertStfpID = staffId
        participant.InsertDt = Date.Now
        participant.ModifyStfpID = staffId
        participant.ModifyDt = Date.Now
        family.Participant.AddParticipantRow(participant)

        ' With all three flags False, FI is included and the electronic issuance, farmers market
        ' and merge tables are skipped. Every row here is Added, so the delete pass sends nothing
        ' and the save pass inserts 1 family, 2 members and 1 participant.
        family.SaveBenefitFamilyDataset(False, False, False)
        Console.WriteLine("Saved family {0}.", familyRow.ID)

        ' A new, empty dataset is used, so the lines printed below come from the database rather
        ' than from the rows just built.
        Dim saved As New BenefitFamilyDataset
        saved.FillBenefitFamilyDataset(familyRow.ID, False, False, False)

        For Each row As BenefitFamilyDataset.BenefitFamilyRow In saved.BenefitFamily
            Console.WriteLine("Family {0}, home phone ({1}) {2}", row.FFFamilyID, row.HomePhoneAreaCd, row.HomePhoneNr)
        Next
        For Each member As BenefitFamilyDataset.FamilyMemberRow In saved.FamilyMember
            Console.WriteLine("  Member {0}: {1} {2}{3}", member.FFMemberID, member.FirstName, member.LastName, _
                If(member.ParentGuardianIn, ", parent or guardian", ""))
        Next
        For Each row As BenefitFamilyDataset.ParticipantRow In saved.Participant
            ' FindByID looks up the member by primary key in the reloaded FamilyMember table. It
            ' returns Nothing if the fill did not bring that member back, and reading FirstName
            ' would then throw.
            Console.WriteLine("  Participant: member {0}, sex {1}", saved.FamilyMember.FindByID(row.FMem_ID).FirstName, row.SexCd)
        Next

    End Sub

    ''' <summary>
    ''' Builds one member row, fills its stamps from staffId, adds it to the dataset and returns it.
    ''' ParentGuardian2In and ProxyIn are always False here.
    ''' </summary>
    Private Function AddMember(ByVal family As BenefitFamilyDataset, ByVal familyId As Guid, ByVal memberNr As Integer, _
                               ByVal firstName As String, ByVal lastName As String, ByVal parentGuardian As Boolean) As BenefitFamilyDataset.FamilyMemberRow
        Dim member As BenefitFamilyDataset.FamilyMemberRow = family.FamilyMember.NewFamilyMemberRow()
        member.ID = Guid.NewGuid()
        member.FFMemberID = memberNr
        member.FirstName = firstName
        member.LastName = lastName
        member.ParentGuardianIn = parentGuardian
        member.ParentGuardian2In = False
        member.ProxyIn = False
        member.BFam_ID = familyId
        member.InsertStfpID = staffId
        member.InsertDt = Date.Now
        member.ModifyStfpID = staffId
        member.ModifyDt = Date.Now
        family.FamilyMember.AddFamilyMemberRow(member)
        Return member
    End Function

End Module
