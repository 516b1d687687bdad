-- YJUser.ysd: tables of the dbUser database (SQLite; the Jet stand-in opens it).

CREATE TABLE T_User (
    UserName TEXT,
    [Password] TEXT
);
