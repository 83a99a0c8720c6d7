-- Stand-in for SQL Server: dbo.usp_GetInterviewInfantData(@BFam_ID uniqueidentifier).
-- Returns the latest infant interview (by RecordedDt) of each participant in the family
-- @BFam_ID (BenefitFamily.ID), newest first.
SELECT ID, Part_ID, NutritionPracticesTextbox2, BFActionCd, BFTermWeekNr, BFTermRsnCd, BFEverIn, NutritionPracticesTextbox1, HealthMedicalTextbox1,
       MedicalConditionIn, MomPrePregWeightLBS, MomCurrentWeightLBS, MomHeightInches, DadWeightLBS, DadHeightInches, ShotRecordDiscussIn, ShotRecordViewIn,
       DtaPNr, OralHealthTextbox1, LifeStyleTextbox1, HouseholdSmokeIn, MomOnWICIn, MomEligibleWICIn, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt,
       RecordedDt, BreastMilkOtherCd, FormulaAmountCd, HealthCareProviderIn, HealthCareProvider, LifeStyleTextBox2, NoHCPIn, FromBF, BreastMilkOtherIn,
       VitaminsIn, OtherIntroducedWeekNr, FormulaIntroducedWeekNr, OtherIntroducedRegWeekNr, FormulaIntroducedRegWeekNr, OtherFoodIntroducedWeekNr,
       NutritionPracticesTextbox3, NutritionPracticesTextbox4
FROM InterviewInfant
WHERE Part_ID IN (SELECT ID FROM Participant
                  WHERE FMem_ID IN (SELECT ID FROM FamilyMember WHERE BFam_ID = @BFam_ID))
  AND RecordedDt = (SELECT MAX(x.RecordedDt) FROM InterviewInfant x WHERE x.Part_ID = InterviewInfant.Part_ID)
ORDER BY RecordedDt DESC
