-- Database PCBD: the tables of PCBDDataSet. The programs insert the keys themselves.

CREATE TABLE dbo.CLIENT (
    idClient int NOT NULL,
    nom nvarchar(100) NULL,
    cognoms nvarchar(100) NULL,
    adreca nvarchar(100) NULL,
    codip int NULL,
    localitat nvarchar(100) NULL,
    telfp int NULL,
    telff int NULL,
    telf1 int NULL,
    telf2 int NULL,
    email nvarchar(100) NULL,
    CONSTRAINT PK_CLIENT PRIMARY KEY (idClient)
);

CREATE TABLE dbo.CONTRACTE (
    idContracte int NOT NULL,
    nom nvarchar(100) NULL,
    CONSTRAINT PK_CONTRACTE PRIMARY KEY (idContracte)
);

CREATE TABLE dbo.INSTALADOR (
    idInstal int NOT NULL,
    nom nvarchar(100) NULL,
    telf int NULL,
    adreca nvarchar(100) NULL,
    localitat nvarchar(100) NULL,
    CONSTRAINT PK_INSTALADOR PRIMARY KEY (idInstal)
);

CREATE TABLE dbo.LINIARUTA (
    idRuta int NOT NULL,
    idVisita int NOT NULL,
    idClient int NULL,
    idMaquina int NULL,
    avis nvarchar(100) NULL,
    comentari nvarchar(100) NULL,
    horai datetime NULL,
    horaf datetime NULL,
    kmi int NULL,
    kmf int NULL,
    acabat bit NULL,
    datavis datetime NULL,
    avisatp bit NULL,
    imatge image NULL,
    CONSTRAINT PK_LINIARUTA PRIMARY KEY (idRuta, idVisita)
);

CREATE TABLE dbo.MAQUINA (
    idMaquina int NOT NULL,
    model nvarchar(100) NULL,
    anyinst int NULL,
    datamant datetime NULL,
    garantia bit NULL,
    cincanys bit NULL,
    idInstal int NULL,
    idOperari int NULL,
    idtipRuta int NULL,
    idContracte int NULL,
    idClient int NULL,
    CONSTRAINT PK_MAQUINA PRIMARY KEY (idMaquina)
);

CREATE TABLE dbo.OPERARI (
    idOperari int NOT NULL,
    nom nvarchar(100) NULL,
    cognoms nvarchar(100) NULL,
    telf int NULL,
    idInstal int NULL,
    CONSTRAINT PK_OPERARI PRIMARY KEY (idOperari)
);

CREATE TABLE dbo.PARAMETRES (
    idParam int NOT NULL,
    valor nvarchar(100) NULL,
    CONSTRAINT PK_PARAMETRES PRIMARY KEY (idParam)
);

CREATE TABLE dbo.RUTA (
    idRuta int NOT NULL,
    idTecnic int NULL,
    data datetime NULL,
    CONSTRAINT PK_RUTA PRIMARY KEY (idRuta)
);

CREATE TABLE dbo.SERVEIS (
    idServei int NOT NULL,
    valor nvarchar(50) NULL,
    CONSTRAINT PK_SERVEIS PRIMARY KEY (idServei)
);

CREATE TABLE dbo.TECNIC (
    idTecnic int NOT NULL,
    nom nvarchar(100) NULL,
    cognoms nvarchar(100) NULL,
    adreca nvarchar(100) NULL,
    localitat nvarchar(100) NULL,
    telff int NULL,
    telfp int NULL,
    CONSTRAINT PK_TECNIC PRIMARY KEY (idTecnic)
);

CREATE TABLE dbo.TIPRUTA (
    idtipRuta int NOT NULL,
    nom nvarchar(100) NULL,
    CONSTRAINT PK_TIPRUTA PRIMARY KEY (idtipRuta)
);
