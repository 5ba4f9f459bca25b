-- Schema of the registration database, derived from the SQL in the program, with the rows it
-- cannot start without: one administrator (ADMIN / ADMIN) and the `other` row of the default
-- school year (setting Tahun = 2011). The server runs with lower_case_table_names=1 and a
-- case-insensitive collation, as the code writes Siswa/siswa and User/user.

CREATE TABLE jurusan (
  IdJurusan varchar(20) NOT NULL PRIMARY KEY,
  NamaJurusan varchar(100) NOT NULL
);

CREATE TABLE siswa (
  kode_daftar varchar(20) NOT NULL PRIMARY KEY,
  nis varchar(30),
  nama varchar(100),
  alamat varchar(255),
  jenis_kelamin varchar(20),
  tgl_lahir date,
  tgl_daftar date,
  asal_SMP varchar(100),
  alamat_asal_SMP varchar(255),
  asal_SMA varchar(100),
  alamat_asal_SMA varchar(255),
  kelas_asal varchar(20),
  jenis_daftar varchar(30),
  jurusan varchar(100),
  penerimaan varchar(30),
  syarat_penerimaan varchar(255),
  test varchar(20),
  tahun_ajaran int,
  gambar longblob NULL
);

CREATE TABLE nilai (
  kode_daftar varchar(20) NOT NULL PRIMARY KEY,
  mtk int, b_ind int, b_eng int, ipa int, ips int,
  avg_un int, avg_seleksi int, nilai_total int
);

CREATE TABLE wali (
  kode_daftar varchar(20) NOT NULL PRIMARY KEY,
  nama_ayah varchar(100), alamat_ayah varchar(255), agama_ayah varchar(30), pekerjaan_ayah varchar(100), pendidikan_ayah varchar(30),
  nama_ibu varchar(100), alamat_ibu varchar(255), agama_ibu varchar(30), pekerjaan_ibu varchar(100), pendidikan_ibu varchar(30),
  penghasilan_ortu int,
  anak_ke int, jml_saudara int,
  setatus_anak varchar(30), setatus_wali varchar(30),
  nama_wali varchar(100), alamat_wali varchar(255), pekerjaan_wali varchar(100), agama_wali varchar(30), pendidikan_wali varchar(30),
  hubungan_wali varchar(50), penghasilan_wali int
);

CREATE TABLE syarat (
  kode_daftar varchar(20) NOT NULL PRIMARY KEY,
  FotoCopyIjazah varchar(30), FotoSiswa varchar(30), FotoCopySKHUN varchar(30), FotoCopyKK varchar(30),
  BiayaDaftar varchar(30)
);

CREATE TABLE prestasi (
  kode_prestasi varchar(20) NOT NULL PRIMARY KEY,
  kode_daftar varchar(20),
  Nama_Prestasi varchar(150),
  Tingkat varchar(50),
  Tahun int
);

CREATE TABLE user (
  id_user varchar(20) NOT NULL PRIMARY KEY,
  nama_user varchar(50) NOT NULL,
  password varchar(50) NOT NULL,
  user_akses varchar(30),
  gambar longblob NULL
);

CREATE TABLE other (
  TahunAjaran int NOT NULL PRIMARY KEY,
  NamaKepalaSekolah varchar(100) NOT NULL DEFAULT '',
  NamaKetuaPanitia varchar(100) NOT NULL DEFAULT '',
  BiayaPendaftaran int NOT NULL DEFAULT 0,
  BiayaTerbilang varchar(255) NOT NULL DEFAULT '',
  LogoSekolah longblob NULL
);

CREATE VIEW ViewLaporanSiswa AS
SELECT siswa.kode_daftar, siswa.nis, siswa.nama, siswa.alamat, siswa.jenis_kelamin, siswa.tgl_lahir, siswa.tgl_daftar,
       siswa.asal_SMP, siswa.gambar, siswa.jurusan, siswa.penerimaan, nilai.avg_un, nilai.avg_seleksi, nilai.nilai_total,
       siswa.tahun_ajaran, other.LogoSekolah, syarat.FotoCopyKK, syarat.FotoCopySKHUN, syarat.BiayaDaftar, syarat.FotoSiswa,
       syarat.FotoCopyIjazah
FROM siswa INNER JOIN nilai ON siswa.kode_daftar = nilai.kode_daftar
           INNER JOIN other ON other.TahunAjaran = siswa.tahun_ajaran
           INNER JOIN syarat ON syarat.kode_daftar = siswa.kode_daftar;

CREATE VIEW ViewLaporanWali AS
SELECT wali.nama_ayah, wali.alamat_ayah, wali.agama_ayah, wali.pekerjaan_ayah, wali.pendidikan_ayah, wali.nama_ibu,
       wali.alamat_ibu, wali.agama_ibu, wali.pekerjaan_ibu, wali.pendidikan_ibu, wali.penghasilan_ortu, wali.anak_ke,
       wali.jml_saudara, wali.setatus_anak, wali.setatus_wali, wali.nama_wali, wali.alamat_wali, wali.pekerjaan_wali,
       wali.penghasilan_wali, wali.agama_wali, wali.pendidikan_wali, wali.hubungan_wali, siswa.nis, siswa.nama,
       siswa.jurusan, siswa.tahun_ajaran, other.LogoSekolah
FROM siswa INNER JOIN wali ON siswa.kode_daftar = wali.kode_daftar
           INNER JOIN other ON other.TahunAjaran = siswa.tahun_ajaran;

CREATE VIEW ViewLaporanKwitansi AS
SELECT siswa.kode_daftar, siswa.nis, siswa.nama, siswa.alamat, siswa.jenis_kelamin, siswa.asal_SMP, siswa.jurusan,
       siswa.tahun_ajaran, siswa.test, siswa.gambar, other.BiayaPendaftaran, other.BiayaTerbilang,
       other.NamaKetuaPanitia, other.NamaKepalaSekolah, other.LogoSekolah
FROM siswa INNER JOIN other ON other.TahunAjaran = siswa.tahun_ajaran;

INSERT INTO user (id_user, nama_user, password, user_akses) VALUES ('USR-PSB-0001', 'ADMIN', 'ADMIN', 'Administrator');
INSERT INTO other (TahunAjaran, LogoSekolah) VALUES (2011, '');
