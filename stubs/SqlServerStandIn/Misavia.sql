-- Misavia (Blue Chip) database of the SQL Server stand-in (development and tests only): the
-- tables PelleTec reads, with the SQL Server column types of myMisaviaDataSet; SQLite runs this DDL.
-- Identity keys are INTEGER PRIMARY KEY AUTOINCREMENT.

CREATE TABLE [BCPeDocument] (
  [DocumentID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Title] nvarchar(32) NOT NULL,
  [UserID] int NOT NULL,
  [PatientID] int NOT NULL,
  [AccountID] int NOT NULL,
  [ReferralID] int NOT NULL,
  [DocumentTemplateID] int NOT NULL,
  [CreateDate] int NOT NULL,
  [DeferPrinting] bit NOT NULL,
  [PractReview] bit NOT NULL,
  [Deleted] bit NOT NULL,
  [CreateTime] int NOT NULL,
  [ReferralOverrideType] tinyint NOT NULL,
  [Exported] bit NOT NULL
);

CREATE TABLE [BCPeDocumentFile] (
  [DocumentFileID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [DocumentID] int NOT NULL UNIQUE,
  [FileData] image,
  [FileType] nvarchar(50)
);

CREATE TABLE [BCPePatient] (
  [PatientID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Title] nvarchar(6) NOT NULL,
  [Given] nvarchar(30) NOT NULL,
  [Initial] nvarchar(1) NOT NULL,
  [Surname] nvarchar(40) NOT NULL,
  [FileNo] nvarchar(16) NOT NULL,
  [Gender] nvarchar(1) NOT NULL,
  [Salutation] nvarchar(50) NOT NULL,
  [MedicareCardNo] nvarchar(12) NOT NULL,
  [MedicareValid] int NOT NULL,
  [MedicareRef] nvarchar(1) NOT NULL,
  [VeteranCardNo] nvarchar(9) NOT NULL,
  [IsVeteran] bit NOT NULL,
  [Address1] nvarchar(50) NOT NULL,
  [Address2] nvarchar(50) NOT NULL,
  [SuburbID] int NOT NULL,
  [Phone] nvarchar(14) NOT NULL,
  [AltPhone] nvarchar(14) NOT NULL,
  [OccupID] int NOT NULL,
  [Email] nvarchar(64) NOT NULL,
  [Comment] nvarchar(128) NOT NULL,
  [Notes] ntext NOT NULL,
  [LegacyHistory] ntext NOT NULL,
  [DefAcctPractID] int NOT NULL,
  [Balance] money NOT NULL,
  [DOB] int NOT NULL,
  [FirstVisitDate] int NOT NULL,
  [BadDebt] bit NOT NULL,
  [Adjusted] bit NOT NULL,
  [Deleted] bit NOT NULL,
  [UR_NO] nvarchar(9) NOT NULL,
  [HICVerifyRequired] bit NOT NULL,
  [HICLastVerifiedDate] int NOT NULL,
  [HICLastVerifiedTime] int NOT NULL,
  [MobilePhone] nvarchar(14) NOT NULL,
  [InActive] bit NOT NULL,
  [SMSOptOut] bit NOT NULL,
  [MDPatientID] int NOT NULL,
  [POAddress1] nvarchar(50) NOT NULL,
  [POAddress2] nvarchar(50) NOT NULL,
  [POSuburbID] int NOT NULL,
  [DefaultAddress] tinyint NOT NULL
);

CREATE TABLE [BCPeSuburb] (
  [SuburbID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Name] nvarchar(50) NOT NULL,
  [State] nvarchar(3) NOT NULL,
  [Postcode] nvarchar(4) NOT NULL,
  [Comment] nvarchar(128) NOT NULL,
  [Visible] bit NOT NULL,
  [Preference] int NOT NULL,
  [Deleted] bit NOT NULL
);
