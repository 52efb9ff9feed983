-- Financial Desktop.mdb (cnFinancial): the returns filed, listed by frmReturnDetails as text.
CREATE TABLE IF NOT EXISTS AuditReturnFile (
    AssesseeName TEXT,
    AssesseePAN TEXT,
    AY TEXT,
    FiledBy TEXT,
    FiledOn TEXT,
    FormName TEXT,
    AckNo TEXT,
    Status TEXT,
    Remarks TEXT
);
