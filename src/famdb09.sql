CREATE TABLE Sheet1 (
    Record_Number INTEGER PRIMARY KEY,
    First_Name TEXT,
    Last_Name TEXT,
    Title TEXT,
    Date_of_Birth TEXT,
    Home_Phone TEXT,
    Cell_Phone TEXT,
    Fax_Phone TEXT,
    Address TEXT,
    Street TEXT,
    City TEXT,
    State TEXT,
    Postal_Code TEXT,
    E_Mail_Address TEXT
);
