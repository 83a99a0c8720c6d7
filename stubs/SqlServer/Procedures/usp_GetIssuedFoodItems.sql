-- Stand-in for SQL Server: dbo.usp_GetIssuedFoodItems(@id uniqueidentifier).
-- @id is the family (BenefitFamily.ID). Returns one row per food item on each FI issued to
-- the participants of the family: the state Rx of the participant Rx of the FI (NULL when the
-- FI has none), the product container and its food category, the state FI, the sequence
-- number of the FI, the quantity in the state FI and the FI status: V voided, R redeemed,
-- I issued.
SELECT ParticipantRX.SRx_ID AS SRX_ID, FoodCategory.ID AS FoodCategoryID, FoodCategory.CategoryNr, FoodCategory.CategoryName,
       FoodCategory.SubcategoryNr, FoodCategory.SubCategoryName, ProductContainer.UOMCd, ProductContainer.ID AS ContainerID,
       ProductContainer.FIDc, ProductContainer.DirectShipCandidateIn, ProductContainer.ContainerSizeCd,
       CASE WHEN FI.VoidDt IS NOT NULL THEN 'V' WHEN FI.RedemptionDt IS NOT NULL THEN 'R' ELSE 'I' END AS Status,
       FI.SFI_ID, FI.FISeqNr, SFIContents.ItemQt
FROM FI
INNER JOIN SFIContents ON SFIContents.SFI_ID = FI.SFI_ID
INNER JOIN ProductContainer ON ProductContainer.ID = SFIContents.PCon_ID
INNER JOIN FoodCategory ON FoodCategory.ID = ProductContainer.FoodCategoryID
LEFT JOIN ParticipantRX ON ParticipantRX.ID = FI.PRX_ID
WHERE FI.Part_ID IN (SELECT ID FROM Participant
                     WHERE FMem_ID IN (SELECT ID FROM FamilyMember WHERE BFam_ID = @id))
ORDER BY FI.FISeqNr, FoodCategory.CategoryNr, FoodCategory.SubcategoryNr
