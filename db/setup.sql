-- Creates the database and the account the program's settings name (run as the server's root).
DROP DATABASE IF EXISTS raltetrodb;
CREATE DATABASE raltetrodb CHARACTER SET utf8mb4;
CREATE USER IF NOT EXISTS 'raltetro'@'localhost' IDENTIFIED BY 'raltetro';
CREATE USER IF NOT EXISTS 'raltetro'@'127.0.0.1' IDENTIFIED BY 'raltetro';
GRANT ALL PRIVILEGES ON raltetrodb.* TO 'raltetro'@'localhost';
GRANT ALL PRIVILEGES ON raltetrodb.* TO 'raltetro'@'127.0.0.1';
FLUSH PRIVILEGES;
