-- Remote access: one row a machine, keyed by the Machine ID on the main window. The program
-- reads speed (NULL: none set) and inuse_minutes, and Generate Password writes username and
-- password.
CREATE TABLE IF NOT EXISTS remote_access (
    machine_id INT NOT NULL PRIMARY KEY,
    username VARCHAR(50) NULL,
    password VARCHAR(50) NULL,
    speed INT NULL,
    inuse_minutes INT NOT NULL DEFAULT 0
);
