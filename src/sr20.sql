-- Nutrient database of the Food Composition page: the tables of the USDA National Nutrient
-- Database for Standard Reference, Release 20 (FD_GROUP, FOOD_DES, NUTR_DEF, NUT_DATA) with the
-- SR columns that the program reads, and GRP_MST, the program's own nutrient groups, whose
-- GRP_CODE each NUTR_DEF row names. A small sample of SR20 foods; values are per 100 g.
-- The build turns this file into sr20.db beside the exe.

CREATE TABLE FD_GROUP (FdGrp_Cd TEXT PRIMARY KEY, FdGrp_Desc TEXT NOT NULL);
CREATE TABLE FOOD_DES (NDB_No TEXT PRIMARY KEY, FdGrp_Cd TEXT NOT NULL REFERENCES FD_GROUP, Long_Desc TEXT NOT NULL);
CREATE TABLE GRP_MST (GRP_CODE TEXT PRIMARY KEY, "DESC" TEXT NOT NULL);
CREATE TABLE NUTR_DEF (Nutr_No TEXT PRIMARY KEY, Units TEXT NOT NULL, Tagname TEXT, NutrDesc TEXT NOT NULL,
    Num_Dec INTEGER, SR_Order INTEGER, GRP_CODE TEXT NOT NULL REFERENCES GRP_MST);
CREATE TABLE NUT_DATA (NDB_No TEXT NOT NULL REFERENCES FOOD_DES, Nutr_No TEXT NOT NULL REFERENCES NUTR_DEF,
    Nutr_Val DOUBLE NOT NULL, PRIMARY KEY (NDB_No, Nutr_No));

INSERT INTO FD_GROUP VALUES
    ('0100', 'Dairy and Egg Products'),
    ('0900', 'Fruits and Fruit Juices'),
    ('1100', 'Vegetables and Vegetable Products');

INSERT INTO FOOD_DES VALUES
    ('01009', '0100', 'Cheese, cheddar'),
    ('01077', '0100', 'Milk, whole, 3.25% milkfat'),
    ('01116', '0100', 'Yogurt, plain, whole milk, 8 grams protein per 8 ounce'),
    ('01123', '0100', 'Egg, whole, raw, fresh'),
    ('09003', '0900', 'Apples, raw, with skin'),
    ('09040', '0900', 'Bananas, raw'),
    ('09200', '0900', 'Oranges, raw, all commercial varieties'),
    ('09316', '0900', 'Strawberries, raw'),
    ('11090', '1100', 'Broccoli, raw'),
    ('11124', '1100', 'Carrots, raw'),
    ('11457', '1100', 'Spinach, raw'),
    ('11529', '1100', 'Tomatoes, red, ripe, raw, year round average');

INSERT INTO GRP_MST VALUES
    ('01', 'Proximates'),
    ('02', 'Minerals');

INSERT INTO NUTR_DEF VALUES
    ('255', 'g', 'WATER', 'Water', 2, 100, '01'),
    ('208', 'kcal', 'ENERC_KCAL', 'Energy', 0, 300, '01'),
    ('203', 'g', 'PROCNT', 'Protein', 2, 600, '01'),
    ('204', 'g', 'FAT', 'Total lipid (fat)', 2, 800, '01'),
    ('205', 'g', 'CHOCDF', 'Carbohydrate, by difference', 2, 1100, '01'),
    ('301', 'mg', 'CA', 'Calcium, Ca', 0, 5300, '02'),
    ('303', 'mg', 'FE', 'Iron, Fe', 2, 5400, '02'),
    ('307', 'mg', 'NA', 'Sodium, Na', 0, 5800, '02');

-- One row a food: water, energy, protein, fat, carbohydrate, calcium, iron, sodium.
CREATE TEMP TABLE SAMPLE (NDB_No TEXT, v255 REAL, v208 REAL, v203 REAL, v204 REAL, v205 REAL, v301 REAL, v303 REAL, v307 REAL);
INSERT INTO SAMPLE VALUES
    ('01009', 36.75, 403, 24.90, 33.14, 1.28, 721, 0.68, 621),
    ('01077', 88.32, 60, 3.22, 3.25, 4.52, 113, 0.03, 40),
    ('01116', 87.90, 61, 3.47, 3.25, 4.66, 121, 0.05, 46),
    ('01123', 75.84, 147, 12.58, 9.94, 0.77, 53, 1.83, 140),
    ('09003', 85.56, 52, 0.26, 0.17, 13.81, 6, 0.12, 1),
    ('09040', 74.91, 89, 1.09, 0.33, 22.84, 5, 0.26, 1),
    ('09200', 86.75, 47, 0.94, 0.12, 11.75, 40, 0.10, 0),
    ('09316', 90.95, 32, 0.67, 0.30, 7.68, 16, 0.41, 1),
    ('11090', 89.30, 34, 2.82, 0.37, 6.64, 47, 0.73, 33),
    ('11124', 88.29, 41, 0.93, 0.24, 9.58, 33, 0.30, 69),
    ('11457', 91.40, 23, 2.86, 0.39, 3.63, 99, 2.71, 79),
    ('11529', 94.52, 18, 0.88, 0.20, 3.89, 10, 0.27, 5);
INSERT INTO NUT_DATA SELECT NDB_No, '255', v255 FROM SAMPLE UNION ALL SELECT NDB_No, '208', v208 FROM SAMPLE
    UNION ALL SELECT NDB_No, '203', v203 FROM SAMPLE UNION ALL SELECT NDB_No, '204', v204 FROM SAMPLE
    UNION ALL SELECT NDB_No, '205', v205 FROM SAMPLE UNION ALL SELECT NDB_No, '301', v301 FROM SAMPLE
    UNION ALL SELECT NDB_No, '303', v303 FROM SAMPLE UNION ALL SELECT NDB_No, '307', v307 FROM SAMPLE;
DROP TABLE SAMPLE;
