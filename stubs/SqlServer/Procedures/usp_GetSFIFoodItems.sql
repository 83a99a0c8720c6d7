-- Stand-in for SQL Server: dbo.usp_GetSFIFoodItems(@id uniqueidentifier).
-- @id is the family (BenefitFamily.ID). Returns the contents (SFIContents rows: product
-- container and quantity) of every state FI that an FI of the participants of the family
-- carries, each contents row once.
SELECT DISTINCT SFIContents.ID, SFIContents.PCon_ID, SFIContents.ItemQt
FROM SFIContents
WHERE SFIContents.SFI_ID IN (SELECT FI.SFI_ID FROM FI
                             WHERE FI.Part_ID IN (SELECT ID FROM Participant
                                                  WHERE FMem_ID IN (SELECT ID FROM FamilyMember WHERE BFam_ID = @id)))
