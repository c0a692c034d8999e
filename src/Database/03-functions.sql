-- CytaTra database (dbfentelin): scalar functions the program calls as SELECT dbo.F(...)
-- (the SQL Server stand-in drops the dbo. prefix). Each is a single RETURN, so the file needs
-- no DELIMITER. For the counters, 0 for a year, month, type or status means "any".

-- Hours a worker logged on the slips dated p_Date + p_JourOffset days whose Matin flag is
-- p_Matin ('Oui'/'Non'). p_Date arrives as a dd/mm/yyyy string, possibly followed by a time.
CREATE OR REPLACE FUNCTION DockerSommeHeures(p_Matricule VARCHAR(50), p_Date VARCHAR(30), p_JourOffset INT, p_Matin VARCHAR(3))
RETURNS FLOAT
RETURN (
    SELECT SUM(COALESCE(bd.nbHeuresNormales, 0) + COALESCE(bd.nbHeures30, 0) + COALESCE(bd.nbHeures60, 0)
             + COALESCE(bd.nbHeures100, 0) + COALESCE(bd.nbHeures60plus20, 0) + COALESCE(bd.nbHeures100plus20, 0))
    FROM docker_BordereauDetail bd
      INNER JOIN docker_Bordereau b ON bd.idBordereau = b.idBordereau
    WHERE bd.NoMatricule = p_Matricule
      AND b.Matin = p_Matin
      AND CAST(b.dteBordereau AS DATE) = DATE_ADD(STR_TO_DATE(LEFT(TRIM(p_Date), 10), '%d/%m/%Y'), INTERVAL p_JourOffset DAY)
);

-- Transit dossiers received in the period (p_Statut 1 = in progress, 6 = cancelled).
CREATE OR REPLACE FUNCTION DossiersTransit(p_Annee INT, p_Mois INT, p_Type INT, p_Statut INT)
RETURNS INT
RETURN (
    SELECT COUNT(*) FROM DossierTransit
    WHERE (p_Annee = 0 OR YEAR(DateReceptionDoc) = p_Annee)
      AND (p_Mois = 0 OR MONTH(DateReceptionDoc) = p_Mois)
      AND (p_Type = 0 OR idType = p_Type)
      AND (p_Statut = 0 OR idStatutDossier = p_Statut)
);

CREATE OR REPLACE FUNCTION DossiersTransport(p_Annee INT, p_Mois INT, p_Type INT, p_Statut INT)
RETURNS INT
RETURN (
    SELECT COUNT(*) FROM DossierTransport
    WHERE (p_Annee = 0 OR YEAR(DateReceptionDoc) = p_Annee)
      AND (p_Mois = 0 OR MONTH(DateReceptionDoc) = p_Mois)
      AND (p_Type = 0 OR idTypeDossier = p_Type)
      AND (p_Statut = 0 OR idStatutDossier = p_Statut)
);

-- Clients whose first dossier (transit, transport or consignment/handling) falls in the
-- period. p_Type is kept for the callers (always 0): 0 counts every kind of dossier.
CREATE OR REPLACE FUNCTION NouveauxClients(p_Annee INT, p_Mois INT, p_Type INT)
RETURNS INT
RETURN (
    SELECT COUNT(*) FROM (
        SELECT IdClient, MIN(DateDossier) AS Premier FROM (
            SELECT IdClient, DateReceptionDoc AS DateDossier FROM DossierTransit
            UNION ALL
            SELECT IdClient, DateReceptionDoc FROM DossierTransport
            UNION ALL
            SELECT IdClient, dteSys FROM DossierConsManu
        ) d
        WHERE IdClient IS NOT NULL
        GROUP BY IdClient
    ) c
    WHERE (p_Annee = 0 OR YEAR(c.Premier) = p_Annee)
      AND (p_Mois = 0 OR MONTH(c.Premier) = p_Mois)
);

-- Quotes (dossiers with Devis = 'Oui') of the period.
CREATE OR REPLACE FUNCTION NombreDevis(p_Annee INT, p_Mois INT)
RETURNS INT
RETURN (
    SELECT COUNT(*) FROM (
        SELECT DateReceptionDoc AS DateDossier FROM DossierTransit WHERE Devis = 'Oui'
        UNION ALL
        SELECT DateReceptionDoc FROM DossierTransport WHERE Devis = 'Oui'
        UNION ALL
        SELECT dteSys FROM DossierConsManu WHERE Devis = 'Oui'
    ) d
    WHERE (p_Annee = 0 OR YEAR(d.DateDossier) = p_Annee)
      AND (p_Mois = 0 OR MONTH(d.DateDossier) = p_Mois)
);

-- Quotes of the period that a dossier names in NoDossierDevis.
CREATE OR REPLACE FUNCTION DevisTransformes(p_Annee INT, p_Mois INT)
RETURNS INT
RETURN (
    SELECT COUNT(*) FROM (
        SELECT NoDossier, DateReceptionDoc AS DateDossier FROM DossierTransit WHERE Devis = 'Oui'
        UNION ALL
        SELECT NoDossier, DateReceptionDoc FROM DossierTransport WHERE Devis = 'Oui'
        UNION ALL
        SELECT NoDossier, dteSys FROM DossierConsManu WHERE Devis = 'Oui'
    ) d
    WHERE (p_Annee = 0 OR YEAR(d.DateDossier) = p_Annee)
      AND (p_Mois = 0 OR MONTH(d.DateDossier) = p_Mois)
      AND (EXISTS (SELECT 1 FROM DossierTransit x WHERE x.NoDossierDevis = d.NoDossier)
        OR EXISTS (SELECT 1 FROM DossierTransport x WHERE x.NoDossierDevis = d.NoDossier)
        OR EXISTS (SELECT 1 FROM DossierConsManu x WHERE x.NoDossierDevis = d.NoDossier))
);

-- Invoices dated in the period (p_Statut 6 = paid). p_Categorie is the caller's third
-- argument (always 2); it is not a filter.
CREATE OR REPLACE FUNCTION Factures(p_Annee INT, p_Mois INT, p_Categorie INT, p_Statut INT)
RETURNS INT
RETURN (
    SELECT COUNT(*) FROM Facture
    WHERE (p_Annee = 0 OR YEAR(DateFacture) = p_Annee)
      AND (p_Mois = 0 OR MONTH(DateFacture) = p_Mois)
      AND (p_Statut = 0 OR IDStatut = p_Statut)
);

-- Disbursements of a dossier, to re-invoice ('Oui') or not ('Non').
CREATE OR REPLACE FUNCTION mntDeboursDossier(p_NoDossier VARCHAR(50), p_aRefacturer VARCHAR(3))
RETURNS DECIMAL(19,4)
RETURN (
    SELECT SUM(mntDebours) FROM Dossier_Debours
    WHERE NoDossier = p_NoDossier AND aRefacturer = p_aRefacturer
);

-- Services of a dossier, whichever kind of dossier it is.
CREATE OR REPLACE FUNCTION mntPrestationDossier(p_NoDossier VARCHAR(50))
RETURNS DECIMAL(19,4)
RETURN (
    SELECT SUM(mntGNF) FROM (
        SELECT mntGNF FROM DossierTransit_Prestation WHERE NoDossier = p_NoDossier
        UNION ALL
        SELECT mntGNF FROM DossierTransport_Prestation WHERE NoDossier = p_NoDossier
        UNION ALL
        SELECT mntGNF FROM DossierConsManu_Prestation WHERE NoDossier = p_NoDossier
    ) p
);
