-- The Eco5_Record database that RecordImport reads and writes: meters, fee rates, meter readings.
-- FeeSet: 1 and 2 two-period (high, extra-high voltage), 3 and 4 three-period with a fixed peak,
-- 5 and 6 three-period with a variable peak (S5 is the variable peak's energy rate). The S columns
-- are the summer rates, the NS columns the others: 1 to 4 basic charges, 5 to 8 energy rates.
CREATE TABLE PowerMeter (
    MeterID int PRIMARY KEY,
    LoopName varchar(50) NOT NULL,
    OCap int NOT NULL,
    HalfCap int NOT NULL,
    SatHalfCap int NOT NULL,
    OffCap int NOT NULL
);

CREATE TABLE FeeSet (
    ID int PRIMARY KEY,
    FeeType int NOT NULL,
    SupplyType int NOT NULL,
    S1 float NOT NULL,
    S2 float NOT NULL,
    S3 float NOT NULL,
    S4 float NOT NULL,
    S5 float NOT NULL,
    S6 float NOT NULL,
    S7 float NOT NULL,
    S8 float NOT NULL,
    NS1 float NOT NULL,
    NS2 float NOT NULL,
    NS3 float NOT NULL,
    NS4 float NOT NULL,
    NS5 float NOT NULL,
    NS6 float NOT NULL,
    NS7 float NOT NULL,
    NS8 float NOT NULL
);

-- RecDate is text, 'yyyy/MM/dd HH:mm:ss'; TopHour to OffHour are cumulative kWh counters.
CREATE TABLE MeterRecord (
    MeterID int NOT NULL,
    RecDate varchar(19) NOT NULL,
    TopHour numeric(18, 2),
    HalfHour numeric(18, 2),
    SatHalfHour numeric(18, 2),
    OffHour numeric(18, 2),
    Demand numeric(18, 2),
    DemandHalf numeric(18, 2),
    DemandSatHalf numeric(18, 2),
    DemandOff numeric(18, 2),
    W numeric(18, 2),
    V_ar numeric(18, 2),
    VA numeric(18, 2),
    PF numeric(18, 2),
    Iavg numeric(18, 2),
    Vavg numeric(18, 2),
    KWh numeric(18, 2),
    PRIMARY KEY (MeterID, RecDate)
);

INSERT INTO PowerMeter (MeterID, LoopName, OCap, HalfCap, SatHalfCap, OffCap) VALUES (1, '迴路1', 0, 0, 0, 0);
INSERT INTO PowerMeter (MeterID, LoopName, OCap, HalfCap, SatHalfCap, OffCap) VALUES (2, '迴路2', 0, 0, 0, 0);
INSERT INTO PowerMeter (MeterID, LoopName, OCap, HalfCap, SatHalfCap, OffCap) VALUES (3, '迴路3', 0, 0, 0, 0);
INSERT INTO PowerMeter (MeterID, LoopName, OCap, HalfCap, SatHalfCap, OffCap) VALUES (4, '迴路4', 0, 0, 0, 0);
INSERT INTO PowerMeter (MeterID, LoopName, OCap, HalfCap, SatHalfCap, OffCap) VALUES (5, '迴路5', 0, 0, 0, 0);
INSERT INTO PowerMeter (MeterID, LoopName, OCap, HalfCap, SatHalfCap, OffCap) VALUES (6, '迴路6', 0, 0, 0, 0);
INSERT INTO PowerMeter (MeterID, LoopName, OCap, HalfCap, SatHalfCap, OffCap) VALUES (7, '迴路7', 0, 0, 0, 0);
INSERT INTO PowerMeter (MeterID, LoopName, OCap, HalfCap, SatHalfCap, OffCap) VALUES (8, '迴路8', 0, 0, 0, 0);
INSERT INTO PowerMeter (MeterID, LoopName, OCap, HalfCap, SatHalfCap, OffCap) VALUES (9, '迴路9', 0, 0, 0, 0);
INSERT INTO PowerMeter (MeterID, LoopName, OCap, HalfCap, SatHalfCap, OffCap) VALUES (10, '迴路10', 0, 0, 0, 0);

INSERT INTO FeeSet VALUES (1, 2, 0, 223.6, 0, 44.7, 44.7, 3.13, 0, 2.09, 1.45, 166.9, 166.9, 33.3, 33.3, 3.02, 0, 1.99, 1.34);
INSERT INTO FeeSet VALUES (2, 2, 1, 217.3, 0, 43.4, 43.4, 3.07, 0, 1.95, 1.4, 160.6, 160.6, 32.1, 32.1, 2.96, 0, 1.83, 1.29);
INSERT INTO FeeSet VALUES (3, 3, 0, 223.6, 166.9, 44.7, 44.7, 4.26, 2.7, 1.8, 1.35, 166.9, 166.9, 33.3, 33.3, 0, 2.62, 1.71, 1.27);
INSERT INTO FeeSet VALUES (4, 3, 1, 217.3, 160.6, 43.4, 43.4, 4.21, 2.66, 1.67, 1.3, 160.6, 160.6, 32.1, 32.1, 0, 2.58, 1.58, 1.22);
INSERT INTO FeeSet VALUES (5, 4, 0, 223.6, 166.9, 44.7, 44.7, 7.22, 2.7, 1.8, 1.35, 166.9, 166.9, 33.3, 33.3, 0, 2.62, 1.71, 1.27);
INSERT INTO FeeSet VALUES (6, 4, 1, 217.3, 160.6, 43.4, 43.4, 7.16, 2.66, 1.67, 1.3, 160.6, 160.6, 32.1, 32.1, 0, 2.58, 1.58, 1.22);
