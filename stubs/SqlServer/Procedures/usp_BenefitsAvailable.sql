-- Stand-in for SQL Server: dbo.usp_BenefitsAvailable(@LA_ID uniqueidentifier, @Cln_ID uniqueidentifier,
-- @Stfp_ID uniqueidentifier, @EconomicUnitNr varchar(20)).
-- Returns the economic units (IncomeFamily) that have benefits available, that is undistributed food
-- (EBTUndistributedFood), and match every filter given. A NULL filter matches all. @LA_ID and @Cln_ID: the
-- local agency and clinic of the family's current clinic (FamilyClinic without EndDt). @Stfp_ID: the staff
-- person who left the food undistributed (EBTUndistributedFood.InsertStfpID). @EconomicUnitNr: the economic
-- unit number, as digits. ActiveCardNumber is the unit's latest EBT card (EBTCard).
SELECT IncomeFamily.EconomicUnitNr, IncomeFamily.Description AS EconomicUnitName, Clinic.FFClinicID AS FFclinicId,
       LocalAgency.FFLocalAgencyID AS FFlocalAgencyID, BenefitFamily.HomePhoneAreaCd,
       BenefitFamily.HomePhoneNr AS HomePhoneNumber,
       (SELECT CardNr FROM EBTCard WHERE IncF_ID = IncomeFamily.ID ORDER BY InsertDt DESC LIMIT 1) AS ActiveCardNumber,
       BenefitFamily.DoNotCallIn, BenefitFamily.DoNotMailIn
FROM IncomeFamily
INNER JOIN BenefitFamily ON BenefitFamily.ID = IncomeFamily.BFam_ID
LEFT JOIN FamilyClinic ON FamilyClinic.ID = (SELECT ID FROM FamilyClinic WHERE BFam_ID = BenefitFamily.ID AND EndDt IS NULL
                                              ORDER BY EffectiveDt DESC LIMIT 1)
LEFT JOIN Clinic ON Clinic.ID = FamilyClinic.Cln_ID
LEFT JOIN LocalAgency ON LocalAgency.ID = Clinic.LA_ID
WHERE EXISTS (SELECT 1 FROM EBTUndistributedFood WHERE IncF_ID = IncomeFamily.ID
                AND (@Stfp_ID IS NULL OR InsertStfpID = @Stfp_ID))
  AND (@LA_ID IS NULL OR Clinic.LA_ID = @LA_ID)
  AND (@Cln_ID IS NULL OR FamilyClinic.Cln_ID = @Cln_ID)
  AND (@EconomicUnitNr IS NULL OR IncomeFamily.EconomicUnitNr = CAST(@EconomicUnitNr AS BIGINT))
ORDER BY IncomeFamily.EconomicUnitNr
