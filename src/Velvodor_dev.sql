-- The Velvodor_dev database as IDemo1 reads it: table lkMarket and its markets.
-- Run at start by the SQL Server stand-in (stubs/SqlServer) on SQLite.
CREATE TABLE lkMarket (
  MarketID int identity primary key,
  MarketName nvarchar(50),
  ActiveMarket bit,
  DentalActiveDate datetime,
  Tstamp timestamp
);

INSERT INTO lkMarket (MarketID, MarketName, ActiveMarket, DentalActiveDate, Tstamp) VALUES
  (1, 'Atlanta', 1, '2006-01-01', X'00000000000007D1'),
  (3, 'Boston', 1, '2007-03-15', X'00000000000007D2'),
  (7, 'Chicago', 1, '2007-07-01', X'00000000000007D3'),
  (12, 'Denver', 0, '2005-10-01', X'00000000000007D4'),
  (28, 'El Paso', 1, NULL, X'00000000000007D5'),
  (31, 'Fresno', 1, '2008-02-01', X'00000000000007D6');
