-- The Accounts table that Account.GetAccounts reads; no rows are shipped.
CREATE TABLE Accounts (
    AccountID serial PRIMARY KEY,
    FullName varchar(100) NOT NULL,
    Email varchar(100) NOT NULL
);
