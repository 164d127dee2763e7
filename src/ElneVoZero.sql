-- The ElneVoZero database: its tables and the view qryLabels, as the App dataset names them.
CREATE TABLE tblOrders (
    IDRecord INTEGER PRIMARY KEY AUTOINCREMENT,
    Site VARCHAR(2), [Order] INT, DueDate VARCHAR(255), Dept VARCHAR(1), Model VARCHAR(13),
    Line1 VARCHAR(4), Line2 VARCHAR(4), Line3 VARCHAR(4), Line4 VARCHAR(4), MKTCode VARCHAR(16),
    UPCCode VARCHAR(11), SerialPFX VARCHAR(2), SerialBWPFX VARCHAR(3), SerialBW VARCHAR(8),
    Serial VARCHAR(6), SerialSFX VARCHAR(1), Qty SMALLINT, UInit VARCHAR(3), DatePrinted DATETIME,
    Notes VARCHAR(255), LPInit VARCHAR(255), LAInit VARCHAR(255), PrinterNo VARCHAR(25));

CREATE TABLE tblModels (
    Model VARCHAR(12) PRIMARY KEY, IDGroup VARCHAR(12), Bldg VARCHAR(10), Dock VARCHAR(10),
    BXTyp1 VARCHAR(10), BXQty1 SMALLINT, BXTyp2 VARCHAR(10), BXQty2 SMALLINT,
    BXTyp3 VARCHAR(10), BXQty3 SMALLINT, BXTyp4 VARCHAR(10), BXQty4 SMALLINT,
    FormName VARCHAR(40), ShipMis1 VARCHAR(25), ShipMis2 VARCHAR(25), ShipMis3 VARCHAR(25),
    ShipMis4 VARCHAR(25));

CREATE TABLE tblScan (
    sca_Site VARCHAR(3), sca_OrderID INT, sca_Box TINYINT, sca_Model VARCHAR(13),
    sca_BSSerial VARCHAR(12), sca_ESSerial VARCHAR(12), sca_SQty SMALLINT, sch_Date DATETIME,
    sca_User VARCHAR(25), sca_BPSerial VARCHAR(12), sch_EPSerial VARCHAR(12), sch_PQty SMALLINT,
    sch_BRSerial VARCHAR(12), sch_ERSerial VARCHAR(12), sch_RQty SMALLINT);

CREATE TABLE tblShipSerial (shp_LabelSerial INT PRIMARY KEY, shp_LabelYear SMALLINT);
INSERT INTO tblShipSerial (shp_LabelSerial, shp_LabelYear) VALUES (9000000, 2000);

CREATE TABLE tblShipLabel (
    shp_Order INT, shp_Site VARCHAR(25), shp_Date DATETIME, shp_Dept VARCHAR(25),
    shp_Bldg VARCHAR(25), shp_Model VARCHAR(25), shp_SerialPFX VARCHAR(25),
    shp_BegSerial VARCHAR(25), shp_EndSerial VARCHAR(25), shp_SerialSFX VARCHAR(25),
    shp_IDGroup VARCHAR(25), shp_Form VARCHAR(25), shp_BoxType VARCHAR(25), shp_Qty SMALLINT,
    shp_Box SMALLINT, shp_BoxQty SMALLINT, shp_Boxes SMALLINT, shp_LBLSerial INT);

CREATE VIEW qryLabels AS
SELECT tblOrders.[Order], tblOrders.DueDate, tblOrders.Dept, tblOrders.Model, tblOrders.SerialPFX,
       tblOrders.Serial, tblOrders.SerialSFX, tblOrders.Qty, tblModels.IDGroup, tblModels.Bldg,
       tblModels.Dock, tblModels.BXTyp1, tblModels.BXQty1, tblModels.BXTyp2, tblModels.BXQty2,
       tblModels.BXTyp3, tblModels.BXQty3, tblModels.BXTyp4, tblModels.BXQty4, tblOrders.Site,
       tblModels.FormName, tblModels.ShipMis1, tblModels.ShipMis2, tblModels.ShipMis3,
       tblModels.ShipMis4
FROM tblOrders INNER JOIN tblModels ON tblOrders.Model = tblModels.Model;
