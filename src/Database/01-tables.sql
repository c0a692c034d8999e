-- CytaTra database (dbfentelin): base tables.
-- Written for MariaDB run with lower_case_table_names=1 and sql_mode=MSSQL, reached by the
-- program through the SQL Server stand-in (stubs/SqlServer). Column types follow the typed
-- DataTables and the TableAdapters' parameters: VarChar(n) -> VARCHAR(n), Char -> CHAR(n),
-- Money -> DECIMAL(19,4), Real -> FLOAT, Bit -> BOOLEAN, DateTime -> DATETIME(3), Int -> INT.
-- Files of this folder are loaded in name order into the current database.


-- ---------------------------------------------------------------- users, groups, menus, settings
CREATE TABLE admGroupe (
    idGroupe INT NOT NULL PRIMARY KEY,
    codGroupe VARCHAR(10) NOT NULL,
    LibGroupe VARCHAR(50) NOT NULL
);

CREATE TABLE admUtilisateur (
    IDEmp INT NOT NULL PRIMARY KEY,
    idGroupe INT NULL,
    nomP VARCHAR(50) NULL,
    nomUtil VARCHAR(50) NULL,
    MotPasse VARCHAR(50) NULL,
    Actif CHAR(3) NULL DEFAULT 'Oui'
);

CREATE TABLE cmdModule (
    idModule INT NOT NULL PRIMARY KEY,
    codeModule VARCHAR(100) NOT NULL,
    libModule VARCHAR(100) NULL,
    idTypeModule INT NULL
);

CREATE TABLE cmdModuleGroupePrivilege (
    idGroupe INT NOT NULL,
    idModule INT NOT NULL,
    Acces CHAR(1) NOT NULL DEFAULT 'N',
    PRIMARY KEY (idGroupe, idModule)
);

CREATE TABLE Parametre_Sys (
    IDParametreSys INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    CodeParam VARCHAR(50) NOT NULL,
    DescParam VARCHAR(250) NULL,
    ValeurParam VARCHAR(250) NULL,
    idTypeParam INT NULL
);

CREATE TABLE tblMois (
    idMois INT NOT NULL PRIMARY KEY,
    codeMois VARCHAR(10) NULL,
    libMois VARCHAR(50) NULL
);

-- ---------------------------------------------------------------- reference lists
CREATE TABLE CategorieClient (
    idCategorie INT NOT NULL PRIMARY KEY,
    libCategorie VARCHAR(50) NOT NULL
);

CREATE TABLE Client (
    idClient CHAR(10) NOT NULL PRIMARY KEY,
    libClient VARCHAR(50) NOT NULL,
    idCategorie INT NULL,
    AdresseClient VARCHAR(150) NULL,
    TelClient VARCHAR(50) NULL,
    FaxClient VARCHAR(50) NULL,
    EmailClient VARCHAR(50) NULL,
    Exonore BOOLEAN NULL,
    echeancepaiement INT NULL,
    penaliteretard DECIMAL(18,2) NULL
);

CREATE TABLE Devise (
    IDDevise INT NOT NULL PRIMARY KEY,
    codeDevise VARCHAR(5) NOT NULL,
    libDevise VARCHAR(50) NOT NULL
);

CREATE TABLE navires (
    idNav INT NOT NULL PRIMARY KEY,
    LibNav VARCHAR(50) NULL
);

CREATE TABLE tblPrefecture (
    idPrefect INT NOT NULL PRIMARY KEY,
    libPrefect VARCHAR(50) NOT NULL
);

CREATE TABLE TypeDossierTransit (
    idType INT NOT NULL PRIMARY KEY,
    codeType VARCHAR(10) NULL,
    libType VARCHAR(50) NULL
);

CREATE TABLE TypeDossierTransport (
    idType INT NOT NULL PRIMARY KEY,
    codeType VARCHAR(50) NOT NULL,
    libType VARCHAR(50) NOT NULL
);

CREATE TABLE TypeDossierConsManu (
    idType INT NOT NULL PRIMARY KEY,
    libType VARCHAR(50) NOT NULL
);

CREATE TABLE StatutDossierTransit (
    idStatut INT NOT NULL PRIMARY KEY,
    codeStatut VARCHAR(10) NULL,
    libStatut VARCHAR(50) NULL
);

CREATE TABLE StatutDossierTransport (
    idStatut INT NOT NULL PRIMARY KEY,
    codeStatut VARCHAR(10) NOT NULL,
    libStatut VARCHAR(50) NOT NULL
);

CREATE TABLE TypeFacture (
    idTypeFacture INT NOT NULL PRIMARY KEY,
    codeTypeFacture CHAR(2) NOT NULL,
    libTypeFacture VARCHAR(50) NOT NULL
);

CREATE TABLE StatutFacture (
    IDStatFacture INT NOT NULL PRIMARY KEY,
    Code VARCHAR(10) NULL,
    Libelle VARCHAR(50) NULL,
    Sequence INT NULL
);

CREATE TABLE TypePieceCaisse (
    idTypePiece INT NOT NULL PRIMARY KEY,
    codeTypePiece CHAR(2) NOT NULL,
    libTypePiece VARCHAR(50) NOT NULL,
    NoCodeTypePiece VARCHAR(10) NULL
);

CREATE TABLE Article (
    idArticle INT NOT NULL PRIMARY KEY,
    codeArticle VARCHAR(50) NULL,
    libArticle VARCHAR(250) NULL
);

CREATE TABLE TypeColis (
    idTypeColis INT NOT NULL PRIMARY KEY,
    libTypeColis VARCHAR(50) NULL
);

CREATE TABLE Unite (
    idUnite INT NOT NULL PRIMARY KEY,
    codeUnite CHAR(3) NOT NULL,
    libUnite VARCHAR(50) NOT NULL
);

-- ---------------------------------------------------------------- dossiers
CREATE TABLE DossierTransit (
    NoDossier VARCHAR(50) NOT NULL PRIMARY KEY,
    IdClient CHAR(10) NULL,
    numContrat VARCHAR(50) NULL,
    idType INT NULL,
    idStatutDossier INT NULL,
    IdNavire INT NULL,
    NoFDI VARCHAR(50) NULL,
    ETA VARCHAR(50) NULL,
    NoBL VARCHAR(50) NULL,
    LTA VARCHAR(50) NULL,
    Expediteur VARCHAR(50) NULL,
    NoBonCommande VARCHAR(50) NULL,
    Devis CHAR(3) NULL DEFAULT 'Non',
    NoDossierDevis VARCHAR(50) NULL,
    DateReceptionDoc DATETIME(3) NULL,
    dteSys DATETIME(3) NULL
);

CREATE TABLE DossierTransport (
    NoDossier VARCHAR(50) NOT NULL PRIMARY KEY,
    IdClient CHAR(10) NULL,
    numContrat VARCHAR(50) NULL,
    idTypeDossier INT NULL,
    idStatutDossier INT NULL,
    IdNavire INT NULL,
    NoDossierTransit VARCHAR(50) NULL,
    idDepart INT NULL,
    idDestination INT NULL,
    NoBL VARCHAR(50) NULL,
    Expediteur VARCHAR(50) NULL,
    NoBonCommande VARCHAR(50) NULL,
    Devis CHAR(3) NULL DEFAULT 'Non',
    NoDossierDevis VARCHAR(50) NULL,
    DateReceptionDoc DATETIME(3) NULL,
    dteSys DATETIME(3) NULL
);

CREATE TABLE DossierConsManu (
    NoDossier VARCHAR(50) NOT NULL PRIMARY KEY,
    IdClient CHAR(10) NULL,
    numContrat VARCHAR(50) NULL,
    idType INT NULL,
    idStatutDossier INT NULL,
    IdNavire INT NULL,
    ETA DATETIME(3) NULL,
    DateArrivee DATETIME(3) NULL,
    DateDepart DATETIME(3) NULL,
    NoVoyage VARCHAR(50) NULL,
    NoBL VARCHAR(50) NULL,
    idPortDepart INT NULL,
    idPortDestination INT NULL,
    LTA VARCHAR(50) NULL,
    InstructionsClient VARCHAR(200) NULL,
    InstructionsShipping VARCHAR(200) NULL,
    InstructionsParticulieres VARCHAR(200) NULL,
    DateSolde DATETIME(3) NULL,
    nombre INT NULL,
    poids FLOAT NULL,
    volume FLOAT NULL,
    transit CHAR(3) NULL,
    Devis CHAR(3) NULL DEFAULT 'Non',
    NoDossierDevis VARCHAR(50) NULL,
    idLigne INT NULL,
    dateFran DATETIME(3) NULL,
    dteSys DATETIME(3) NULL
);

CREATE TABLE DossierTransit_Marchandise (
    NoDossier VARCHAR(50) NOT NULL,
    NoSeq INT NOT NULL,
    idTypeColis INT NOT NULL,
    Reference VARCHAR(250) NULL,
    Quantite INT NOT NULL,
    Designation VARCHAR(250) NULL,
    Poids FLOAT NULL,
    Volume FLOAT NULL,
    PRIMARY KEY (NoDossier, NoSeq)
);

CREATE TABLE DossierTransit_Prestation (
    NoDossier VARCHAR(50) NOT NULL,
    NoSeq INT NOT NULL,
    idArticle INT NOT NULL,
    dtePrestation DATETIME(3) NULL,
    NoPiece VARCHAR(50) NULL,
    Qte FLOAT NULL,
    mntGNF DECIMAL(19,4) NOT NULL,
    mntUSD DECIMAL(19,4) NULL,
    mntEUR DECIMAL(19,4) NULL,
    idfacture VARCHAR(50) NULL,
    TVA BOOLEAN NULL,
    PRIMARY KEY (NoDossier, NoSeq)
);

CREATE TABLE DossierTransport_Prestation (
    NoDossier VARCHAR(50) NOT NULL,
    NoSeq INT NOT NULL,
    idArticle INT NOT NULL,
    dtePrestation DATETIME(3) NULL,
    NoPiece VARCHAR(50) NULL,
    Qte FLOAT NULL,
    mntGNF DECIMAL(19,4) NOT NULL,
    mntUSD DECIMAL(19,4) NULL,
    mntEUR DECIMAL(19,4) NULL,
    idfacture VARCHAR(50) NULL,
    TVA BOOLEAN NULL,
    PRIMARY KEY (NoDossier, NoSeq)
);

CREATE TABLE DossierConsManu_Prestation (
    NoDossier VARCHAR(50) NOT NULL,
    NoSeq INT NOT NULL,
    idArticle INT NOT NULL,
    dtePrestation DATETIME(3) NULL,
    NoPiece VARCHAR(50) NULL,
    Qte FLOAT NULL,
    mntGNF DECIMAL(19,4) NOT NULL,
    mntUSD DECIMAL(19,4) NULL,
    mntEUR DECIMAL(19,4) NULL,
    idfacture VARCHAR(50) NULL,
    TVA BOOLEAN NULL,
    PRIMARY KEY (NoDossier, NoSeq)
);

-- Disbursements of a dossier (any kind), paid through a cash piece.
CREATE TABLE Dossier_Debours (
    idPiece CHAR(36) NOT NULL PRIMARY KEY,
    NoDossier VARCHAR(50) NULL,
    NoSeq VARCHAR(50) NULL,
    Code VARCHAR(50) NULL,
    Libelle VARCHAR(50) NULL,
    Date DATETIME(3) NULL,
    mntDebours DECIMAL(19,4) NOT NULL,
    NoPiece VARCHAR(50) NULL,
    Identifiant INT NOT NULL,
    idfacture VARCHAR(50) NULL,
    affiche VARCHAR(50) NULL,
    aRefacturer CHAR(3) NULL,
    pctCommission FLOAT NULL,
    mntaRefacturer DECIMAL(19,4) NULL,
    dteContrConf DATETIME(3) NULL,
    ContrConf VARCHAR(50) NULL,
    dteContrFin DATETIME(3) NULL,
    ContrFin VARCHAR(50) NULL,
    Beneficiaire VARCHAR(50) NULL,
    idDevise INT NULL,
    idTypePiece INT NULL,
    dteCreation DATETIME(3) NULL,
    dtePaiement DATETIME(3) NULL
);

-- ---------------------------------------------------------------- invoices
CREATE TABLE Facture (
    IDFacture VARCHAR(10) NOT NULL PRIMARY KEY,
    IDFactureMere VARCHAR(10) NULL,
    NoDossier VARCHAR(50) NOT NULL,
    idTypeFacture INT NOT NULL,
    idcategFact INT NULL,
    DateFacture DATETIME(3) NOT NULL,
    dteecheance DATETIME(3) NULL,
    Objet VARCHAR(200) NULL,
    Note VARCHAR(250) NULL,
    IDClient CHAR(10) NULL,
    IDDevise INT NULL,
    TauxConversion FLOAT NULL,
    idDeviseMntNet INT NULL,
    IDStatut INT NULL,
    TVA BOOLEAN NULL,
    TauxTVA FLOAT NULL,
    pctRemise FLOAT NULL,
    mntRemise DECIMAL(19,4) NULL,
    pctCommission FLOAT NULL,
    mntCommission DECIMAL(19,4) NULL,
    mntTaxable DECIMAL(19,4) NULL,
    mntNonTaxable DECIMAL(19,4) NULL,
    mntTotalHT DECIMAL(19,4) NULL,
    MntTVA DECIMAL(19,4) NULL,
    mntTotalTTC DECIMAL(19,4) NULL,
    mntNet DECIMAL(19,4) NULL,
    mntTotalEnLettre VARCHAR(250) NULL,
    GenCargo_ImpCont VARCHAR(50) NULL,
    GenCargo_ImpVehi VARCHAR(50) NULL,
    Impression_Date DATETIME(3) NULL,
    Impression_User VARCHAR(50) NULL
);

CREATE TABLE Facture_Detail (
    IDFacture VARCHAR(10) NOT NULL,
    NoLigne INT NOT NULL,
    Categorie VARCHAR(50) NULL,
    Reference VARCHAR(50) NULL,
    Designation VARCHAR(250) NULL,
    PrixUnitaire DECIMAL(19,4) NOT NULL,
    Quantite FLOAT NOT NULL,
    idUnite INT NOT NULL,
    TVA BOOLEAN NULL,
    pctRemise FLOAT NULL,
    mntRemise DECIMAL(19,4) NULL,
    pctCommission FLOAT NULL,
    mntCommission DECIMAL(19,4) NULL,
    Total DECIMAL(19,4) NULL,
    idArticle INT NULL,
    NoSeq INT NULL,
    idPiece CHAR(36) NULL,
    PRIMARY KEY (IDFacture, NoLigne)
);

-- ---------------------------------------------------------------- cash
CREATE TABLE caCaisse (
    idCaisse INT NOT NULL PRIMARY KEY,
    LibCaisse VARCHAR(50) NULL,
    idDevise INT NULL,
    SoldeCaisse DECIMAL(19,4) NULL,
    Remarque TEXT NULL,
    idStatut INT NULL,
    SoldeUSD DECIMAL(19,4) NULL,
    SoldeEUR DECIMAL(19,4) NULL
);

-- Cash operations of a cash box, one row per transaction ('Recette' or 'Dépense').
CREATE TABLE caTransaction (
    idTransaction INT NOT NULL PRIMARY KEY,
    idCaisse INT NOT NULL,
    dteJournal DATETIME(3) NOT NULL,
    TypeTransaction VARCHAR(50) NULL,
    op_Identifiant VARCHAR(50) NULL,
    op_Beneficiaire VARCHAR(100) NULL,
    op_NoDossier VARCHAR(50) NULL,
    op_Motif VARCHAR(100) NULL,
    op_Libelles VARCHAR(100) NULL,
    op_Montant DECIMAL(19,4) NULL,
    idDevise INT NULL,
    ContrConf VARCHAR(50) NULL,
    ContrFin VARCHAR(50) NULL
);

CREATE TABLE CaissePrivilegeAgence (
    idCaisse INT NOT NULL,
    idAgence INT NOT NULL,
    idEmp INT NOT NULL,
    PRIMARY KEY (idCaisse, idAgence, idEmp)
);

-- ---------------------------------------------------------------- dockers
CREATE TABLE docker_Entreprise (
    idEntreprise INT NOT NULL PRIMARY KEY,
    codeEntreprise VARCHAR(10) NOT NULL,
    libEntreprise VARCHAR(50) NOT NULL
);

CREATE TABLE docker_CategorieBordereau (
    idCategorie INT NOT NULL PRIMARY KEY,
    codeCategorie VARCHAR(10) NOT NULL,
    libCategorie VARCHAR(50) NOT NULL
);

CREATE TABLE docker_Fonction (
    idFonction INT NOT NULL PRIMARY KEY,
    codeFonction VARCHAR(10) NOT NULL,
    libFonction VARCHAR(50) NOT NULL
);

CREATE TABLE docker_Equipe (
    idEquipe INT NOT NULL PRIMARY KEY,
    codeEquipe VARCHAR(10) NOT NULL,
    libEquipe VARCHAR(50) NOT NULL
);

CREATE TABLE docker_Personnel (
    Matricule VARCHAR(50) NOT NULL PRIMARY KEY,
    idFonction INT NULL,
    idCategorieSalariale INT NULL,
    idPrimeAnciennete INT NULL,
    idPrimeVCT INT NULL,
    idIndemnite INT NULL,
    Nom VARCHAR(50) NULL,
    Prenoms VARCHAR(50) NULL,
    dteNaissance DATETIME(3) NULL,
    Sexe VARCHAR(1) NULL,
    EmpPermanent CHAR(3) NULL,
    Remarques TEXT NULL,
    dteEmb DATETIME(3) NULL,
    Taux VARCHAR(50) NULL
);

CREATE TABLE docker_Bordereau (
    idBordereau INT NOT NULL PRIMARY KEY,
    idEntreprise INT NOT NULL,
    idCategorie INT NOT NULL,
    dteBordereau DATETIME(3) NOT NULL,
    idNavire INT NOT NULL,
    indFerie BOOLEAN NULL,
    indMatin BOOLEAN NULL,
    indSoir BOOLEAN NULL,
    idSignataire INT NULL,
    PrimeSalissure DECIMAL(19,4) NULL,
    PrimePoidsLourds DECIMAL(19,4) NULL,
    dteSys DATETIME(3) NULL,
    HeureDebut VARCHAR(5) NULL,
    HeureFin VARCHAR(5) NULL,
    indLundi BOOLEAN NULL,
    indMardi BOOLEAN NULL,
    indMercredi BOOLEAN NULL,
    indJeudi BOOLEAN NULL,
    indVendredi BOOLEAN NULL,
    indSamedi BOOLEAN NULL,
    indDimanche BOOLEAN NULL,
    Ferie CHAR(3) NULL,
    Matin CHAR(3) NULL,
    NoDossier VARCHAR(50) NULL
);

CREATE TABLE docker_BordereauDetail (
    idBordereau INT NOT NULL,
    NoSequence INT NOT NULL,
    NoMatricule VARCHAR(50) NOT NULL,
    idFonction INT NOT NULL,
    indPermanent INT NULL,
    nbHeuresNormales FLOAT NULL,
    nbHeures30 FLOAT NULL,
    nbHeures60 FLOAT NULL,
    nbHeures100 FLOAT NULL,
    nbHeures60plus20 FLOAT NULL,
    nbHeures100plus20 FLOAT NULL,
    Obs_Debut VARCHAR(50) NULL,
    Obs_Fin VARCHAR(50) NULL,
    PRIMARY KEY (idBordereau, NoMatricule)
);

CREATE TABLE docker_BordereauEquipe (
    idBordereau INT NOT NULL,
    idEquipe INT NOT NULL,
    PRIMARY KEY (idBordereau, idEquipe)
);
