-- The fuel log's table; CarFuel.db is made from this file: sqlite3 CarFuel.db < CarFuel.sql
CREATE TABLE CarFuel_tot (
    id DECIMAL NOT NULL PRIMARY KEY,
    Dates DATETIME,
    brand_model NVARCHAR(50),
    Miles_Start DECIMAL,
    Miles_Stop DECIMAL,
    Gallons_FillUp DECIMAL,
    Price_Gallon DECIMAL,
    Price_Total DECIMAL,
    FillUp_Full BIT,
    Operator NVARCHAR(50)
);
