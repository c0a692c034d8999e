-- CytaTra database (dbfentelin): views read by the TableAdapters and forms.
-- Each view has the columns of the typed DataTable of the same name; a TableAdapter reading a
-- view filters it with its own WHERE clause.

-- ---------------------------------------------------------------- lookups of the Compta tab
-- Each lookup starts with the "0 / Non sélectionné" row that means "no filter".
CREATE OR REPLACE VIEW vue_Clients AS
SELECT CAST('0' AS CHAR(10)) AS idClient, 'Non sélectionné' AS libClient, CAST(NULL AS CHAR(50)) AS libCategorie
UNION ALL
SELECT cl.idClient, cl.libClient || ' (' || TRIM(cl.idClient) || ')', cc.libCategorie
FROM Client cl
  LEFT JOIN CategorieClient cc ON cl.idCategorie = cc.idCategorie;

-- The activities are the dossier types of the three kinds, chosen by libType; the same id can
-- stand for different types in the three tables, so the rows are numbered by libType instead.
CREATE OR REPLACE VIEW vue_Activites AS
SELECT 0 AS idType, 'Non sélectionné' AS libType
UNION ALL
SELECT CAST(ROW_NUMBER() OVER (ORDER BY libType) AS INT), libType FROM (
    SELECT libType FROM TypeDossierTransit
    UNION
    SELECT libType FROM TypeDossierTransport
    UNION
    SELECT libType FROM TypeDossierConsManu
) t
WHERE libType IS NOT NULL;

CREATE OR REPLACE VIEW vue_StatutsDossiers AS
SELECT 0 AS idStatut, 'Non sélectionné' AS libStatut
UNION ALL
SELECT idStatut, libStatut FROM StatutDossierTransit;

CREATE OR REPLACE VIEW vue_TypesFactures AS
SELECT 0 AS idTypeFacture, '0' AS codeTypeFacture, 'Non sélectionné' AS libTypeFacture
UNION ALL
SELECT idTypeFacture, codeTypeFacture, libTypeFacture FROM TypeFacture;

CREATE OR REPLACE VIEW vue_StatutsFactures AS
SELECT 0 AS idStatFacture, '0' AS code, 'Non sélectionné' AS Libelle
UNION ALL
SELECT IDStatFacture, Code, Libelle FROM StatutFacture;

-- ---------------------------------------------------------------- years offered by the filters
CREATE OR REPLACE VIEW vue_DossierTransit_Annees AS
SELECT DISTINCT YEAR(DateReceptionDoc) AS Annee FROM DossierTransit WHERE DateReceptionDoc IS NOT NULL;

CREATE OR REPLACE VIEW vue_DossierTransport_Annees AS
SELECT DISTINCT YEAR(DateReceptionDoc) AS Annee FROM DossierTransport WHERE DateReceptionDoc IS NOT NULL;

CREATE OR REPLACE VIEW Dossier_Debours_Annees AS
SELECT DISTINCT YEAR(dteCreation) AS Annee FROM Dossier_Debours WHERE dteCreation IS NOT NULL;

-- ---------------------------------------------------------------- transit dossiers
CREATE OR REPLACE VIEW Vue_DossierTransit AS
SELECT dt.NoDossier, dt.IdClient, cl.libClient, cl.idCategorie, cc.libCategorie, dt.numContrat,
       dt.idType, tdt.libType, dt.idStatutDossier, sdt.libStatut, dt.NoFDI, dt.ETA, dt.NoBL,
       dt.Expediteur, dt.LTA, dt.DateReceptionDoc, dt.dteSys
FROM DossierTransit dt
  LEFT JOIN Client cl ON dt.IdClient = cl.idClient
  LEFT JOIN CategorieClient cc ON cl.idCategorie = cc.idCategorie
  LEFT JOIN TypeDossierTransit tdt ON dt.idType = tdt.idType
  LEFT JOIN StatutDossierTransit sdt ON dt.idStatutDossier = sdt.idStatut;

-- Number of transit dossiers by type, status, year and month.
CREATE OR REPLACE VIEW vue_Dossier_Statut AS
SELECT tdt.libType, sdt.libStatut AS Statut, YEAR(dt.DateReceptionDoc) AS Annee, tm.libMois AS Mois,
       COUNT(*) AS Nombre, dt.idType
FROM DossierTransit dt
  INNER JOIN TypeDossierTransit tdt ON dt.idType = tdt.idType
  INNER JOIN StatutDossierTransit sdt ON dt.idStatutDossier = sdt.idStatut
  INNER JOIN tblMois tm ON MONTH(dt.DateReceptionDoc) = tm.idMois
GROUP BY tdt.libType, sdt.libStatut, YEAR(dt.DateReceptionDoc), MONTH(dt.DateReceptionDoc), tm.libMois, dt.idType;

CREATE OR REPLACE VIEW Vue_lstDossierTransit_Marchandise AS
SELECT m.NoDossier, m.NoSeq, m.idTypeColis, tc.libTypeColis, m.Reference, m.Quantite, m.Designation,
       m.Poids, m.Volume
FROM DossierTransit_Marchandise m
  LEFT JOIN TypeColis tc ON m.idTypeColis = tc.idTypeColis;

CREATE OR REPLACE VIEW vue_lstDossierTransit_Prestation AS
SELECT p.NoDossier, p.NoSeq, a.codeArticle, p.dtePrestation, p.NoPiece, p.Qte, p.mntGNF, p.mntUSD,
       p.mntEUR, p.idfacture, p.idArticle, p.TVA, a.libArticle
FROM DossierTransit_Prestation p
  LEFT JOIN Article a ON p.idArticle = a.idArticle;

CREATE OR REPLACE VIEW vue_lstDossierTransit_Facture AS
SELECT f.IDFacture, f.idTypeFacture, tf.libTypeFacture, f.DateFacture, f.Objet, f.NoDossier,
       f.mntTotalHT, f.MntTVA, f.mntTotalTTC, f.IDDevise, d.codeDevise, f.TVA, f.TauxTVA, f.IDStatut,
       sf.Libelle AS Statut, f.mntNonTaxable, f.idcategFact
FROM Facture f
  LEFT JOIN TypeFacture tf ON f.idTypeFacture = tf.idTypeFacture
  LEFT JOIN Devise d ON f.IDDevise = d.IDDevise
  LEFT JOIN StatutFacture sf ON f.IDStatut = sf.IDStatFacture;

-- Disbursement lines of the dossiers (any kind).
CREATE OR REPLACE VIEW vue_lstDossier_Debours AS
SELECT dd.NoDossier, dd.NoSeq, dd.Code, dd.Libelle, dd.Date, dd.mntDebours, 'N' AS TVA,
       tpc.codeTypePiece || '-' || dd.NoPiece AS NoPiece, 1 AS Qte, dd.Identifiant, dd.idfacture,
       dd.affiche, dd.aRefacturer, dd.pctCommission, dd.dteContrConf, dd.ContrConf, dd.dteContrFin,
       dd.ContrFin, dd.idPiece, dd.Beneficiaire, d.codeDevise, dd.idDevise, dd.dtePaiement,
       dd.mntaRefacturer, dd.idTypePiece, dd.dteCreation, tpc.libTypePiece
FROM Dossier_Debours dd
  LEFT JOIN Devise d ON dd.idDevise = d.IDDevise
  LEFT JOIN TypePieceCaisse tpc ON dd.idTypePiece = tpc.idTypePiece;

-- ---------------------------------------------------------------- alerts (the adapters add the delay)
-- Transit dossiers in progress (status 1), quotes left out.
CREATE OR REPLACE VIEW AlerteDosTransit AS
SELECT dt.NoDossier, tdt.libType, cl.libClient, dt.numContrat, sdt.libStatut, dt.DateReceptionDoc,
       dt.dteSys, dt.Devis
FROM DossierTransit dt
  INNER JOIN TypeDossierTransit tdt ON dt.idType = tdt.idType
  INNER JOIN Client cl ON dt.IdClient = cl.idClient
  INNER JOIN StatutDossierTransit sdt ON dt.idStatutDossier = sdt.idStatut
WHERE dt.idStatutDossier = 1 AND dt.Devis = 'Non';

-- Transit dossiers, not cancelled (status 6), that have no invoice yet.
CREATE OR REPLACE VIEW AlerteDosTransitNonFactures AS
SELECT dt.NoDossier, tdt.libType, cl.libClient, dt.numContrat, sdt.libStatut, dt.DateReceptionDoc,
       dt.dteSys, dt.Devis
FROM DossierTransit dt
  INNER JOIN TypeDossierTransit tdt ON dt.idType = tdt.idType
  INNER JOIN Client cl ON dt.IdClient = cl.idClient
  INNER JOIN StatutDossierTransit sdt ON dt.idStatutDossier = sdt.idStatut
WHERE dt.Devis = 'Non' AND dt.idStatutDossier <> 6
  AND NOT EXISTS (SELECT 1 FROM Facture f WHERE f.NoDossier = dt.NoDossier);

CREATE OR REPLACE VIEW AlerteDosTransportStatut AS
SELECT dt.NoDossier, tdt.libType, cl.libClient, dt.numContrat, sdt.libStatut, dt.DateReceptionDoc,
       dt.dteSys, dt.Devis
FROM DossierTransport dt
  INNER JOIN TypeDossierTransport tdt ON dt.idTypeDossier = tdt.idType
  INNER JOIN Client cl ON dt.IdClient = cl.idClient
  INNER JOIN StatutDossierTransport sdt ON dt.idStatutDossier = sdt.idStatut
WHERE dt.idStatutDossier = 1 AND dt.Devis = 'Non';

CREATE OR REPLACE VIEW AlerteDosTransportNonFactures AS
SELECT dt.NoDossier, tdt.libType, cl.libClient, dt.numContrat, sdt.libStatut, dt.DateReceptionDoc,
       dt.dteSys, dt.Devis
FROM DossierTransport dt
  INNER JOIN TypeDossierTransport tdt ON dt.idTypeDossier = tdt.idType
  INNER JOIN Client cl ON dt.IdClient = cl.idClient
  INNER JOIN StatutDossierTransport sdt ON dt.idStatutDossier = sdt.idStatut
WHERE dt.Devis = 'Non' AND dt.idStatutDossier <> 6
  AND NOT EXISTS (SELECT 1 FROM Facture f WHERE f.NoDossier = dt.NoDossier);

-- ---------------------------------------------------------------- invoices
CREATE OR REPLACE VIEW Vue_Facture_Detail AS
SELECT fd.IDFacture, f.NoDossier AS noDossier, fd.NoLigne, fd.Categorie, fd.Reference, fd.Designation,
       fd.PrixUnitaire, fd.Quantite, u.codeUnite, u.libUnite, fd.TVA, fd.pctRemise, fd.mntRemise,
       fd.pctCommission, fd.mntCommission, fd.Total AS mntTotal, fd.idArticle, fd.NoSeq, fd.idPiece
FROM Facture_Detail fd
  INNER JOIN Facture f ON fd.IDFacture = f.IDFacture
  INNER JOIN Unite u ON fd.idUnite = u.idUnite;

-- One row per invoice (the program's Vue_Facture table is keyed on IdFacture), with its client,
-- currency and dossier (transit, transport or consignment/handling). NoLigne is the number of its
-- lines and mntTotal their total; a single line's columns (Reference...libUnite) are left empty.
CREATE OR REPLACE VIEW Vue_Facture AS
SELECT f.IDFacture, f.IDFactureMere, f.NoDossier, f.idTypeFacture, tf.libTypeFacture, f.idcategFact,
       f.DateFacture, f.dteecheance, f.Objet, f.Note, f.IDStatut,
       f.IDClient AS idClient, cl.libClient, cl.AdresseClient, cl.TelClient, cl.EmailClient,
       cl.echeancepaiement, cl.penaliteretard,
       f.IDDevise, d.codeDevise, f.TauxConversion, f.idDeviseMntNet, dn.codeDevise AS DeviseMntNet,
       f.TVA, f.TauxTVA, f.pctRemise, f.mntRemise, f.pctCommission, f.mntCommission, f.mntTaxable,
       f.mntNonTaxable, f.mntTotalHT, f.MntTVA, f.mntTotalTTC, f.mntNet, f.mntTotalEnLettre,
       f.GenCargo_ImpCont, f.GenCargo_ImpVehi, f.Impression_Date, f.Impression_User,
       CAST(NULL AS SIGNED) AS idConditionsReglement, CAST(NULL AS CHAR(50)) AS ConditionsReglement,
       CAST(NULL AS CHAR(50)) AS libConditionReglement,
       fd.NoLigne, CAST(NULL AS CHAR(50)) AS Reference, CAST(NULL AS CHAR(250)) AS Designation,
       CAST(NULL AS DECIMAL(19,4)) AS PrixUnitaire, CAST(NULL AS DOUBLE) AS Quantite,
       CAST(NULL AS SIGNED) AS idUnite, CAST(NULL AS CHAR(50)) AS libUnite, fd.mntTotal,
       COALESCE(dt.numContrat, dtp.numContrat) AS numContrat, COALESCE(dt.NoBL, dtp.NoBL) AS NoBL,
       dt.NoBL AS numBL, COALESCE(dt.NoBonCommande, dtp.NoBonCommande) AS NoBonCommande,
       dt.LTA, COALESCE(dt.IdNavire, dtp.IdNavire) AS IdNavire, nv.LibNav,
       CAST(NULL AS DATETIME(3)) AS DateArrivee, CAST(NULL AS DATETIME(3)) AS DateDepart,
       CAST(NULL AS DATETIME(3)) AS dateFran, CAST(NULL AS CHAR(3)) AS transit,
       dtp.NoDossierTransit, pdep.libPrefect AS Depart, pdes.libPrefect AS Destination,
       CAST(NULL AS CHAR(50)) AS PortDepart, CAST(NULL AS CHAR(50)) AS PortDestination,
       CAST(NULL AS SIGNED) AS idPaysDepart, CAST(NULL AS SIGNED) AS idPaysDestination,
       CAST(NULL AS CHAR(50)) AS AeroportDepart, CAST(NULL AS CHAR(50)) AS AeroportDestination,
       CAST(NULL AS SIGNED) AS idVol, CAST(NULL AS CHAR(50)) AS libVol,
       cm.NoDossier AS NoDossierConsManu, cm.numContrat AS numContrat_CM, cm.NoBL AS NoBL_CM,
       cm.NoVoyage AS NoVoyage_CM, nvcm.LibNav AS libNav_CM,
       CAST(NULL AS CHAR(50)) AS PortDepart_CM, CAST(NULL AS CHAR(50)) AS PortDestination_CM
FROM Facture f
  INNER JOIN Client cl ON f.IDClient = cl.idClient
  INNER JOIN TypeFacture tf ON f.idTypeFacture = tf.idTypeFacture
  INNER JOIN Devise d ON f.IDDevise = d.IDDevise
  LEFT JOIN Devise dn ON f.idDeviseMntNet = dn.IDDevise
  LEFT JOIN (SELECT IDFacture, COUNT(*) AS NoLigne, SUM(Total) AS mntTotal
             FROM Facture_Detail GROUP BY IDFacture) fd ON fd.IDFacture = f.IDFacture
  LEFT JOIN DossierTransit dt ON dt.NoDossier = f.NoDossier
  LEFT JOIN DossierTransport dtp ON dtp.NoDossier = f.NoDossier
  LEFT JOIN DossierConsManu cm ON cm.NoDossier = f.NoDossier
  LEFT JOIN navires nv ON nv.idNav = COALESCE(dt.IdNavire, dtp.IdNavire)
  LEFT JOIN navires nvcm ON nvcm.idNav = cm.IdNavire
  LEFT JOIN tblPrefecture pdep ON pdep.idPrefect = dtp.idDepart
  LEFT JOIN tblPrefecture pdes ON pdes.idPrefect = dtp.idDestination;

-- ---------------------------------------------------------------- cash journal
CREATE OR REPLACE VIEW caVue_CaisseJournalTrans AS
SELECT t.idCaisse, t.dteJournal, t.idTransaction, t.TypeTransaction, t.op_Identifiant,
       t.op_Beneficiaire, t.op_NoDossier, t.op_Motif, t.op_Libelles, t.op_Montant, d.codeDevise,
       t.idDevise, t.ContrConf, t.ContrFin
FROM caTransaction t
  LEFT JOIN Devise d ON t.idDevise = d.IDDevise;

-- ---------------------------------------------------------------- dockers
CREATE OR REPLACE VIEW vue_docker_Personnel AS
SELECT p.Matricule, p.Nom, p.Prenoms, p.dteNaissance, p.Sexe, p.idFonction, f.libFonction,
       p.EmpPermanent, p.Taux AS TAUX, p.dteEmb, p.Remarques
FROM docker_Personnel p
  LEFT JOIN docker_Fonction f ON p.idFonction = f.idFonction;

-- One row per slip; nomP is the signatory, nbMatricule the number of workers on the slip.
CREATE OR REPLACE VIEW vue_docker_bordereau AS
SELECT b.idBordereau, b.idEntreprise, e.libEntreprise, b.dteBordereau, nv.LibNav, b.idCategorie,
       c.libCategorie, b.indFerie, b.indMatin, b.indSoir, u.nomP, b.PrimeSalissure,
       b.PrimePoidsLourds, b.HeureDebut, b.HeureFin, b.indLundi, b.indMardi, b.indMercredi,
       b.indJeudi, b.indVendredi, b.indSamedi, b.indDimanche, b.NoDossier,
       (SELECT COUNT(*) FROM docker_BordereauDetail bd WHERE bd.idBordereau = b.idBordereau) AS nbMatricule
FROM docker_Bordereau b
  INNER JOIN docker_Entreprise e ON b.idEntreprise = e.idEntreprise
  INNER JOIN docker_CategorieBordereau c ON b.idCategorie = c.idCategorie
  LEFT JOIN navires nv ON b.idNavire = nv.idNav
  LEFT JOIN admUtilisateur u ON b.idSignataire = u.IDEmp;

-- Hours of a slip, summed over its workers.
CREATE OR REPLACE VIEW vue_docker_bordereau_heures AS
SELECT idBordereau, SUM(nbHeuresNormales) AS HN, SUM(nbHeures30) AS H30,
       SUM(COALESCE(nbHeures60, 0) + COALESCE(nbHeures60plus20, 0)) AS H60,
       SUM(COALESCE(nbHeures100, 0) + COALESCE(nbHeures100plus20, 0)) AS H100
FROM docker_BordereauDetail
GROUP BY idBordereau;

-- Hours of each worker on each slip, and their amounts at the worker's hourly rate (Taux):
-- normal hours at the rate, overtime at +30%, +60%, +60%+20%, +100% and +100%+20%.
CREATE OR REPLACE VIEW vue_docker_personnel_heures AS
SELECT b.NoDossier, b.idBordereau, b.dteBordereau, b.idNavire AS idNav, nv.LibNav, b.idCategorie,
       c.libCategorie, p.Matricule, p.Nom, p.Prenoms,
       bd.nbHeuresNormales AS HN, bd.nbHeures30 AS H30, bd.nbHeures60 AS H60,
       bd.nbHeures60plus20 AS H60plus20, bd.nbHeures100 AS H100, bd.nbHeures100plus20 AS H100plus20,
       p.EmpPermanent AS PERMANENT,
       CAST(bd.nbHeuresNormales * CAST(p.Taux AS DECIMAL(19,4)) AS DECIMAL(19,4)) AS mntHN,
       CAST(bd.nbHeures30 * CAST(p.Taux AS DECIMAL(19,4)) * 1.3 AS DECIMAL(19,4)) AS mntHS30,
       CAST(bd.nbHeures60 * CAST(p.Taux AS DECIMAL(19,4)) * 1.6 AS DECIMAL(19,4)) AS mntHS60,
       CAST(bd.nbHeures60plus20 * CAST(p.Taux AS DECIMAL(19,4)) * 1.8 AS DECIMAL(19,4)) AS mntHS60plus20,
       CAST(bd.nbHeures100 * CAST(p.Taux AS DECIMAL(19,4)) * 2 AS DECIMAL(19,4)) AS mntHS100,
       CAST(bd.nbHeures100plus20 * CAST(p.Taux AS DECIMAL(19,4)) * 2.2 AS DECIMAL(19,4)) AS mntHS100plus20
FROM docker_BordereauDetail bd
  INNER JOIN docker_Bordereau b ON bd.idBordereau = b.idBordereau
  INNER JOIN docker_Personnel p ON bd.NoMatricule = p.Matricule
  INNER JOIN docker_CategorieBordereau c ON b.idCategorie = c.idCategorie
  LEFT JOIN navires nv ON b.idNavire = nv.idNav;

CREATE OR REPLACE VIEW vue_rpt_docker_bordereau AS
SELECT NoDossier, dteBordereau, idBordereau, libCategorie, nbMatricule, HeureDebut, HeureFin
FROM vue_docker_bordereau;

-- Hours of a dossier by slip category.
CREATE OR REPLACE VIEW Vue_docker_Dossier_Resume AS
SELECT NoDossier, idNav, LibNav, idCategorie, libCategorie, COUNT(DISTINCT idBordereau) AS NbBordereau,
       SUM(HN) AS HN, SUM(H30) AS H30, SUM(H60) AS H60, SUM(H60plus20) AS H60plus20,
       SUM(H100) AS H100, SUM(H100plus20) AS H100plus20
FROM vue_docker_personnel_heures
GROUP BY NoDossier, idNav, LibNav, idCategorie, libCategorie;
