-- Stand-in for SQL Server: dbo.usp_GetBreastfeedingData(@BFam_ID uniqueidentifier).
-- Returns the breastfeeding answers of the infant and child interviews of every participant
-- in the family @BFam_ID (BenefitFamily.ID), one row per interview, newest first.
SELECT ID, Part_ID, RecordedDt, FromBF, BreastMilkOtherCd, BreastMilkOtherIn, FormulaAmountCd,
       OtherIntroducedWeekNr, OtherFoodIntroducedWeekNr, OtherIntroducedRegWeekNr,
       FormulaIntroducedWeekNr, FormulaIntroducedRegWeekNr, BFTermRsnCd, BFActionCd,
       InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, BFTermWeekNr
FROM InterviewInfant
WHERE Part_ID IN (SELECT ID FROM Participant
                  WHERE FMem_ID IN (SELECT ID FROM FamilyMember WHERE BFam_ID = @BFam_ID))
UNION ALL
SELECT ID, Part_ID, RecordedDt, FromBF, BreastMilkOtherCd, BreastMilkOtherIn, FormulaAmountCd,
       OtherIntroducedWeekNr, OtherFoodIntroducedWeekNr, OtherIntroducedRegWeekNr,
       FormulaIntroducedWeekNr, FormulaIntroducedRegWeekNr, BFTermRsnCd, BFActionCd,
       InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, BFTermWeekNr
FROM InterviewChild
WHERE Part_ID IN (SELECT ID FROM Participant
                  WHERE FMem_ID IN (SELECT ID FROM FamilyMember WHERE BFam_ID = @BFam_ID))
ORDER BY RecordedDt DESC
