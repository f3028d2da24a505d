-- SIPINTER attendance server (MariaDB): the databases and tables that ConnMySql / BukaTabelMySql /
-- EksekusiMySql use (frm11_Personal, frm42_Presensi, frm45_Petajab), and the account db_user.
-- db_user holds three passwords as alternative authentications (see README, "Attendance server").

DROP DATABASE IF EXISTS daerah_absensi;
CREATE DATABASE daerah_absensi CHARACTER SET utf8mb4;
USE daerah_absensi;
CREATE TABLE com_shift_kerja (
  id INT AUTO_INCREMENT PRIMARY KEY,
  nip VARCHAR(30) NOT NULL, thn VARCHAR(4) NOT NULL, bln VARCHAR(2) NOT NULL,
  nama VARCHAR(150), kd_gol VARCHAR(10), nm_gol VARCHAR(20), kd_esel VARCHAR(10), nama_esel VARCHAR(50), jabatan VARCHAR(255),
  kd_skpd VARCHAR(20), kolok VARCHAR(30), userupdate INT, updatedate DATETIME,
  status_1 VARCHAR(5) DEFAULT NULL,
  status_2 VARCHAR(5) DEFAULT NULL,
  status_3 VARCHAR(5) DEFAULT NULL,
  status_4 VARCHAR(5) DEFAULT NULL,
  status_5 VARCHAR(5) DEFAULT NULL,
  status_6 VARCHAR(5) DEFAULT NULL,
  status_7 VARCHAR(5) DEFAULT NULL,
  status_8 VARCHAR(5) DEFAULT NULL,
  status_9 VARCHAR(5) DEFAULT NULL,
  status_10 VARCHAR(5) DEFAULT NULL,
  status_11 VARCHAR(5) DEFAULT NULL,
  status_12 VARCHAR(5) DEFAULT NULL,
  status_13 VARCHAR(5) DEFAULT NULL,
  status_14 VARCHAR(5) DEFAULT NULL,
  status_15 VARCHAR(5) DEFAULT NULL,
  status_16 VARCHAR(5) DEFAULT NULL,
  status_17 VARCHAR(5) DEFAULT NULL,
  status_18 VARCHAR(5) DEFAULT NULL,
  status_19 VARCHAR(5) DEFAULT NULL,
  status_20 VARCHAR(5) DEFAULT NULL,
  status_21 VARCHAR(5) DEFAULT NULL,
  status_22 VARCHAR(5) DEFAULT NULL,
  status_23 VARCHAR(5) DEFAULT NULL,
  status_24 VARCHAR(5) DEFAULT NULL,
  status_25 VARCHAR(5) DEFAULT NULL,
  status_26 VARCHAR(5) DEFAULT NULL,
  status_27 VARCHAR(5) DEFAULT NULL,
  status_28 VARCHAR(5) DEFAULT NULL,
  status_29 VARCHAR(5) DEFAULT NULL,
  status_30 VARCHAR(5) DEFAULT NULL,
  status_31 VARCHAR(5) DEFAULT NULL,
  KEY k_shift (nip, thn, bln)
);
CREATE TABLE com_master_pegawai (
  nip VARCHAR(30) PRIMARY KEY, nama VARCHAR(150), kd_gol VARCHAR(10), nm_gol VARCHAR(20), kd_esel VARCHAR(10), nama_esel VARCHAR(50),
  jabatan VARCHAR(255), jenis_jabatan VARCHAR(50), kd_skpd VARCHAR(20), kolok VARCHAR(30), status_finger VARCHAR(10)
);
CREATE TABLE com_master_departemen (
  kode VARCHAR(20) PRIMARY KEY, nama VARCHAR(255), nip_kepala_skpd VARCHAR(30), nama_kepala_skpd VARCHAR(150), nm_singkat VARCHAR(100)
);
CREATE TABLE com_master_departemen_unit (
  KOLOK VARCHAR(30) PRIMARY KEY, NALOK VARCHAR(255), NIP_KUDINAS VARCHAR(30), NM_KUDINAS VARCHAR(150), NM_SINGKAT VARCHAR(100)
);
CREATE TABLE temp (
  nip VARCHAR(30) PRIMARY KEY, stat VARCHAR(10)
);

DROP DATABASE IF EXISTS kabupaten_absensi;
CREATE DATABASE kabupaten_absensi CHARACTER SET utf8mb4;
USE kabupaten_absensi;
CREATE TABLE com_shift_kerja LIKE daerah_absensi.com_shift_kerja;
CREATE TABLE com_master_pegawai LIKE daerah_absensi.com_master_pegawai;
CREATE TABLE com_master_departemen LIKE daerah_absensi.com_master_departemen;
CREATE TABLE com_master_departemen_unit LIKE daerah_absensi.com_master_departemen_unit;
CREATE TABLE temp LIKE daerah_absensi.temp;

DROP USER IF EXISTS 'db_user'@'%', 'db_user'@'localhost';
CREATE USER 'db_user'@'%' IDENTIFIED VIA mysql_native_password USING PASSWORD('<password_presensi>')
  OR mysql_native_password USING PASSWORD('db_password')
  OR mysql_native_password USING PASSWORD('<password_admin>');
CREATE USER 'db_user'@'localhost' IDENTIFIED VIA mysql_native_password USING PASSWORD('<password_presensi>')
  OR mysql_native_password USING PASSWORD('db_password')
  OR mysql_native_password USING PASSWORD('<password_admin>');
GRANT ALL PRIVILEGES ON daerah_absensi.* TO 'db_user'@'%', 'db_user'@'localhost';
GRANT ALL PRIVILEGES ON kabupaten_absensi.* TO 'db_user'@'%', 'db_user'@'localhost';
FLUSH PRIVILEGES;
