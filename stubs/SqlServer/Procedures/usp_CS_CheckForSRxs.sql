-- Stand-in for SQL Server: procedure usp_CS_CheckForSRxs(@SRxs xml).
-- For each state prescription in @SRxs, in document order, one row: its ID and the ID of a StateRx
-- already stored whose SRxContents hold the same state food instruments in the same sequence (the
-- same set of SFI_ID and FISeqNr pairs, at least one), or NULL when there is none. A prescription
-- listed twice gives two rows.
-- @SRxs format, as DataSet.WriteXml writes the StateRx and SRxContents tables (each value as a
-- child element or as an attribute, any root element):
--   <StateRxs>
--     <StateRx><ID>guid</ID></StateRx>
--     <SRxContents><SRx_ID>guid of its StateRx</SRx_ID><SFI_ID>guid</SFI_ID><FISeqNr>1</FISeqNr></SRxContents>
--   </StateRxs>
WITH xr AS (
    SELECT j.key AS Ord, upper(json_extract(j.value, '$.ID')) AS ID
    FROM json_each(xml_rows(@SRxs, 'StateRx')) j),
xc AS (
    SELECT DISTINCT upper(json_extract(j.value, '$.SRx_ID')) AS SRx_ID,
        upper(json_extract(j.value, '$.SFI_ID')) AS SFI_ID,
        CAST(json_extract(j.value, '$.FISeqNr') AS INT) AS FISeqNr
    FROM json_each(xml_rows(@SRxs, 'SRxContents')) j),
rn AS (
    SELECT SRx_ID, COUNT(*) AS N FROM SRxContents GROUP BY SRx_ID)
SELECT xr.ID AS ID,
    (SELECT MIN(r.ID) FROM StateRx r INNER JOIN rn ON rn.SRx_ID = r.ID
     WHERE rn.N = (SELECT COUNT(*) FROM xc WHERE xc.SRx_ID = xr.ID)
       AND rn.N = (SELECT COUNT(*) FROM SRxContents c INNER JOIN xc
                   ON xc.SRx_ID = xr.ID AND xc.SFI_ID = c.SFI_ID AND xc.FISeqNr = c.FISeqNr
                   WHERE c.SRx_ID = r.ID)) AS SRx_ID
FROM xr
ORDER BY xr.Ord
