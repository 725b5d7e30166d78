-- The Customers table that Form1 shows, with a few sample rows. Quoted names keep their case.
DROP TABLE IF EXISTS Customers;
CREATE TABLE Customers (
    cust_pk serial PRIMARY KEY,
    "cust_Company" varchar(80),
    "cust_Prefix" varchar(10),
    "cust_FirstName" varchar(40),
    "cust_MiddleName" varchar(40),
    "cust_LastName" varchar(40),
    "cust_Suffix" varchar(10),
    "cust_Address1" varchar(80),
    "cust_Address2" varchar(80),
    "cust_City" varchar(40),
    "cust_State" varchar(20),
    "cust_Postal" varchar(20),
    "cust_Country" varchar(40),
    "cust_Email" varchar(80),
    "cust_PhoneDay" varchar(20),
    "cust_PhoneDayType" varchar(10),
    "cust_PhoneNight" varchar(20),
    "cust_PhoneNightType" varchar(10),
    "cust_Created" timestamp NOT NULL DEFAULT now(),
    "cust_Version" integer NOT NULL DEFAULT 1
);
INSERT INTO Customers ("cust_Company", "cust_Prefix", "cust_FirstName", "cust_MiddleName", "cust_LastName", "cust_Suffix",
    "cust_Address1", "cust_Address2", "cust_City", "cust_State", "cust_Postal", "cust_Country", "cust_Email",
    "cust_PhoneDay", "cust_PhoneDayType", "cust_PhoneNight", "cust_PhoneNightType") VALUES
    ('Acme Tools', 'Mr.', 'John', 'A.', 'Smith', NULL, '1 Main St', NULL, 'Springfield', 'IL', '62701', 'USA', 'john@acme.example', '555-0101', 'Work', '555-0102', 'Home'),
    ('Blue Sky Ltd', 'Ms.', 'Mary', NULL, 'Jones', NULL, '22 High St', 'Suite 4', 'Leeds', NULL, 'LS1 4AB', 'UK', 'mary@bluesky.example', '555-0201', 'Work', NULL, NULL),
    ('Cedar Inc', 'Dr.', 'Peter', 'J.', 'Brown', 'Jr.', '5 Oak Ave', NULL, 'Portland', 'OR', '97201', 'USA', 'peter@cedar.example', '555-0301', 'Cell', '555-0302', 'Home'),
    ('Delta Foods', 'Mrs.', 'Anna', NULL, 'Miller', NULL, '9 Lake Rd', NULL, 'Toronto', 'ON', 'M5H 2N2', 'Canada', 'anna@delta.example', '555-0401', 'Work', NULL, NULL),
    ('Echo Media', 'Mr.', 'Lars', NULL, 'Nielsen', NULL, '3 Harbour Way', NULL, 'Aarhus', NULL, '8000', 'Denmark', 'lars@echo.example', '555-0501', 'Cell', '555-0502', 'Cell');
