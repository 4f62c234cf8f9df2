-- Ein Export: ein Törn mit Boot, Charterfirma, Agentur und zwei Crewmitgliedern.
INSERT INTO "ToernnameE" ("Toernbezeichnung", "DatumVon", "DatumBis", "Ausgangsmarina", "EndeMarina", "Bootsname", "Skipper", "smSegel", "Revier") VALUES ('Kornati 2025', '2025-06-07 00:00:00', '2025-06-14 00:00:00', 'ACI Split', 'ACI Split', 'Seestern', 'Hansi', '120', 'Kornaten');
-- Das Boot kommt aus einem älteren Export: Verbrauch und Kosten (VerbrauchLiterproSm bis WiFi) sind leer.
INSERT INTO "BootE" ("Bootname", "Marke", "Charterfirma", "Marina", "Wassertank", "Kaution", "Radar", "Segelyacht") VALUES ('Seestern', 'Bavaria', 'Sail Split', 'ACI Split', 300, 1500, 1, 1);
INSERT INTO "CharterE" ("Charterfirma", "Ort", "Agentur") VALUES ('Sail Split', 'Split', 'Adria Yachting');
INSERT INTO "AgenturE" ("Agentur", "Ort", "Ansprechsperson") VALUES ('Adria Yachting', 'Wien', 'Frau Berger');
INSERT INTO "TCE" ("Toern", "VZname", "Navigator") VALUES ('Kornati 2025', 'Hansi', 1), ('Kornati 2025', 'Evi', 0);
INSERT INTO "CrewAdressenE" ("Zuname", "Vorname", "VZname", "Ort", "GebDatum") VALUES ('Huber', 'Hans', 'Hansi', 'Wien', '1970-04-12 00:00:00'), ('Maier', 'Eva', 'Evi', 'Graz', NULL);
