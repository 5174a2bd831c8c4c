-- Stand-in for the insurance centres: tables every centre shares.
CREATE TABLE counters(name TEXT PRIMARY KEY, n INTEGER NOT NULL);
