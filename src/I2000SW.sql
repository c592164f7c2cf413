-- The product database: the Product table in the column order of the typed DataSet, then the three
-- columns that Form1 reads at indexes 61 (note shown when the defaults are sent), 62 (1 where
-- Sens/Trip is programmed, so the pot test is offered) and 63 (the Eng model list entry), and the
-- view that the product list reads. The build turns this into I2000SW.db beside the program.
CREATE TABLE Product (
    ProductID INTEGER PRIMARY KEY,
    M2K TEXT, Model TEXT, LowS TEXT, LowP TEXT, LowB TEXT, HighS TEXT, HighP TEXT, HighB TEXT,
    Set_Units TEXT, Set_Blank TEXT, Set_Sensitivity TEXT, Set_SenTrip TEXT, Set_Pulses TEXT, Set_GainC TEXT,
    Set_Average TEXT, Set_Window TEXT, Set_OOR TEXT, Set_SRate TEXT, Set_Multiplier TEXT, Set_Offset TEXT,
    Set_TempComp TEXT, Set_MaxDist TEXT, Set_VNoise TEXT, Set_SNoise TEXT, Set_4mASet TEXT, Set_20mASet TEXT,
    Set_4mACal TEXT, Set_20mACal TEXT, Set_T1D TEXT, Set_T1W TEXT, Set_T1T TEXT, Set_T2D TEXT, Set_T2W TEXT, Set_T2T TEXT,
    Def_Units TEXT, Def_Blank TEXT, Def_Sensitivity TEXT, Def_SenTrip TEXT, Def_Pulses TEXT, Def_GainC TEXT,
    Def_Average TEXT, Def_Window TEXT, Def_OOR TEXT, Def_SRate TEXT, Def_Multiplier TEXT, Def_Offset TEXT,
    Def_TempComp TEXT, Def_MaxDist TEXT, Def_VNoise TEXT, Def_SNoise TEXT, Def_4mASet TEXT, Def_20mASet TEXT,
    Def_4mACal TEXT, Def_20mACal TEXT, Def_T1D TEXT, Def_T1W TEXT, Def_T1T TEXT, Def_T2D TEXT, Def_T2W TEXT, Def_T2T TEXT,
    Def_Note TEXT NOT NULL DEFAULT '',
    SensTripProgrammed TEXT NOT NULL DEFAULT '0',
    EngModel TEXT NOT NULL DEFAULT '0'
);

CREATE VIEW [Product Query] AS SELECT ProductID, M2K, Model FROM Product;

INSERT INTO Product VALUES (1, 'M2K-2003', 'IRU-2003', '30', '5', '1.00', '90', '20', '0.50',
    '1', '1.00', '50', '1', '10', '1', '4', '25.00', '10', '10', '1.000', '0.00', '1', '25.00', '0', '20', '1.00', '25.00', '800', '4000', '5.00', '1.00', '0', '10.00', '1.00', '3',
    '1', '0.80', '60', '0', '12', '1', '4', '25.00', '10', '10', '1.000', '0.00', '1', '25.00', '0', '20', '0.80', '25.00', '800', '4000', '5.00', '1.00', '0', '10.00', '1.00', '3',
    'Factory defaults, 4-20 mA', '1', '0');
INSERT INTO Product VALUES (2, 'M2K-2002', 'IRU-2002', '35', '6', '1.00', '95', '20', '0.50',
    '1', '1.00', '55', '1', '12', '1', '4', '30.00', '10', '10', '1.000', '0.00', '1', '30.00', '0', '20', '1.00', '30.00', '800', '4000', '6.00', '2.00', '0', '12.00', '2.00', '3',
    '1', '0.80', '60', '0', '12', '1', '4', '30.00', '10', '10', '1.000', '0.00', '1', '30.00', '0', '20', '0.80', '30.00', '800', '4000', '6.00', '2.00', '0', '12.00', '2.00', '3',
    'Factory defaults, trip 1 relay', '1', '2');
INSERT INTO Product VALUES (3, 'M2K-6429', 'IRU-6429', '40', '8', '1.00', '100', '20', '1.00',
    '1', '1.00', '70', '1', '15', '1', '8', '30.00', '10', '10', '1.000', '0.00', '1', '30.00', '0', '25', '1.00', '30.00', '800', '4000', '5.00', '1.00', '0', '10.00', '1.00', '3',
    '1', '1.00', '70', '1', '15', '1', '8', '30.00', '10', '10', '1.000', '0.00', '1', '30.00', '0', '25', '1.00', '30.00', '800', '4000', '5.00', '1.00', '0', '10.00', '1.00', '3',
    'Factory defaults, 0-5 V', '0', '15');
