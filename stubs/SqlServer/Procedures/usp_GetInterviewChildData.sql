-- Stand-in for SQL Server: dbo.usp_GetInterviewChildData(@BFam_ID uniqueidentifier).
-- Returns the latest child interview (by RecordedDt) of each participant in the family
-- @BFam_ID (BenefitFamily.ID), newest first.
SELECT ID, Part_ID, BFActionCd, BFTermWeekNr, BFTermRsnCd, BFEverIn, NutritionPracticesTextbox1, NutritionPracticesTextbox2, HealthMedicalTextbox1,
       MedicalConditionIn, MomCurrentWeightLBS, MomHeightInches, DadWeightLBS, DadHeightInches, ShotRecordDiscussIn, ShotRecordViewIn, DtaPNr,
       OralHealthTextbox1, LifeStyleTextbox1, TVHourNr, HouseholdSmokeIn, SocialEnvironmentTextbox1, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, RecordedDt,
       DentistIn, HealthCareProviderIn, HealthCareProvider, OtherIntroducedWeekNr, OtherIntroducedRegWeekNr, FormulaIntroducedWeekNr, NoHCPIn, FromBF,
       BreastMilkOtherCd, BreastMilkOtherIn, VitaminsIn, OtherFoodIntroducedWeekNr, FormulaAmountCd, FormulaIntroducedRegWeekNr
FROM InterviewChild
WHERE Part_ID IN (SELECT ID FROM Participant
                  WHERE FMem_ID IN (SELECT ID FROM FamilyMember WHERE BFam_ID = @BFam_ID))
  AND RecordedDt = (SELECT MAX(x.RecordedDt) FROM InterviewChild x WHERE x.Part_ID = InterviewChild.Part_ID)
ORDER BY RecordedDt DESC
