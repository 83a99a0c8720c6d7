-- Stand-in for SQL Server: procedure usp_BFPCAssignment(@BFam_ID, @BFPC_ID, @Stfp_ID).
-- Sets the benefit family's BFPC_ID to @BFPC_ID, or clears it when @BFPC_ID is NULL, recording
-- ModifyStfpID = @Stfp_ID and ModifyDt now.
UPDATE BenefitFamily
SET BFPC_ID = @BFPC_ID, ModifyStfpID = @Stfp_ID, ModifyDt = GETDATE()
WHERE ID = @BFam_ID
