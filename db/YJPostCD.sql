-- YJPostCD.ysd: tables of the dbPostCD database (SQLite; the Jet stand-in opens it).

CREATE TABLE T_PostCode (
    PostCode TEXT,
    Address TEXT
);
