-- Stand-in for SQL Server: dbo.usp_RetParticipantAdvSearch(@CurrentFFFamilyID int, @FFLocalAgencyID int,
-- @FFClinicID int, @LastName varchar(30), @FirstName varchar(30), @BirthDt varchar(10), @Soundex bit,
-- @AliasName bit, @ZipCode varchar(5), @HomePhoneAreaCd varchar(3), @HomePhoneNr varchar(7)).
-- Returns the family members (with their Participant row, if any) outside the family @CurrentFFFamilyID
-- (BenefitFamily.FFFamilyID) that match every other filter given. A NULL filter matches all.
-- @FFLocalAgencyID, @FFClinicID: the agency and clinic numbers of the family's current clinic (FamilyClinic
-- without EndDt). @LastName, @FirstName: names starting so, or with @Soundex = 1 names of the same SOUNDEX
-- code. With @AliasName = 1 a member also matches by one of its FMAlias names. @BirthDt: the birth date,
-- 'yyyy-MM-dd'. @ZipCode: the zip code of the family's current address (FamilyAddress without EndDt).
-- @HomePhoneAreaCd, @HomePhoneNr: the family's home phone.
-- ParticipantTypeCd and WICStatusCd are the latest recorded (ParticipantType, ParticipantStatus).
-- ResultCount: the number of rows returned.
SELECT (SELECT ParticipantTypeCD FROM ParticipantType WHERE Part_ID = Participant.ID
        ORDER BY RecordedDt DESC LIMIT 1) AS ParticipantTypeCd,
       FamilyAddress.ZipCode, BenefitFamily.FFFamilyID, Clinic.FFClinicID, LocalAgency.FFLocalAgencyID AS FFAgencyID,
       FamilyMember.FFMemberID, FamilyMember.FirstName, FamilyMember.MiddleName, FamilyMember.LastName,
       FamilyMember.LastNameSuffix, FamilyMember.ParentGuardian2In, CONVERT(DATETIME, FamilyMember.BirthDt) AS BirthDt,
       (SELECT ParticipantStatus.WICStatusCd FROM ParticipantStatus
        INNER JOIN Application ON Application.ID = ParticipantStatus.App_ID
        WHERE Application.Part_ID = Participant.ID ORDER BY ParticipantStatus.RecordedDt DESC LIMIT 1) AS WICStatusCd,
       BenefitFamily.HomePhoneNr, BenefitFamily.HomePhoneAreaCd, BenefitFamily.DoNotCallIn,
       COUNT(*) OVER () AS ResultCount
FROM FamilyMember
INNER JOIN BenefitFamily ON BenefitFamily.ID = FamilyMember.BFam_ID
LEFT JOIN Participant ON Participant.FMem_ID = FamilyMember.ID
LEFT JOIN FamilyClinic ON FamilyClinic.ID = (SELECT ID FROM FamilyClinic WHERE BFam_ID = BenefitFamily.ID AND EndDt IS NULL
                                              ORDER BY EffectiveDt DESC LIMIT 1)
LEFT JOIN Clinic ON Clinic.ID = FamilyClinic.Cln_ID
LEFT JOIN LocalAgency ON LocalAgency.ID = Clinic.LA_ID
LEFT JOIN FamilyAddress ON FamilyAddress.ID = (SELECT ID FROM FamilyAddress WHERE BFam_ID = BenefitFamily.ID AND EndDt IS NULL
                                                ORDER BY EffectiveDt DESC LIMIT 1)
WHERE (@CurrentFFFamilyID IS NULL OR BenefitFamily.FFFamilyID <> @CurrentFFFamilyID)
  AND (@FFLocalAgencyID IS NULL OR LocalAgency.FFLocalAgencyID = @FFLocalAgencyID)
  AND (@FFClinicID IS NULL OR Clinic.FFClinicID = @FFClinicID)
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
  AND (@BirthDt IS NULL OR substr(FamilyMember.BirthDt, 1, 10) = @BirthDt)
  AND (@ZipCode IS NULL OR FamilyAddress.ZipCode = @ZipCode)
  AND (@HomePhoneAreaCd IS NULL OR BenefitFamily.HomePhoneAreaCd = @HomePhoneAreaCd)
  AND (@HomePhoneNr IS NULL OR BenefitFamily.HomePhoneNr = @HomePhoneNr)
ORDER BY FamilyMember.LastName, FamilyMember.FirstName, FamilyMember.FFMemberID
