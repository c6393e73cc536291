CREATE TABLE [Scheme12].[ClaimRawData] (
    id int,
    Practice nvarchar(13),
    tLineAmt decimal(18,2),
    MM int,
    YY int,
    Qtr int,
    bErr smallint
)
GO
CREATE TABLE [Scheme12].[TariffSummary] (
    tTariffCode nvarchar(8),
    [Claimed Amt] decimal(18,2),
    [Network Tariff] char(1),
    MM int,
    YY int,
    Qtr int
)
GO
CREATE TABLE [Scheme12].[Claim Summary] (
    Practice nvarchar(13),
    MM int,
    YY int,
    Qtr int,
    [Claim Amt] decimal(18,2),
    [Occurances] int,
    [Partial Rej Amount] decimal(18,2),
    [Tariff Error] decimal(18,2),
    [Clinical Error] decimal(18,2),
    [NonNetwork Error] decimal(18,2)
)
GO
CREATE TABLE [Scheme12].[NotesRawData] (
    id int,
    DD int,
    MM int,
    YY int,
    Qtr int,
    Category nvarchar(50)
)
GO
CREATE TABLE [Scheme12].[NotesCount] (
    MM int,
    YY int,
    Qtr int,
    xCount int
)
GO
CREATE TABLE [WH].[SavingsReport] (
    YY nvarchar(30),
    Qtr nvarchar(30),
    MM nvarchar(30),
    tSchemeName nvarchar(50) NOT NULL,
    tOptionGroup nvarchar(50),
    tStatus nvarchar(10),
    Tot_FenriTroClaimedAmt decimal(18,2),
    Ret_AmtClaimed decimal(18,2),
    Ret_AmtAccepted decimal(18,2),
    Ret_AmtSupplier decimal(18,2),
    Ret_AmtMember decimal(18,2),
    Ret_AmtMemberBenefit decimal(18,2),
    Ret_AmtMemberSavings decimal(18,2),
    Ret_AmtMemberLiability decimal(18,2),
    Ret_AmtExGratian decimal(18,2),
    Ret_AmtHealthSaver decimal(18,2),
    Rejections_FenritroClaimedAmt decimal(18,2),
    Rejections_RetAcceptedAmt decimal(18,2),
    NoOfClaimHeaders int,
    NoOfClaimDetail int,
    DentalType nvarchar(11) NOT NULL
)
GO
CREATE TABLE [WH].[PracticeTypeProvince] (
    ProvinceName nvarchar(50),
    PracticeTypeDescription nvarchar(50),
    AllRegPractices int,
    NoOfDistinctPractices int,
    RetAmtClaimed decimal(18,2),
    YY int,
    Qtr int
)
GO
CREATE TABLE [WH].[stats_Tariffs] (
    TxtGroup nvarchar(50),
    TariffCode nvarchar(8),
    txtDescription nvarchar(255),
    Instances int,
    RetAmtClaimed decimal(18,2),
    YY int,
    Qtr int
)
GO
CREATE TABLE [WH].[LstError] (
    ErrCode nvarchar(4),
    tValue nvarchar(75),
    RetAmtClaimed decimal(18,2),
    YY int,
    Qtr int
)
GO
CREATE TABLE [WH].[stats_Practice] (
    tPracNo nvarchar(13),
    [Practice Title] nvarchar(100),
    NoOfClaims int,
    Instances int,
    FenritroAmtSaved decimal(18,2),
    FenritroAmt decimal(18,2),
    Savingswithout585 decimal(18,2),
    YY int,
    Qtr int
)
GO
CREATE TABLE [WH].[NotesRawData] (
    id int,
    DD int,
    MM int,
    YY int,
    Qtr int,
    Category nvarchar(50)
)
GO
CREATE TABLE dbo.tblSchemeTable (
    id bigint NOT NULL PRIMARY KEY,
    tSchemeCode nvarchar(50),
    tSchemeName nvarchar(50),
    tOtionName nvarchar(50)
)
GO
CREATE TABLE dbo.tblClaimHeader (
    id bigint NOT NULL PRIMARY KEY,
    tBatchNo nvarchar(50),
    tClaimNo nvarchar(50),
    tMemberNo nvarchar(13),
    tPracticeNo nvarchar(13),
    tRefPracNo nvarchar(13),
    dServIn datetime,
    dServOut datetime,
    tRefNo nvarchar(50),
    nTotAmt decimal(18,2),
    nLineAmtTot decimal(18,2),
    tInBalance char(1),
    tLastUser nvarchar(50),
    dLastUpdate datetime,
    tPayInd char(1),
    tTariffStructure char(3),
    tPriceStructure char(3),
    tProvPlan nchar(4),
    tOption nvarchar(8),
    tStatus nchar(10),
    [tClaimRef#] nvarchar(15),
    ImportBatchDescriptor nvarchar(50),
    FK_SchemeID bigint
)
GO
CREATE TABLE dbo.tblClaimDetail (
    id bigint NOT NULL PRIMARY KEY,
    FK_HeaderID bigint,
    nLineNo bigint,
    tDepNo smallint,
    tDepName nvarchar(50),
    dServIn datetime,
    dServOut datetime,
    tTariffCode nvarchar(8),
    nUnits decimal(18,2),
    tOperator char(5),
    tFlagModifier char(1),
    tModifier nvarchar(50),
    tFlagHosp char(1),
    tICDCode char(1),
    tICD nvarchar(50),
    TCPTCode char(1),
    tAuthCode nvarchar(15),
    tRefNo nvarchar(50),
    tToothNo nvarchar(4000),
    tLineAmt decimal(18,2),
    tLineAmt1 decimal(18,2),
    tLineAmt2 decimal(18,2),
    tFlagPMB char(1),
    tStatus nchar(10),
    tFlagMed char(1),
    tUser nvarchar(4000),
    dUpdateDate datetime,
    bErr smallint,
    ImportBatchDescriptor nvarchar(50),
    nLineAmt_Member decimal(18,2),
    nLineAmt_Benefit decimal(18,2),
    nDepAge smallint,
    dDepBirthdate datetime,
    tError_Clinical nvarchar(255)
)
GO
CREATE TABLE dbo.tblClaimErr (
    id bigint NOT NULL PRIMARY KEY,
    FK_ClaimHeaderID bigint NOT NULL,
    FK_CLaimDetailID bigint NOT NULL,
    FK_ErrorID bigint,
    tErrCode nchar(4),
    nCount bigint,
    tErrReason nvarchar(4000),
    tErrMsg nvarchar(50),
    dLogDate datetime,
    tLogUser nvarchar(50),
    tLogMachine nvarchar(50),
    tErrType nvarchar(2)
)
GO
CREATE TABLE dbo.tblGenClaimHeader (
    id bigint NOT NULL PRIMARY KEY,
    tBatchNo nvarchar(50),
    tClaimNo nvarchar(50),
    tMemberNo nvarchar(13),
    tPracticeNo nvarchar(13),
    tRefPracNo nvarchar(13),
    dServIn datetime,
    dServOut datetime,
    tRefNo nvarchar(50),
    nTotAmt decimal(18,2),
    nLineAmtTot decimal(18,2),
    tInBalance char(1),
    tLastUser nvarchar(50),
    dLastUpdate datetime,
    tPayInd char(1),
    tTariffStructure char(3),
    tPriceStructure char(3),
    tProvPlan nchar(4),
    tOption nvarchar(8),
    tStatus nchar(10),
    [tClaimRef#] nvarchar(15),
    ImportBatchDescriptor nvarchar(50),
    FK_SchemeID bigint
)
GO
CREATE TABLE dbo.tblGenClaimDetail (
    id bigint NOT NULL PRIMARY KEY,
    FK_HeaderID bigint,
    nLineNo bigint,
    tDepNo smallint,
    tDepName nvarchar(50),
    dServIn datetime,
    dServOut datetime,
    tTariffCode nvarchar(8),
    nUnits decimal(18,2),
    tOperator char(5),
    tFlagModifier char(1),
    tModifier nvarchar(50),
    tFlagHosp char(1),
    tICDCode char(1),
    tICD nvarchar(50),
    TCPTCode char(1),
    tAuthCode nvarchar(15),
    tRefNo nvarchar(50),
    tToothNo nvarchar(4000),
    tLineAmt decimal(18,2),
    tLineAmt1 decimal(18,2),
    tLineAmt2 decimal(18,2),
    tFlagPMB char(1),
    tStatus nchar(10),
    tFlagMed char(1),
    tUser nvarchar(4000),
    dUpdateDate datetime,
    bErr smallint,
    ImportBatchDescriptor nvarchar(50),
    nLineAmt_Member decimal(18,2),
    nLineAmt_Benefit decimal(18,2),
    nDepAge smallint,
    dDepBirthdate datetime,
    tError_Clinical nvarchar(255)
)
GO
CREATE TABLE dbo.tblGenClaimErr (
    id bigint NOT NULL PRIMARY KEY,
    FK_ClaimHeaderID bigint NOT NULL,
    FK_CLaimDetailID bigint NOT NULL,
    FK_ErrorID bigint,
    tErrCode nchar(4),
    nCount bigint,
    tErrReason nvarchar(4000),
    tErrMsg nvarchar(50),
    dLogDate datetime,
    tLogUser nvarchar(50),
    tLogMachine nvarchar(50),
    tErrType nvarchar(2)
)
GO
CREATE TABLE dbo.lstDistinctHCPPractice (
    nPracNo nvarchar(13),
    [Practice Title] nvarchar(100),
    Suburb nvarchar(50),
    PracType nvarchar(50)
)
GO
CREATE TABLE dbo.stats_ListClaimswithError (
    D_ID bigint,
    H_ID bigint
)
GO
CREATE TABLE dbo.stats_SavingsRepData (
    SchemeID bigint NOT NULL,
    tSchemeName nvarchar(50) NOT NULL,
    tOtionName nvarchar(50),
    ClaimYear int,
    Quarter nvarchar(10),
    clmd_Total decimal(18,2),
    clmd_MemberTotal decimal(18,2),
    clmd_BenefitTotal decimal(18,2),
    NumberOFclaims int,
    AveClaimVal decimal(18,2),
    BeneficieryAmt decimal(18,2),
    nLineAmt_Savings decimal(18,2)
)
GO
CREATE TABLE dbo.GenStats_SavingsRepData (
    SchemeID bigint NOT NULL,
    tSchemeName nvarchar(50) NOT NULL,
    tOtionName nvarchar(50),
    ClaimYear int,
    Quarter nvarchar(10),
    clmd_Total decimal(18,2),
    clmd_MemberTotal decimal(18,2),
    clmd_BenefitTotal decimal(18,2),
    NumberOFclaims int,
    AveClaimVal decimal(18,2),
    nLineAmt_Savings decimal(18,2),
    BenefitAmt decimal(18,2)
)
GO
CREATE TABLE dbo.GenStats_Top10HighestClaims (
    tBatchNo nvarchar(50),
    tClaimNo nvarchar(50),
    tMemberNo nvarchar(13),
    tPracticeNo nvarchar(13),
    tTitle nvarchar(50),
    tInitials nvarchar(50),
    tPracticeName nvarchar(100),
    tSurname nvarchar(50),
    fk_Values_Dicipline nvarchar(50),
    ClaimedAmount decimal(18,2),
    tDepNo smallint,
    tDepName nvarchar(50),
    dServIn datetime,
    tTariffCode nvarchar(8),
    nUnits decimal(18,2),
    tLineAmt decimal(18,2)
)
GO
CREATE TABLE dbo.lstHCPAddress (
    FirstLetter nvarchar(1),
    nGrpPracNo nvarchar(13),
    nPracNo nvarchar(13),
    nPartnerNo nvarchar(13),
    nSAMDONo nvarchar(13),
    NameOfPractice nvarchar(100),
    tTitle nvarchar(50),
    tInitials nvarchar(50),
    tPracticeName nvarchar(100),
    tSurname nvarchar(50),
    tLanguage nvarchar(50),
    tCountry nvarchar(50),
    tProvince nvarchar(50),
    fk_Values_Dicipline nvarchar(50),
    tPhAd1 nvarchar(50),
    tPhAd2 nvarchar(50),
    tPhAd3 nvarchar(50),
    tPhAd4 nvarchar(50),
    tPhPosCode nvarchar(10),
    tPosAd1 nvarchar(50),
    tPosAd2 nvarchar(50),
    tPosAd3 nvarchar(50),
    tPosAd4 nvarchar(50),
    tPosCode nvarchar(10),
    tTelNo nvarchar(20),
    tFaxNo nvarchar(20),
    tCelNo nvarchar(20),
    tEmail nvarchar(100),
    tTradingName nvarchar(100),
    tPhyCountry nvarchar(50),
    tPhyProvince nvarchar(50)
)
GO
CREATE TABLE dbo.lstDateFileCreated (
    tBatchNo nvarchar(50),
    tBatchUse nvarchar(50),
    dBatchReceive datetime,
    tFileName nvarchar(255),
    DateFileCreated datetime,
    txtBatchNo nvarchar(50),
    tStatus nvarchar(10),
    tLogDate datetime,
    tLogUser nvarchar(50),
    NoOfClaims int,
    txtFileName nvarchar(255),
    tBatchType nvarchar(50)
)
GO
CREATE TABLE dbo.lstPR_AlData (
    tPracticeNo nvarchar(13),
    tTreatingPracNo nvarchar(13),
    id bigint NOT NULL,
    dServIn datetime,
    tTariffCode nvarchar(8),
    nUnits decimal(18,2),
    tLineAmt decimal(18,2),
    tErrCode nvarchar(4),
    tDepNo smallint,
    dDepBirthdate datetime,
    tMemberNo nvarchar(13),
    nDepAge smallint,
    tToothNo nvarchar(50),
    tICDCode nvarchar(50),
    nLineAmt_Member decimal(18,2),
    nLineAmt_Benefit decimal(18,2),
    tSchemeCode nvarchar(50),
    tSchemeName nvarchar(50),
    tOtionName nvarchar(50),
    tValue nvarchar(75),
    tICD nvarchar(50),
    tGrpPracNo nvarchar(13)
)
GO
CREATE TABLE dbo.lstPR_AllErrors (
    tPracticeNo nvarchar(13),
    Expr1 nvarchar(13),
    tTreatingPracNo nvarchar(13),
    NoOfInstances int,
    dServIn datetime,
    tErrCode nvarchar(3),
    Value decimal(18,2),
    tValue nvarchar(75),
    tErrReason nvarchar(4000),
    tErrMsg nvarchar(50)
)
GO
CREATE TABLE dbo.lstPR_Tariff_0 (
    tPracticeNo nvarchar(13),
    tTreatingPracNo nvarchar(13),
    dServIn datetime,
    tTariffCode nvarchar(8),
    Des nvarchar(50),
    Expr1 int
)
GO
CREATE TABLE dbo.lstErrors (
    tBatchNo nvarchar(50),
    tClaimNo nvarchar(50),
    dServIn datetime,
    tToothNo nvarchar(50),
    tTariffCode nvarchar(8),
    tErrCode nchar(4),
    tErrReason nvarchar(4000),
    tErrMsg nvarchar(50),
    dLogDate datetime,
    tLogUser nvarchar(50),
    nLineNo bigint,
    tDepNo smallint,
    tDepName nvarchar(50),
    nUnits decimal(18,2),
    tMemberNo nvarchar(13),
    bErr smallint,
    tLineAmt decimal(18,2),
    nLineAmt_Member decimal(18,2),
    nLineAmt_Benefit decimal(18,2),
    FK_SchemeID bigint,
    tOption nvarchar(8),
    tSchemeName nvarchar(50),
    tOtionName nvarchar(50),
    HeaderID bigint NOT NULL,
    DetailsID bigint NOT NULL
)
GO
CREATE TABLE dbo.Stats_ClaimsPerMonth (
    tSchemeCode nvarchar(50),
    ClaimYear int,
    ClaimMonth int,
    NoOfClaims int,
    ValueClaimed decimal(18,2)
)
GO
CREATE TABLE dbo.GenStats_ClaimsPerMonth (
    tSchemeCode nvarchar(50),
    ClaimYear int,
    ClaimMonth int,
    NoOfClaims int,
    ValueClaimed decimal(18,2)
)
GO
CREATE TABLE dbo.GenStats_ValuePerTariff (
    tSchemeName nvarchar(50),
    ClaimYear int,
    tTariffCode nvarchar(8),
    ValueClaimed decimal(18,2)
)
GO
CREATE PROCEDURE dbo.GetMainTop10ByDependant @StartDate date, @EndDate date, @tSchemeCode int AS
SELECT TOP 10 dbo.tblSchemeTable.tSchemeName, dbo.tblClaimHeader.tPracticeNo AS PracticeNo, dbo.lstDistinctHCPPractice.[Practice Title] AS PracticeName,
       COUNT(DISTINCT CAST(dbo.tblClaimHeader.tMemberNo AS varchar) + '/' + CAST(dbo.tblClaimDetail.tDepNo AS varchar)) AS NoOfDependants,
       dbo.lstDistinctHCPPractice.[Practice Title] AS PracticeTitle, dbo.lstDistinctHCPPractice.Suburb
FROM dbo.tblClaimHeader INNER JOIN
       dbo.tblClaimDetail ON dbo.tblClaimHeader.id = dbo.tblClaimDetail.FK_HeaderID INNER JOIN
       dbo.tblSchemeTable ON dbo.tblClaimHeader.FK_SchemeID = dbo.tblSchemeTable.id LEFT OUTER JOIN
       dbo.lstDistinctHCPPractice ON dbo.tblClaimHeader.tPracticeNo = dbo.lstDistinctHCPPractice.nPracNo
WHERE (dbo.tblClaimDetail.dServIn >= CONVERT(DATETIME, @StartDate, 102)) AND (dbo.tblClaimDetail.dServIn <= CONVERT(DATETIME, @EndDate, 102)) AND (dbo.tblSchemeTable.tSchemeCode = CAST(@tSchemeCode AS varchar))
GROUP BY dbo.tblSchemeTable.tSchemeName, dbo.tblClaimHeader.tPracticeNo, dbo.lstDistinctHCPPractice.[Practice Title], dbo.lstDistinctHCPPractice.Suburb
ORDER BY NoOfDependants DESC
GO
CREATE PROCEDURE dbo.GetTop10ByDependant @StartDate date, @EndDate date AS
SELECT TOP 10 dbo.tblGenClaimHeader.tPracticeNo AS PracticeNo, dbo.lstDistinctHCPPractice.[Practice Title] AS Practice_Name,
       COUNT(DISTINCT CAST(dbo.tblGenClaimHeader.tMemberNo AS varchar) + '/' + CAST(dbo.tblGenClaimDetail.tDepNo AS varchar)) AS NoOfDependants,
       dbo.lstDistinctHCPPractice.[Practice Title] AS Practice_Title, dbo.tblSchemeTable.tSchemeName,
       dbo.lstDistinctHCPPractice.[Practice Title] AS PracticeTitle, dbo.lstDistinctHCPPractice.[Practice Title] AS PracticeName
FROM dbo.tblGenClaimHeader INNER JOIN
       dbo.tblGenClaimDetail ON dbo.tblGenClaimHeader.id = dbo.tblGenClaimDetail.FK_HeaderID LEFT OUTER JOIN
       dbo.tblSchemeTable ON dbo.tblGenClaimHeader.FK_SchemeID = dbo.tblSchemeTable.id LEFT OUTER JOIN
       dbo.lstDistinctHCPPractice ON dbo.tblGenClaimHeader.tPracticeNo = dbo.lstDistinctHCPPractice.nPracNo
WHERE (dbo.tblGenClaimHeader.dServIn >= CONVERT(DATETIME, @StartDate, 102)) AND (dbo.tblGenClaimHeader.dServIn <= CONVERT(DATETIME, @EndDate, 102))
GROUP BY dbo.tblGenClaimHeader.tPracticeNo, dbo.lstDistinctHCPPractice.[Practice Title], dbo.tblSchemeTable.tSchemeName
ORDER BY NoOfDependants DESC
GO
CREATE PROCEDURE dbo.GetTop10HighestClaims @StartDate datetime, @EndDate datetime, @tSchemeCode nvarchar(50) AS
SELECT dbo.tblClaimHeader.tBatchNo, dbo.tblClaimHeader.tClaimNo, dbo.tblClaimHeader.tMemberNo, dbo.tblClaimHeader.tPracticeNo,
       dbo.lstHCPAddress.tTitle, dbo.lstHCPAddress.tInitials, dbo.lstHCPAddress.tPracticeName, dbo.lstHCPAddress.tSurname, dbo.lstHCPAddress.fk_Values_Dicipline,
       Top10.ClaimedAmount, dbo.tblClaimDetail.tDepNo, dbo.tblClaimDetail.tDepName, dbo.tblClaimDetail.dServIn, dbo.tblClaimDetail.tTariffCode,
       dbo.tblClaimDetail.nUnits, dbo.tblClaimDetail.tLineAmt
FROM (SELECT TOP 10 dbo.tblClaimHeader.id, SUM(dbo.tblClaimDetail.tLineAmt) AS ClaimedAmount
      FROM dbo.tblClaimHeader INNER JOIN
           dbo.tblClaimDetail ON dbo.tblClaimHeader.id = dbo.tblClaimDetail.FK_HeaderID INNER JOIN
           dbo.tblSchemeTable ON dbo.tblClaimHeader.FK_SchemeID = dbo.tblSchemeTable.id
      WHERE (dbo.tblClaimDetail.dServIn >= @StartDate) AND (dbo.tblClaimDetail.dServIn <= @EndDate) AND (dbo.tblSchemeTable.tSchemeCode = @tSchemeCode)
      GROUP BY dbo.tblClaimHeader.id
      ORDER BY ClaimedAmount DESC) AS Top10 INNER JOIN
       dbo.tblClaimHeader ON Top10.id = dbo.tblClaimHeader.id INNER JOIN
       dbo.tblClaimDetail ON dbo.tblClaimHeader.id = dbo.tblClaimDetail.FK_HeaderID LEFT OUTER JOIN
       dbo.lstHCPAddress ON dbo.tblClaimHeader.tPracticeNo = dbo.lstHCPAddress.nPracNo
WHERE (dbo.tblClaimDetail.dServIn >= @StartDate) AND (dbo.tblClaimDetail.dServIn <= @EndDate)
ORDER BY Top10.ClaimedAmount DESC, dbo.tblClaimHeader.id, dbo.tblClaimDetail.nLineNo
GO
CREATE PROCEDURE dbo.GetGenTop10HighestClaims @StartDate datetime, @EndDate datetime AS
SELECT dbo.tblGenClaimHeader.tBatchNo, dbo.tblGenClaimHeader.tClaimNo, dbo.tblGenClaimHeader.tMemberNo, dbo.tblGenClaimHeader.tPracticeNo,
       dbo.lstHCPAddress.tTitle, dbo.lstHCPAddress.tInitials, dbo.lstHCPAddress.tPracticeName, dbo.lstHCPAddress.tSurname, dbo.lstHCPAddress.fk_Values_Dicipline,
       Top10.ClaimedAmount, dbo.tblGenClaimDetail.tDepNo, dbo.tblGenClaimDetail.tDepName, dbo.tblGenClaimDetail.dServIn, dbo.tblGenClaimDetail.tTariffCode,
       dbo.tblGenClaimDetail.nUnits, dbo.tblGenClaimDetail.tLineAmt
FROM (SELECT TOP 10 dbo.tblGenClaimHeader.id, SUM(dbo.tblGenClaimDetail.tLineAmt) AS ClaimedAmount
      FROM dbo.tblGenClaimHeader INNER JOIN
           dbo.tblGenClaimDetail ON dbo.tblGenClaimHeader.id = dbo.tblGenClaimDetail.FK_HeaderID
      WHERE (dbo.tblGenClaimHeader.dServIn >= CONVERT(DATETIME, @StartDate, 102)) AND (dbo.tblGenClaimHeader.dServIn <= CONVERT(DATETIME, @EndDate, 102))
      GROUP BY dbo.tblGenClaimHeader.id
      ORDER BY ClaimedAmount DESC) AS Top10 INNER JOIN
       dbo.tblGenClaimHeader ON Top10.id = dbo.tblGenClaimHeader.id INNER JOIN
       dbo.tblGenClaimDetail ON dbo.tblGenClaimHeader.id = dbo.tblGenClaimDetail.FK_HeaderID LEFT OUTER JOIN
       dbo.lstHCPAddress ON dbo.tblGenClaimHeader.tPracticeNo = dbo.lstHCPAddress.nPracNo
ORDER BY Top10.ClaimedAmount DESC, dbo.tblGenClaimHeader.id, dbo.tblGenClaimDetail.nLineNo
GO
