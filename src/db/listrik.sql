-- Tables of db_listrik; load into an empty database: mariadb db_listrik < src/db/listrik.sql
-- stat is 'A' while a row is live and 'D' once it is deleted.
CREATE TABLE user (
  id_user INT AUTO_INCREMENT PRIMARY KEY,
  username VARCHAR(50) NOT NULL,
  password VARCHAR(100) NOT NULL,
  nama VARCHAR(100) NOT NULL,
  level ENUM('Admin', 'Petugas') NOT NULL
);
CREATE TABLE tarif (
  id_tarif INT AUTO_INCREMENT PRIMARY KEY,
  daya INT NOT NULL,
  tarifperkwh DECIMAL(12, 2) NOT NULL
);
CREATE TABLE pelanggan (
  id_pelanggan INT AUTO_INCREMENT PRIMARY KEY,
  nomor_kwh VARCHAR(30) NOT NULL,
  nama_pelanggan VARCHAR(100) NOT NULL,
  alamat VARCHAR(200) NOT NULL,
  id_tarif INT NOT NULL,
  stat CHAR(1) NOT NULL DEFAULT 'A'
);
CREATE TABLE penggunaan (
  id_penggunaan INT AUTO_INCREMENT PRIMARY KEY,
  id_pelanggan INT NOT NULL,
  bulan VARCHAR(20) NOT NULL,
  tahun INT NOT NULL,
  meter_awal INT NOT NULL,
  meter_akhir INT NOT NULL,
  stat CHAR(1) NOT NULL DEFAULT 'A'
);
CREATE TABLE tagihan (
  id_tagihan INT AUTO_INCREMENT PRIMARY KEY,
  id_penggunaan INT NOT NULL,
  id_pelanggan INT NOT NULL,
  bulan VARCHAR(20) NOT NULL,
  tahun INT NOT NULL,
  jumlah_meter INT NOT NULL,
  status VARCHAR(20) NOT NULL DEFAULT 'Belum Terbayar',
  stat CHAR(1) NOT NULL DEFAULT 'A'
);
CREATE TABLE pembayaran (
  id_pembayaran INT AUTO_INCREMENT PRIMARY KEY,
  id_tagihan INT NOT NULL,
  id_pelanggan INT NOT NULL,
  tanggal_pembayaran DATE NOT NULL,
  total_bayar DECIMAL(14, 2) NOT NULL,
  id_user INT NOT NULL
);
INSERT INTO user (username, password, nama, level) VALUES ('admin', 'admin', 'Administrator', 'Admin');
