-- The database of frm3TabulkySQL: the six tables of dsVzor, with a few sample rows.
-- The build makes bin/<configuration>/net48/dsVzor.db from this script when there is none.

CREATE TABLE tblStavVyrobku (
    Stav_vyrobku VARCHAR(20) NOT NULL PRIMARY KEY,
    Koment TEXT
);

CREATE TABLE tblVyrobek (
    Cislo_vyrobku INTEGER NOT NULL PRIMARY KEY,
    Nazev_vyrobku VARCHAR(25),
    Stav_vyrobku VARCHAR(25) REFERENCES tblStavVyrobku (Stav_vyrobku),
    Koment TEXT
);

CREATE TABLE tblZakaznik (
    Identifikacni_cislo_zakaznika VARCHAR(10) NOT NULL PRIMARY KEY,
    Nazev_zakaznika VARCHAR(30),
    Adresa_zakazníka VARCHAR(40),
    Koment TEXT
);

CREATE TABLE tblDleNormy (
    Cislo_normy VARCHAR(255) NOT NULL PRIMARY KEY,
    Druh_normy VARCHAR(60)
);

CREATE TABLE tblPropojovaciZ_V (
    Identifikacni_cislo_zakaznika VARCHAR(30) NOT NULL REFERENCES tblZakaznik (Identifikacni_cislo_zakaznika),
    Cislo_vyrobku INTEGER NOT NULL REFERENCES tblVyrobek (Cislo_vyrobku),
    PRIMARY KEY (Identifikacni_cislo_zakaznika, Cislo_vyrobku)
);

CREATE TABLE tblPropojovaciV_N (
    Cislo_vyrobku INTEGER NOT NULL REFERENCES tblVyrobek (Cislo_vyrobku),
    Cislo_normy VARCHAR(40) NOT NULL REFERENCES tblDleNormy (Cislo_normy),
    PRIMARY KEY (Cislo_vyrobku, Cislo_normy)
);

INSERT INTO tblStavVyrobku VALUES ('Ve výrobě', 'Vyrábí se');
INSERT INTO tblStavVyrobku VALUES ('Skladem', NULL);
INSERT INTO tblStavVyrobku VALUES ('Vyřazen', 'Již se nevyrábí');

INSERT INTO tblVyrobek VALUES (101, 'Šroub M8', 'Skladem', NULL);
INSERT INTO tblVyrobek VALUES (102, 'Matice M8', 'Skladem', 'Pozinkovaná');
INSERT INTO tblVyrobek VALUES (103, 'Podložka 8', 'Ve výrobě', NULL);
INSERT INTO tblVyrobek VALUES (104, 'Nýt 4x10', 'Vyřazen', NULL);

INSERT INTO tblZakaznik VALUES ('Z001', 'Novák s.r.o.', 'Brno, Kounicova 12', NULL);
INSERT INTO tblZakaznik VALUES ('Z002', 'Strojírny Dvořák', 'Praha, Na Poříčí 5', 'Stálý zákazník');
INSERT INTO tblZakaznik VALUES ('Z003', 'Kovo Svoboda', 'Ostrava, Nádražní 40', NULL);

INSERT INTO tblDleNormy VALUES ('ČSN 02 1143', 'Šrouby');
INSERT INTO tblDleNormy VALUES ('ČSN 02 1401', 'Matice');

INSERT INTO tblPropojovaciZ_V VALUES ('Z001', 101);
INSERT INTO tblPropojovaciZ_V VALUES ('Z001', 102);
INSERT INTO tblPropojovaciZ_V VALUES ('Z001', 103);
INSERT INTO tblPropojovaciZ_V VALUES ('Z002', 104);

INSERT INTO tblPropojovaciV_N VALUES (101, 'ČSN 02 1143');
INSERT INTO tblPropojovaciV_N VALUES (102, 'ČSN 02 1401');
