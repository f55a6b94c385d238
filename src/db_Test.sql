-- The tables of db_TestDataSet: people (T_Test1) and cities (T_Test2).
CREATE TABLE IF NOT EXISTS T_Test1 (
    ID1 INT NOT NULL PRIMARY KEY,
    Name1 VARCHAR(255),
    CityID INT
);

CREATE TABLE IF NOT EXISTS T_Test2 (
    CityID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    CityName VARCHAR(255)
);
