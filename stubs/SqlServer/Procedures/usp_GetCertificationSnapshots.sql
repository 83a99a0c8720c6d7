-- Stand-in for SQL Server: dbo.usp_GetCertificationSnapshots(@Ids nvarchar(max)).
-- Returns the CertificationSnapshot rows whose ID is in @Ids.
-- @Ids: the snapshot ids (uniqueidentifier text, any case) separated by commas,
-- spaces around each id allowed, e.g. '0F8FAD5B-D9CB-469F-A165-70867728950E, 7C9E6679-...'.
SELECT ID, FMem_ID, HeightInches, BirthHeightInches, BirthWeightLBS, GestationalAgeAdjustmentWeek, WeightLBS, AnthStfpID, ApplicationTypeCd, Hematocrit,
       Hemoglobin, NoTestPerformedCd, BWStfpID, BFRecordedDt, BFEverIn, BFNowIn, BFActionCd, CertStfpID, CertTypeCd, CertificationCategoryCd, City, CountyNm,
       State, StreetAddrLine1, ZipCode, FFMemberID, FirstName, LastName, PGFirstName, PGLastName, IncomeFamilyDesc, TotalYearlyIncomeAmt, HouseholdSizeNr,
       ProofOfAddressCd, ProofOfIncCd, IncStfpID, ApplyIn, RegisterIn, FIIssuanceCd, HispanicIn, SexCd, FoodStampIn, MedicalAssistanceIn, MedicalAssistanceID,
       EligStfpID, ParticipantTypeCd, PhysicallySeenCd, ProofOfAdjunctEligCd, ProofOfIdentityCd, IDStfpID, TANFIn, PrepregnancyWtLB, PregnancyWeightGain, Risks,
       HighRiskIn, Priority, Races, ModelRxName, InsertStfpID, InsertDt, AnthCollectedDt, AnthRecordedDt, ApplicationDt, VOCLastCertBegDt, VOCLastCertEndDt,
       CollectionDt, BWRecordedDt, CategoricalEligibilityEndDt, CertificationStartDt, FAddEffectiveDt, ResidencyRecordedDt, IncDetailRecordedDt, MVRecordedDt,
       PTypRecordedDt, EligRecordedDt, ActualDeliveryDt, PregEffectiveDt, ExpectedDeliveryDt, RiskRecordedDt, CertificationEndDt, LastMenstrualPeriod, BirthDt
FROM CertificationSnapshot
WHERE ID IN (SELECT upper(value) FROM json_each(split_list(@Ids, ',')))
