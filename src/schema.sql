CREATE TABLE IF NOT EXISTS "Users" (
    "ID" serial PRIMARY KEY,
    "Cognome" text,
    "Nome" text,
    "Indirizzo" text,
    "CodiceFiscale" text,
    "nTel1" text,
    "nTel2" text,
    "eMail" text
);

CREATE TABLE IF NOT EXISTS "Book" (
    "ID" serial PRIMARY KEY,
    "Titolo" text,
    "Autore" text,
    "Genere" text,
    "Casa Editrice" text,
    "Posizione" text
);
