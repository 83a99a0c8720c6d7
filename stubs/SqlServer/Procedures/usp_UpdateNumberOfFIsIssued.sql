-- Stand-in for SQL Server: procedure usp_UpdateNumberOfFIsIssued(@clnId, @NumFIsIssued).
-- Adds @NumFIsIssued to the clinic's count of issued FIs (Clinic.FIsIssuedNr, NULL counting as 0).
UPDATE Clinic
SET FIsIssuedNr = IFNULL(FIsIssuedNr, 0) + @NumFIsIssued
WHERE ID = @clnId
