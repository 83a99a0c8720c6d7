-- Stand-in for SQL Server: dbo.usp_RetParticipantSimpleSearch(@FFLocalAgencyID int, @FFFamilyID int,
-- @FFMemberID int, @OldMemberID varchar(11)).
-- Returns the family members (with their Participant row, if any) that match every filter given. A NULL
-- filter matches all. @FFLocalAgencyID: the agency number of the family's current clinic (FamilyClinic
-- without EndDt). @FFFamilyID: BenefitFamily.FFFamilyID. @FFMemberID, @OldMemberID: FamilyMember's.
-- The zip code is that of the family's current address (FamilyAddress without EndDt). ParticipantTypeCd
-- and WICStatusCd are the latest recorded (ParticipantType, ParticipantStatus).
SELECT (SELECT ParticipantTypeCD FROM ParticipantType WHERE Part_ID = Participant.ID
        ORDER BY RecordedDt DESC LIMIT 1) AS ParticipantTypeCd,
       (SELECT ZipCode FROM FamilyAddress WHERE BFam_ID = BenefitFamily.ID AND EndDt IS NULL
        ORDER BY EffectiveDt DESC LIMIT 1) AS ZipCode,
       BenefitFamily.FFFamilyID, Clinic.FFClinicID, FamilyMember.FFMemberID, FamilyMember.FirstName,
       FamilyMember.MiddleName, FamilyMember.LastName, FamilyMember.LastNameSuffix, FamilyMember.ParentGuardian2In,
       CONVERT(DATETIME, FamilyMember.BirthDt) AS BirthDt,
       (SELECT ParticipantStatus.WICStatusCd FROM ParticipantStatus
        INNER JOIN Application ON Application.ID = ParticipantStatus.App_ID
        WHERE Application.Part_ID = Participant.ID ORDER BY ParticipantStatus.RecordedDt DESC LIMIT 1) AS WICStatusCd,
       BenefitFamily.HomePhoneNr, BenefitFamily.HomePhoneAreaCd, BenefitFamily.DoNotCallIn,
       LocalAgency.FFLocalAgencyID AS FFAgencyID
FROM FamilyMember
INNER JOIN BenefitFamily ON BenefitFamily.ID = FamilyMember.BFam_ID
LEFT JOIN Participant ON Participant.FMem_ID = FamilyMember.ID
LEFT JOIN FamilyClinic ON FamilyClinic.ID = (SELECT ID FROM FamilyClinic WHERE BFam_ID = BenefitFamily.ID AND EndDt IS NULL
                                              ORDER BY EffectiveDt DESC LIMIT 1)
LEFT JOIN Clinic ON Clinic.ID = FamilyClinic.Cln_ID
LEFT JOIN LocalAgency ON LocalAgency.ID = Clinic.LA_ID
WHERE (@FFLocalAgencyID IS NULL OR LocalAgency.FFLocalAgencyID = @FFLocalAgencyID)
  AND (@FFFamilyID IS NULL OR BenefitFamily.FFFamilyID = @FFFamilyID)
  AND (@FFMemberID IS NULL OR FamilyMember.FFMemberID = @FFMemberID)
  AND (@OldMemberID IS NULL OR FamilyMember.OldMemberID = @OldMemberID)
ORDER BY BenefitFamily.FFFamilyID, FamilyMember.LastName, FamilyMember.FirstName
