-- extGarcon: the module's own database objects, brought up to date by UpdateExtModule.
-- Plain T-SQL; GO lines separate the batches. The table keeps its rows; the views are made anew.
IF OBJECT_ID('dbo.GARCON_Fidel', 'U') IS NULL
CREATE TABLE dbo.GARCON_Fidel (
    idCarteFidel int NOT NULL PRIMARY KEY,
    taille smallint NULL,
    poids smallint NULL,
    tourPoitrine smallint NULL,
    tourTaille smallint NULL,
    Epaule int NOT NULL,
    Bassin int NOT NULL,
    Cuisse int NOT NULL,
    CoupeVeste1 int NOT NULL,
    TailleVeste1 smallint NULL,
    CoupeVeste2 int NOT NULL,
    TailleVeste2 smallint NULL,
    CoupePantalon int NOT NULL,
    TaillePantalon smallint NULL,
    TailleGiletOpt smallint NULL,
    TailleVesteSportOpt smallint NULL,
    TaillePantalonSportOpt smallint NULL,
    TailleChemiseOpt int NOT NULL,
    RetouchesPantalonBasRevers decimal(6,2) NULL,
    RetouchesPantalonBasSimple decimal(6,2) NULL,
    RetouchesPantalonEntrejambe decimal(6,2) NULL,
    RetouchesPantalonReprUniqTaille decimal(6,2) NULL,
    RetouchesPantalonReprUniqBassin decimal(6,2) NULL,
    RetouchesPantalonReprTailleEtBassin decimal(6,2) NULL,
    RetouchesPantalonRelachUniqTaille decimal(6,2) NULL,
    RetouchesPantalonRelachUniqBassin decimal(6,2) NULL,
    RetouchesPantalonRelachTailleEtBassin decimal(6,2) NULL,
    RetouchesPantalonCreuserFond decimal(6,2) NULL,
    RetouchesPantalonRelachPointe decimal(6,2) NULL,
    RetouchesPantalonReprCoteJambe decimal(6,2) NULL,
    RetouchesPantalonRetressisBas decimal(6,2) NULL,
    RetouchesPantalonRenfort bit NULL,
    RetouchesPantalonEnleverSacPoches bit NULL,
    RetouchesVesteRaccMancheBouton decimal(6,2) NULL,
    RetouchesVesteRaccMancheSansBouton decimal(6,2) NULL,
    RetouchesVesteLongueurManche decimal(6,2) NULL,
    RetouchesVesteRallongeManche decimal(6,2) NULL,
    RetouchesVesteCintrageCote decimal(6,2) NULL,
    RetouchesVesteCintrageMilieuDos decimal(6,2) NULL,
    RetouchesVesteRelacherFentes bit NULL,
    RetouchesVesteFermerFentes bit NULL,
    RetouchesVestePliCol bit NULL,
    RetouchesVesteReprendreCol bit NULL,
    RetouchesVesteEpauletteDroite decimal(6,2) NULL,
    RetouchesVesteEpauletteGauche decimal(6,2) NULL,
    RetouchesVesteRaccVeste decimal(6,2) NULL,
    RetouchesVesteHauteurMilieuDos decimal(6,2) NULL,
    RetouchesVesteSerrerRevers bit NULL,
    RetouchesVesteCintrageGilet decimal(6,2) NULL,
    IsRetouchesPantalonBasRevers bit NULL,
    IsRetouchesPantalonBasSimple bit NULL,
    IsRetouchesPantalonEntrejambe bit NULL,
    IsRetouchesPantalonReprUniqTaille bit NULL,
    IsRetouchesPantalonReprUniqBassin bit NULL,
    IsRetouchesPantalonReprTailleEtBassin bit NULL,
    IsRetouchesPantalonRelachUniqTaille bit NULL,
    IsRetouchesPantalonRelachUniqBassin bit NULL,
    IsRetouchesPantalonRelachTailleEtBassin bit NULL,
    IsRetouchesPantalonCreuserFond bit NULL,
    IsRetouchesPantalonRelachPointe bit NULL,
    IsRetouchesPantalonReprCoteJambe bit NULL,
    IsRetouchesPantalonRetressisBas bit NULL,
    IsRetouchesVesteRaccMancheBouton bit NULL,
    IsRetouchesVesteRaccMancheSansBouton bit NULL,
    IsRetouchesVesteLongueurManche bit NULL,
    IsRetouchesVesteRallongeManche bit NULL,
    IsRetouchesVesteCintrageCote bit NULL,
    IsRetouchesVesteCintrageMilieuDos bit NULL,
    IsRetouchesVesteEpauletteDroite bit NULL,
    IsRetouchesVesteEpauletteGauche bit NULL,
    IsRetouchesVesteRaccVeste bit NULL,
    IsRetouchesVesteHauteurMilieuDos bit NULL,
    IsRetouchesVesteCintrageGilet bit NULL,
    IsClientDepareille bit NULL,
    IsClubRuby bit NULL,
    IsValideAnthony bit NULL,
    CoupePantalon2 int NOT NULL,
    TaillePantalon2 smallint NULL
)
GO
IF OBJECT_ID('dbo.GarconFidelRechPeriode', 'V') IS NOT NULL DROP VIEW dbo.GarconFidelRechPeriode
GO
IF OBJECT_ID('dbo.GarconFidelRech', 'V') IS NOT NULL DROP VIEW dbo.GarconFidelRech
GO
-- One row per card: card fields, store, totals over all purchases, birthday as month*100+day, Garcon columns.
CREATE VIEW dbo.GarconFidelRech AS
SELECT c.id, c.intitule, c.nom, c.prenom, m.nom AS nomMag, c.adr, c.adr2, c.cp, c.ville, c.email, c.mobile,
       c.numInterne, c.observations, c.dateCreation, c.dateModif, a.dernierAchat,
       c.moisNaiss * 100 + c.jourNaiss AS moisNaiss, c.anneeNaiss,
       COALESCE(a.nbrPass, 0) AS nbrPassTot, COALESCE(a.nbrArt, 0) AS nbrArtTot, COALESCE(a.montant, 0) AS montantTot,
       g.taille, g.poids, g.tourPoitrine, g.tourTaille, g.Epaule, g.Bassin, g.Cuisse,
       g.CoupeVeste1, g.TailleVeste1, g.CoupeVeste2, g.TailleVeste2, g.CoupePantalon, g.TaillePantalon,
       g.CoupePantalon2, g.TaillePantalon2, g.TailleGiletOpt, g.TailleVesteSportOpt, g.TaillePantalonSportOpt, g.TailleChemiseOpt
FROM dbo.CarteFidel c
LEFT JOIN dbo.Magasin m ON m.id = c.idMag
LEFT JOIN (SELECT idCarteFidel, COUNT(*) AS nbrPass, SUM(nbrArticles) AS nbrArt, SUM(montant) AS montant, MAX(dateAchat) AS dernierAchat
           FROM dbo.Achat GROUP BY idCarteFidel) a ON a.idCarteFidel = c.id
LEFT JOIN dbo.GARCON_Fidel g ON g.idCarteFidel = c.id
GO
-- The same with the totals over the stored purchase period.
CREATE VIEW dbo.GarconFidelRechPeriode AS
SELECT r.*, COALESCE(p.nbrPass, 0) AS nbrPassPer, COALESCE(p.nbrArt, 0) AS nbrArtPer, COALESCE(p.montant, 0) AS montantPer
FROM dbo.GarconFidelRech r
LEFT JOIN (SELECT h.idCarteFidel, COUNT(*) AS nbrPass, SUM(h.nbrArticles) AS nbrArt, SUM(h.montant) AS montant
           FROM dbo.Achat h JOIN dbo.PeriodeAchats pa ON h.dateAchat >= pa.debut AND h.dateAchat < pa.finExclue
           GROUP BY h.idCarteFidel) p ON p.idCarteFidel = r.id
GO
