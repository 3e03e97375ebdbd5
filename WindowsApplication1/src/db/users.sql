-- The users database: the login names, passwords and access levels of the program's users.
CREATE TABLE users (userid text, username text, password text, accessLevel text, FName text, LName text, uType text);
