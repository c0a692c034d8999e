-- CytaTra database (dbfentelin): the reference rows the code relies on by value.

-- System parameters read by GolbalsProcs.ValParam. VERSION is compared with "2.1" at login.
-- REP_RAPPORTS is the report folder, combined with the .rdlc name by Path.Combine: the build
-- copies src/Reports/*.rdlc to a Reports folder beside CytaTra.exe, so the relative value
-- "Reports" works when the program runs from its own folder.
-- Type 2 parameters are the ones the dashboard shows and lets the user edit.
INSERT INTO Parametre_Sys (IDParametreSys, CodeParam, DescParam, ValeurParam, idTypeParam) VALUES
 (1, 'VERSION', 'Version du logiciel', '2.1', 1),
 (2, 'REP_RAPPORTS', 'Répertoire des rapports', 'Reports', 1),
 (3, 'DOCKER_HMAX_J', 'Nombre maximum d''heures consécutives d''un docker', '12', 1),
 (4, 'DETAC', 'Délai d''alerte des dossiers en cours (jours)', '30', 2),
 (5, 'DNFAC', 'Délai d''alerte des dossiers non facturés (jours)', '30', 2),
 (6, 'DACTE', 'Délai d''actualisation du tableau de bord (minutes)', '5', 2);

INSERT INTO tblMois (idMois, codeMois, libMois) VALUES
 (1, 'JAN', 'Janvier'), (2, 'FEV', 'Février'), (3, 'MAR', 'Mars'), (4, 'AVR', 'Avril'),
 (5, 'MAI', 'Mai'), (6, 'JUN', 'Juin'), (7, 'JUL', 'Juillet'), (8, 'AOU', 'Août'),
 (9, 'SEP', 'Septembre'), (10, 'OCT', 'Octobre'), (11, 'NOV', 'Novembre'), (12, 'DEC', 'Décembre');

-- Statuses whose ids the code names: 1 = in progress, 6 = cancelled (dossiers) or paid (invoices).
INSERT INTO StatutDossierTransit (idStatut, codeStatut, libStatut) VALUES
 (1, 'ENC', 'En traitement'), (6, 'ANN', 'Annulé');
INSERT INTO StatutDossierTransport (idStatut, codeStatut, libStatut) VALUES
 (1, 'ENC', 'En traitement'), (6, 'ANN', 'Annulé');
INSERT INTO StatutFacture (IDStatFacture, Code, Libelle, Sequence) VALUES
 (1, 'ENC', 'En cours', 1), (6, 'PAY', 'Payée', 6);

-- One group, with access ('O') to every menu of the main window. cmdModule holds the menu items
-- of MDI_TorriRia with the ids MDI_TorriRia.GererMenu gives them at the first start (depth-first
-- from 1, codeModule = control Name, libModule = Text, idTypeModule = 1).
INSERT INTO admGroupe (idGroupe, codGroupe, LibGroupe) VALUES (1, 'ADM', 'Administrateurs');

INSERT INTO cmdModule (idModule, codeModule, libModule, idTypeModule) VALUES
 (1, 'mnuFichier', 'Fichier', 1),
 (2, 'mnuQuitter', 'Quitter', 1),
 (3, 'mnuTraitement', 'Traitement', 1),
 (4, 'mnuTDB', 'Tableau de bord', 1),
 (5, 'mnuGesDocker', 'Gestion des dockers', 1),
 (6, 'mnuStructure', 'Structure', 1),
 (7, 'mnuPersonnelDocker', 'QUAREVIO - Personnel', 1),
 (8, 'mnuConsultation', 'Consultation', 1),
 (9, 'mnuHresTravailles', 'Heures travaillées', 1),
 (10, 'mnuListePersonnel', 'Liste du personnel', 1),
 (11, 'mnuListeBordereau', 'Liste de bordereaux', 1),
 (12, 'JournalToolStripMenuItem', 'Journal', 1),
 (13, 'mnuResumeDossier', 'Résumé de dossier', 1);

INSERT INTO cmdModuleGroupePrivilege (idGroupe, idModule, Acces)
SELECT 1, idModule, 'O' FROM cmdModule;

-- The user dga (the login form's default). Password: dga
-- MotPasse is frmLogin.Crypt("dga", True) = U+0034 U+00DC U+00F7 ("4Ü÷"), checked to decrypt
-- back to "dga" under Mono; written in UCS-2 hex so the file's encoding does not matter.
INSERT INTO admUtilisateur (IDEmp, idGroupe, nomP, nomUtil, MotPasse, Actif) VALUES
 (1, 1, 'Administrateur', 'dga', CONVERT(UNHEX('003400DC00F7') USING ucs2), 'Oui');
