-- vazio.mdb: an empty database, no tables. VACUUM makes sqlite3 write the file.
VACUUM;
