-- Data file of the program (the "Access" file that My.Settings.datasource names), as SQL.
-- The build makes Mecanoplus.accdb from it beside the program; the OleDb stand-in in stubs/ opens it
-- with SQLite. Column order matters: the code reads some columns by index.

CREATE TABLE [users] (
    [id] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Nom] TEXT,
    [Prénom] TEXT,
    [nom_prenom] TEXT,
    [login] TEXT,
    [mdp] TEXT,
    [role] TEXT
);

CREATE TABLE [activites] (
    [ID] INTEGER PRIMARY KEY,
    [Immatriculation] TEXT,
    [Marque véhicule] TEXT,
    [Modèle véhicule] TEXT,
    [Date d'entrée] DATETIME,
    [Date de sortie] DATETIME,
    [Km] TEXT,
    [Dépanage] TEXT,
    [Tarif_depan] TEXT,
    [Infos dépanage] TEXT,
    [Nature des travaux] TEXT,
    [Personne en charge] TEXT,
    [facture_id] TEXT,
    [Prix Pièces] TEXT,
    [Prix main d'oeuvre] TEXT,
    [Autres frais] TEXT,
    [Total  HT] TEXT,
    [Total TTC] TEXT,
    [Avance] TEXT,
    [Reste] TEXT,
    [Reste TTC] TEXT,
    [Méthode de paiement] TEXT,
    [infos paiement] TEXT,
    [Date cheque] DATETIME,
    [Reclamation client] TEXT,
    [Recla_motif] TEXT,
    [Commentaire] TEXT
);

CREATE TABLE [Pieces_activite] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [ID_facture] TEXT,
    [pieces] TEXT,
    [qte_piece] TEXT,
    [Prix_unit] TEXT,
    [Prix_piece] TEXT,
    [Fournisseur_piece] TEXT
);

CREATE TABLE [Pieces_list] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [L1] TEXT,
    [L2] TEXT,
    [L3] TEXT,
    [L4] TEXT,
    [L5] TEXT
);

CREATE TABLE [modeles_vhl] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Marque] TEXT,
    [Modele] TEXT,
    [Année de production] TEXT,
    [Fin de production] TEXT
);

CREATE TABLE [Fournisseurs] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Fournisseur] TEXT
);

CREATE TABLE [Methode_de_paiement] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Méthode de paiement] TEXT
);

CREATE TABLE [Nature des travaux] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Nature des travaux] TEXT
);

CREATE TABLE [options_app] (
    [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Company_name] TEXT,
    [Company_adress] TEXT,
    [Company_tel] TEXT
);

INSERT INTO [users] ([Nom], [Prénom], [nom_prenom], [login], [mdp], [role]) VALUES ('Admin', 'Garage', 'Admin,Garage', 'admin', 'admin', 'Admin');
INSERT INTO [Methode_de_paiement] ([Méthode de paiement]) VALUES ('Espèces'), ('Chèque'), ('Carte bancaire'), ('Virement');
INSERT INTO [Nature des travaux] ([Nature des travaux]) VALUES ('Entretien'), ('Mécanique'), ('Carrosserie'), ('Électricité'), ('Diagnostic');
INSERT INTO [Fournisseurs] ([Fournisseur]) VALUES ('Fournisseur 1'), ('Fournisseur 2'), ('Stock du garage');
INSERT INTO [options_app] ([Company_name], [Company_adress], [Company_tel]) VALUES ('', '', '');
