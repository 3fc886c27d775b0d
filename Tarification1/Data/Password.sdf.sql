-- Password.sdf: the Password table that ChangePassword's table adapter saves to.
CREATE TABLE Password (UserName TEXT, Password TEXT);
