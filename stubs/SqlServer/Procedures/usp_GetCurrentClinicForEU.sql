-- Stand-in for SQL Server: procedure usp_GetCurrentClinicForEU(@EUNumber).
-- One row holding the current clinic (FamilyClinic.Cln_ID of a row without EndDt, the latest
-- EffectiveDt first) of the benefit family whose IncomeFamily has EconomicUnitNr = @EUNumber.
-- No row when there is no such family or it has no current clinic.
SELECT fc.Cln_ID
FROM IncomeFamily i INNER JOIN FamilyClinic fc ON fc.BFam_ID = i.BFam_ID
WHERE i.EconomicUnitNr = @EUNumber AND fc.EndDt IS NULL
ORDER BY fc.EffectiveDt DESC
LIMIT 1
