-- TPIT.mdb (cnTPIT): the assessee's figures for a year, read by Form 29B. AY holds the year of the
-- command line, such as 2014.
CREATE TABLE IF NOT EXISTS TaxCredit115JAACreditLapsed (
    AssesseeNo INTEGER,
    AY TEXT,
    TaxableIncome DOUBLE,
    TaxTaxableIncome DOUBLE
);

CREATE TABLE IF NOT EXISTS AOPCoTrustGenInfo (
    AssesseeNo INTEGER,
    AY TEXT,
    CoNetProfit DOUBLE
);

-- Form 29B compares both adjustment names with text without testing for NULL, so a row that has
-- only one side holds '' on the other.
CREATE TABLE IF NOT EXISTS BookProfitAdjustment (
    AssesseeNo INTEGER,
    AY TEXT,
    PositiveAdjustment TEXT NOT NULL DEFAULT '',
    PositiveAmt DOUBLE,
    NegativeAdjustment TEXT NOT NULL DEFAULT '',
    NegativeAmt DOUBLE
);
