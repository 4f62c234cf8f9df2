-- Törns, Crew und Kalkulationen mit falschen Verweisen; Dalmatien 2019 gibt es nicht mehr.
INSERT INTO "Toernname" ("ID", "Toernbezeichnung") VALUES (5, 'Kornati 2025'), (8, 'Istrien 2024');
INSERT INTO "TC" ("Toern", "VZname", "IDToern") VALUES ('Kornati 2025', 'Hansi', '99'), ('Istrien 2024', 'Evi', NULL), ('Dalmatien 2019', 'Hansi', '3');
INSERT INTO "ToernKalkulation" ("ID", "Toern") VALUES (11, 'Kornati 2025'), (12, 'Istrien 2024');
INSERT INTO "BootKalkulation" ("Toern", "Boot", "IDToern") VALUES ('Kornati 2025', 'Seestern', NULL), ('Istrien 2024', 'Möwe', '1');
