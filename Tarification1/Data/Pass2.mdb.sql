-- Pass2.mdb: the user name and password that Loggin1 accepts and ChangePassword changes.
CREATE TABLE Pass2 (ID INTEGER PRIMARY KEY AUTOINCREMENT, Passe TEXT, UserName TEXT);
INSERT INTO Pass2 (Passe, UserName) VALUES ('1234', 'Admin');
