-- Stand-in for the Telvino corporate database (SQL Server, not to be had here), in PostgreSQL:
-- the import table that dgOUT_CorpDBV2 fills and its two import procedures. Safe to load again.

SET client_min_messages = warning;

CREATE TABLE IF NOT EXISTS TELVINO_IMPORT_DATA (
    ID bigint NOT NULL,
    row_num integer NOT NULL,
    PART_NAME varchar(255),
    DEVICENAME varchar(255),
    DATASETNAME varchar(255),
    MEASDATIME timestamp,
    JSN varchar(50),
    SOURCEFILENAME varchar(255),
    FEAT_NAME varchar(255),
    FEATURE_TYPE varchar(50),
    X_LOCATION double precision,
    Y_LOCATION double precision,
    Z_LOCATION double precision,
    VECTOR_I double precision,
    VECTOR_J double precision,
    VECTOR_K double precision,
    AREA varchar(255),
    MEAS_NAME varchar(50),
    MEAS_TYPE varchar(50),
    MEAS_NOM double precision,
    MEAS_USL double precision,
    MEAS_LSL double precision,
    MEAS_DESC varchar(255),
    MEAS_ACTLUAL double precision,
    MEAS_URL double precision,
    MEAS_LRL double precision,
    AUX_1 varchar(255),
    AUX_2 varchar(255),
    AUX_3 varchar(255),
    AUX_4 varchar(255),
    AUX_5 varchar(255),
    AUX_6 varchar(255),
    AUX_7 varchar(255),
    AUX_8 varchar(255),
    AUX_9 varchar(255),
    AUX_10 varchar(255),
    DATASET_ID integer,
    Feature_ID integer,
    Meas_ID integer,
    BATCH_ID integer,
    PRIMARY KEY (ID, row_num)
);

-- The actual import of the rows staged under ProcessID: row 1 is the header row, every other
-- row one measurement.
CREATE OR REPLACE FUNCTION Telvino_actualV3(ErrorThreshold integer, ProcessID bigint, ChildId integer,
    TestMode integer, OverwriteAllowed text,
    OUT ErrorID integer, OUT ErrorMessage text, OUT InsertedMeasurements integer, OUT InvalidMeasurements integer)
AS $$
    SELECT 0, 'Imported ' || count(*) || ' measurements of process ' || ProcessID, count(*)::integer, 0
    FROM TELVINO_IMPORT_DATA WHERE ID = ProcessID AND row_num > 1
$$ LANGUAGE sql;

-- The nominal import of the rows staged under P_id; answers the number of nominal rows.
CREATE OR REPLACE FUNCTION TELVINO_FULL_NOMINAL(P_id bigint, Childid integer, PART_ID integer,
    DEVICE_ID integer, DATASET_ID integer)
RETURNS integer
AS $$
    SELECT count(*)::integer FROM TELVINO_IMPORT_DATA WHERE ID = P_id AND row_num > 1
$$ LANGUAGE sql;
