-- Stand-in for the game server's world database, which is not to be had here: only the tables
-- and columns that this program reads and writes, with a few rows.
CREATE TABLE item_template (
  entry INT NOT NULL,
  name VARCHAR(255) NOT NULL DEFAULT '',
  description VARCHAR(255) NOT NULL DEFAULT '',
  ItemLevel INT NOT NULL DEFAULT 0,
  RequiredLevel INT NOT NULL DEFAULT 0,
  InventoryType INT NOT NULL DEFAULT 0,
  PRIMARY KEY (entry)
);

CREATE TABLE creature_template (
  entry INT NOT NULL,
  modelid1 INT NOT NULL DEFAULT 0,
  name VARCHAR(255) NOT NULL DEFAULT '',
  subname VARCHAR(255) DEFAULT NULL,
  minlevel INT NOT NULL DEFAULT 1,
  maxlevel INT NOT NULL DEFAULT 1,
  faction INT NOT NULL DEFAULT 0,
  npcflag INT NOT NULL DEFAULT 0,
  scale FLOAT NOT NULL DEFAULT 1,
  PRIMARY KEY (entry)
);

CREATE TABLE npc_vendor (
  entry INT NOT NULL,
  item INT NOT NULL,
  ExtendedCost INT NOT NULL DEFAULT 0,
  PRIMARY KEY (entry, item, ExtendedCost)
);

-- One set, Valor, with an item in each of the four vendor groups (InventoryType 1/5, 6, 13, 11);
-- the shoulders have another item level. The cloak is outside the set.
INSERT INTO item_template (entry, name, description, ItemLevel, RequiredLevel, InventoryType) VALUES
  (100, 'Valor Helm', 'Stand-in set', 200, 80, 1),
  (101, 'Valor Chestguard', 'Stand-in set', 200, 80, 5),
  (102, 'Valor Belt', 'Stand-in set', 200, 80, 6),
  (103, 'Valor Blade', 'Stand-in set', 200, 80, 13),
  (104, 'Valor Ring', 'Stand-in set', 200, 80, 11),
  (105, 'Valor Shoulders', 'Stand-in set', 213, 80, 3),
  (200, 'Plain Cloak', 'Outside the set', 150, 70, 16);

INSERT INTO creature_template (entry, modelid1, name, subname, minlevel, maxlevel, faction, npcflag, scale) VALUES
  (1000, 123, 'Stand-in Vendor', 'Goods', 60, 60, 35, 128, 1);
