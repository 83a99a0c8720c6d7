-- Stand-in for SQL Server: dbo.usp_FamilySearch(@FamilyId int, @MemberId int, @OldMemberId varchar(11),
-- @FINr varchar(10), @FMGSYear varchar(4), @CheckNr int, @EBTCardNr decimal(20,0), @EconomicUnitNr bigint).
-- Returns the family members (with their Participant row, if any) that match every filter given. A NULL
-- filter matches all. @FamilyId: BenefitFamily.FFFamilyID. @MemberId: FamilyMember.FFMemberID.
-- @OldMemberId: FamilyMember.OldMemberID. @FINr: an FI of the participant (FI.FI_Nr). @FMGSYear and
-- @CheckNr: a farmers' market check book of the participant of that season (FMGrowingSeason.Year) holding
-- that check (FMCheckBookDetail.CheckNr). @EBTCardNr: an EBT card of the family's IncomeFamily.
-- @EconomicUnitNr: an IncomeFamily of the family (IncomeFamily.EconomicUnitNr).
-- FI_NR, FMGS_year, FMCBD_CheckNr and EbtCardNo hold the FI, season, check and card matched (NULL when
-- not searched by them). The clinic is the family's current one (FamilyClinic without EndDt), the
-- agency that clinic's. The participant type and WIC status are the latest recorded (ParticipantType,
-- ParticipantStatus). SexCd to EndorserFFMemberID come from the member's StatewideList row (the endorser
-- is its parent/guardian). DeceasedIn: the member is hidden for reason 'DEC' (FamilyMember.HideReasonCd).
-- OverageIn: born five or more years ago. ResultCount: the number of rows returned.
SELECT BenefitFamily.ID AS BFam_ID, CONVERT(DATETIME, FamilyMember.BirthDt) AS BirthDt, FamilyMember.ID AS FMem_ID,
       FamilyMember.FFMemberID, FamilyMember.FirstName, FamilyMember.LastName, FamilyMember.LastNameSuffix,
       FamilyMember.MiddleName AS Middlename,
       (SELECT ParticipantStatus.WICStatusCd FROM ParticipantStatus
        INNER JOIN Application ON Application.ID = ParticipantStatus.App_ID
        WHERE Application.Part_ID = Participant.ID ORDER BY ParticipantStatus.RecordedDt DESC LIMIT 1) AS Part_DN_WICStatusCd,
       (SELECT ParticipantTypeCD FROM ParticipantType WHERE Part_ID = Participant.ID
        ORDER BY RecordedDt DESC LIMIT 1) AS Part_TypeCd,
       FamilyMember.OldMemberID,
       (SELECT FI_Nr FROM FI WHERE Part_ID = Participant.ID AND FI_Nr = @FINr LIMIT 1) AS FI_NR,
       BenefitFamily.FFFamilyID, Clinic.FFClinicID, LocalAgency.FFLocalAgencyID,
       BenefitFamily.HomePhoneAreaCd, BenefitFamily.HomePhoneNr,
       (SELECT ZipCode FROM FamilyAddress WHERE BFam_ID = BenefitFamily.ID AND EndDt IS NULL
        ORDER BY EffectiveDt DESC LIMIT 1) AS ZipCode,
       (SELECT FMGrowingSeason.Year FROM FMCheckBook
        INNER JOIN FMGrowingSeason ON FMGrowingSeason.ID = FMCheckBook.FMGS_ID
        WHERE FMCheckBook.Part_ID = Participant.ID AND FMGrowingSeason.Year = @FMGSYear LIMIT 1) AS FMGS_year,
       (SELECT FMCheckBookDetail.CheckNr FROM FMCheckBook
        INNER JOIN FMCheckBookDetail ON FMCheckBookDetail.FMCB_ID = FMCheckBook.ID
        WHERE FMCheckBook.Part_ID = Participant.ID AND FMCheckBookDetail.CheckNr = @CheckNr LIMIT 1) AS FMCBD_CheckNr,
       BenefitFamily.InvestigatorCd AS BFam_InvestigatorCd,
       (SELECT EBTCard.CardNr FROM IncomeFamily INNER JOIN EBTCard ON EBTCard.IncF_ID = IncomeFamily.ID
        WHERE IncomeFamily.BFam_ID = BenefitFamily.ID AND EBTCard.CardNr = @EBTCardNr LIMIT 1) AS EbtCardNo,
       BenefitFamily.DoNotCallIn,
       CAST(CASE WHEN FamilyMember.HideReasonCd = 'DEC' THEN 1 ELSE 0 END AS BIT) AS DeceasedIn,
       CAST(CASE WHEN FamilyMember.BirthDt <= date('now', 'localtime', '-5 years') THEN 1 ELSE 0 END AS BIT) AS OverageIn,
       COUNT(*) OVER () AS ResultCount,
       StatewideList.SexCd, StatewideList.ApplicationTypeCd, StatewideList.WICStatusCd, StatewideList.RecordedDt,
       StatewideList.CertificationEndDt, StatewideList.FIIssuanceCd, StatewideList.FirstUseDt, StatewideList.LastUseDt,
       StatewideList.EBTCardNr, StatewideList.PGFirstName || ' ' || StatewideList.PGLastName AS EndorserName,
       StatewideList.PGFFMemberID AS EndorserFFMemberID
FROM FamilyMember
INNER JOIN BenefitFamily ON BenefitFamily.ID = FamilyMember.BFam_ID
LEFT JOIN Participant ON Participant.FMem_ID = FamilyMember.ID
LEFT JOIN FamilyClinic ON FamilyClinic.ID = (SELECT ID FROM FamilyClinic WHERE BFam_ID = BenefitFamily.ID AND EndDt IS NULL
                                              ORDER BY EffectiveDt DESC LIMIT 1)
LEFT JOIN Clinic ON Clinic.ID = FamilyClinic.Cln_ID
LEFT JOIN LocalAgency ON LocalAgency.ID = Clinic.LA_ID
LEFT JOIN StatewideList ON StatewideList.FFMemberID = FamilyMember.FFMemberID
WHERE (@FamilyId IS NULL OR BenefitFamily.FFFamilyID = @FamilyId)
  AND (@MemberId IS NULL OR FamilyMember.FFMemberID = @MemberId)
  AND (@OldMemberId IS NULL OR FamilyMember.OldMemberID = @OldMemberId)
  AND (@FINr IS NULL OR EXISTS (SELECT 1 FROM FI WHERE Part_ID = Participant.ID AND FI_Nr = @FINr))
  AND ((@FMGSYear IS NULL AND @CheckNr IS NULL)
       OR EXISTS (SELECT 1 FROM FMCheckBook
                  LEFT JOIN FMGrowingSeason ON FMGrowingSeason.ID = FMCheckBook.FMGS_ID
                  LEFT JOIN FMCheckBookDetail ON FMCheckBookDetail.FMCB_ID = FMCheckBook.ID
                  WHERE FMCheckBook.Part_ID = Participant.ID
                    AND (@FMGSYear IS NULL OR FMGrowingSeason.Year = @FMGSYear)
                    AND (@CheckNr IS NULL OR FMCheckBookDetail.CheckNr = @CheckNr)))
  AND (@EBTCardNr IS NULL OR EXISTS (SELECT 1 FROM IncomeFamily INNER JOIN EBTCard ON EBTCard.IncF_ID = IncomeFamily.ID
                                     WHERE IncomeFamily.BFam_ID = BenefitFamily.ID AND EBTCard.CardNr = @EBTCardNr))
  AND (@EconomicUnitNr IS NULL OR EXISTS (SELECT 1 FROM IncomeFamily
                                          WHERE BFam_ID = BenefitFamily.ID AND EconomicUnitNr = @EconomicUnitNr))
ORDER BY FamilyMember.LastName, FamilyMember.FirstName, FamilyMember.FFMemberID
