CREATE TABLE Inventory (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    ItemNumber VARCHAR(50),
    Description VARCHAR(50),
    Units VARCHAR(50),
    InStock DECIMAL,
    Price DECIMAL
);
