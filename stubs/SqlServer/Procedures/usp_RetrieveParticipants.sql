-- Stand-in for SQL Server: procedure usp_RetrieveParticipants(@RetrieveBFam_ID, @FFMemberIDList,
-- @Stfp_ID, @Message OUTPUT).
-- Moves the family members whose FFMemberIDs are listed into the benefit family @RetrieveBFam_ID
-- (FamilyMember.BFam_ID, with ModifyStfpID = @Stfp_ID and ModifyDt now), all of them or none, and
-- says in @Message what it did, or why it did nothing: no ids given, an unknown family, or
-- FFMemberIDs that match no family member (they are named).
-- @FFMemberIDList format: comma-separated FFMemberIDs (integers), e.g. '1001,1002'.
UPDATE FamilyMember
SET BFam_ID = @RetrieveBFam_ID, ModifyStfpID = @Stfp_ID, ModifyDt = GETDATE()
WHERE FFMemberID IN (SELECT j.value FROM json_each(split_list(@FFMemberIDList, ',')) j)
  AND EXISTS (SELECT 1 FROM BenefitFamily WHERE ID = @RetrieveBFam_ID)
  AND NOT EXISTS (SELECT 1 FROM json_each(split_list(@FFMemberIDList, ',')) j
                  WHERE NOT EXISTS (SELECT 1 FROM FamilyMember m WHERE m.FFMemberID = j.value));
SELECT CASE
    WHEN (SELECT COUNT(*) FROM json_each(split_list(@FFMemberIDList, ','))) = 0
        THEN 'No family member ids were given. No member was moved.'
    WHEN NOT EXISTS (SELECT 1 FROM BenefitFamily WHERE ID = @RetrieveBFam_ID)
        THEN 'Benefit family ' || @RetrieveBFam_ID || ' does not exist. No member was moved.'
    WHEN EXISTS (SELECT 1 FROM json_each(split_list(@FFMemberIDList, ',')) j
                 WHERE NOT EXISTS (SELECT 1 FROM FamilyMember m WHERE m.FFMemberID = j.value))
        THEN 'Unknown family member id(s): '
            || (SELECT group_concat(j.value, ', ') FROM json_each(split_list(@FFMemberIDList, ',')) j
                WHERE NOT EXISTS (SELECT 1 FROM FamilyMember m WHERE m.FFMemberID = j.value))
            || '. No member was moved.'
    ELSE 'Moved ' || (SELECT COUNT(*) FROM FamilyMember
                      WHERE FFMemberID IN (SELECT j.value FROM json_each(split_list(@FFMemberIDList, ',')) j))
        || ' family member(s) into the family.'
    END AS [@Message]
