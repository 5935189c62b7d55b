-- Schema of Shkolla.db, the SQLite file that stands in for the Access file here (README.md).
CREATE TABLE IF NOT EXISTS nxenesit (
    Kodi INT PRIMARY KEY,
    Emri VARCHAR(50),
    `Mesatarja Lendeve` DOUBLE,
    Ditelindja DATE
);
