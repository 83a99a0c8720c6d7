-- Stand-in for SQL Server: dbo.usp_WIC_Select_ProductContainer(@FINr varchar(2000)).
-- Returns the product containers on the FIs whose FI number (FI.FI_Nr) is in @FINr, one row
-- per container on each FI, with its quantity in the state FI of the FI (SFIContents.ItemQt).
-- @FINr: the FI numbers separated by commas, spaces around each number allowed,
-- e.g. '1000000001,1000000002'.
SELECT ProductContainer.ID, SFIContents.ItemQt, ProductContainer.FIDc, ProductContainer.OPCon_ID
FROM FI
INNER JOIN SFIContents ON SFIContents.SFI_ID = FI.SFI_ID
INNER JOIN ProductContainer ON ProductContainer.ID = SFIContents.PCon_ID
WHERE trim(FI.FI_Nr) IN (SELECT value FROM json_each(split_list(@FINr, ',')))
ORDER BY FI.FI_Nr
