-- Stand-in for SQL Server: dbo.usp_BFPCAssignmentSearch(@FFLocalAgencyID int, @FFClinicID int, @Soundex bit,
-- @BFPCFirstName varchar(30), @BFPCLastName varchar(30), @Category varchar(4), @BFPCNotAssigned bit,
-- @BFPCRecentlyAssigned bit, @WICStatusCd varchar(4), @ResultCount int OUTPUT).
-- Returns the participants, with the breastfeeding peer counselor (BFPC) of their family
-- (BenefitFamily.BFPC_ID, a StaffPerson), that match every filter given. A NULL filter matches all.
-- @FFLocalAgencyID, @FFClinicID: the agency and clinic numbers of the family's current clinic (FamilyClinic
-- without EndDt). @BFPCFirstName, @BFPCLastName: the counselor's names starting so, or with @Soundex = 1
-- names of the same SOUNDEX code. @Category, @WICStatusCd: the latest participant type and WIC status
-- recorded (ParticipantType, ParticipantStatus). @BFPCNotAssigned = 1: families without a counselor.
-- @BFPCRecentlyAssigned = 1: families with a counselor whose BenefitFamily row changed in the last 30 days.
-- The pregnancy columns come from the participant's latest Pregnancy (Postpartummonths: whole months since
-- its ActualDeliveryDt), the breastfeeding interest from the latest InterviewPregnant.
-- @ResultCount: the number of rows returned.
SELECT Participant.ID AS PartID, BenefitFamily.BFPC_ID AS BFPCID,
       (strftime('%Y', 'now', 'localtime') - strftime('%Y', substr(Pregnancy.ActualDeliveryDt, 1, 10))) * 12
       + (strftime('%m', 'now', 'localtime') - strftime('%m', substr(Pregnancy.ActualDeliveryDt, 1, 10)))
       - (strftime('%d', 'now', 'localtime') < strftime('%d', substr(Pregnancy.ActualDeliveryDt, 1, 10))) AS Postpartummonths,
       Clinic.FFClinicID AS FFclinicId, FamilyMember.FirstName AS Firstname, FamilyMember.LastName AS Lastname,
       FamilyMember.MiddleName AS Middlename, FamilyMember.LastNameSuffix AS lastnamesuffix,
       FamilyMember.FFMemberID AS FFmemberID, StaffPerson.FirstName AS stafffirstname,
       StaffPerson.LastName AS stafflastname, InterviewPregnant.BFInterestIn AS BFinterestin,
       InterviewPregnant.BFPreviousIn AS BFPreviousin, InterviewPregnant.BFPCInterestIn AS BFPCInterestin,
       (SELECT ParticipantTypeCD FROM ParticipantType WHERE Part_ID = Participant.ID
        ORDER BY RecordedDt DESC LIMIT 1) AS Participanttypecd,
       Pregnancy.ExpectedDeliveryDt AS EDD, Pregnancy.BFPCNextContactDt AS BFPCNextcontactDt, Pregnancy.BFPCExitDt,
       BenefitFamily.FFFamilyID, CONVERT(DATETIME, FamilyMember.BirthDt) AS Birthdt,
       BenefitFamily.SpokenLanguageCd AS Spokenlanguagecd, BenefitFamily.DoNotCallIn AS donotcallin,
       LocalAgency.FFLocalAgencyID, BenefitFamily.InvestigatorCd, BenefitFamily.ID AS BFam_ID
FROM Participant
INNER JOIN FamilyMember ON FamilyMember.ID = Participant.FMem_ID
INNER JOIN BenefitFamily ON BenefitFamily.ID = FamilyMember.BFam_ID
LEFT JOIN StaffPerson ON StaffPerson.ID = BenefitFamily.BFPC_ID
LEFT JOIN FamilyClinic ON FamilyClinic.ID = (SELECT ID FROM FamilyClinic WHERE BFam_ID = BenefitFamily.ID AND EndDt IS NULL
                                              ORDER BY EffectiveDt DESC LIMIT 1)
LEFT JOIN Clinic ON Clinic.ID = FamilyClinic.Cln_ID
LEFT JOIN LocalAgency ON LocalAgency.ID = Clinic.LA_ID
LEFT JOIN Pregnancy ON Pregnancy.ID = (SELECT ID FROM Pregnancy WHERE Part_ID = Participant.ID
                                       ORDER BY EffectiveDt DESC LIMIT 1)
LEFT JOIN InterviewPregnant ON InterviewPregnant.ID = (SELECT ID FROM InterviewPregnant WHERE Part_ID = Participant.ID
                                                       ORDER BY RecordedDt DESC LIMIT 1)
WHERE (@FFLocalAgencyID IS NULL OR LocalAgency.FFLocalAgencyID = @FFLocalAgencyID)
  AND (@FFClinicID IS NULL OR Clinic.FFClinicID = @FFClinicID)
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
