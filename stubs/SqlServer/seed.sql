-- Seed rows for the SQL Server stand-in: the least the program needs to open.
-- Load after prelude.sql and db/SYTEVO.sql.
SET search_path = dbo, public;

-- The association's settings; the flags show every tab. 'about:blank' keeps the site tab
-- without sending the browser anywhere.
INSERT INTO Dannye (Id, Nazva, Inn, Site, EE, W, Gaz, LKBDG, LKDolg, LKRash, LKAdr, AktPeriod)
VALUES (1, 'Демо', '0000000000', 'about:blank', true, true, true, true, true, true, true, '2024-2025');

INSERT INTO TPeriod (Period) VALUES ('2024-2025');

INSERT INTO Hozjain (FIO, Password) VALUES ('Хозяин  73', '222');

-- Estimates named by the SQL.
INSERT INTO TypSm (NTypSm) VALUES ('Оплата ЭЭ'), ('Оплата воды'), ('Оплата газа'), ('В банк-из банка');
