-- Stand-in FendeVia store database (MySQL/MariaDB), the source of the Fendevia upgrade screen
-- (usrMainFendeviaUpgrade). It holds the tables the screen and its data template read:
-- tblNorleviaSiteConfig (the source test counts it) and tblNorleviaCategories (the template's
-- source table, keyed by categories_id). Load it with: mariadb < stubs/Fendevia/fendevia-mysql.sql
-- The screen connects over ODBC as user fendevia, password fendevia, database fendevia, server
-- 127.0.0.1.
CREATE DATABASE IF NOT EXISTS fendevia;
CREATE USER IF NOT EXISTS 'fendevia'@'localhost' IDENTIFIED BY 'fendevia';
CREATE USER IF NOT EXISTS 'fendevia'@'127.0.0.1' IDENTIFIED BY 'fendevia';
GRANT ALL PRIVILEGES ON fendevia.* TO 'fendevia'@'localhost';
GRANT ALL PRIVILEGES ON fendevia.* TO 'fendevia'@'127.0.0.1';
USE fendevia;

CREATE TABLE IF NOT EXISTS tblNorleviaSiteConfig (
  config_name VARCHAR(100) NOT NULL PRIMARY KEY,
  config_value VARCHAR(255) NULL
);
INSERT IGNORE INTO tblNorleviaSiteConfig (config_name, config_value) VALUES
  ('version', '7.2.10'),
  ('sitename', 'FendeVia demo store');

CREATE TABLE IF NOT EXISTS tblNorleviaCategories (
  categories_id INT NOT NULL PRIMARY KEY,
  categories_name VARCHAR(255) NULL,
  categories_live VARCHAR(5) NULL,
  categories_sortorder INT NULL
);
INSERT IGNORE INTO tblNorleviaCategories (categories_id, categories_name, categories_live, categories_sortorder) VALUES
  (1, 'Shirts', 'true', 1),
  (2, 'Shoes', 'true', 2),
  (3, 'Archive', 'false', 3);
