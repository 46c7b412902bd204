-- The starter cheat database: one game table in the layout that CodeConversion creates
-- (its "ID Counter" is SQLite's auto-numbered INTEGER PRIMARY KEY), the lines of a code joined
-- with "~", and the game's CRC on its first row.
CREATE TABLE [Example Game] (ID INTEGER PRIMARY KEY, Effect varchar, Code longtext, [Game CRC Value] varchar, Comment varchar);
INSERT INTO [Example Game] (Effect, Code, [Game CRC Value], Comment) VALUES ('Infinite Health', 'patch=1,EE,2010A3F4,word,000003E7~patch=1,EE,2010A3F8,word,000003E7', 'A1B2C3D4', 'Both players');
INSERT INTO [Example Game] (Effect, Code) VALUES ('Max Money', 'patch=1,EE,2024B0C0,extended,0098967F');
INSERT INTO [Example Game] (Effect, Code) VALUES ('Unlock All Levels', 'patch=1,EE,2031C000,extended,000000FF~patch=1,EE,2031C004,extended,000000FF');
