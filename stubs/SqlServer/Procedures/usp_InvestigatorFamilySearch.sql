-- Stand-in for SQL Server: dbo.usp_InvestigatorFamilySearch(@AgencyId int, @InvestigatorType varchar(4)).
-- Returns the participants of the families that match every filter given. A NULL filter matches all.
-- @AgencyId: the agency number of the family's current clinic (FamilyClinic without EndDt).
-- @InvestigatorType: the family's investigator code (BenefitFamily.InvestigatorCd).
-- The zip code is that of the family's current address (FamilyAddress without EndDt). Category and
-- WICStatusCd are the latest participant type and WIC status recorded (ParticipantType, ParticipantStatus).
-- DeceasedIn: the member is hidden for reason 'DEC' (FamilyMember.HideReasonCd). OverageIn: born five or
-- more years ago. ResultCount: the number of rows returned.
SELECT BenefitFamily.ID AS BFamID, FamilyMember.ID AS FMemID, Participant.ID AS PartID,
       BenefitFamily.FFFamilyID AS FFFamilyId, LocalAgency.FFLocalAgencyID, Clinic.FFClinicID,
       BenefitFamily.HomePhoneAreaCd, BenefitFamily.HomePhoneNr AS HomePhonenr, BenefitFamily.InvestigatorCd,
       BenefitFamily.DoNotCallIn, FamilyMember.FFMemberID AS FFmemberID, FamilyMember.FirstName,
       FamilyMember.MiddleName, FamilyMember.LastName, FamilyMember.LastNameSuffix,
       CONVERT(DATETIME, FamilyMember.BirthDt) AS BirthDt,
       (SELECT ParticipantStatus.WICStatusCd FROM ParticipantStatus
        INNER JOIN Application ON Application.ID = ParticipantStatus.App_ID
        WHERE Application.Part_ID = Participant.ID ORDER BY ParticipantStatus.RecordedDt DESC LIMIT 1) AS WICStatusCd,
       (SELECT ParticipantTypeCD FROM ParticipantType WHERE Part_ID = Participant.ID
        ORDER BY RecordedDt DESC LIMIT 1) AS Category,
       (SELECT ZipCode FROM FamilyAddress WHERE BFam_ID = BenefitFamily.ID AND EndDt IS NULL
        ORDER BY EffectiveDt DESC LIMIT 1) AS ZipCode,
       CAST(CASE WHEN FamilyMember.HideReasonCd = 'DEC' THEN 1 ELSE 0 END AS BIT) AS DeceasedIn,
       CAST(CASE WHEN FamilyMember.BirthDt <= date('now', 'localtime', '-5 years') THEN 1 ELSE 0 END AS BIT) AS OverageIn,
       COUNT(*) OVER () AS ResultCount
FROM Participant
INNER JOIN FamilyMember ON FamilyMember.ID = Participant.FMem_ID
INNER JOIN BenefitFamily ON BenefitFamily.ID = FamilyMember.BFam_ID
LEFT JOIN FamilyClinic ON FamilyClinic.ID = (SELECT ID FROM FamilyClinic WHERE BFam_ID = BenefitFamily.ID AND EndDt IS NULL
                                              ORDER BY EffectiveDt DESC LIMIT 1)
LEFT JOIN Clinic ON Clinic.ID = FamilyClinic.Cln_ID
LEFT JOIN LocalAgency ON LocalAgency.ID = Clinic.LA_ID
WHERE (@AgencyId IS NULL OR LocalAgency.FFLocalAgencyID = @AgencyId)
  AND (@InvestigatorType IS NULL OR BenefitFamily.InvestigatorCd = @InvestigatorType)
ORDER BY BenefitFamily.FFFamilyID, FamilyMember.LastName, FamilyMember.FirstName
