-- Stand-in for SQL Server: dbo.usp_BFPCCaseloadSearch(@FFLocalAgencyID int, @FFClinicID int, @Soundex bit,
-- @LastName varchar(30), @FirstName varchar(30), @BFPCFirstName varchar(30), @BFPCLastName varchar(30),
-- @Category varchar(4), @BFPCNotAssigned bit, @BFPCRecentlyAssigned bit, @WICStatusCd varchar(4),
-- @ResultCount int OUTPUT).
-- Returns the participants, with their family's current address (FamilyAddress without EndDt) and the
-- breastfeeding peer counselor (BFPC) of their family (BenefitFamily.BFPC_ID, a StaffPerson: Firstname1,
-- Lastname1), that match every filter given. A NULL filter matches all. @FFLocalAgencyID, @FFClinicID: the
-- agency and clinic numbers of the family's current clinic (FamilyClinic without EndDt). @LastName,
-- @FirstName: the participant's names, @BFPCFirstName, @BFPCLastName: the counselor's, starting so, or with
-- @Soundex = 1 of the same SOUNDEX code. @Category, @WICStatusCd: the latest participant type and WIC status
-- recorded (ParticipantType, ParticipantStatus). @BFPCNotAssigned = 1: families without a counselor.
-- @BFPCRecentlyAssigned = 1: families with a counselor whose BenefitFamily row changed in the last 30 days.
-- The pregnancy columns come from the participant's latest Pregnancy, the breastfeeding interest from the
-- latest InterviewPregnant. @ResultCount: the number of rows returned.
SELECT FamilyMember.LastNameSuffix AS lastnamesuffix, Pregnancy.ExpectedDeliveryDt AS EDD, Pregnancy.BFPCExitDt,
       BenefitFamily.FFFamilyID, BenefitFamily.HomePhoneAreaCd AS homephoneareacd, BenefitFamily.HomePhoneNr AS homephonenr,
       FamilyAddress.StreetAddrLine1 AS streetaddrline1, FamilyAddress.Apartment AS apartment, FamilyAddress.POBox,
       FamilyAddress.ZipCode AS Zipcode, FamilyAddress.ZipPlus4 AS Zipplus4,
       CONVERT(DATETIME, FamilyMember.BirthDt) AS Birthdt, BenefitFamily.DoNotCallIn AS donotcallin,
       Clinic.FFClinicID AS FFclinicId, LocalAgency.FFLocalAgencyID, FamilyMember.FirstName AS Firstname,
       FamilyMember.LastName AS Lastname, FamilyMember.MiddleName AS Middlename, FamilyMember.FFMemberID AS FFmemberID,
       StaffPerson.FirstName AS Firstname1, StaffPerson.LastName AS Lastname1,
       InterviewPregnant.BFInterestIn AS BFinterestin, InterviewPregnant.BFPreviousIn AS BFPreviousin,
       InterviewPregnant.BFPCInterestIn AS BFPCInterestin,
       (SELECT ParticipantTypeCD FROM ParticipantType WHERE Part_ID = Participant.ID
        ORDER BY RecordedDt DESC LIMIT 1) AS Participanttypecd,
       Pregnancy.BFPCNextContactDt AS BFPCNextcontactDt,
       (SELECT ParticipantStatus.WICStatusCd FROM ParticipantStatus
        INNER JOIN Application ON Application.ID = ParticipantStatus.App_ID
        WHERE Application.Part_ID = Participant.ID ORDER BY ParticipantStatus.RecordedDt DESC LIMIT 1) AS wicstatuscd,
       FamilyAddress.StreetAddrLine2 AS streetaddrline2, BenefitFamily.SpokenLanguageCd AS Spokenlanguagecd,
       BenefitFamily.InvestigatorCd, BenefitFamily.ID AS BFam_ID
FROM Participant
INNER JOIN FamilyMember ON FamilyMember.ID = Participant.FMem_ID
INNER JOIN BenefitFamily ON BenefitFamily.ID = FamilyMember.BFam_ID
LEFT JOIN StaffPerson ON StaffPerson.ID = BenefitFamily.BFPC_ID
LEFT JOIN FamilyClinic ON FamilyClinic.ID = (SELECT ID FROM FamilyClinic WHERE BFam_ID = BenefitFamily.ID AND EndDt IS NULL
                                              ORDER BY EffectiveDt DESC LIMIT 1)
LEFT JOIN Clinic ON Clinic.ID = FamilyClinic.Cln_ID
LEFT JOIN LocalAgency ON LocalAgency.ID = Clinic.LA_ID
LEFT JOIN FamilyAddress ON FamilyAddress.ID = (SELECT ID FROM FamilyAddress WHERE BFam_ID = BenefitFamily.ID AND EndDt IS NULL
                                                ORDER BY EffectiveDt DESC LIMIT 1)
LEFT JOIN Pregnancy ON Pregnancy.ID = (SELECT ID FROM Pregnancy WHERE Part_ID = Participant.ID
                                       ORDER BY EffectiveDt DESC LIMIT 1)
LEFT JOIN InterviewPregnant ON InterviewPregnant.ID = (SELECT ID FROM InterviewPregnant WHERE Part_ID = Participant.ID
                                                       ORDER BY RecordedDt DESC LIMIT 1)
WHERE (@FFLocalAgencyID IS NULL OR LocalAgency.FFLocalAgencyID = @FFLocalAgencyID)
  AND (@FFClinicID IS NULL OR Clinic.FFClinicID = @FFClinicID)
  AND (@LastName IS NULL OR (@Soundex = 1 AND soundex(FamilyMember.LastName) = soundex(@LastName))
                         OR (ifnull(@Soundex, 0) = 0 AND FamilyMember.LastName LIKE @LastName || '%'))
  AND (@FirstName IS NULL OR (@Soundex = 1 AND soundex(FamilyMember.FirstName) = soundex(@FirstName))
                          OR (ifnull(@Soundex, 0) = 0 AND FamilyMember.FirstName LIKE @FirstName || '%'))
  AND (@BFPCLastName IS NULL OR (@Soundex = 1 AND soundex(StaffPerson.LastName) = soundex(@BFPCLastName))
                             OR (ifnull(@Soundex, 0) = 0 AND StaffPerson.LastName LIKE @BFPCLastName || '%'))
  AND (@BFPCFirstName IS NULL OR (@Soundex = 1 AND soundex(StaffPerson.FirstName) = soundex(@BFPCFirstName))
                              OR (ifnull(@Soundex, 0) = 0 AND StaffPerson.FirstName LIKE @BFPCFirstName || '%'))
  AND (@Category IS NULL OR (SELECT ParticipantTypeCD FROM ParticipantType WHERE Part_ID = Participant.ID
                             ORDER BY RecordedDt DESC LIMIT 1) = @Category)
  AND (ifnull(@BFPCNotAssigned, 0) = 0 OR BenefitFamily.BFPC_ID IS NULL)
  AND (ifnull(@BFPCRecentlyAssigned, 0) = 0
       OR (BenefitFamily.BFPC_ID IS NOT NULL AND BenefitFamily.ModifyDt >= datetime('now', 'localtime', '-30 days')))
  AND (@WICStatusCd IS NULL OR (SELECT ParticipantStatus.WICStatusCd FROM ParticipantStatus
                                INNER JOIN Application ON Application.ID = ParticipantStatus.App_ID
                                WHERE Application.Part_ID = Participant.ID
                                ORDER BY ParticipantStatus.RecordedDt DESC LIMIT 1) = @WICStatusCd)
ORDER BY FamilyMember.LastName, FamilyMember.FirstName, FamilyMember.FFMemberID;
SELECT COUNT(*) AS [@ResultCount]
FROM Participant
INNER JOIN FamilyMember ON FamilyMember.ID = Participant.FMem_ID
INNER JOIN BenefitFamily ON BenefitFamily.ID = FamilyMember.BFam_ID
LEFT JOIN StaffPerson ON StaffPerson.ID = BenefitFamily.BFPC_ID
LEFT JOIN FamilyClinic ON FamilyClinic.ID = (SELECT ID FROM FamilyClinic WHERE BFam_ID = BenefitFamily.ID AND EndDt IS NULL
                                              ORDER BY EffectiveDt DESC LIMIT 1)
LEFT JOIN Clinic ON Clinic.ID = FamilyClinic.Cln_ID
LEFT JOIN LocalAgency ON LocalAgency.ID = Clinic.LA_ID
WHERE (@FFLocalAgencyID IS NULL OR LocalAgency.FFLocalAgencyID = @FFLocalAgencyID)
  AND (@FFClinicID IS NULL OR Clinic.FFClinicID = @FFClinicID)
  AND (@LastName IS NULL OR (@Soundex = 1 AND soundex(FamilyMember.LastName) = soundex(@LastName))
                         OR (ifnull(@Soundex, 0) = 0 AND FamilyMember.LastName LIKE @LastName || '%'))
  AND (@FirstName IS NULL OR (@Soundex = 1 AND soundex(FamilyMember.FirstName) = soundex(@FirstName))
                          OR (ifnull(@Soundex, 0) = 0 AND FamilyMember.FirstName LIKE @FirstName || '%'))
  AND (@BFPCLastName IS NULL OR (@Soundex = 1 AND soundex(StaffPerson.LastName) = soundex(@BFPCLastName))
                             OR (ifnull(@Soundex, 0) = 0 AND StaffPerson.LastName LIKE @BFPCLastName || '%'))
  AND (@BFPCFirstName IS NULL OR (@Soundex = 1 AND soundex(StaffPerson.FirstName) = soundex(@BFPCFirstName))
                              OR (ifnull(@Soundex, 0) = 0 AND StaffPerson.FirstName LIKE @BFPCFirstName || '%'))
  AND (@Category IS NULL OR (SELECT ParticipantTypeCD FROM ParticipantType WHERE Part_ID = Participant.ID
                             ORDER BY RecordedDt DESC LIMIT 1) = @Category)
  AND (ifnull(@BFPCNotAssigned, 0) = 0 OR BenefitFamily.BFPC_ID IS NULL)
  AND (ifnull(@BFPCRecentlyAssigned, 0) = 0
       OR (BenefitFamily.BFPC_ID IS NOT NULL AND BenefitFamily.ModifyDt >= datetime('now', 'localtime', '-30 days')))
  AND (@WICStatusCd IS NULL OR (SELECT ParticipantStatus.WICStatusCd FROM ParticipantStatus
                                INNER JOIN Application ON Application.ID = ParticipantStatus.App_ID
                                WHERE Application.Part_ID = Participant.ID
                                ORDER BY ParticipantStatus.RecordedDt DESC LIMIT 1) = @WICStatusCd)
