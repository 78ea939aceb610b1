-- The central server's database, as coupon.vb and PolicyList use it.
CREATE DATABASE IF NOT EXISTS ibsg;
USE ibsg;
CREATE TABLE IF NOT EXISTS policy (
  p_id INT AUTO_INCREMENT PRIMARY KEY,
  p_name VARCHAR(100) NOT NULL
);
CREATE TABLE IF NOT EXISTS account (
  a_id INT AUTO_INCREMENT PRIMARY KEY,
  p_id INT,
  a_login VARCHAR(50),
  a_passwd VARCHAR(50),
  a_concurrent INT,
  a_build_by VARCHAR(50),
  a_expire_date DATE,
  a_build_date DATETIME,
  a_comment VARCHAR(255),
  a_active_state INT
);
CREATE TABLE IF NOT EXISTS account_info (
  a_id INT PRIMARY KEY
);
