-- Stand-in for SQL Server: procedure usp_UpdateWaitingListParticiant(@Part_ID, @Action, @Stfp_ID).
-- Acts on the participant's ParticipantWaitlist rows as @Action says:
--   'A' (add): puts the participant on the waiting list, a new row effective now with
--        InsertStfpID = @Stfp_ID, unless the participant already has a row.
--   'R' (remove): takes the participant off the waiting list, deleting the participant's rows.
-- Any other letter changes nothing.
INSERT INTO ParticipantWaitlist (ID, Part_ID, InsertStfpID, InsertDt, EffectiveDt)
SELECT NEWID(), @Part_ID, @Stfp_ID, GETDATE(), SYSDATETIMEOFFSET()
WHERE upper(@Action) = 'A'
  AND NOT EXISTS (SELECT 1 FROM ParticipantWaitlist WHERE Part_ID = @Part_ID);
DELETE FROM ParticipantWaitlist
WHERE upper(@Action) = 'R' AND Part_ID = @Part_ID
