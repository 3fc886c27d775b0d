-- Prices.mdb: the unit prices; ATarification shows the first one.
CREATE TABLE Price (Prices INTEGER PRIMARY KEY);
INSERT INTO Price (Prices) VALUES (1000);
