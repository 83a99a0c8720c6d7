-- Stand-in for SQL Server: dbo.usp_DualParticipantSearch(@Disconnected bit, @FirstName varchar(30),
-- @FirstNameWild bit, @LastName varchar(30), @LastNameWild bit, @SexCd varchar(4), @BirthDt datetime).
-- Returns the participants, with their family, that match every filter given. A NULL filter matches all.
-- @FirstName, @LastName: the member's name, equal to it (case aside), or with @FirstNameWild /
-- @LastNameWild = 1 starting with it. @SexCd: Participant.SexCd. @BirthDt: the birth date (its time is
-- ignored). The stand-in holds one database, so @Disconnected changes nothing.
-- ParticipantTypeCd and WICStatusCd are the latest recorded (ParticipantType, ParticipantStatus). The
-- endorser is the family's parent/guardian member (FamilyMember.ParentGuardianIn).
SELECT (SELECT ParticipantTypeCD FROM ParticipantType WHERE Part_ID = Participant.ID
        ORDER BY RecordedDt DESC LIMIT 1) AS ParticipantTypeCd,
       BenefitFamily.ID AS FamilyID, BenefitFamily.FFFamilyID, FamilyMember.ID AS FamilyMemberID,
       FamilyMember.FFMemberID, FamilyMember.FirstName, FamilyMember.MiddleName, FamilyMember.LastName,
       FamilyMember.LastNameSuffix,
       (SELECT Guardian.FirstName || ' ' || Guardian.LastName FROM FamilyMember AS Guardian
        WHERE Guardian.BFam_ID = BenefitFamily.ID AND Guardian.ParentGuardianIn = 1
        ORDER BY Guardian.FFMemberID LIMIT 1) AS EndorserName,
       CONVERT(DATETIME, FamilyMember.BirthDt) AS BirthDt,
       (SELECT ParticipantStatus.WICStatusCd FROM ParticipantStatus
        INNER JOIN Application ON Application.ID = ParticipantStatus.App_ID
        WHERE Application.Part_ID = Participant.ID ORDER BY ParticipantStatus.RecordedDt DESC LIMIT 1) AS WICStatusCd
FROM Participant
INNER JOIN FamilyMember ON FamilyMember.ID = Participant.FMem_ID
INNER JOIN BenefitFamily ON BenefitFamily.ID = FamilyMember.BFam_ID
WHERE (@FirstName IS NULL OR (@FirstNameWild = 1 AND FamilyMember.FirstName LIKE @FirstName || '%')
                          OR (ifnull(@FirstNameWild, 0) = 0 AND FamilyMember.FirstName = @FirstName COLLATE NOCASE))
  AND (@LastName IS NULL OR (@LastNameWild = 1 AND FamilyMember.LastName LIKE @LastName || '%')
                         OR (ifnull(@LastNameWild, 0) = 0 AND FamilyMember.LastName = @LastName COLLATE NOCASE))
  AND (@SexCd IS NULL OR Participant.SexCd = @SexCd)
  AND (@BirthDt IS NULL OR substr(FamilyMember.BirthDt, 1, 10) = substr(@BirthDt, 1, 10))
ORDER BY FamilyMember.LastName, FamilyMember.FirstName, FamilyMember.FFMemberID
