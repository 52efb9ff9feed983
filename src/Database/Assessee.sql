-- Assessee.mdb (cnAssessee): the assessees. A form's command line names one by AssesseeNo.
-- The forms join the address parts as text, so PIN is text too. PAN, LoginPassword and DOI (date
-- of incorporation or birth, as the portal asks for it) are the assessee's e-filing login.
CREATE TABLE IF NOT EXISTS AssesseeInfo (
    AssesseeNo INTEGER PRIMARY KEY,
    Assessee_Name TEXT,
    PAN TEXT,
    Address1 TEXT,
    Address2 TEXT,
    Address3 TEXT,
    Address4 TEXT,
    City TEXT,
    District TEXT,
    State TEXT,
    PIN TEXT,
    LoginPassword TEXT,
    DOI TEXT
);
