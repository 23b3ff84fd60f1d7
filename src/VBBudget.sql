-- The MyBudgets database, in the plainest form that the forms' SQL uses. Jet compares and sorts
-- text without regard to letter case, hence COLLATE NOCASE. Amounts and months are text.
CREATE TABLE HomoSapiens (UserName TEXT COLLATE NOCASE, UserPassword TEXT COLLATE NOCASE, UserNumber TEXT COLLATE NOCASE);
CREATE TABLE Licensing (ID6 INTEGER PRIMARY KEY AUTOINCREMENT, RecordType TEXT COLLATE NOCASE, LicenseCode TEXT, FirstUserCreationDate TEXT);
CREATE TABLE PayPeriods (UserName TEXT COLLATE NOCASE, PayPeriodDescription TEXT COLLATE NOCASE, PayPeriodSort TEXT COLLATE NOCASE);
CREATE TABLE Bills (ID3 INTEGER PRIMARY KEY AUTOINCREMENT, UserName TEXT COLLATE NOCASE, ExpenseDescription TEXT COLLATE NOCASE, ExpenseAmt TEXT COLLATE NOCASE);
CREATE TABLE BudgetTemplates (UserName TEXT COLLATE NOCASE, PayPeriodSort TEXT COLLATE NOCASE, IncomeExpenseSwitch TEXT COLLATE NOCASE,
    IncomeDescription TEXT COLLATE NOCASE, IncomeAmt TEXT COLLATE NOCASE, ExpenseDescription TEXT COLLATE NOCASE, ExpenseAmt TEXT COLLATE NOCASE);
CREATE TABLE Budget (ID INTEGER PRIMARY KEY AUTOINCREMENT, UserName TEXT COLLATE NOCASE, BudgetYear TEXT COLLATE NOCASE, BudgetMonth TEXT COLLATE NOCASE,
    IncomeExpenseSwitch TEXT COLLATE NOCASE, IncomeDescription TEXT COLLATE NOCASE, IncomeAmt TEXT COLLATE NOCASE, ExpenseDescription TEXT COLLATE NOCASE,
    ExpenseAmt TEXT COLLATE NOCASE, ExpenseStatus TEXT COLLATE NOCASE, PayPeriodSort TEXT COLLATE NOCASE, PayPeriodDescription TEXT COLLATE NOCASE);
-- A trial not yet started: LicenseCode = Encrypt("TRIAL"), FirstUserCreationDate = Encrypt("INIT").
INSERT INTO Licensing (RecordType, LicenseCode, FirstUserCreationDate) VALUES ('L', '/ZqzRl9TLJEjuxN3Ulomvw==', 'HUBtsV6LDTqV/6UHDzqGXQ==');
