-- Details.mdb: the company details shown on the main window and printed on the invoice.
CREATE TABLE Details (
    "N°" INTEGER PRIMARY KEY,
    AnimationBar TEXT, CompanyName TEXT, Addresse TEXT, Tele TEXT, CustomerMessage TEXT, CustomerCare TEXT
);
INSERT INTO Details ("N°", AnimationBar, CompanyName, Addresse, Tele, CustomerMessage, CustomerCare)
VALUES (1, 'Bienvenue', 'Assurance Auto', '1 Rue de la Paix, Paris', '01 23 45 67 89', 'Merci de votre confiance', 'Service client : 01 23 45 67 80');
