-- Stand-in for SQL Server: dbo.usp_FamilySearchNonSimple(@LocalAgencyId int, @ClinicId int, @Soundex bit,
-- @AliasName bit, @WaitingList bit, @LastName varchar(30), @FirstName varchar(30), @BirthDt varchar(10),
-- @ZipCode varchar(5), @HomePhoneAreaCd varchar(3), @HomePhoneNr varchar(7)).
-- Returns the family members (with their Participant row, if any) that match every filter given. A NULL
-- filter matches all. @LocalAgencyId and @ClinicId: the agency and clinic numbers of the family's current
-- clinic (FamilyClinic without EndDt). @LastName, @FirstName: names starting so, or with @Soundex = 1
-- names of the same SOUNDEX code. With @AliasName = 1 a member also matches by one of its FMAlias names.
-- @WaitingList = 1: only participants on the waiting list (ParticipantWaitlist). @BirthDt: the birth date,
-- 'yyyy-MM-dd'. @ZipCode: the zip code of the family's current address (FamilyAddress without EndDt).
-- @HomePhoneAreaCd, @HomePhoneNr: the family's home phone.
-- The participant type and WIC status are the latest recorded (ParticipantType, ParticipantStatus).
-- SexCd to EndorserFFMemberID come from the member's StatewideList row (the endorser is its
-- parent/guardian). DeceasedIn: the member is hidden for reason 'DEC' (FamilyMember.HideReasonCd).
-- OverageIn: born five or more years ago. ResultCount: the number of rows returned.
SELECT BenefitFamily.ID AS BFam_ID, FamilyMember.ID AS FMem_ID, FamilyMember.FFMemberID, FamilyMember.FirstName,
       FamilyMember.LastName, FamilyMember.LastNameSuffix, FamilyMember.MiddleName,
       (SELECT ParticipantStatus.WICStatusCd FROM ParticipantStatus
        INNER JOIN Application ON Application.ID = ParticipantStatus.App_ID
        WHERE Application.Part_ID = Participant.ID ORDER BY ParticipantStatus.RecordedDt DESC LIMIT 1) AS Part_DN_WICStatusCd,
       (SELECT ParticipantTypeCD FROM ParticipantType WHERE Part_ID = Participant.ID
        ORDER BY RecordedDt DESC LIMIT 1) AS Part_TypeCd,
       BenefitFamily.FFFamilyID, Clinic.FFClinicID, LocalAgency.FFLocalAgencyID,
       BenefitFamily.HomePhoneAreaCd, BenefitFamily.HomePhoneNr, FamilyAddress.ZipCode,
       BenefitFamily.InvestigatorCd AS BFam_InvestigatorCd, BenefitFamily.DoNotCallIn,
       CAST(CASE WHEN FamilyMember.HideReasonCd = 'DEC' THEN 1 ELSE 0 END AS BIT) AS DeceasedIn,
       CAST(CASE WHEN FamilyMember.BirthDt <= date('now', 'localtime', '-5 years') THEN 1 ELSE 0 END AS BIT) AS OverageIn,
       StatewideList.SexCd, StatewideList.ApplicationTypeCd, StatewideList.WICStatusCd, StatewideList.RecordedDt,
       StatewideList.CertificationEndDt, StatewideList.FIIssuanceCd, StatewideList.FirstUseDt, StatewideList.LastUseDt,
       StatewideList.EBTCardNr, StatewideList.PGFirstName || ' ' || StatewideList.PGLastName AS EndorserName,
       COUNT(*) OVER () AS ResultCount, CONVERT(DATETIME, FamilyMember.BirthDt) AS BirthDt,
       StatewideList.PGFFMemberID AS EndorserFFMemberID
FROM FamilyMember
INNER JOIN BenefitFamily ON BenefitFamily.ID = FamilyMember.BFam_ID
LEFT JOIN Participant ON Participant.FMem_ID = FamilyMember.ID
LEFT JOIN FamilyClinic ON FamilyClinic.ID = (SELECT ID FROM FamilyClinic WHERE BFam_ID = BenefitFamily.ID AND EndDt IS NULL
                                              ORDER BY EffectiveDt DESC LIMIT 1)
LEFT JOIN Clinic ON Clinic.ID = FamilyClinic.Cln_ID
LEFT JOIN LocalAgency ON LocalAgency.ID = Clinic.LA_ID
LEFT JOIN FamilyAddress ON FamilyAddress.ID = (SELECT ID FROM FamilyAddress WHERE BFam_ID = BenefitFamily.ID AND EndDt IS NULL
                                                ORDER BY EffectiveDt DESC LIMIT 1)
LEFT JOIN StatewideList ON StatewideList.FFMemberID = FamilyMember.FFMemberID
WHERE (@LocalAgencyId IS NULL OR LocalAgency.FFLocalAgencyID = @LocalAgencyId)
  AND (@ClinicId IS NULL OR Clinic.FFClinicID = @ClinicId)
  AND (((@LastName IS NULL OR (@Soundex = 1 AND soundex(FamilyMember.LastName) = soundex(@LastName))
                           OR (ifnull(@Soundex, 0) = 0 AND FamilyMember.LastName LIKE @LastName || '%'))
        AND (@FirstName IS NULL OR (@Soundex = 1 AND soundex(FamilyMember.FirstName) = soundex(@FirstName))
                                OR (ifnull(@Soundex, 0) = 0 AND FamilyMember.FirstName LIKE @FirstName || '%')))
       OR (@AliasName = 1 AND EXISTS (
           SELECT 1 FROM FMAlias WHERE FMAlias.FMem_ID = FamilyMember.ID
             AND (@LastName IS NULL OR (@Soundex = 1 AND soundex(FMAlias.LastName) = soundex(@LastName))
                                    OR (ifnull(@Soundex, 0) = 0 AND FMAlias.LastName LIKE @LastName || '%'))
             AND (@FirstName IS NULL OR (@Soundex = 1 AND soundex(FMAlias.FirstName) = soundex(@FirstName))
                                     OR (ifnull(@Soundex, 0) = 0 AND FMAlias.FirstName LIKE @FirstName || '%')))))
  AND (ifnull(@WaitingList, 0) = 0 OR EXISTS (SELECT 1 FROM ParticipantWaitlist WHERE Part_ID = Participant.ID))
  AND (@BirthDt IS NULL OR substr(FamilyMember.BirthDt, 1, 10) = @BirthDt)
  AND (@ZipCode IS NULL OR FamilyAddress.ZipCode = @ZipCode)
  AND (@HomePhoneAreaCd IS NULL OR BenefitFamily.HomePhoneAreaCd = @HomePhoneAreaCd)
  AND (@HomePhoneNr IS NULL OR BenefitFamily.HomePhoneNr = @HomePhoneNr)
ORDER BY FamilyMember.LastName, FamilyMember.FirstName, FamilyMember.FFMemberID
