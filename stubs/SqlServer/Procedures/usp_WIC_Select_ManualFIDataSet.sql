-- Stand-in for SQL Server: dbo.usp_WIC_Select_ManualFIDataSet(@FINr varchar(2000)).
-- Returns the FI rows whose FI number (FI.FI_Nr) is in @FINr.
-- @FINr: the FI numbers separated by commas, spaces around each number allowed,
-- e.g. '1000000001,1000000002'.
SELECT ID, FI_Nr, Cln_ID, SFI_ID, Vend_ID, Part_ID, Stfp_ID, CreateDt, ExpirationDt, FirstUseDt, LastUseDt, RedemptionDt,
       RedemptionAmt, NotToExceedAmt, AvgPriceAmt, VoidReasonCd, VoidDt, ReissuedFIIn, ComplianceBuyIn, BankExtractIn,
       BankExtractCtr, BankExtractDt, OriginalFINr, MailedIn, BankRejectDt, BankRejectCd, BankRejectAmt, BankPayRequestDt,
       DBSource, ReissuedToVendorIn, CheckMailedRsnCd, FISeqNr, ProrationOverrideCd, ProrationCd, InsertStfpID, InsertDt,
       DirectShipIn, PRX_ID, RebateProcDt, CashValueVoucherIn
FROM FI
WHERE trim(FI_Nr) IN (SELECT value FROM json_each(split_list(@FINr, ',')))
ORDER BY FI_Nr
