-- The documents that the Add New Document page saves.
CREATE TABLE IF NOT EXISTS Documents (
    DocumentID INTEGER PRIMARY KEY AUTOINCREMENT,
    FileName TEXT NOT NULL,
    Description TEXT,
    FileData BLOB NOT NULL
);
