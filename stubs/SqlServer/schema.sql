-- Schema of the SQL Server stand-in: one table for each table that the library's SQL names.
-- Written with T-SQL type names; the stand-in rewrites them for SQLite at start.

CREATE TABLE [ActiveSession] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Status] VARCHAR(1),
    [StfP_ID] UNIQUEIDENTIFIER,
    [Cln_ID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyDt] DATETIME,
    [PreventTimeoutIn] BIT
);

CREATE TABLE [AdjunctEligibility] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [IncD_ID] UNIQUEIDENTIFIER,
    [Part_ID] UNIQUEIDENTIFIER,
    [TANFIn] BIT,
    [FoodStampIn] BIT,
    [MedicalAssistanceIn] BIT,
    [MedicalAssistanceID] CHAR(12),
    [ProofOfAdjunctEligCd] CHAR(4),
    [StateProgramIn] BIT,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME
);

CREATE TABLE [Anthro] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [RecordedDt] DATETIMEOFFSET,
    [CollectedDt] DATETIMEOFFSET,
    [HeightInches] DECIMAL(7,3),
    [WeightLBS] DECIMAL(7,4),
    [CircumferenceInches] DECIMAL(7,3),
    [BirthMeasureIn] BIT,
    [InaccurateHeightRsnCd] CHAR(4),
    [InaccurateWeightRsnCd] CHAR(4),
    [WeeksGestationNr] DECIMAL(3,1),
    [DiagnosedWeeksGestationNr] DECIMAL(3,1),
    [BirthMeasureUnknIn] BIT,
    [PrematureIn] BIT,
    [LGAIn] BIT,
    [InadequateWeightGainIn] BIT,
    [ExcessiveWeightGainIn] BIT,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME
);

CREATE TABLE [Application] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [ApplicationDt] DATETIMEOFFSET,
    [ApplicationTypeCd] CHAR(4),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [VOCLastCertBegDt] DATETIMEOFFSET,
    [VOCLastCertEndDt] DATETIMEOFFSET,
    [VOCBenefitStartDt] DATETIMEOFFSET,
    [VOCBenefitEndDt] DATETIMEOFFSET,
    [ApplicationEndDt] DATETIMEOFFSET
);

CREATE TABLE [Appointment] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [BFam_ID] UNIQUEIDENTIFIER,
    [Resource_ID] NVARCHAR(MAX),
    [Cln_ID] UNIQUEIDENTIFIER,
    [AppointmentTypeCd] CHAR(4),
    [WICAppointmentTypeCd] CHAR(4),
    [Subject] VARCHAR(200),
    [OverBookAllowIn] BIT,
    [WalkInIn] BIT,
    [ExceedProcStandardIn] BIT,
    [ProcStandardReasonCd] CHAR(4),
    [Note] VARCHAR(MAX),
    [MaxStudentNr] INT,
    [UpdatedMaxStudentNr] INT,
    [OverBookReason] VARCHAR(60),
    [AppointmentStatusCd] CHAR(4),
    [RescheduledReason] VARCHAR(30),
    [Stfp_ID] UNIQUEIDENTIFIER,
    [Org_ID] UNIQUEIDENTIFIER,
    [NEClass_ID] UNIQUEIDENTIFIER,
    [AutoDialResult] VARCHAR(10),
    [AutoDialPhoneNr] CHAR(10),
    [AutoDialResponse] VARCHAR(12),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [StartTime] DATETIMEOFFSET,
    [EndTime] DATETIMEOFFSET,
    [AutoDialFileDt] DATETIMEOFFSET,
    [ModifyDt] DATETIME
);

CREATE TABLE [AppointmentParticipant] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [APT_Id] UNIQUEIDENTIFIER,
    [Part_ID] UNIQUEIDENTIFIER,
    [AppointmentTypeCd] CHAR(4),
    [AppointmentStatusCd] CHAR(4),
    [ExceedProcStandardIn] BIT,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyDt] DATETIME,
    [ModifyStfpId] UNIQUEIDENTIFIER
);

CREATE TABLE [AppointmentResource] (
    [DisplayText] VARCHAR(50),
    [Apt_ID] UNIQUEIDENTIFIER
);

CREATE TABLE [ARF] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Vend_ID] UNIQUEIDENTIFIER
);

CREATE TABLE [ARFD4] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [ARF_ID] UNIQUEIDENTIFIER,
    [EBTC_ID] UNIQUEIDENTIFIER,
    [EBTCI_ID] UNIQUEIDENTIFIER,
    [ClaimedAmt] DECIMAL(9,2),
    [DiscountAmt] DECIMAL(9,2),
    [PaidAmt] DECIMAL(9,2),
    [MRCCd] VARCHAR(4),
    [TransmissionDtTime] DATETIMEOFFSET,
    [LocalTxnDtTime] DATETIMEOFFSET,
    [RecSeqNr] INT,
    [Terminal] VARCHAR(8),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [POSCC] VARCHAR(12),
    [TraceNr] INT
);

CREATE TABLE [ARFE2] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [ARFD4_ID] UNIQUEIDENTIFIER,
    [CategoryNr] TINYINT,
    [SubCategoryNr] SMALLINT,
    [PurchasedUnits] DECIMAL(9,2),
    [DP_ID] UNIQUEIDENTIFIER,
    [DPI_ID] UNIQUEIDENTIFIER,
    [ClaimedAmt] DECIMAL(9,2),
    [PaidAmt] DECIMAL(9,2),
    [MRCCd] VARCHAR(4),
    [OrigAddSeqNr] SMALLINT,
    [ItemDiscountAmt] DECIMAL(9,2),
    [UPCPLULength] TINYINT,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME
);

CREATE TABLE [BenefitFamily] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [FFFamilyID] INT,
    [HomePhoneAreaCd] CHAR(3),
    [HomePhoneNr] CHAR(7),
    [EmailAddress] VARCHAR(50),
    [DoNotCallIn] BIT,
    [DoNotMailIn] BIT,
    [AltPhoneAreaCd] CHAR(3),
    [AltPhoneNr] CHAR(7),
    [AltPhoneOwnerCd] CHAR(4),
    [InvestigatorCd] CHAR(4),
    [OutputLanguageCd] CHAR(4),
    [MotherEducationCd] CHAR(4),
    [SpokenLanguageCd] CHAR(4),
    [Educator_ID] UNIQUEIDENTIFIER,
    [BFPC_ID] UNIQUEIDENTIFIER,
    [NeedInterpreterIn] BIT,
    [RefOrg_ID] UNIQUEIDENTIFIER,
    [ReferralOther] VARCHAR(65),
    [PreferredAppointmentTimeCd] CHAR(4),
    [PreferredAppointmentDayCd] CHAR(4),
    [PreferredStaffPerson] VARCHAR(100),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [ReferredToWICCd] CHAR(4),
    [OrganizationTypeCd] CHAR(4),
    [HomePhoneTypeIn] BIT,
    [DoNotTextHomeIn] BIT,
    [AltPhoneTypeIn] BIT,
    [DoNotCallAlternateIn] BIT,
    [DoNotTextAlternateIn] BIT
);

CREATE TABLE [BFPCContact] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Preg_ID] UNIQUEIDENTIFIER,
    [RecordedDt] DATETIMEOFFSET,
    [ContactDt] DATETIMEOFFSET,
    [ContactTypeCd] CHAR(4),
    [BFPC_ID] UNIQUEIDENTIFIER,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [Notes] VARCHAR(4000)
);

CREATE TABLE [BFPCDocumentation] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [BFPCC_ID] UNIQUEIDENTIFIER,
    [BFPCT_ID] UNIQUEIDENTIFIER,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME
);

CREATE TABLE [BFSupply] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [BP_ID] UNIQUEIDENTIFIER,
    [NSIT_ID] UNIQUEIDENTIFIER,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME
);

CREATE TABLE [BloodWork] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [Hemoglobin] DECIMAL(7,3),
    [Hematocrit] DECIMAL(7,3),
    [NoTestPerformedCd] CHAR(4),
    [LeadTestinLastYearCd] CHAR(4),
    [CollectionDt] DATETIMEOFFSET,
    [LeadLevelHighCd] CHAR(4),
    [LeadLevel] DECIMAL(7,2),
    [DeferredResultsIn] BIT,
    [BloodWorkTakenIn] BIT,
    [Notes] VARCHAR(150),
    [AltitudeCd] CHAR(4),
    [PacksPerDayCd] CHAR(4),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [RecordedDt] DATETIMEOFFSET
);

CREATE TABLE [BreastPump] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Preg_ID] UNIQUEIDENTIFIER,
    [SIIHIssued_ID] UNIQUEIDENTIFIER,
    [IssueReasonCd] CHAR(4),
    [SI_ID] UNIQUEIDENTIFIER,
    [SIIHDisposition_ID] UNIQUEIDENTIFIER,
    [ProofofIdentityCd] CHAR(4),
    [Contact1] VARCHAR(100),
    [Contact2] VARCHAR(100),
    [Contact3] VARCHAR(100),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [RecordedDt] DATETIMEOFFSET
);

CREATE TABLE [Certification] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [CertificationEndDt] DATETIMEOFFSET,
    [ApplicationTypeCd] CHAR(4),
    [App_ID] UNIQUEIDENTIFIER,
    [SI_ID] UNIQUEIDENTIFIER,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [StartDt] DATETIMEOFFSET,
    [CategoricalEligibilityEndDt] DATETIMEOFFSET,
    [OriginalCEDt] DATETIMEOFFSET
);

CREATE TABLE [CertificationSnapshot] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [FMem_ID] UNIQUEIDENTIFIER,
    [HeightInches] DECIMAL(7,3),
    [BirthHeightInches] DECIMAL(7,3),
    [BirthWeightLBS] DECIMAL(7,4),
    [GestationalAgeAdjustmentWeek] DECIMAL(3,1),
    [WeightLBS] DECIMAL(7,4),
    [AnthStfpID] UNIQUEIDENTIFIER,
    [ApplicationTypeCd] CHAR(4),
    [Hematocrit] DECIMAL(7,3),
    [Hemoglobin] DECIMAL(7,3),
    [NoTestPerformedCd] CHAR(4),
    [BWStfpID] UNIQUEIDENTIFIER,
    [BFRecordedDt] DATETIMEOFFSET,
    [BFEverIn] BIT,
    [BFNowIn] BIT,
    [BFActionCd] CHAR(4),
    [CertStfpID] UNIQUEIDENTIFIER,
    [CertTypeCd] CHAR(4),
    [CertificationCategoryCd] CHAR(4),
    [City] CHAR(30),
    [CountyNm] VARCHAR(13),
    [State] CHAR(2),
    [StreetAddrLine1] VARCHAR(30),
    [ZipCode] CHAR(5),
    [FFMemberID] INT,
    [FirstName] VARCHAR(30),
    [LastName] VARCHAR(30),
    [PGFirstName] VARCHAR(30),
    [PGLastName] VARCHAR(30),
    [IncomeFamilyDesc] VARCHAR(40),
    [TotalYearlyIncomeAmt] DECIMAL(9,2),
    [HouseholdSizeNr] SMALLINT,
    [ProofOfAddressCd] CHAR(4),
    [ProofOfIncCd] VARCHAR(50),
    [IncStfpID] UNIQUEIDENTIFIER,
    [ApplyIn] BIT,
    [RegisterIn] BIT,
    [FIIssuanceCd] CHAR(4),
    [HispanicIn] BIT,
    [SexCd] CHAR(4),
    [FoodStampIn] BIT,
    [MedicalAssistanceIn] BIT,
    [MedicalAssistanceID] CHAR(12),
    [EligStfpID] UNIQUEIDENTIFIER,
    [ParticipantTypeCd] CHAR(4),
    [PhysicallySeenCd] CHAR(4),
    [ProofOfAdjunctEligCd] CHAR(4),
    [ProofOfIdentityCd] CHAR(4),
    [IDStfpID] UNIQUEIDENTIFIER,
    [TANFIn] BIT,
    [PrepregnancyWtLB] DECIMAL(7,4),
    [PregnancyWeightGain] DECIMAL(7,4),
    [Risks] VARCHAR(500),
    [HighRiskIn] BIT,
    [Priority] TINYINT,
    [Races] VARCHAR(100),
    [ModelRxName] VARCHAR(75),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [AnthCollectedDt] DATETIMEOFFSET,
    [AnthRecordedDt] DATETIMEOFFSET,
    [ApplicationDt] DATETIMEOFFSET,
    [VOCLastCertBegDt] DATETIMEOFFSET,
    [VOCLastCertEndDt] DATETIMEOFFSET,
    [CollectionDt] DATETIMEOFFSET,
    [BWRecordedDt] DATETIMEOFFSET,
    [CategoricalEligibilityEndDt] DATETIMEOFFSET,
    [CertificationStartDt] DATETIMEOFFSET,
    [FAddEffectiveDt] DATETIMEOFFSET,
    [ResidencyRecordedDt] DATETIMEOFFSET,
    [IncDetailRecordedDt] DATETIMEOFFSET,
    [MVRecordedDt] DATETIMEOFFSET,
    [PTypRecordedDt] DATETIMEOFFSET,
    [EligRecordedDt] DATETIMEOFFSET,
    [ActualDeliveryDt] DATETIMEOFFSET,
    [PregEffectiveDt] DATETIMEOFFSET,
    [ExpectedDeliveryDt] DATETIMEOFFSET,
    [RiskRecordedDt] DATETIMEOFFSET,
    [CertificationEndDt] DATETIMEOFFSET,
    [LastMenstrualPeriod] DATETIMEOFFSET,
    [BirthDt] DATETIMEOFFSET
);

CREATE TABLE [CertificationTermination] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Cert_ID] UNIQUEIDENTIFIER,
    [CertTermReasonCd] CHAR(4),
    [Stfp_ID] UNIQUEIDENTIFIER,
    [ReinstateReasonCd] CHAR(4),
    [ReinstateStfpID] UNIQUEIDENTIFIER,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [RecordedDt] DATETIMEOFFSET,
    [EffectiveDt] DATETIMEOFFSET,
    [ReinstateDt] DATETIMEOFFSET
);

CREATE TABLE [ChildInterviewRisk] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [IC_ID] UNIQUEIDENTIFIER,
    [PRC_ID] UNIQUEIDENTIFIER,
    [RiskCd] CHAR(4),
    [RiskList] VARCHAR(200),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME
);

CREATE TABLE [Clinic] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [FIsIssuedNr] INT
);

CREATE TABLE [ClinicRosterFamily] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Cln_ID] UNIQUEIDENTIFIER,
    [FFFamilyID] INT,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME
);

CREATE TABLE [Comment] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [CommentText] VARCHAR(MAX),
    [AlertIn] BIT,
    [AlertExpireDt] DATETIMEOFFSET,
    [StaffFullNm] VARCHAR(100),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [EffectiveDt] DATETIMEOFFSET
);

CREATE TABLE [CompletedNtrEd] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [LA_ID] UNIQUEIDENTIFIER,
    [RecordedDt] DATETIMEOFFSET,
    [HighRiskFollowUpIn] BIT,
    [RefusedIn] BIT,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME
);

CREATE TABLE [CustomerService] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [BFam_ID] UNIQUEIDENTIFIER,
    [ServiceTypeCd] CHAR(4),
    [Description] VARCHAR(4000),
    [CivilRightsIn] BIT,
    [ClosedDt] DATETIMEOFFSET,
    [Resolution] VARCHAR(4000),
    [ReferredToCd] CHAR(4),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [RecordedDt] DATETIMEOFFSET
);

CREATE TABLE [EBTAdjustmentFood] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [EBTA_ID] UNIQUEIDENTIFIER,
    [PCon_ID] UNIQUEIDENTIFIER,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [FirstUseDt] DATETIMEOFFSET,
    [LastUseDt] DATETIMEOFFSET,
    [Quantity] DECIMAL(5,2),
    [InsertDt] DATETIME
);

CREATE TABLE [EBTAdjustmentTransaction] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [EBTC_ID] UNIQUEIDENTIFIER,
    [TransactionDt] DATETIMEOFFSET,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [TransTypeCd] CHAR(4),
    [SendDt] DATETIMEOFFSET,
    [SendFileNm] VARCHAR(40),
    [ReadCardContentsXML] VARCHAR(MAX),
    [ManAdjReasonCd] CHAR(4),
    [ManAdjReason] VARCHAR(50),
    [InitiatingUserID] VARCHAR(50),
    [WorkstationID] VARCHAR(20),
    [UniqueNr] INT DEFAULT (RANDOM() & 2147483647)
);

CREATE TABLE [EBTCard] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [CardNr] DECIMAL(20,0),
    [IncF_ID] UNIQUEIDENTIFIER,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME
);

CREATE TABLE [EBTCardTransaction] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [EBTC_ID] UNIQUEIDENTIFIER,
    [TransactionDt] DATETIMEOFFSET,
    [EBTTransactionTypeCd] CHAR(4),
    [HotCardReasonCd] CHAR(4),
    [LA_ID] UNIQUEIDENTIFIER,
    [Cln_ID] UNIQUEIDENTIFIER,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [HotCardEffectiveDt] DATETIMEOFFSET,
    [SendDt] DATETIMEOFFSET,
    [SendFileNm] VARCHAR(40)
);

CREATE TABLE [EBTIssuance] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [EBTC_ID] UNIQUEIDENTIFIER,
    [EBTIssueTypeCd] CHAR(4),
    [ProrationOverrideCd] CHAR(4),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [EBTMailedReasonCd] CHAR(4),
    [OfflineLoadIn] BIT,
    [ProrationReissueOverrideCd] CHAR(4),
    [SendDt] DATETIMEOFFSET,
    [SendFileNm] VARCHAR(40),
    [ReadCardContentsXML] VARCHAR(MAX),
    [IssueDt] DATETIMEOFFSET
);

CREATE TABLE [EBTIssuedFood] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [EBTI_ID] UNIQUEIDENTIFIER,
    [PCon_ID] UNIQUEIDENTIFIER,
    [FirstUseDt] DATETIMEOFFSET,
    [LastUseDt] DATETIMEOFFSET,
    [DirectShipIn] BIT,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [Quantity] DECIMAL(5,2)
);

CREATE TABLE [EBTRemoteIssuance] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [EBTC_ID] UNIQUEIDENTIFIER,
    [Vend_ID] UNIQUEIDENTIFIER,
    [IssueDt] DATETIMEOFFSET,
    [StatusCd] CHAR(4),
    [SentAvailableDt] DATETIMEOFFSET,
    [CancelDt] DATETIMEOFFSET,
    [AvailFileNm] CHAR(40),
    [ProrationReissueOverrideCd] CHAR(4),
    [LoadFileNm] CHAR(40),
    [EBTIssueTypeCd] CHAR(4),
    [ProrationOverrideCd] CHAR(4),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [RemoteRefNr] INT DEFAULT (RANDOM() & 2147483647)
);

CREATE TABLE [EBTRemoteIssuedFood] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [EBTRI_ID] UNIQUEIDENTIFIER,
    [RecordTypeCd] CHAR(4),
    [Quantity] DECIMAL(5,2),
    [PCon_ID] UNIQUEIDENTIFIER,
    [DirectShipIn] BIT,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [FirstUseDt] DATETIMEOFFSET,
    [LastUseDt] DATETIMEOFFSET
);

CREATE TABLE [EBTUndistributedFood] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [IncF_ID] UNIQUEIDENTIFIER,
    [PCon_ID] UNIQUEIDENTIFIER,
    [Quantity] DECIMAL(5,2),
    [FirstUseDt] DATETIMEOFFSET,
    [InsertDt] DATETIME,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ReturnedQty] DECIMAL(5,2)
);

CREATE TABLE [EBTUniqueIssuance] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [EBTI_ID] UNIQUEIDENTIFIER,
    [FirstUseDt] DATETIMEOFFSET,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [UniqueIssuanceNR] BIGINT DEFAULT (RANDOM() & 2147483647)
);

CREATE TABLE [EUIssuanceRemoved] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [IncF_ID] UNIQUEIDENTIFIER,
    [SFI_ID] UNIQUEIDENTIFIER,
    [Part_ID] UNIQUEIDENTIFIER,
    [PRx_ID] UNIQUEIDENTIFIER,
    [CreateDt] DATETIMEOFFSET,
    [FirstUseDt] DATETIMEOFFSET,
    [LastUseDt] DATETIMEOFFSET,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME
);

CREATE TABLE [FamilyAddress] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [AttentionNm] VARCHAR(40),
    [StreetAddrLine1] VARCHAR(30),
    [StreetAddrLine2] VARCHAR(30),
    [Apartment] CHAR(5),
    [POBox] VARCHAR(10),
    [City] VARCHAR(50),
    [State] CHAR(2),
    [ZipCode] CHAR(5),
    [ZipPlus4] CHAR(4),
    [CountyNm] VARCHAR(13),
    [BFam_ID] UNIQUEIDENTIFIER,
    [AddressTypeCd] CHAR(4),
    [EffectiveDt] DATETIMEOFFSET,
    [EndDt] DATETIMEOFFSET,
    [HomelessIn] BIT,
    [MigrantIn] BIT,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [RefugeeIn] BIT
);

CREATE TABLE [FamilyCarePlan] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [BFam_ID] UNIQUEIDENTIFIER,
    [RecordedDt] DATETIMEOFFSET,
    [Referrals] VARCHAR(8000),
    [Subjective] VARCHAR(MAX),
    [Objective] VARCHAR(MAX),
    [Assessment] VARCHAR(MAX),
    [Topics] VARCHAR(8000),
    [Pamphlets] VARCHAR(8000),
    [Goal1] VARCHAR(85),
    [Goal2] VARCHAR(85),
    [Goal3] VARCHAR(85),
    [PlanTx] VARCHAR(8000),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [CEUserSupplied] VARCHAR(MAX)
);

CREATE TABLE [FamilyClinic] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Cln_ID] UNIQUEIDENTIFIER,
    [BFam_ID] UNIQUEIDENTIFIER,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [EffectiveDt] DATETIMEOFFSET,
    [EndDt] DATETIMEOFFSET
);

CREATE TABLE [FamilyMember] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [FFMemberID] INT,
    [FirstName] VARCHAR(30),
    [MiddleName] VARCHAR(30),
    [LastName] VARCHAR(30),
    [LastNameSuffix] CHAR(4),
    [ParentGuardianIn] BIT,
    [ParentGuardian2In] BIT,
    [ProxyIn] BIT,
    [SpecialNeeds] VARCHAR(200),
    [BFam_ID] UNIQUEIDENTIFIER,
    [OldMemberID] CHAR(11),
    [HIEID] VARCHAR(20),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [BirthDt] DATETIMEOFFSET,
    [HideReasonCd] CHAR(4)
);

CREATE TABLE [FamilyReferral] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [BFam_ID] UNIQUEIDENTIFIER,
    [Org_ID] UNIQUEIDENTIFIER,
    [RecordedDt] DATETIMEOFFSET,
    [FollowupCd] CHAR(4),
    [TypeCd] CHAR(4),
    [SI_ID] UNIQUEIDENTIFIER,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME
);

CREATE TABLE [FCPNutritionEducation] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [FCP_ID] UNIQUEIDENTIFIER,
    [Part_ID] UNIQUEIDENTIFIER,
    [ParticipantTypeCd] CHAR(4),
    [InsertDt] DATETIME,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME
);

CREATE TABLE [FI] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [FI_Nr] CHAR(10),
    [Cln_ID] UNIQUEIDENTIFIER,
    [SFI_ID] UNIQUEIDENTIFIER,
    [Vend_ID] UNIQUEIDENTIFIER,
    [Part_ID] UNIQUEIDENTIFIER,
    [Stfp_ID] UNIQUEIDENTIFIER,
    [RedemptionAmt] DECIMAL(9,2),
    [NotToExceedAmt] DECIMAL(9,2),
    [AvgPriceAmt] DECIMAL(9,2),
    [VoidReasonCd] CHAR(4),
    [ReissuedFIIn] BIT,
    [ComplianceBuyIn] BIT,
    [BankExtractIn] BIT,
    [BankExtractCtr] SMALLINT,
    [OriginalFINr] CHAR(10),
    [MailedIn] BIT,
    [BankRejectCd] CHAR(4),
    [BankRejectAmt] DECIMAL(9,2),
    [DBSource] VARCHAR(255),
    [ReissuedToVendorIn] BIT,
    [CheckMailedRsnCd] CHAR(4),
    [FISeqNr] TINYINT,
    [PRX_ID] UNIQUEIDENTIFIER,
    [ProrationOverrideCd] CHAR(4),
    [ProrationCd] CHAR(4),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [DirectShipIn] BIT,
    [CashValueVoucherIn] BIT,
    [CreateDt] DATETIMEOFFSET,
    [ExpirationDt] DATETIMEOFFSET,
    [FirstUseDt] DATETIMEOFFSET,
    [LastUseDt] DATETIMEOFFSET,
    [RedemptionDt] DATETIMEOFFSET,
    [VoidDt] DATETIMEOFFSET,
    [BankExtractDt] DATETIMEOFFSET,
    [BankRejectDt] DATETIMEOFFSET,
    [BankPayRequestDt] DATETIMEOFFSET,
    [RebateProcDt] DATETIMEOFFSET,
    [ProrationReissueOverrideCd] CHAR(4)
);

CREATE TABLE [FIPeerGroupPrice] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [FI_ID] UNIQUEIDENTIFIER,
    [PG_ID] UNIQUEIDENTIFIER,
    [NotToExceedAmt] DECIMAL(9,2),
    [AvgPriceAmt] DECIMAL(9,2),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME
);

CREATE TABLE [FMAlias] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [FMem_ID] UNIQUEIDENTIFIER,
    [FirstName] VARCHAR(30),
    [MiddleName] VARCHAR(30),
    [LastName] VARCHAR(30),
    [LastNameSuffix] CHAR(4),
    [Status] CHAR(1),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [RecordedDt] DATETIMEOFFSET
);

CREATE TABLE [FMCheckBook] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [FMGS_ID] UNIQUEIDENTIFIER,
    [DeclinedIn] BIT,
    [DeclinedRsnCd] CHAR(4),
    [FirstCheckNr] INT,
    [LastCheckNr] INT,
    [TotalAmt] DECIMAL(5,2),
    [DBSource] VARCHAR(255),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [RecordedDt] DATETIMEOFFSET
);

CREATE TABLE [FMCheckBookDetail] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [FMCB_ID] UNIQUEIDENTIFIER,
    [CheckNr] INT,
    [RedemptionAm] DECIMAL(5,2),
    [BankExtractIn] BIT,
    [BankExtractCtr] SMALLINT,
    [BankRejectCd] CHAR(4),
    [BankRejectAmt] DECIMAL(5,2),
    [FMVendorID] CHAR(5),
    [LostStolenIn] BIT,
    [VoidIn] BIT,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [RedemptionDt] DATETIMEOFFSET,
    [BankExtractDt] DATETIMEOFFSET,
    [BankRejectDt] DATETIMEOFFSET
);

CREATE TABLE [IncomeDeterm] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [HouseholdSizeNr] SMALLINT,
    [TotalYearlyIncomeAmt] DECIMAL(9,2),
    [AffidavitReasonCd] CHAR(4),
    [IncF_ID] UNIQUEIDENTIFIER,
    [SI_ID] UNIQUEIDENTIFIER,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [RecordedDt] DATETIMEOFFSET,
    [DetermPeriodCd] CHAR(4),
    [DetermPeriodAmt] DECIMAL(9,2)
);

CREATE TABLE [IncomeDetermDetail] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [IncD_ID] UNIQUEIDENTIFIER,
    [IncomeSourceCd] CHAR(4),
    [IncomeAmt] DECIMAL(9,2),
    [DetermMethodCd] CHAR(4),
    [DetermPeriodCd] CHAR(4),
    [Notes] VARCHAR(512),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyDt] DATETIME,
    [ModifyStfpId] UNIQUEIDENTIFIER
);

CREATE TABLE [IncomeFamily] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [BFam_ID] UNIQUEIDENTIFIER,
    [Description] VARCHAR(40),
    [InsertStfpId] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [EconomicUnitNr] BIGINT,
    [TransferAvailDtTm] DATETIMEOFFSET,
    [TransferFirstUseDt] DATETIMEOFFSET,
    [TransferLastUseDt] DATETIMEOFFSET,
    [EffectiveDt] DATETIMEOFFSET,
    [EndDt] DATETIMEOFFSET,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME
);

CREATE TABLE [InfantBorn] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Preg_ID] UNIQUEIDENTIFIER,
    [InfantFullName] VARCHAR(100),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME
);

CREATE TABLE [InfantInterviewRisk] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [II_ID] UNIQUEIDENTIFIER,
    [PRC_ID] UNIQUEIDENTIFIER,
    [RiskCd] CHAR(4),
    [RiskList] VARCHAR(200),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME
);

CREATE TABLE [InterviewChild] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [BFActionCd] CHAR(4),
    [BFTermWeekNr] SMALLINT,
    [BFTermRsnCd] CHAR(4),
    [BFEverIn] BIT,
    [NutritionPracticesTextbox1] VARCHAR(500),
    [NutritionPracticesTextbox2] VARCHAR(500),
    [HealthMedicalTextbox1] VARCHAR(500),
    [MedicalConditionIn] BIT,
    [MomCurrentWeightLBS] SMALLINT,
    [MomHeightInches] TINYINT,
    [DadWeightLBS] SMALLINT,
    [DadHeightInches] TINYINT,
    [ShotRecordDiscussIn] BIT,
    [ShotRecordViewIn] BIT,
    [DtaPNr] TINYINT,
    [OralHealthTextbox1] VARCHAR(500),
    [LifeStyleTextbox1] VARCHAR(500),
    [TVHourNr] TINYINT,
    [HouseholdSmokeIn] BIT,
    [SocialEnvironmentTextbox1] VARCHAR(500),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [RecordedDt] DATETIMEOFFSET,
    [DentistIn] BIT,
    [HealthCareProviderIn] BIT,
    [HealthCareProvider] VARCHAR(65),
    [OtherIntroducedWeekNr] SMALLINT,
    [OtherIntroducedRegWeekNr] SMALLINT,
    [FormulaIntroducedWeekNr] SMALLINT,
    [NoHCPIn] BIT,
    [FromBF] BIT,
    [BreastMilkOtherCd] VARCHAR(8000),
    [BreastMilkOtherIn] BIT,
    [VitaminsIn] BIT,
    [OtherFoodIntroducedWeekNr] TINYINT,
    [FormulaAmountCd] VARCHAR(8000),
    [FormulaIntroducedRegWeekNr] TINYINT
);

CREATE TABLE [InterviewInfant] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [NutritionPracticesTextbox2] VARCHAR(500),
    [BFActionCd] CHAR(4),
    [BFTermWeekNr] SMALLINT,
    [BFTermRsnCd] CHAR(4),
    [BFEverIn] BIT,
    [NutritionPracticesTextbox1] VARCHAR(500),
    [HealthMedicalTextbox1] VARCHAR(500),
    [MedicalConditionIn] BIT,
    [MomPrePregWeightLBS] SMALLINT,
    [MomCurrentWeightLBS] SMALLINT,
    [MomHeightInches] TINYINT,
    [DadWeightLBS] SMALLINT,
    [DadHeightInches] TINYINT,
    [ShotRecordDiscussIn] BIT,
    [ShotRecordViewIn] BIT,
    [DtaPNr] TINYINT,
    [OralHealthTextbox1] VARCHAR(500),
    [LifeStyleTextbox1] VARCHAR(500),
    [HouseholdSmokeIn] BIT,
    [MomOnWICIn] BIT,
    [MomEligibleWICIn] BIT,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [RecordedDt] DATETIMEOFFSET,
    [BreastMilkOtherCd] CHAR(4),
    [FormulaAmountCd] CHAR(4),
    [HealthCareProviderIn] BIT,
    [HealthCareProvider] VARCHAR(65),
    [LifeStyleTextBox2] VARCHAR(500),
    [NoHCPIn] BIT,
    [FromBF] BIT,
    [BreastMilkOtherIn] BIT,
    [VitaminsIn] BIT,
    [OtherIntroducedWeekNr] SMALLINT,
    [FormulaIntroducedWeekNr] SMALLINT,
    [OtherIntroducedRegWeekNr] SMALLINT,
    [FormulaIntroducedRegWeekNr] SMALLINT,
    [OtherFoodIntroducedWeekNr] SMALLINT,
    [NutritionPracticesTextbox3] VARCHAR(8000),
    [NutritionPracticesTextbox4] VARCHAR(8000)
);

CREATE TABLE [InterviewPPBF] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [BFSupportTextbox1] VARCHAR(500),
    [BFSupportTextbox2] VARCHAR(500),
    [BFSupportTextbox3] VARCHAR(500),
    [WorkIn] BIT,
    [BFSupportTextbox4] VARCHAR(500),
    [HealthMedicalTextbox1] VARCHAR(500),
    [BFPCInterestIn] BIT,
    [HealthMedicalTextbox2] VARCHAR(500),
    [MedicalConditionIn] BIT,
    [FirstPregnancyIn] BIT,
    [PreviousPregnancyNr] TINYINT,
    [PreviousLiveBirthNr] TINYINT,
    [Pregnancy20WeekNr] TINYINT,
    [ComplicationsIn] BIT,
    [HealthMedicalTextbox3] VARCHAR(500),
    [NutritionPracticesTextbox1] VARCHAR(500),
    [NutritionPracticesTextbox2] VARCHAR(500),
    [NutritionPracticesTextbox3] VARCHAR(500),
    [NutritionPracticesTextbox4] VARCHAR(500),
    [TobaccoUseIn] BIT,
    [CigarettesPerDayBeforeNr] TINYINT,
    [CigarettesPerDayDuringNr] TINYINT,
    [CigarettesPerDayNowNr] TINYINT,
    [HouseholdSmokeIn] BIT,
    [DrinksPerWeekBeforeNr] TINYINT,
    [DrinksPerWeekDuringNr] TINYINT,
    [DrinkingNowIn] BIT,
    [DrinksPerWeekNowNr] TINYINT,
    [LifeStyleTextbox1] VARCHAR(500),
    [SocialEnvironmentTextbox1] VARCHAR(500),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [ParticipantTypeCd] VARCHAR(4),
    [RecordedDt] DATETIMEOFFSET,
    [HealthCareProviderIn] BIT,
    [HealthCareProvider] VARCHAR(65),
    [NoHCPIn] BIT,
    [DrinksPerDayNowNr] TINYINT,
    [BingeDrinkingIn] BIT
);

CREATE TABLE [InterviewPregnant] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [HealthMedicalTextbox1] VARCHAR(500),
    [FirstPregnancyIn] BIT,
    [PreviousPregnancyNr] TINYINT,
    [PreviousLiveBirthNr] TINYINT,
    [Pregnancy20WeekNr] TINYINT,
    [LastPregnancyEndDt] DATETIMEOFFSET,
    [PregnancyFeelingCd] CHAR(4),
    [FeelingNoAnswerCd] CHAR(4),
    [PrenatalCareBeganIn] BIT,
    [CareAfter13WeekIn] BIT,
    [MedicalConditionIn] BIT,
    [HealthMedicalTextbox2] VARCHAR(500),
    [NutritionPracticesTextbox1] VARCHAR(500),
    [VitaminBeforeCd] CHAR(4),
    [VitaminNowCd] CHAR(4),
    [HerbNowCd] CHAR(4),
    [NutritionPracticesTextbox2] VARCHAR(500),
    [CigarettesPerDayBeforeNr] TINYINT,
    [CigarettesPerDayNowNr] TINYINT,
    [TobaccoUseIn] BIT,
    [HouseholdSmokeIn] BIT,
    [DrinksPerWeekBeforeNr] TINYINT,
    [DrinkingNowIn] BIT,
    [DrinksPerWeekNowNr] TINYINT,
    [LifeStyleTextbox1] VARCHAR(500),
    [BFPreparationTextbox1] VARCHAR(500),
    [BFInterestIn] BIT,
    [BFPreviousIn] BIT,
    [BFMonthNr] TINYINT,
    [BFTermReasonCd] CHAR(4),
    [BFPreparationTextbox2] VARCHAR(500),
    [BFPCInterestIn] BIT,
    [SocialEnvironmentTextbox1] VARCHAR(500),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [ExclusiveBFIn] BIT,
    [RecordedDt] DATETIMEOFFSET,
    [HealthCareProviderIn] BIT,
    [HealthCareProvider] VARCHAR(65),
    [NoHCPIn] BIT,
    [BFPreparationTextbox3] VARCHAR(500)
);

CREATE TABLE [MedicalDocumentation] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [DocumentationIDNr] TINYINT,
    [PRx_ID] UNIQUEIDENTIFIER,
    [ReligiousNeedIn] BIT,
    [MedicalDocumentationIn] BIT,
    [MedicalDiagCd] CHAR(4),
    [MedicalDetail] VARCHAR(30),
    [ApprovedByNm] VARCHAR(50),
    [PrescribingAuthNm] VARCHAR(50),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [EffectiveDt] DATETIMEOFFSET,
    [SpclForRenewDt] DATETIMEOFFSET
);

CREATE TABLE [MFIGrouping] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [FI_ID] UNIQUEIDENTIFIER,
    [MRx_ID] UNIQUEIDENTIFIER,
    [GroupID] UNIQUEIDENTIFIER,
    [SequenceNR] TINYINT,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME
);

CREATE TABLE [MotorVoter] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [BFam_ID] UNIQUEIDENTIFIER,
    [RegisteredIn] BIT,
    [FormCompletedIn] BIT,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [RecordedDt] DATETIMEOFFSET
);

CREATE TABLE [NonSerializedInventoryCategory] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [DisplaySeqNr] INT
);

CREATE TABLE [NonSerializedInventoryType] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [NSIC_ID] UNIQUEIDENTIFIER,
    [DisplaySeqNr] INT
);

CREATE TABLE [Participant] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [FMem_ID] UNIQUEIDENTIFIER,
    [SexCd] CHAR(4),
    [HispanicIn] BIT,
    [FosterChildIn] BIT,
    [FIIssuanceCd] CHAR(4),
    [FMEligibleIn] BIT,
    [MomPart_ID] UNIQUEIDENTIFIER,
    [MomFullName] VARCHAR(100),
    [MiscarriageIn] BIT,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [ChildCertificationIn] BIT,
    [FosterChildDt] DATETIMEOFFSET,
    [FosterChildChangeDt] DATETIMEOFFSET,
    [ChildCertificationDt] DATETIMEOFFSET,
    [ExpectedBirthDt] DATETIMEOFFSET,
    [OtherGender] VARCHAR(100),
    [OrientationCd] CHAR(4),
    [OtherOrientation] VARCHAR(100),
    [MENAIn] BIT
);

CREATE TABLE [ParticipantBenefitRestriction] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [NoFoodIn] BIT,
    [Comment] VARCHAR(800),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME
);

CREATE TABLE [ParticipantCarePlan] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [SSystemSupplied] VARCHAR(MAX),
    [SUserSupplied] VARCHAR(MAX),
    [OSystemSupplied] VARCHAR(MAX),
    [OUserSupplied] VARCHAR(MAX),
    [ASystemSupplied] VARCHAR(MAX),
    [AUserSupplied] VARCHAR(MAX),
    [PUserSupplied] VARCHAR(MAX),
    [CounselingPoint] VARCHAR(MAX),
    [Pamphlet] VARCHAR(MAX),
    [Referral] VARCHAR(MAX),
    [Goal1] VARCHAR(85),
    [Goal2] VARCHAR(85),
    [Goal3] VARCHAR(85),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [RecordedDt] DATETIMEOFFSET,
    [CEUserSupplied] VARCHAR(MAX)
);

CREATE TABLE [ParticipantCounselingPoint] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [CNE_ID] UNIQUEIDENTIFIER,
    [NECP_ID] UNIQUEIDENTIFIER,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME
);

CREATE TABLE [ParticipantEBTIssuance] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Cln_ID] UNIQUEIDENTIFIER,
    [SFI_ID] UNIQUEIDENTIFIER,
    [Part_ID] UNIQUEIDENTIFIER,
    [PRx_ID] UNIQUEIDENTIFIER,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ProrationCd] CHAR(4),
    [CreateDt] DATETIMEOFFSET,
    [FirstUseDt] DATETIMEOFFSET,
    [LastUseDt] DATETIMEOFFSET,
    [EBTIssueTypeCd] CHAR(4)
);

CREATE TABLE [ParticipantEBTIssueFood] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [PEBTI_ID] UNIQUEIDENTIFIER,
    [Quantity] DECIMAL(5,2),
    [PCon_ID] UNIQUEIDENTIFIER,
    [FirstUseDt] DATETIMEOFFSET,
    [LastUseDt] DATETIMEOFFSET,
    [DirectShipIn] BIT,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME
);

CREATE TABLE [ParticipantHearing] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [Description] VARCHAR(500),
    [HearingTypeCd] CHAR(4),
    [OutcomeTypeCd] VARCHAR(4),
    [OutcomeDescription] VARCHAR(MAX),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [AppealDt] DATETIMEOFFSET,
    [HearingDt] DATETIMEOFFSET,
    [ClosedDt] DATETIMEOFFSET,
    [OutcomeDt] DATETIMEOFFSET
);

CREATE TABLE [ParticipantIdentity] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [ProofOfIdentityCd] CHAR(4),
    [AffiidavitReasonCd] CHAR(4),
    [PhysicallySeenCd] CHAR(4),
    [MedicalReasonCd] CHAR(4),
    [SI_ID] UNIQUEIDENTIFIER,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [ConfirmationDt] DATETIMEOFFSET,
    [UseHIECd] CHAR(4),
    [RecordedDt] DATETIMEOFFSET,
    [PhysicalySeenCd] CHAR(4)
);

CREATE TABLE [ParticipantIncFamily] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [IncF_ID] UNIQUEIDENTIFIER,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME
);

CREATE TABLE [ParticipantPamphlet] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [CNE_ID] UNIQUEIDENTIFIER,
    [NEP_ID] UNIQUEIDENTIFIER,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME
);

CREATE TABLE [ParticipantProgram] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [PI_ID] UNIQUEIDENTIFIER,
    [Prog_ID] UNIQUEIDENTIFIER,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME
);

CREATE TABLE [ParticipantRace] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [RaceCd] CHAR(4),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME
);

CREATE TABLE [ParticipantReferral] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [Org_ID] UNIQUEIDENTIFIER,
    [FollowupCd] CHAR(4),
    [TypeCd] CHAR(4),
    [SI_ID] UNIQUEIDENTIFIER,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [RecordedDt] DATETIMEOFFSET
);

CREATE TABLE [ParticipantResponse] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [PSur_ID] UNIQUEIDENTIFIER,
    [Ans_ID] UNIQUEIDENTIFIER,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME
);

CREATE TABLE [ParticipantRetrieval] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [EBTCardNr] DECIMAL(20,0),
    [FFFamilyID] INT,
    [FFClinicID] INT,
    [FFLocalAgencyID] SMALLINT,
    [PGFullName] VARCHAR(100),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [EndDt] DATETIMEOFFSET
);

CREATE TABLE [ParticipantRX] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [SRx_ID] UNIQUEIDENTIFIER,
    [Name] VARCHAR(75),
    [PPro_ID] UNIQUEIDENTIFIER,
    [SpecialDietIn] BIT,
    [VerifiedIn] BIT,
    [DuplicateIn] BIT,
    [EditableIn] BIT,
    [LockUseofPkgIn] BIT,
    [Comment] VARCHAR(MAX),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [SRx1_ID] UNIQUEIDENTIFIER,
    [SRX2_ID] UNIQUEIDENTIFIER,
    [SelfReportingIn] BIT,
    [SelfReportingDetail] VARCHAR(70),
    [TailoredStfpID] UNIQUEIDENTIFIER,
    [EffectiveEndDt] DATETIMEOFFSET,
    [EffectiveBegDt] DATETIMEOFFSET,
    [TailoredDt] DATETIMEOFFSET,
    [CreateDt] DATETIME,
    [CreateStfpId] UNIQUEIDENTIFIER,
    [UpdateDt] DATETIME,
    [UpdateStfpId] UNIQUEIDENTIFIER
);

CREATE TABLE [ParticipantRxProdContainer] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [PRx_ID] UNIQUEIDENTIFIER,
    [PCon_ID] UNIQUEIDENTIFIER,
    [MedDoc_ID] UNIQUEIDENTIFIER,
    [OddEvenCd] CHAR(4),
    [DirectShipIn] BIT,
    [ContainerDuplicationNr] BIGINT,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME
);

CREATE TABLE [ParticipantSanction] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [SanctionTypeCd] CHAR(4),
    [ClaimRequestedIn] BIT,
    [SI_ID] UNIQUEIDENTIFIER,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [StartDt] DATETIMEOFFSET,
    [EndDt] DATETIMEOFFSET
);

CREATE TABLE [ParticipantStatus] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [App_ID] UNIQUEIDENTIFIER,
    [WICStatusCd] CHAR(4),
    [ChangeReasonCd] CHAR(4),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [RecordedDt] DATETIMEOFFSET
);

CREATE TABLE [ParticipantSurvey] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Sur_ID] UNIQUEIDENTIFIER,
    [Part_ID] UNIQUEIDENTIFIER,
    [DeclinedIn] BIT,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [CollectedDt] DATETIMEOFFSET
);

CREATE TABLE [ParticipantType] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [ParticipantTypeCD] CHAR(4),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [RecordedDt] DATETIMEOFFSET
);

CREATE TABLE [ParticipantViolation] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [ViolationTypeCd] CHAR(4),
    [Details] VARCHAR(75),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [SI_ID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [ViolationDt] DATETIMEOFFSET
);

CREATE TABLE [ParticipantWaitlist] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [ExpectedPriorityNr] TINYINT,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [EffectiveDt] DATETIMEOFFSET
);

CREATE TABLE [PPBFInterviewRisk] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [IPPBF_ID] UNIQUEIDENTIFIER,
    [PRC_ID] UNIQUEIDENTIFIER,
    [RiskCd] CHAR(4),
    [RiskList] VARCHAR(200),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME
);

CREATE TABLE [Pregnancy] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [PrepregnancyWtLB] DECIMAL(7,4),
    [WeightGain] DECIMAL(7,4),
    [MultifetalIn] BIT,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [NoLiveBirthIn] BIT,
    [EffectiveDt] DATETIMEOFFSET,
    [LastMenstrualPeriod] DATETIMEOFFSET,
    [ExpectedDeliveryDt] DATETIMEOFFSET,
    [ActualDeliveryDt] DATETIMEOFFSET,
    [BFPCNextContactDt] DATETIMEOFFSET,
    [BFPCExitDt] DATETIMEOFFSET,
    [ExpectedBabyNr] TINYINT,
    [ActualBabyNr] TINYINT
);

CREATE TABLE [PregnantInterviewRisk] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [IP_ID] UNIQUEIDENTIFIER,
    [PRC_ID] UNIQUEIDENTIFIER,
    [RiskCd] CHAR(4),
    [RiskList] VARCHAR(200),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME
);

CREATE TABLE [ProxyEndorserApproval] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [FMem_ID] UNIQUEIDENTIFIER,
    [MemberTypeCd] CHAR(4),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [BeginDt] DATETIMEOFFSET,
    [EndDt] DATETIMEOFFSET
);

CREATE TABLE [Residency] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [BFam_ID] UNIQUEIDENTIFIER,
    [ProofOfAddressCd] CHAR(4),
    [AffidavitReasonCd] CHAR(4),
    [SI_ID] UNIQUEIDENTIFIER,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [RecordedDt] DATETIMEOFFSET
);

CREATE TABLE [ReturnedFormula] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Part_ID] UNIQUEIDENTIFIER,
    [PCon_ID] UNIQUEIDENTIFIER,
    [Quantity] SMALLINT,
    [Stfp_ID] UNIQUEIDENTIFIER,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ReturnDt] DATETIMEOFFSET,
    [FirstUseDt] DATETIMEOFFSET,
    [LastUseDt] DATETIMEOFFSET
);

CREATE TABLE [RiskDet] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [ParticipantRiskCd] CHAR(4),
    [ParticipantRiskPrtyNr] SMALLINT,
    [ManuallyEnteredIn] BIT,
    [RskH_ID] UNIQUEIDENTIFIER,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [CopiedFromPreviousIn] BIT
);

CREATE TABLE [RiskHeader] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [HighRiskIn] BIT,
    [Part_ID] UNIQUEIDENTIFIER,
    [MoreAssessmentIn] BIT,
    [HRResolvedIn] BIT,
    [HRResolvedStfpID] UNIQUEIDENTIFIER,
    [Cert_ID] UNIQUEIDENTIFIER,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [RecordedDt] DATETIMEOFFSET,
    [HRResolvedDt] DATETIMEOFFSET,
    [UpdateDt] DATETIME,
    [UpdateStfpID] UNIQUEIDENTIFIER
);

CREATE TABLE [ScannedDocument] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [BFam_ID] UNIQUEIDENTIFIER,
    [Description] VARCHAR(50),
    [DocumentImage] VARBINARY(MAX),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [ModifyDt] DATETIME,
    [ScannedDtTm] DATETIMEOFFSET,
    [Vend_ID] UNIQUEIDENTIFIER,
    [Part_ID] UNIQUEIDENTIFIER,
    [FileExtension] CHAR(4)
);

CREATE TABLE [SerializedInventoryItemHistory] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [SII_ID] UNIQUEIDENTIFIER,
    [Part_ID] UNIQUEIDENTIFIER,
    [Comment] VARCHAR(100),
    [TransactionTypeCd] CHAR(4),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME,
    [ModifyStfpID] UNIQUEIDENTIFIER,
    [DueDt] DATETIMEOFFSET,
    [ModifyDt] DATETIME,
    [RecordedDt] DATETIMEOFFSET
);

CREATE TABLE [SFIContents] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [PCon_ID] UNIQUEIDENTIFIER,
    [SFI_ID] UNIQUEIDENTIFIER,
    [ItemQt] DECIMAL(5,2),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME
);

CREATE TABLE [SignatureImage] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [BFam_ID] UNIQUEIDENTIFIER,
    [CapturedImage] VARBINARY(MAX),
    [CaptureDt] DATETIMEOFFSET,
    [SPP_ID] UNIQUEIDENTIFIER,
    [UserText] VARCHAR(500),
    [NoSignatureReasonCd] CHAR(4),
    [PersonType] VARCHAR(25),
    [FMem_ID] UNIQUEIDENTIFIER,
    [ProofofIdentityCd] CHAR(4),
    [InsertStfpId] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME
);

CREATE TABLE [SRxContents] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [SRx_ID] UNIQUEIDENTIFIER,
    [SFI_ID] UNIQUEIDENTIFIER,
    [FISeqNr] TINYINT,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME
);

CREATE TABLE [StateFI] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [ReportingFINr] INT DEFAULT (RANDOM() & 2147483647),
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME
);

CREATE TABLE [StateRx] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [InsertStfpID] UNIQUEIDENTIFIER,
    [InsertDt] DATETIME
);

CREATE TABLE [StatewideList] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [FFMemberID] INT,
    [FFFamilyID] INT,
    [FFClinicID] INT,
    [FirstName] VARCHAR(30),
    [MiddleName] VARCHAR(30),
    [LastName] VARCHAR(30),
    [LastNameSuffix] VARCHAR(4),
    [ParticipantTypeCd] VARCHAR(4),
    [WICStatusCd] VARCHAR(4),
    [SexCd] VARCHAR(4),
    [ApplicationTypeCd] VARCHAR(4),
    [ZipCode] VARCHAR(5),
    [HomePhoneAreaCd] VARCHAR(3),
    [HomePhoneNr] VARCHAR(7),
    [FIIssuanceCd] VARCHAR(4),
    [PGFirstName] VARCHAR(30),
    [PGMiddleName] VARCHAR(30),
    [PGLastName] VARCHAR(30),
    [PGLastNameSuffix] VARCHAR(4),
    [PGFFMemberID] INT,
    [FFLocalAgencyID] SMALLINT,
    [EBTCardNr] DECIMAL(20,0),
    [InsertDt] DATETIME,
    [RecordedDt] DATETIMEOFFSET,
    [FirstUseDt] DATETIMEOFFSET,
    [LastUseDt] DATETIMEOFFSET,
    [CertificationEndDt] DATETIMEOFFSET,
    [CategoricalEligibilityEndDt] DATETIMEOFFSET,
    [BirthDt] DATETIMEOFFSET
);

CREATE TABLE [Vendor] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [FFVendorID] INT,
    [StoreName] VARCHAR(50)
);

-- Schema additions: the reference tables and columns that the search procedures read
-- (agency and clinic numbers, counselor names, farmers' market seasons).
ALTER TABLE [Clinic] ADD [FFClinicID] INT;
ALTER TABLE [Clinic] ADD [LA_ID] UNIQUEIDENTIFIER;

CREATE TABLE [LocalAgency] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [FFLocalAgencyID] SMALLINT
);

CREATE TABLE [StaffPerson] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [FirstName] VARCHAR(30),
    [LastName] VARCHAR(30)
);

CREATE TABLE [FMGrowingSeason] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [Year] VARCHAR(4)
);

-- Tables that only stored procedures read (usp_GetIssuedFoodItems,
-- usp_WIC_Select_ProductContainer), shaped by the columns their adapters map.
CREATE TABLE [ProductContainer] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [FoodCategoryID] UNIQUEIDENTIFIER,
    [FIDc] VARCHAR(100),
    [UOMCd] CHAR(4),
    [ContainerSizeCd] CHAR(4),
    [DirectShipCandidateIn] BIT,
    [OPCon_ID] UNIQUEIDENTIFIER
);

CREATE TABLE [FoodCategory] (
    [ID] UNIQUEIDENTIFIER PRIMARY KEY,
    [CategoryNr] TINYINT,
    [CategoryName] VARCHAR(50),
    [SubcategoryNr] SMALLINT,
    [SubCategoryName] VARCHAR(50)
);
