CREATE TABLE kala (ID INTEGER PRIMARY KEY, name TEXT, noe TEXT, tedad INTEGER, gimat INTEGER, tozih TEXT);
CREATE TABLE factor (numf INTEGER, tarikh TEXT, onvan TEXT, tel TEXT, adress TEXT, qymatkol INTEGER);
CREATE TABLE litkala (numf INTEGER, name TEXT, tedad INTEGER, gimat INTEGER);
