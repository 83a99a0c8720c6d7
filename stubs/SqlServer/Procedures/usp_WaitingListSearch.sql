-- Stand-in for SQL Server: dbo.usp_WaitingListSearch(@FFLocalAgencyID int, @FFClinicID int, @Category varchar(4),
-- @Priority int, @EffStartDt varchar(10), @EffEndDt varchar(10)).
-- Returns the participants on the waiting list (ParticipantWaitlist) that match every filter given. A NULL
-- filter matches all. @FFLocalAgencyID, @FFClinicID: the agency and clinic numbers of the family's current
-- clinic (FamilyClinic without EndDt). @Category: the latest participant type recorded (ParticipantType).
-- @Priority: ParticipantWaitlist.ExpectedPriorityNr. @EffStartDt, @EffEndDt ('yyyy-MM-dd'): the first and
-- last day on which the participant was put on the waiting list (ParticipantWaitlist.EffectiveDt).
-- EndDate is the end date of the participant's latest Application. VOC is 'Y' when that application
-- carries a verification of certification (VOCLastCertEndDt), else 'N'.
-- DeceasedIn: the member is hidden for reason 'DEC' (FamilyMember.HideReasonCd). OverageIn: born five or
-- more years ago. ResultCount: the number of rows returned.
SELECT BenefitFamily.ID AS BfamId, Participant.ID AS PartID, BenefitFamily.FFFamilyID, Clinic.FFClinicID AS FFclinicId,
       LocalAgency.FFLocalAgencyID, FamilyMember.FFMemberID AS FFmemberID, FamilyMember.FirstName AS Firstname,
       FamilyMember.LastName AS Lastname, FamilyMember.MiddleName AS Middlename,
       FamilyMember.LastNameSuffix AS Lastnamesuffix,
       (SELECT ParticipantTypeCD FROM ParticipantType WHERE Part_ID = Participant.ID
        ORDER BY RecordedDt DESC LIMIT 1) AS Participanttypecd,
       ParticipantWaitlist.ExpectedPriorityNr AS Priority, ParticipantWaitlist.EffectiveDt,
       Application.ApplicationEndDt AS EndDate,
       CAST(CASE WHEN FamilyMember.HideReasonCd = 'DEC' THEN 1 ELSE 0 END AS BIT) AS DeceasedIn,
       CAST(CASE WHEN FamilyMember.BirthDt <= date('now', 'localtime', '-5 years') THEN 1 ELSE 0 END AS BIT) AS OverageIn,
       COUNT(*) OVER () AS ResultCount, BenefitFamily.InvestigatorCd AS BFam_InvestigatorCd,
       CASE WHEN Application.VOCLastCertEndDt IS NOT NULL THEN 'Y' ELSE 'N' END AS VOC
FROM ParticipantWaitlist
INNER JOIN Participant ON Participant.ID = ParticipantWaitlist.Part_ID
INNER JOIN FamilyMember ON FamilyMember.ID = Participant.FMem_ID
INNER JOIN BenefitFamily ON BenefitFamily.ID = FamilyMember.BFam_ID
LEFT JOIN FamilyClinic ON FamilyClinic.ID = (SELECT ID FROM FamilyClinic WHERE BFam_ID = BenefitFamily.ID AND EndDt IS NULL
                                              ORDER BY EffectiveDt DESC LIMIT 1)
LEFT JOIN Clinic ON Clinic.ID = FamilyClinic.Cln_ID
LEFT JOIN LocalAgency ON LocalAgency.ID = Clinic.LA_ID
LEFT JOIN Application ON Application.ID = (SELECT ID FROM Application WHERE Part_ID = Participant.ID
                                            ORDER BY ApplicationDt DESC LIMIT 1)
WHERE (@FFLocalAgencyID IS NULL OR LocalAgency.FFLocalAgencyID = @FFLocalAgencyID)
  AND (@FFClinicID IS NULL OR Clinic.FFClinicID = @FFClinicID)
  AND (@Category IS NULL OR (SELECT ParticipantTypeCD FROM ParticipantType WHERE Part_ID = Participant.ID
                             ORDER BY RecordedDt DESC LIMIT 1) = @Category)
  AND (@Priority IS NULL OR ParticipantWaitlist.ExpectedPriorityNr = @Priority)
  AND (@EffStartDt IS NULL OR substr(ParticipantWaitlist.EffectiveDt, 1, 10) >= @EffStartDt)
  AND (@EffEndDt IS NULL OR substr(ParticipantWaitlist.EffectiveDt, 1, 10) <= @EffEndDt)
ORDER BY ParticipantWaitlist.ExpectedPriorityNr, ParticipantWaitlist.EffectiveDt
