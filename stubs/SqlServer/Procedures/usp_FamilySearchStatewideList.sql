-- Stand-in for SQL Server: dbo.usp_FamilySearchStatewideList(@LocalAgencyId int, @ClinicId int, @Soundex bit,
-- @WaitingList bit, @LastName varchar(30), @FirstName varchar(30), @BirthDt varchar(10), @ZipCode varchar(5),
-- @HomePhoneAreaCd varchar(3), @HomePhoneNr varchar(7), @FFMemberID int).
-- Returns the StatewideList rows, with their benefit family (by FFFamilyID) and family member (by
-- FFMemberID), that match every filter given. A NULL filter matches all. Each filter reads the
-- StatewideList column of its name: @LocalAgencyId FFLocalAgencyID, @ClinicId FFClinicID, @FFMemberID
-- FFMemberID. @LastName, @FirstName: names starting so, or with @Soundex = 1 names of the same SOUNDEX
-- code. @BirthDt: the birth date, 'yyyy-MM-dd'. @WaitingList = 1: only participants on the waiting list
-- (ParticipantWaitlist of the member's Participant).
-- DeceasedIn: the member is hidden for reason 'DEC' (FamilyMember.HideReasonCd). OverageIn: born five or
-- more years ago. The endorser is the parent/guardian of the row. ResultCount: the number of rows returned.
SELECT BenefitFamily.ID AS BFam_ID, FamilyMember.ID AS FMem_ID, StatewideList.FFMemberID, StatewideList.FirstName,
       StatewideList.LastName, StatewideList.LastNameSuffix, StatewideList.MiddleName,
       StatewideList.WICStatusCd AS Part_DN_WICStatusCd, StatewideList.ParticipantTypeCd AS Part_TypeCd,
       StatewideList.FFFamilyID, StatewideList.FFClinicID, StatewideList.FFLocalAgencyID,
       StatewideList.HomePhoneAreaCd, StatewideList.HomePhoneNr, StatewideList.ZipCode,
       BenefitFamily.InvestigatorCd AS BFam_InvestigatorCd, BenefitFamily.DoNotCallIn,
       CAST(CASE WHEN FamilyMember.HideReasonCd = 'DEC' THEN 1 ELSE 0 END AS BIT) AS DeceasedIn,
       CAST(CASE WHEN StatewideList.BirthDt <= date('now', 'localtime', '-5 years') THEN 1 ELSE 0 END AS BIT) AS OverageIn,
       StatewideList.SexCd, StatewideList.ApplicationTypeCd, StatewideList.WICStatusCd, StatewideList.RecordedDt,
       StatewideList.CertificationEndDt, StatewideList.FIIssuanceCd, StatewideList.FirstUseDt, StatewideList.LastUseDt,
       StatewideList.EBTCardNr, StatewideList.PGFirstName || ' ' || StatewideList.PGLastName AS EndorserName,
       COUNT(*) OVER () AS ResultCount, CONVERT(DATETIME, StatewideList.BirthDt) AS BirthDt,
       StatewideList.PGFFMemberID AS EndorserFFMemberID
FROM StatewideList
INNER JOIN BenefitFamily ON BenefitFamily.FFFamilyID = StatewideList.FFFamilyID
LEFT JOIN FamilyMember ON FamilyMember.FFMemberID = StatewideList.FFMemberID
LEFT JOIN Participant ON Participant.FMem_ID = FamilyMember.ID
WHERE StatewideList.FFMemberID = @FFMemberID
  AND (@LocalAgencyId IS NULL OR StatewideList.FFLocalAgencyID = @LocalAgencyId)
  AND (@ClinicId IS NULL OR StatewideList.FFClinicID = @ClinicId)
  AND (@LastName IS NULL OR (@Soundex = 1 AND soundex(StatewideList.LastName) = soundex(@LastName))
                         OR (ifnull(@Soundex, 0) = 0 AND StatewideList.LastName LIKE @LastName || '%'))
  AND (@FirstName IS NULL OR (@Soundex = 1 AND soundex(StatewideList.FirstName) = soundex(@FirstName))
                          OR (ifnull(@Soundex, 0) = 0 AND StatewideList.FirstName LIKE @FirstName || '%'))
  AND (ifnull(@WaitingList, 0) = 0 OR EXISTS (SELECT 1 FROM ParticipantWaitlist WHERE Part_ID = Participant.ID))
  AND (@BirthDt IS NULL OR substr(StatewideList.BirthDt, 1, 10) = @BirthDt)
  AND (@ZipCode IS NULL OR StatewideList.ZipCode = @ZipCode)
  AND (@HomePhoneAreaCd IS NULL OR StatewideList.HomePhoneAreaCd = @HomePhoneAreaCd)
  AND (@HomePhoneNr IS NULL OR StatewideList.HomePhoneNr = @HomePhoneNr)
ORDER BY StatewideList.LastName, StatewideList.FirstName, StatewideList.FFMemberID
