-- Tarife.mdb: the customers that ATarification lists, one row each.
CREATE TABLE Tarif (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    TxtNom TEXT, TxtPrenom TEXT, DtpNaissance TEXT, DtpPermis TEXT, TxtLieuDeNaissance TEXT,
    cboSex TEXT, TxtAddressPostal TEXT, TxtDomicile TEXT, TxtPortable TEXT, TxtReduction TEXT,
    TxtPrixaPayer TEXT, TxtAge TEXT, CboCheveux TEXT, DtpMec TEXT, Dtpacquisation TEXT,
    TxtPeriode TEXT, TxtPeriodeDeMec TEXT, TxtPeriodeAC TEXT, Cash TEXT, Changex TEXT,
    TxtMarque TEXT, TxtDiscount TEXT
);
