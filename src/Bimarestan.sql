-- The Bimarestan database, in place of Bimarestan.mdf: its tables, as BimarestanDataSet gives them.
CREATE TABLE [dbo].[Bakhsh] (
    [idBakhsh] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [name] nvarchar(50) NULL
);

CREATE TABLE [dbo].[Service] (
    [idService] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [name] nvarchar(50) NULL
);

CREATE TABLE [dbo].[Bimar] (
    [idBimar] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [name] nvarchar(50) NULL,
    [family] nvarchar(50) NULL,
    [iid] int NULL,
    [tell] nvarchar(50) NULL,
    [Address] ntext NULL,
    [comment] ntext NULL
);

CREATE TABLE [dbo].[Pezeshk] (
    [idPezeshk] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [name] nvarchar(50) NULL,
    [family] nvarchar(50) NULL,
    [sabeghe] nvarchar(50) NULL,
    [takhasos] nvarchar(50) NULL,
    [RozeHozor] nvarchar(50) NULL,
    [tell] nvarchar(50) NULL,
    [address] ntext NULL,
    [comment] nvarchar(50) NULL
);

CREATE TABLE [dbo].[Bimar_Service] (
    [idBimarService] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [idService] int NULL,
    [idBimar] int NULL,
    [Hazine] nvarchar(50) NULL,
    CONSTRAINT [FK_Bimar_Service_Service] FOREIGN KEY ([idService]) REFERENCES [dbo].[Service] ([idService]),
    CONSTRAINT [FK_Bimar_Service_Bimar] FOREIGN KEY ([idBimar]) REFERENCES [dbo].[Bimar] ([idBimar])
);

CREATE TABLE [dbo].[Paziresh] (
    [idPaziresh] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [idBimar] int NULL,
    [idPezeshk] int NULL,
    [idBakhsh] int NULL,
    [datePaziresh] datetime NULL,
    [dateTarkhis] datetime NULL,
    [NoOtagh] nvarchar(50) NULL,
    [NoTakht] nvarchar(50) NULL,
    CONSTRAINT [FK_Paziresh_Bimar] FOREIGN KEY ([idBimar]) REFERENCES [dbo].[Bimar] ([idBimar]),
    CONSTRAINT [FK_Paziresh_Pezeshk] FOREIGN KEY ([idPezeshk]) REFERENCES [dbo].[Pezeshk] ([idPezeshk]),
    CONSTRAINT [FK_Paziresh_Bakhsh] FOREIGN KEY ([idBakhsh]) REFERENCES [dbo].[Bakhsh] ([idBakhsh])
);
