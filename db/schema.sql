-- RalteTro database: every table the program reads or writes, and the rows a fresh store needs.
-- Load into an empty database (the README says how).

CREATE TABLE operator (
  userid VARCHAR(50) NOT NULL PRIMARY KEY,
  sandi CHAR(32) NOT NULL,
  nama VARCHAR(100) NOT NULL DEFAULT '',
  hak VARCHAR(20) NOT NULL DEFAULT 'KASIR'
) ENGINE=InnoDB;

CREATE TABLE company (
  id INT NOT NULL PRIMARY KEY,
  nama VARCHAR(100) NOT NULL DEFAULT '',
  alamat VARCHAR(200) NOT NULL DEFAULT '',
  telp VARCHAR(50) NOT NULL DEFAULT '',
  sync_data VARCHAR(20) NOT NULL DEFAULT ''
) ENGINE=InnoDB;

CREATE TABLE masterbrg (
  nobrg INT NOT NULL DEFAULT 0,
  kodebrg VARCHAR(30) NOT NULL PRIMARY KEY,
  namabrg VARCHAR(200) NOT NULL DEFAULT '',
  kelompok VARCHAR(100) NOT NULL DEFAULT '',
  satuan VARCHAR(30) NOT NULL DEFAULT '',
  keterangan VARCHAR(200) NOT NULL DEFAULT '',
  kodesup VARCHAR(50) NOT NULL DEFAULT '',
  stok1 DOUBLE NOT NULL DEFAULT 0,
  stok2 DOUBLE NOT NULL DEFAULT 0,
  stok3 DOUBLE NOT NULL DEFAULT 0,
  stok4 DOUBLE NOT NULL DEFAULT 0,
  stokawal DOUBLE NOT NULL DEFAULT 0,
  minimalstok DOUBLE NOT NULL DEFAULT 0,
  hpprata2 DECIMAL(18,2) NOT NULL DEFAULT 0,
  hargabeli INT NOT NULL DEFAULT 0,
  pricelist DECIMAL(18,2) NOT NULL DEFAULT 0,
  hargajual DECIMAL(18,2) NOT NULL DEFAULT 0,
  hargajualp1 DECIMAL(18,2) NOT NULL DEFAULT 0,
  hargajualp2 DECIMAL(18,2) NOT NULL DEFAULT 0,
  hargajualp4 DECIMAL(18,2) NOT NULL DEFAULT 0,
  diskon1 DECIMAL(18,2) NOT NULL DEFAULT 0,
  diskon2 DECIMAL(18,2) NOT NULL DEFAULT 0,
  tglawal VARCHAR(10) NOT NULL DEFAULT ''
) ENGINE=InnoDB;

-- One stock ledger per location (stok1..stok4); ApplyForm inserts all twelve columns in this order.
-- tgl keeps microseconds: the newest row by tgl is the balance, also between the lines of one note.
CREATE TABLE kartustok1 (
  Id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  tgl DATETIME(6) NOT NULL DEFAULT CURRENT_TIMESTAMP(6),
  kodebrg VARCHAR(30) NOT NULL DEFAULT '',
  noreferensi VARCHAR(100) NOT NULL DEFAULT '',
  masuk DOUBLE NOT NULL DEFAULT 0,
  keluar DOUBLE NOT NULL DEFAULT 0,
  hargapokok DECIMAL(18,2) NOT NULL DEFAULT 0,
  saldo DOUBLE NOT NULL DEFAULT 0,
  nilai DECIMAL(18,2) NOT NULL DEFAULT 0,
  hargapokoksaldo DECIMAL(18,2) NOT NULL DEFAULT 0,
  nilaisaldo DECIMAL(18,2) NOT NULL DEFAULT 0,
  status INT NOT NULL DEFAULT 0,
  KEY (kodebrg)
) ENGINE=InnoDB;
CREATE TABLE kartustok2 LIKE kartustok1;
CREATE TABLE kartustok3 LIKE kartustok1;
CREATE TABLE kartustok4 LIKE kartustok1;

CREATE TABLE nota (
  kunci VARCHAR(30) NOT NULL PRIMARY KEY,
  tgl DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  Customer VARCHAR(100) NOT NULL DEFAULT '',
  Keterangan VARCHAR(200) NOT NULL DEFAULT '',
  UserId VARCHAR(50) NOT NULL DEFAULT '',
  status INT NOT NULL DEFAULT 0,
  kodetransaksi INT NOT NULL DEFAULT 0,
  NoPeriode INT NOT NULL DEFAULT 0,
  total DECIMAL(18,2) NOT NULL DEFAULT 0,
  bayar DECIMAL(18,2) NOT NULL DEFAULT 0,
  tagihan DECIMAL(18,2) NOT NULL DEFAULT 0,
  biayakirim DECIMAL(18,2) NOT NULL DEFAULT 0,
  biayakartu DECIMAL(18,2) NOT NULL DEFAULT 0,
  bayarkartu DECIMAL(18,2) NOT NULL DEFAULT 0,
  nokartu VARCHAR(50) NOT NULL DEFAULT '-',
  potongan DECIMAL(18,2) NOT NULL DEFAULT 0,
  lokasi VARCHAR(10) NOT NULL DEFAULT '',
  koljumlah INT NOT NULL DEFAULT 0,
  kodesup VARCHAR(50) NOT NULL DEFAULT ''
) ENGINE=InnoDB;

CREATE TABLE detailnota (
  kunci VARCHAR(30) NOT NULL,
  kodebrg VARCHAR(30) NOT NULL,
  qty DOUBLE NOT NULL DEFAULT 0,
  kodetransaksi INT NOT NULL DEFAULT 0,
  nourut INT NOT NULL DEFAULT 0,
  harga DECIMAL(18,2) NOT NULL DEFAULT 0,
  jumlah DECIMAL(18,2) NOT NULL DEFAULT 0,
  hargabeli DECIMAL(18,2) NOT NULL DEFAULT 0,
  diskon DECIMAL(18,2) NOT NULL DEFAULT 0,
  diskon1 DECIMAL(18,2) NOT NULL DEFAULT 0,
  s_lokasi VARCHAR(50) NULL,
  s_value VARCHAR(50) NULL,
  KEY (kunci), KEY (kodebrg)
) ENGINE=InnoDB;

-- Parked sales (F8 in the sale window).
CREATE TABLE nota_temp (
  kunci VARCHAR(30) NOT NULL PRIMARY KEY,
  tgl DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  Customer VARCHAR(100) NOT NULL DEFAULT '',
  Keterangan VARCHAR(200) NOT NULL DEFAULT '',
  kettransaksi VARCHAR(200) NULL,
  UserId VARCHAR(50) NOT NULL DEFAULT '',
  status INT NOT NULL DEFAULT 0,
  kodetransaksi INT NOT NULL DEFAULT 0,
  NoPeriode INT NOT NULL DEFAULT 0,
  total DECIMAL(18,2) NOT NULL DEFAULT 0,
  tagihan DECIMAL(18,2) NOT NULL DEFAULT 0,
  biayakirim DECIMAL(18,2) NOT NULL DEFAULT 0,
  potongan DECIMAL(18,2) NOT NULL DEFAULT 0
) ENGINE=InnoDB;

CREATE TABLE detailnota_temp (
  kunci VARCHAR(30) NOT NULL,
  kodebrg VARCHAR(30) NOT NULL,
  qty DOUBLE NOT NULL DEFAULT 0,
  kodetransaksi INT NOT NULL DEFAULT 0,
  nourut INT NOT NULL DEFAULT 0,
  harga DECIMAL(18,2) NOT NULL DEFAULT 0,
  jumlah DECIMAL(18,2) NOT NULL DEFAULT 0,
  hargabeli DECIMAL(18,2) NOT NULL DEFAULT 0,
  diskon DECIMAL(18,2) NOT NULL DEFAULT 0,
  diskon1 DECIMAL(18,2) NOT NULL DEFAULT 0,
  KEY (kunci)
) ENGINE=InnoDB;

CREATE TABLE periodekasir (
  noperiode INT NOT NULL PRIMARY KEY,
  userid VARCHAR(50) NOT NULL DEFAULT '',
  jumlahawalkas DECIMAL(18,2) NOT NULL DEFAULT 0,
  status VARCHAR(10) NOT NULL DEFAULT 'OPEN',
  tgl_create DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  totalpenjualan DECIMAL(18,2) NOT NULL DEFAULT 0,
  setoran DECIMAL(18,2) NOT NULL DEFAULT 0
) ENGINE=InnoDB;

CREATE TABLE pengeluarankasir (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  noperiode INT NOT NULL DEFAULT 0,
  nomor INT NOT NULL DEFAULT 0,
  keterangan VARCHAR(200) NOT NULL DEFAULT '',
  jumlah DECIMAL(18,2) NOT NULL DEFAULT 0
) ENGINE=InnoDB;

CREATE TABLE stok_alias (
  stok VARCHAR(10) NOT NULL PRIMARY KEY,
  alias VARCHAR(50) NOT NULL DEFAULT ''
) ENGINE=InnoDB;

CREATE TABLE folder_drive (
  idTujuan INT NOT NULL PRIMARY KEY,
  Folder VARCHAR(50) NOT NULL DEFAULT '',
  path VARCHAR(255) NOT NULL DEFAULT ''
) ENGINE=InnoDB;

CREATE TABLE sync_mutasi (
  idsync INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  filename VARCHAR(255) NOT NULL,
  waktu DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  status VARCHAR(20) NOT NULL DEFAULT 'NOT APPLY'
) ENGINE=InnoDB;

CREATE TABLE sync_newdata LIKE sync_mutasi;

CREATE TABLE sync_server (
  server VARCHAR(100) NOT NULL DEFAULT '',
  user VARCHAR(50) NOT NULL DEFAULT '',
  pass VARCHAR(100) NOT NULL DEFAULT '',
  port INT NOT NULL DEFAULT 3306,
  db VARCHAR(50) NOT NULL DEFAULT ''
) ENGINE=InnoDB;

CREATE TABLE mutasi (
  kunci VARCHAR(30) NOT NULL,
  tgl DATETIME NULL,
  operator VARCHAR(50) NOT NULL DEFAULT '',
  KEY (kunci)
) ENGINE=InnoDB;

CREATE TABLE mutasi_detail (
  kunci VARCHAR(30) NOT NULL,
  kodebrg VARCHAR(30) NOT NULL,
  namabrg VARCHAR(200) NOT NULL DEFAULT '',
  satuan VARCHAR(30) NOT NULL DEFAULT '',
  qty DOUBLE NOT NULL DEFAULT 0,
  s_lokasi VARCHAR(50) NULL,
  s_value VARCHAR(50) NULL,
  KEY (kunci)
) ENGINE=InnoDB;

CREATE TABLE pds_user (
  userid VARCHAR(50) NOT NULL PRIMARY KEY,
  username VARCHAR(50) NOT NULL DEFAULT '',
  password VARCHAR(100) NOT NULL DEFAULT ''
) ENGINE=InnoDB;

CREATE TABLE pds_error (
  id VARCHAR(20) NOT NULL DEFAULT '',
  pesan TEXT,
  waktu VARCHAR(50) NOT NULL DEFAULT ''
) ENGINE=InnoDB;

-- The rows a fresh store needs.
INSERT INTO company (id, nama, alamat, telp, sync_data) VALUES (1, 'Toko RalteTro', 'Jl. Contoh No. 1', '0812-0000-0001', '1 2 3');
INSERT INTO stok_alias (stok, alias) VALUES ('stok1', 'Toko'), ('stok2', 'Rumah'), ('stok3', 'Gudang'), ('stok4', 'Ruko');
INSERT INTO folder_drive (idTujuan, Folder, path) VALUES
  (1, 'Mutasi', '/var/tmp/raltetro-sync/Mutasi'),
  (4, 'Data', '/var/tmp/raltetro-sync/Data');
INSERT INTO operator (userid, sandi, nama, hak) VALUES
  ('BOS', MD5('bos123'), 'Pemilik', 'ADMIN'),
  ('KASIR1', MD5('kasir1'), 'Kasir Satu', 'KASIR');
