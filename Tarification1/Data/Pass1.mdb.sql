-- Pass1.mdb: the user name that ATarification shows and prints on the invoice.
CREATE TABLE Pass1 (Pass TEXT, UserName TEXT);
INSERT INTO Pass1 (Pass, UserName) VALUES ('1234', 'Admin');
