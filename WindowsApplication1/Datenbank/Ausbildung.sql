-- Ausbildung.mdb und AusbildungNeu.mdb: Tabellen und Spalten wie in den typisierten DataSets. Eine .mdb ist hier eine SQLite-Datei.
-- Ja/Nein-Felder sind wie bei Access nie leer: Null wird zu Nein.
CREATE TABLE "Kursmaterial" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Material" TEXT,
  "Listenpreis" DECIMAL,
  "Einkaufspreis" DECIMAL,
  "Lieferant" TEXT,
  "Datum" DATETIME,
  "Bemerkung" TEXT
);
CREATE TABLE "Veranstaltungen" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Veranstaltung" TEXT,
  "Datum" DATETIME,
  "Kosten" TEXT,
  "MaxAnzahl" TEXT,
  "Bemerkung" TEXT,
  "Ort1" TEXT,
  "Ort2" TEXT,
  "Ort3" TEXT
);
CREATE TABLE "Listbox" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "FormularName" TEXT,
  "feld1" TEXT,
  "feld2" TEXT,
  "feld3" TEXT,
  "feld4" TEXT,
  "feld5" TEXT,
  "feld6" TEXT,
  "feld7" TEXT,
  "feld8" TEXT,
  "feld9" TEXT,
  "feld10" TEXT,
  "feld11" TEXT,
  "feld12" TEXT,
  "feld13" TEXT,
  "feld14" TEXT,
  "feld15" TEXT,
  "feld16" TEXT,
  "feld17" TEXT,
  "feld18" TEXT,
  "feld19" TEXT,
  "feld20" TEXT,
  "feld21" TEXT,
  "feld22" TEXT,
  "feld23" TEXT,
  "feld24" TEXT,
  "feld25" TEXT,
  "feld26" TEXT,
  "feld27" TEXT,
  "feld28" TEXT
);
CREATE TABLE "Werbemassnahme" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Kurs" TEXT,
  "FB" TEXT,
  "DatumBeginn" DATETIME,
  "Werbeart" TEXT,
  "Werbeort" TEXT,
  "Werbedatum" DATETIME,
  "Bemerkung" TEXT,
  "Betrifft" TEXT,
  "Werbekosten" TEXT,
  "R1" TEXT,
  "R2" TEXT,
  "R3" TEXT
);
CREATE TABLE "MaterialKurs" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Kurs" TEXT,
  "FB" TEXT,
  "Material" TEXT,
  "VZName" TEXT,
  "Verkaufspreis" DECIMAL,
  "Bemerkung" TEXT
);
CREATE TABLE "VeranstalTeilnehmer" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "VZname" TEXT,
  "Veranstaltung" TEXT,
  "Veranstaltungsdatum" DATETIME,
  "Anmeldedatum" DATETIME,
  "Beitrag" TEXT,
  "Bemerkung" TEXT
);
CREATE TABLE "Kontakte" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "VZName" TEXT,
  "Bemerkung" TEXT,
  "emailAdresse" TEXT,
  "Datum" DATETIME,
  "HandyNr" TEXT,
  "DatumT" TEXT,
  "Kontaktart" TEXT,
  "reserve1" TEXT,
  "reserve2" DATETIME,
  "reserve3" TEXT,
  "reserve4" TEXT,
  "reserve5" TEXT,
  "reserve11" BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  "reserve41" BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  "reserve51" BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0
);
CREATE TABLE "Standort" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Bezeichnung" TEXT,
  "Strasse" TEXT,
  "Plz" INTEGER,
  "Ort" TEXT,
  "Typ" TEXT,
  "MaxTeilnehmer" TEXT,
  "Infrastruktur" TEXT,
  "Kosten" TEXT,
  "Bemerkung" TEXT,
  "Link" TEXT,
  "Karte" TEXT,
  "email" TEXT,
  "WEBSeite" TEXT,
  "Telefon" TEXT
);
CREATE TABLE "Kurse" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Kursbezeichnung" TEXT,
  "Fahrtbereich" TEXT,
  "Preis1" DECIMAL,
  "Preis2" DECIMAL,
  "Preis3" DECIMAL,
  "Kursbeginn" DATETIME,
  "Bemerkung" TEXT,
  "Vortragende" TEXT,
  "Reserve" TEXT,
  "Kursdauer" INTEGER,
  "Kursort" TEXT,
  "KostenKursort" TEXT,
  "Kursart" TEXT
);
CREATE TABLE "Teilnehmer" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "VZName" TEXT,
  "Kurs" TEXT,
  "FB" TEXT,
  "Bemerkung" TEXT,
  "KursPreis" DECIMAL,
  "KursBezahlt" DECIMAL,
  "Materialpreis" DECIMAL,
  "MaterialBezahlt" DECIMAL,
  "DatumKursBezahlt" DATETIME,
  "DatumKBFaellig" DATETIME
);
CREATE TABLE "Termine" (
  "ID" INTEGER PRIMARY KEY AUTOINCREMENT,
  "Kursbezeichnung" TEXT,
  "Fahrtbereich" TEXT,
  "VZName" TEXT,
  "Datum" DATETIME,
  "Thema" TEXT,
  "Anwesend" BIT NOT NULL ON CONFLICT REPLACE DEFAULT 0,
  "Bemerkung" TEXT,
  "AnzahlEinheiten" TEXT
);
