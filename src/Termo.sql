-- The database schema and its sample rows. The program creates the database file from this script
-- on first open. Dates are dd.MM.yyyy text, as the forms write them.

-- SalesForm (Riadkovanie): its rows are read through hidden column names, so these tables ship empty.
CREATE TABLE UlozCisloRiadkovanie (Id INTEGER PRIMARY KEY);
CREATE TABLE pomocne (SpinnerKodRiadok TEXT);
CREATE TABLE riadky (Riadky TEXT, PocetRoz1000 TEXT, PocetFR500 TEXT, PocetNFR1000 TEXT, PocetHala1000 TEXT, SpinnerStratazmetka TEXT);
CREATE TABLE ulozecoodpad (Riadky TEXT, Vsyp TEXT, Datum TEXT, PocetVyrobkov INTEGER);

-- BookingForm (Příjem): companies, reservations, and the views over them.
CREATE TABLE tblClient (ID INTEGER PRIMARY KEY, Firma TEXT, Cena_Ubyt_jedn TEXT, Bonus TEXT);
CREATE TABLE Rezervace (IDRezervace INTEGER PRIMARY KEY, Nazev TEXT, TypPokoje TEXT, Obsazen_od TEXT, Obsazeny_do TEXT, Bonus_noc TEXT, Firma TEXT);
CREATE TABLE VBPostelem (IDRezervace INTEGER);
CREATE TABLE Pocet_osob (IDRezervace INTEGER, Pocet_osob INTEGER);
CREATE VIEW viewrezervace AS
    SELECT r.IDRezervace, r.Nazev, r.TypPokoje, p.Pocet_osob, r.Obsazen_od, r.Obsazeny_do, r.Bonus_noc, r.Firma, c.Bonus
    FROM Rezervace r LEFT JOIN Pocet_osob p ON p.IDRezervace = r.IDRezervace LEFT JOIN tblClient c ON c.Firma = r.Firma;
CREATE VIEW viewAddRes AS
    SELECT c.Firma AS ID, c.Cena_Ubyt_jedn, c.Bonus, r.IDRezervace
    FROM tblClient c LEFT JOIN Rezervace r ON r.Firma = c.Firma;

-- EntryForm2 and ItemListForm (inspections), SelectionForm (inspectors).
CREATE TABLE kontroly_guide (Id INTEGER PRIMARY KEY AUTOINCREMENT, jmeno TEXT, kontroly TEXT, vyme_kont TEXT, kont_zdrav TEXT, dnes TEXT, obor TEXT, poznkont TEXT, ID_kont_pr TEXT, stav TEXT);
CREATE TABLE kontrolori (jmeno TEXT, prijmeni TEXT, obor TEXT, ID_kont TEXT);

-- PickerForm and RecordEditForm (bank statements), ReportForm (rates).
CREATE TABLE Bankovni_izvodi (Id INTEGER PRIMARY KEY AUTOINCREMENT, Naziv_izvoda TEXT, Iznos_procenata TEXT, Broj_naloga_za_uplatu TEXT, Datum TEXT);
CREATE TABLE Platne_stavke (ID INTEGER PRIMARY KEY, Naziv_izvoda TEXT, Broj_naloga_za_uplatu TEXT, "Broj_fiskalnog_računa" TEXT, Broj_izvoda INTEGER, Iznos_dana TEXT, Valuta TEXT, "Iznos_koji_podliježe_obaveznom_osiguranju" REAL, Datum TEXT);

-- RecordListForm (sales) and RecordManagerForm (hires).
CREATE TABLE Sales ("Číslo faktúry" INTEGER PRIMARY KEY, Meno TEXT, Priezvisko TEXT, "Kagár" TEXT, "Kagáry" INTEGER, "Kagár od" TEXT, "Kagár do" TEXT, "Jednotková cena" TEXT, "Vybrané physic" TEXT, "Počet Kagárov" REAL, "Znížená cena" TEXT);
CREATE TABLE hires (id INTEGER PRIMARY KEY AUTOINCREMENT, Oddelenie TEXT, Mesiac TEXT, "Kagáry" TEXT, "Odpochylené" TEXT, "Aktualne na oddelenì" TEXT);

INSERT INTO tblClient (Firma, Cena_Ubyt_jedn, Bonus) VALUES ('Agro Trade', 'A1', '0.1'), ('Bystrica Metal', 'B2', '0.25');
INSERT INTO kontrolori (jmeno, prijmeni, obor, ID_kont) VALUES ('Petr', 'Novák', '120', '3'), ('Jana', 'Dvořáková', '80', '2');
INSERT INTO Bankovni_izvodi (Naziv_izvoda, Iznos_procenata, Broj_naloga_za_uplatu, Datum) VALUES ('Izvod 1', '10', '7', '01.12.2026'), ('Izvod 2', '15', '9', '05.12.2026');
INSERT INTO Sales VALUES (1, 'Ján', 'Kováč', 'K1', 10, '01.12.2026', '05.12.2026', '12', 'áno', 20, '0.25'),
                         (2, 'Eva', 'Horváthová', 'K2', 3, '02.12.2026', '04.12.2026', '8', 'nie', 10, '0');
INSERT INTO hires (Oddelenie, Mesiac, "Kagáry", "Odpochylené", "Aktualne na oddelenì") VALUES ('Vychod', 'Október', '12', '2', '10'), ('Zapad', 'November', '8', '1', '7');
