-- Eine alte Toernverwaltung.mdb: ohne Wacheplan, Bordkassa ohne die neuen Spalten, leere Felder.
DROP TABLE "Wacheplan";
ALTER TABLE "Bordkassa" DROP COLUMN "Waehrung";
ALTER TABLE "Bordkassa" DROP COLUMN "W-Betrag";
INSERT INTO "Agentur" ("Agentur", "Ort") VALUES ('Adria Yachting', 'Split'), ('Kvarner Sail', 'Rijeka');
INSERT INTO "Boot" ("Bootname", "Marke", "Wassertank", "Kaution", "Radar") VALUES ('Seestern', 'Bavaria', 300, 1500.5, 1), ('Möwe', 'Elan', NULL, NULL, NULL);
INSERT INTO "BootKalkulation" ("Toern", "Boot", "Kosten", "DatumAnzahlung") VALUES ('Kornati 2023', 'Seestern', 2400, '2023-03-01 00:00:00');
INSERT INTO "Bordkassa" ("Toern", "VZName", "Betrag", "Datum") VALUES ('Kornati 2023', 'Hansi', 45.5, '2023-05-02 00:00:00');
INSERT INTO "Charter" ("Charterfirma", "Straße", "Ort") VALUES ('Sail Split', 'Obala 1', 'Split');
INSERT INTO "CrewAdressen" ("Zuname", "Vorname", "VZname", "AlterersterToern", "GebDatum") VALUES ('Huber', 'Hans', 'Hansi', 1998, '1970-04-12 00:00:00'), ('Maier', 'Eva', 'Evi', NULL, NULL);
INSERT INTO "Listdaten" ("Bezeichnung", "Feld1") VALUES ('Reviere', 'Kornati');
INSERT INTO "Postleitzahlen" ("PLZ", "Ort") VALUES (1010, 'Wien'), (8010, 'Graz');
INSERT INTO "Steuerdaten" ("Bezeichnung", "Feld1") VALUES ('Drucker', 'A4'), ('Pfad', 'C:\Toern');
INSERT INTO "TC" ("Toern", "VZname", "Navigator") VALUES ('Kornati 2023', 'Hansi', 1);
INSERT INTO "ToernKalkulation" ("Toern", "Charterkosten", "Crewanzahl") VALUES ('Kornati 2023', 2400, 6);
INSERT INTO "Toernname" ("Toernbezeichnung", "DatumVon", "DatumBis", "Skipper") VALUES ('Kornati 2023', '2023-05-01 00:00:00', '2023-05-08 00:00:00', 'Hansi'), ('Istrien 2024', NULL, NULL, 'Evi');
