-- Stand-in for SQL Server: procedure usp_UpdateManualFI(@FI_ID, @Part_ID, @FirstUseDt, @LastUseDt).
-- Sets the FI's participant and first and last use dates. The smalldatetime parameters go into
-- the datetimeoffset columns as SQL Server converts them: the same clock time, offset +00:00.
UPDATE FI
SET Part_ID = @Part_ID,
    FirstUseDt = CAST(@FirstUseDt AS DATETIMEOFFSET),
    LastUseDt = CAST(@LastUseDt AS DATETIMEOFFSET)
WHERE ID = @FI_ID
