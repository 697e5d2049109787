-- Database schema for the program's SQL (MySQL/MariaDB), with the first admin account and the settings row.
-- Dates are DATETIME (the code writes 'yyyy-MM-dd H:mm:ss'); flags such as st_peg hold 'True'/'False'.
-- The code writes '' into number and date columns now and then: run it with a permissive sql_mode.

CREATE TABLE tb_pengaturan (
  aiu INT AUTO_INCREMENT PRIMARY KEY,
  versi_aplikasi VARCHAR(100) NULL,
  url_aplikasi VARCHAR(255) NULL
);

CREATE TABLE si_pengguna (
  aiu INT AUTO_INCREMENT PRIMARY KEY,
  nama VARCHAR(255) NULL,
  hak_akses VARCHAR(50) NULL,
  username VARCHAR(255) NULL,
  password VARCHAR(255) NULL,
  email VARCHAR(255) NULL,
  no_ponsel VARCHAR(50) NULL,
  tanggal_lahir DATETIME NULL,
  status VARCHAR(20) NULL,
  login_time DATETIME NULL,
  pesan TEXT NULL,
  computer VARCHAR(255) NULL
);

CREATE TABLE si_perguruan_tinggi (
  aiu INT AUTO_INCREMENT PRIMARY KEY,
  kode_pts VARCHAR(50) NULL,
  nama VARCHAR(255) NULL
);

CREATE TABLE si_pegawai (
  aiu INT AUTO_INCREMENT PRIMARY KEY,
  jenis VARCHAR(50) NULL,
  nip VARCHAR(50) NULL,
  nama_lengakap VARCHAR(255) NULL,
  st_peg VARCHAR(5) NULL,
  nidn_nidk VARCHAR(50) NULL,
  nik_karpeg VARCHAR(50) NULL,
  jekel VARCHAR(50) NULL,
  status_sosial VARCHAR(50) NULL,
  npwp VARCHAR(50) NULL,
  agama VARCHAR(50) NULL,
  ket_cuti TEXT NULL,
  tgl_lahir DATETIME NULL,
  kota_lahir VARCHAR(100) NULL,
  alamat TEXT NULL,
  no_telpon VARCHAR(50) NULL,
  email VARCHAR(255) NULL,
  bup VARCHAR(50) NULL,
  bup_awal DATETIME NULL,
  bup_akhir DATETIME NULL,
  ck_kgb VARCHAR(5) NULL,
  kgb_yad DATETIME NULL,
  ck_pangkat VARCHAR(5) NULL,
  pangkat_yad DATETIME NULL,
  id_opt INT NULL,
  last_update DATETIME NULL,
  unit_kerja INT NULL DEFAULT 0,
  img VARCHAR(255) NULL,
  ck_bup VARCHAR(5) NULL,
  ket_nonaktif TEXT NULL,
  ck_gaji_pokok VARCHAR(5) NULL,
  golongan_aktif VARCHAR(50) NULL,
  gaji_pokok BIGINT NULL DEFAULT 0,
  keteragan TEXT NULL,
  username VARCHAR(255) NULL,
  password VARCHAR(255) NULL,
  pekerjaan_lain_lain TEXT NULL,
  fakultas VARCHAR(255) NULL,
  prodi VARCHAR(255) NULL,
  st_email VARCHAR(5) NULL DEFAULT '0'
);

-- A lecturer's change request: aiu is the si_pegawai row it changes.
CREATE TABLE si_pegawai_update (
  aiu INT PRIMARY KEY,
  jenis VARCHAR(50) NULL,
  nip VARCHAR(50) NULL,
  nama_lengakap VARCHAR(255) NULL,
  st_peg VARCHAR(5) NULL,
  nidn_nidk VARCHAR(50) NULL,
  nik_karpeg VARCHAR(50) NULL,
  jekel VARCHAR(50) NULL,
  status_sosial VARCHAR(50) NULL,
  npwp VARCHAR(50) NULL,
  agama VARCHAR(50) NULL,
  ket_cuti TEXT NULL,
  tgl_lahir DATETIME NULL,
  kota_lahir VARCHAR(100) NULL,
  alamat TEXT NULL,
  no_telpon VARCHAR(50) NULL,
  email VARCHAR(255) NULL,
  bup VARCHAR(50) NULL,
  bup_awal DATETIME NULL,
  bup_akhir DATETIME NULL,
  ck_kgb VARCHAR(5) NULL,
  kgb_yad DATETIME NULL,
  ck_pangkat VARCHAR(5) NULL,
  pangkat_yad DATETIME NULL,
  id_opt INT NULL,
  last_update DATETIME NULL,
  unit_kerja INT NULL DEFAULT 0,
  img VARCHAR(255) NULL,
  ck_bup VARCHAR(5) NULL,
  ket_nonaktif TEXT NULL,
  ck_gaji_pokok VARCHAR(5) NULL,
  golongan_aktif VARCHAR(50) NULL,
  gaji_pokok BIGINT NULL DEFAULT 0,
  keteragan TEXT NULL,
  username VARCHAR(255) NULL,
  password VARCHAR(255) NULL
);

-- Change requests for the admin who owns the staff record (opt_master); tabel is where the row lives.
CREATE VIEW view_data_koreksi AS
SELECT u.aiu,
       u.nama_lengakap AS nama_peg,
       'Data Pegawai' AS jenis,
       CONCAT('Perubahan data pegawai ', IFNULL(u.jenis, ''), ', NIP ', IFNULL(u.nip, '')) AS ket,
       u.last_update AS tgl,
       'si_pegawai_update' AS tabel,
       u.id_opt,
       u.last_update AS last_upadate,
       p.id_opt AS opt_master
FROM si_pegawai_update u
LEFT JOIN si_pegawai p ON p.aiu = u.aiu;

CREATE TABLE si_suami_istri (
  aiu INT AUTO_INCREMENT PRIMARY KEY,
  id_peg INT NULL,
  status_kel VARCHAR(50) NULL,
  ck_nip VARCHAR(5) NULL,
  nip VARCHAR(50) NULL,
  nama_lengkap VARCHAR(255) NULL,
  kota_lahir VARCHAR(100) NULL,
  tgl_lahir DATETIME NULL,
  tgl_menikah DATETIME NULL,
  st_tgl_cerai VARCHAR(5) NULL,
  tgl_cerai DATETIME NULL,
  no_bpjs VARCHAR(50) NULL,
  no_telpon VARCHAR(50) NULL,
  id_opt INT NULL,
  last_upadate DATETIME NULL,
  ket_cerai VARCHAR(20) NULL
);

CREATE TABLE si_anak_peg (
  aiu INT AUTO_INCREMENT PRIMARY KEY,
  id_ortu INT NULL,
  ck_pns VARCHAR(5) NULL,
  nama_lengkap VARCHAR(255) NULL,
  kota_lahir VARCHAR(100) NULL,
  tgl_lahir DATETIME NULL,
  jekel VARCHAR(50) NULL,
  status_anak VARCHAR(50) NULL,
  status_pendidikan VARCHAR(50) NULL,
  pendikan_terakhir VARCHAR(100) NULL,
  no_bpjs VARCHAR(50) NULL,
  no_telpon VARCHAR(50) NULL,
  id_opt INT NULL,
  last_update DATETIME NULL
);

CREATE TABLE si_berkas_pegawai (
  aiu INT AUTO_INCREMENT PRIMARY KEY,
  judul_file VARCHAR(255) NULL,
  nama_file VARCHAR(255) NULL,
  tanggal_entry DATETIME NULL,
  id_kepemilikan VARCHAR(50) NULL,
  id_pendukung VARCHAR(50) NULL, -- table code plus row key, e.g. PD12, GL3, JB5, DIK7, TB2
  id_opt INT NULL,
  last_update DATETIME NULL
);

CREATE TABLE si_pendidikan_pegawai (
  aiu INT AUTO_INCREMENT PRIMARY KEY,
  pendidikan VARCHAR(100) NULL,
  cpns INT NULL DEFAULT 0,
  tgl_lulus DATETIME NULL,
  no_ijazah VARCHAR(100) NULL,
  prodi VARCHAR(255) NULL,
  fakultas VARCHAR(255) NULL,
  nama_sekolah VARCHAR(255) NULL,
  judul_penulisan_ilmia TEXT NULL,
  gelar_depan VARCHAR(50) NULL,
  gelar_belakang VARCHAR(50) NULL,
  nama_penandatangan_ijazah VARCHAR(255) NULL,
  id_kepemilikan INT NULL,
  id_opt INT NULL,
  last_update DATETIME NULL
);

CREATE TABLE si_golongan_pegawai (
  aiu INT AUTO_INCREMENT PRIMARY KEY,
  no_urut INT NULL DEFAULT 0,
  golongan VARCHAR(50) NULL,
  tgl_sk DATETIME NULL,
  no_sk VARCHAR(100) NULL,
  masa_kerja_tahun VARCHAR(20) NULL,
  masa_kerja_bulan VARCHAR(20) NULL,
  tmt_golongan DATETIME NULL,
  tmt_bkn DATETIME NULL,
  no_bkn VARCHAR(100) NULL,
  nama_penandatangan VARCHAR(255) NULL,
  id_kepemilikan INT NULL,
  cpns INT NULL DEFAULT 0,
  id_opt INT NULL,
  last_update DATETIME NULL
);

CREATE TABLE si_jabatan_pegawai (
  aiu INT AUTO_INCREMENT PRIMARY KEY,
  no_urut INT NULL DEFAULT 0,
  jabatan VARCHAR(255) NULL,
  tmt_jabatan DATETIME NULL,
  kum VARCHAR(50) NULL,
  tgl_sk DATETIME NULL,
  no_sk VARCHAR(100) NULL,
  nama_penandatangan VARCHAR(255) NULL,
  id_kepemilikan INT NULL,
  id_opt INT NULL,
  last_update DATETIME NULL
);

CREATE TABLE si_diklat_pegawai (
  aiu INT AUTO_INCREMENT PRIMARY KEY,
  nama_diklat VARCHAR(255) NULL,
  tgl_diklat DATETIME NULL,
  no_sertifikat VARCHAR(100) NULL,
  lama_diklat VARCHAR(50) NULL,
  penyelanggara VARCHAR(255) NULL,
  keterangan TEXT NULL,
  id_kepemilikan INT NULL,
  id_opt INT NULL,
  last_udpate DATETIME NULL -- spelled as the code spells it
);

CREATE TABLE si_tubel (
  aiu INT AUTO_INCREMENT PRIMARY KEY,
  jenis_data VARCHAR(50) NULL,
  no_sk VARCHAR(100) NULL,
  no_sk_penggunaan VARCHAR(100) NULL,
  no_sk_pemberhentian VARCHAR(100) NULL,
  tgl_awal DATETIME NULL,
  tgl_akhir DATETIME NULL,
  keterangan TEXT NULL,
  id_kepemilikan INT NULL,
  id_opt INT NULL,
  last_update DATETIME NULL,
  pts_panitia VARCHAR(255) NULL,
  jenjang VARCHAR(50) NULL,
  bidang VARCHAR(255) NULL
);

CREATE TABLE si_serdos (
  aiu INT AUTO_INCREMENT PRIMARY KEY,
  no_sertifikat VARCHAR(100) NULL,
  bidang_ilmu VARCHAR(255) NULL,
  tanggal DATETIME NULL,
  id_kepemilikan INT NULL
);

CREATE TABLE tb_karya_ilmiah (
  aiu INT AUTO_INCREMENT PRIMARY KEY,
  jenis_data VARCHAR(100) NULL,
  tipe_data VARCHAR(100) NULL,
  judul_jurnal VARCHAR(255) NULL,
  judul_artikel TEXT NULL,
  isbn VARCHAR(100) NULL,
  volume VARCHAR(50) NULL,
  no_edisi VARCHAR(50) NULL,
  bulan VARCHAR(20) NULL,
  tahun VARCHAR(10) NULL,
  tanggal_penyelanggara DATETIME NULL,
  lokasi VARCHAR(255) NULL,
  url VARCHAR(255) NULL,
  id_kepemilikan INT NULL
);

CREATE TABLE si_gaji_berkala (
  aiu INT AUTO_INCREMENT PRIMARY KEY,
  id_peg INT NULL,
  gaji_pokok_lama BIGINT NULL DEFAULT 0,
  gaji_pokok BIGINT NULL DEFAULT 0,
  jenis_gapok VARCHAR(50) NULL,
  no VARCHAR(100) NULL,
  prihal VARCHAR(255) NULL,
  unit_kerja VARCHAR(255) NULL,
  akhir_tgl DATETIME NULL,
  tgl_entry DATETIME NULL,
  last_update DATETIME NULL,
  staus VARCHAR(20) NULL, -- PROSES, KOREKSI, DISETUJUI, DITOLAK
  id_opt INT NULL,
  id_koreksi INT NULL,
  ket_koreksi TEXT NULL,
  id_analis INT NULL,
  ket_analis TEXT NULL
);

CREATE TABLE si_kp4 (
  aiu INT AUTO_INCREMENT PRIMARY KEY,
  id_peg INT NULL,
  gapok BIGINT NULL DEFAULT 0,
  unit_kerja VARCHAR(255) NULL,
  last_update DATETIME NULL,
  tgl_entry DATETIME NULL,
  status VARCHAR(20) NULL,
  id_opt INT NULL,
  status_peg VARCHAR(100) NULL,
  jabatan_struktural VARCHAR(255) NULL,
  fungsional VARCHAR(255) NULL,
  pangkat_gol VARCHAR(100) NULL,
  masa_kerja_awal_tahun VARCHAR(20) NULL,
  masa_kerja_awal_bulan VARCHAR(20) NULL,
  masa_kerja_tambahan_tahun VARCHAR(20) NULL,
  masa_kerja_tambahan_bulan VARCHAR(20) NULL,
  pekerjaan_lain VARCHAR(255) NULL,
  penghasilan BIGINT NULL DEFAULT 0,
  pensiun BIGINT NULL DEFAULT 0,
  id_keu INT NULL,
  ket_keu TEXT NULL,
  id_analis INT NULL,
  ket_analis TEXT NULL
);

-- Family lines of a KP4 request, copied from the form's grid as shown (dates as display text).
CREATE TABLE si_kp4_detail (
  aiu INT AUTO_INCREMENT PRIMARY KEY,
  id_relasi INT NULL,
  nama_keluarga VARCHAR(255) NULL,
  tgl_lahir VARCHAR(50) NULL,
  tgl_menikah VARCHAR(50) NULL,
  pekeraan VARCHAR(255) NULL,
  status_kel VARCHAR(50) NULL
);

CREATE TABLE si_peg_honorer (
  aiu INT AUTO_INCREMENT PRIMARY KEY,
  agama VARCHAR(50) NULL,
  nama_lengakap VARCHAR(255) NULL,
  status_soial VARCHAR(50) NULL,
  jenis_kelamin VARCHAR(50) NULL,
  jabatan_honorer VARCHAR(255) NULL,
  peg_aktif VARCHAR(5) NULL,
  no_ktp VARCHAR(50) NULL,
  email VARCHAR(255) NULL,
  tgl_lahir DATETIME NULL,
  kota_lahir VARCHAR(100) NULL,
  alamat TEXT NULL,
  pendidikan_terakhir VARCHAR(100) NULL,
  no_telpon VARCHAR(50) NULL,
  img VARCHAR(255) NULL,
  id_opt INT NULL,
  last_update DATETIME NULL
);

CREATE TABLE tb_pendataan_dosen_yayasan (
  aiu INT AUTO_INCREMENT PRIMARY KEY,
  nama VARCHAR(255) NULL,
  nidn VARCHAR(50) NULL,
  email VARCHAR(255) NULL,
  nohp VARCHAR(50) NULL,
  home_base_pt VARCHAR(255) NULL,
  prodi VARCHAR(255) NULL,
  home_base_prodi VARCHAR(255) NULL
);

CREATE TABLE si_gaji_pkok (
  aiu INT AUTO_INCREMENT PRIMARY KEY,
  golongan VARCHAR(50) NULL,
  nominal BIGINT NULL DEFAULT 0,
  opt INT NULL,
  last_update DATETIME NULL
);

-- Combo box values by kind (AG religion, BP retirement age, SS marital status, JK sex, JL other work...).
CREATE TABLE si_pendukung (
  aiu INT AUTO_INCREMENT PRIMARY KEY,
  `values` VARCHAR(255) NULL,
  jenis VARCHAR(20) NULL
);

CREATE TABLE si_combo_box (
  aiu INT AUTO_INCREMENT PRIMARY KEY,
  nama VARCHAR(255) NULL,
  jenis VARCHAR(20) NULL
);

-- versi_aplikasi equals the program's title, so the login goes straight to the main window.
INSERT INTO tb_pengaturan (versi_aplikasi, url_aplikasi)
VALUES ('SIMPEG KEU IXVITOR-I', 'http://127.0.0.1:8787/simpeg_app/');

-- Login admin / admin: username and password are SS_002_Security.Encrypt("admin").
INSERT INTO si_pengguna (nama, hak_akses, username, password, email, no_ponsel, tanggal_lahir, status, pesan)
VALUES ('Administrator', 'SUPER USER', '1NOi3BUjb3jucxBYfcQbWg==', '1NOi3BUjb3jucxBYfcQbWg==', 'admin@localhost', '-', '1990-01-01 00:00:00', 'ACTIVE', '');
