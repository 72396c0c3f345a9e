-- Schema of Comptes.mdb: the tables and columns that MdlFonction reads, by name and by index.
CREATE TABLE Compte (
    Numero_Compte TEXT PRIMARY KEY,
    Intitule_Compte TEXT
);
CREATE TABLE Type_Operation (
    Numero_Type_Ope INTEGER,
    Nom_Type_Ope TEXT PRIMARY KEY
);
-- Numero_Compte holds the account's title (see Ajout).
CREATE TABLE Operation (
    Numero_Ope TEXT PRIMARY KEY,
    Intitule_Ope TEXT,
    Numero_Compte TEXT,
    Date_Ope DATETIME,
    Montant_Ope DOUBLE,
    Nom_Type_Ope TEXT,
    Commentaire_Ope TEXT
);
