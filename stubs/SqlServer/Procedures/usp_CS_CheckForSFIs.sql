-- Stand-in for SQL Server: procedure usp_CS_CheckForSFIs(@SFIs xml).
-- For each state food instrument in @SFIs, in document order, one row: its ID and the ID of a
-- StateFI already stored whose SFIContents hold the same products and quantities (the same set of
-- PCon_ID and ItemQt pairs, at least one), or NULL when there is none. An instrument listed twice
-- gives two rows.
-- @SFIs format, as DataSet.WriteXml writes the StateFI and SFIContents tables (each value as a
-- child element or as an attribute, any root element):
--   <StateFIs>
--     <StateFI><ID>guid</ID></StateFI>
--     <SFIContents><SFI_ID>guid of its StateFI</SFI_ID><PCon_ID>guid</PCon_ID><ItemQt>2</ItemQt></SFIContents>
--   </StateFIs>
WITH xf AS (
    SELECT j.key AS Ord, upper(json_extract(j.value, '$.ID')) AS ID
    FROM json_each(xml_rows(@SFIs, 'StateFI')) j),
xc AS (
    SELECT DISTINCT upper(json_extract(j.value, '$.SFI_ID')) AS SFI_ID,
        upper(json_extract(j.value, '$.PCon_ID')) AS PCon_ID,
        CAST(json_extract(j.value, '$.ItemQt') AS REAL) AS ItemQt
    FROM json_each(xml_rows(@SFIs, 'SFIContents')) j),
sn AS (
    SELECT SFI_ID, COUNT(*) AS N FROM SFIContents GROUP BY SFI_ID)
SELECT xf.ID AS ID,
    (SELECT MIN(s.ID) FROM StateFI s INNER JOIN sn ON sn.SFI_ID = s.ID
     WHERE sn.N = (SELECT COUNT(*) FROM xc WHERE xc.SFI_ID = xf.ID)
       AND sn.N = (SELECT COUNT(*) FROM SFIContents c INNER JOIN xc
                   ON xc.SFI_ID = xf.ID AND xc.PCon_ID = c.PCon_ID AND xc.ItemQt = c.ItemQt
                   WHERE c.SFI_ID = s.ID)) AS SFI_ID
FROM xf
ORDER BY xf.Ord
