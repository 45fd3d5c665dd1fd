-- Tables of the servidorve database, as the model in servidor.csdl, .ssdl and .msl maps them.

CREATE TABLE IF NOT EXISTS constantesc (
  CGR VARCHAR(255) NULL,
  DES VARCHAR(255) NULL,
  TIP VARCHAR(255) NULL,
  id INT NOT NULL,
  PRIMARY KEY (id)
);
