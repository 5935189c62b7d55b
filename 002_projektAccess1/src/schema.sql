CREATE TABLE IF NOT EXISTS nxenesit (
    Kodi INT PRIMARY KEY,
    Emri VARCHAR(50),
    `Mesatarja Lendeve` DOUBLE,
    Ditelindja DATE
);
