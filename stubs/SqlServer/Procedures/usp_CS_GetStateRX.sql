-- Stand-in for SQL Server: procedure usp_CS_GetStateRX(@items, @totalContents, @SRxId OUTPUT).
-- Sets @SRxId to the StateRx whose SRxContents are exactly the listed items, @totalContents of them
-- (the lowest such ID when several are), or to NULL when there is none.
-- @items format: comma-separated SFI_ID:FISeqNr pairs, one per SRxContents row, the state food
-- instrument's uniqueidentifier and its sequence number in the prescription, e.g.
--   '0F8FAD5B-D9CB-469F-A165-70867728950E:1,7C9E6679-7425-40DE-944B-E07FC1F90AE7:2'
WITH li AS (
    SELECT DISTINCT upper(trim(substr(j.value, 1, instr(j.value, ':') - 1))) AS SFI_ID,
        CAST(trim(substr(j.value, instr(j.value, ':') + 1)) AS INT) AS FISeqNr
    FROM json_each(split_list(@items, ',')) j),
rn AS (
    SELECT SRx_ID, COUNT(*) AS N FROM SRxContents GROUP BY SRx_ID)
SELECT (SELECT MIN(r.ID) FROM StateRx r INNER JOIN rn ON rn.SRx_ID = r.ID
        WHERE rn.N = @totalContents
          AND rn.N = (SELECT COUNT(*) FROM li)
          AND rn.N = (SELECT COUNT(*) FROM SRxContents c INNER JOIN li
                      ON li.SFI_ID = c.SFI_ID AND li.FISeqNr = c.FISeqNr
                      WHERE c.SRx_ID = r.ID)) AS [@SRxId]
