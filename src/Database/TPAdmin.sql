-- TPAdmin.mdb (cnTPAdmin): the auditors. AuditorName comes first: the forms list the first column
-- of "SELECT * from AuditorInfo" in their auditor picker.
CREATE TABLE IF NOT EXISTS AuditorInfo (
    AuditorName TEXT,
    MembershipNo TEXT,
    CAaddress TEXT,
    FirmRegNo TEXT
);
