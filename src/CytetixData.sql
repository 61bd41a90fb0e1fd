-- The recipe book's database. The program runs this script on a database file that has no CytetixTable yet.
CREATE TABLE CytetixTable (
    RecNum INTEGER PRIMARY KEY AUTOINCREMENT,
    Catagory TEXT,
    RCPName TEXT,
    RCPDetail TEXT
);
INSERT INTO CytetixTable (Catagory, RCPName, RCPDetail) VALUES
    ('Breakfast', 'Pancakes', 'Whisk 1 cup flour, 1 egg, 1 cup milk and a pinch of salt.
Fry spoonfuls in a buttered pan until golden on both sides.'),
    ('Dessert', 'Martha''s Baked Apples', 'Core 4 apples and fill them with brown sugar and cinnamon.
Bake at 180 C for 30 minutes.');
