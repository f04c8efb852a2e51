-- Schema of the page's database (SQLite). The start command creates App_Data/app.db from it when missing.
CREATE TABLE IF NOT EXISTS ValidationScripts (
    ScriptID INTEGER PRIMARY KEY,
    ScriptName TEXT NOT NULL,
    Script TEXT NOT NULL,
    Inbuilt BOOLEAN NOT NULL DEFAULT 0
);

-- The security-administrator roles each signed-in user holds.
CREATE TABLE IF NOT EXISTS SecurityAdminRoles (
    UserName TEXT NOT NULL,
    RoleName TEXT NOT NULL,
    PRIMARY KEY (UserName, RoleName)
);

-- A feature listed here is restricted.
CREATE TABLE IF NOT EXISTS RestrictedFeatures (
    FeatureName TEXT PRIMARY KEY
);
