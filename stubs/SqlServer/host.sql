-- The host program's database as the SQL Server stand-in serves it (PostgreSQL): schema dbo first on the
-- search path, the host's tables that the module's views and the host stand-in read, the procedure
-- CountFidelPrint, and a little sample data.
CREATE SCHEMA IF NOT EXISTS dbo;
DO $$ BEGIN EXECUTE format('ALTER DATABASE %I SET search_path = dbo, public', current_database()); END $$;
SET search_path = dbo, public;

-- SQL Server compares bit columns with integers.
CREATE OR REPLACE FUNCTION bool_eq_int(boolean, integer) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT $1 = ($2 <> 0)';
DO $$ BEGIN
  CREATE OPERATOR dbo.= (LEFTARG = boolean, RIGHTARG = integer, FUNCTION = bool_eq_int);
EXCEPTION WHEN duplicate_function OR duplicate_object THEN NULL;
END $$;

CREATE TABLE IF NOT EXISTS Magasin (id int PRIMARY KEY, nom varchar(50) NOT NULL);
CREATE TABLE IF NOT EXISTS CarteFidel (
  id int PRIMARY KEY, idMag int REFERENCES Magasin(id), intitule int NOT NULL DEFAULT 0,
  nom varchar(50), prenom varchar(50), adr varchar(100), adr2 varchar(100), cp varchar(10), ville varchar(50),
  email varchar(100), mobile varchar(20), numInterne varchar(20), observations varchar(500),
  dateCreation timestamp NOT NULL, dateModif timestamp,
  jourNaiss smallint, moisNaiss smallint, anneeNaiss smallint);
CREATE TABLE IF NOT EXISTS Achat (
  id serial PRIMARY KEY, idCarteFidel int NOT NULL REFERENCES CarteFidel(id), dateAchat timestamp NOT NULL,
  nbrArticles int NOT NULL, montant numeric(10,2) NOT NULL);
-- The card print queue, one row per card to print, with its print option.
CREATE TABLE IF NOT EXISTS FidelPrint (id serial PRIMARY KEY, idCarteFidel int NOT NULL, opt int NOT NULL);
-- The purchase period stored by ucDateRange.Store(), the last day excluded.
CREATE TABLE IF NOT EXISTS PeriodeAchats (debut timestamp NOT NULL, finExclue timestamp NOT NULL);

CREATE OR REPLACE FUNCTION CountFidelPrint(opt int, OUT cnt int) LANGUAGE sql
  AS 'SELECT count(*)::int FROM dbo.FidelPrint f WHERE f.opt = $1';

INSERT INTO Magasin VALUES (1, 'Paris Opéra'), (2, 'Lyon Bellecour'), (3, 'Lille Centre') ON CONFLICT DO NOTHING;
INSERT INTO CarteFidel (id, idMag, intitule, nom, prenom, adr, cp, ville, email, mobile, numInterne, observations,
                        dateCreation, dateModif, jourNaiss, moisNaiss, anneeNaiss) VALUES
  (1001, 1, 1, 'Martin', 'Paul', '12 rue Auber', '75009', 'Paris', 'paul.martin@example.fr', '0611223344', 'C1001', 'Préfère les coupes ajustées', '2025-03-02', '2026-01-10', 15, 3, 1980),
  (1002, 1, 1, 'Bernard', 'Luc', '3 avenue de l''Opéra', '75001', 'Paris', '', '0622334455', 'C1002', '', '2025-06-20', NULL, 2, 11, NULL),
  (1003, 2, 1, 'Petit', 'Hugo', '8 place Bellecour', '69002', 'Lyon', 'hugo.petit@example.fr', NULL, 'C1003', 'Retouches en boutique', '2026-01-05', '2026-02-01', 28, 6, 1992),
  (1004, 2, 2, 'Durand', 'Claire', '21 quai Saint-Antoine', '69005', 'Lyon', NULL, '0633445566', 'C1004', '', '2026-02-14', NULL, NULL, NULL, NULL),
  (1005, 3, 1, 'Leroy', 'Marc', '5 rue Esquermoise', '59000', 'Lille', 'marc.leroy@example.fr', '0644556677', 'C1005', '', '2024-11-30', '2025-12-01', 9, 9, 1975)
ON CONFLICT DO NOTHING;
INSERT INTO Achat (idCarteFidel, dateAchat, nbrArticles, montant)
SELECT * FROM (VALUES
  (1001, timestamp '2026-01-10 11:20', 2, 389.00), (1001, timestamp '2026-03-14 16:05', 1, 129.90),
  (1002, timestamp '2025-12-20 10:15', 3, 512.50), (1003, timestamp '2026-02-01 15:40', 1, 89.00),
  (1005, timestamp '2025-11-28 17:30', 4, 760.00), (1005, timestamp '2026-04-02 12:00', 1, 59.90)) v
WHERE NOT EXISTS (SELECT 1 FROM Achat);
