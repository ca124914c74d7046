CREATE TABLE Directions (Fname TEXT, Address TEXT, City TEXT, State TEXT, Zip TEXT, Phone1 TEXT, Ext1 TEXT,
    Phone2 TEXT, Ext2 TEXT, Memm TEXT, Directions TEXT);
