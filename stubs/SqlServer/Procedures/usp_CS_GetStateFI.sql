-- Stand-in for SQL Server: procedure usp_CS_GetStateFI(@items, @totalContents, @SFIId OUTPUT).
-- Sets @SFIId to the StateFI whose SFIContents are exactly the listed items, @totalContents of them
-- (the lowest such ID when several are), or to NULL when there is none.
-- @items format: comma-separated PCon_ID:ItemQt pairs, one per SFIContents row, the product
-- container's uniqueidentifier and its quantity, e.g.
--   '0F8FAD5B-D9CB-469F-A165-70867728950E:2,7C9E6679-7425-40DE-944B-E07FC1F90AE7:1.5'
WITH li AS (
    SELECT DISTINCT upper(trim(substr(j.value, 1, instr(j.value, ':') - 1))) AS PCon_ID,
        CAST(trim(substr(j.value, instr(j.value, ':') + 1)) AS REAL) AS ItemQt
    FROM json_each(split_list(@items, ',')) j),
sn AS (
    SELECT SFI_ID, COUNT(*) AS N FROM SFIContents GROUP BY SFI_ID)
SELECT (SELECT MIN(s.ID) FROM StateFI s INNER JOIN sn ON sn.SFI_ID = s.ID
        WHERE sn.N = @totalContents
          AND sn.N = (SELECT COUNT(*) FROM li)
          AND sn.N = (SELECT COUNT(*) FROM SFIContents c INNER JOIN li
                      ON li.PCon_ID = c.PCon_ID AND li.ItemQt = c.ItemQt
                      WHERE c.SFI_ID = s.ID)) AS [@SFIId]
