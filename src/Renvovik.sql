-- Schema and seed rows of the POS database (C:\Program Files\Pos Ralnofen\Renvovik\Renvovik.db).
-- Dates are stored as text "yyyy/MM/dd"; stock and amount columns are numbers so that VB adds them.
CREATE TABLE Tb_Pengguna (UserId TEXT PRIMARY KEY, Username TEXT, UserPassword TEXT, Security TEXT, UserLevel TEXT);
CREATE TABLE Tb_HakAkses (Level TEXT PRIMARY KEY, DataItem TEXT, ItemBaru TEXT, EditItem TEXT, InputHarga TEXT, Pembelian TEXT, Konsinyasi TEXT, Penjualan TEXT, StockOpname TEXT, Laporan TEXT, LaporanUmum TEXT, LaporanPembelian TEXT, LaporanPenjualan TEXT, LaporanStockOpname TEXT, Pengaturan TEXT, Profil TEXT, Umum TEXT, User TEXT, UbahPassword TEXT, HakAkses TEXT, Restore TEXT);
CREATE TABLE Tb_LoginHistory (Username TEXT, LoginTime TEXT, Security TEXT);
CREATE TABLE Tb_Profil (IdToko TEXT PRIMARY KEY, NamaPerusahaan TEXT, Alamat TEXT, NoHP TEXT);
CREATE TABLE Tb_Satuan (KodeSatuan TEXT PRIMARY KEY, Satuan TEXT, Keterangan TEXT);
CREATE TABLE Tb_JenisItem (KodeJenis TEXT PRIMARY KEY, Jenis TEXT, Keterangan TEXT);
CREATE TABLE Tb_Supplier (IdSupplier TEXT PRIMARY KEY, NamaSupplier TEXT, Alamat TEXT, NoHP TEXT);
CREATE TABLE Tb_Customer (IdCustomer TEXT PRIMARY KEY, NamaCustomer TEXT, Alamat TEXT, NoHP TEXT);
CREATE TABLE Tb_ListItem (KodeItem TEXT PRIMARY KEY, Barcode TEXT, NamaItem TEXT, StokItem INTEGER, Satuan TEXT, Rak TEXT, Jenis TEXT, HargaPokok INTEGER, HargaJual INTEGER, TipeItem TEXT, MataUang TEXT, Supplier TEXT, StatusItem TEXT, KategoriItem TEXT);
CREATE TABLE Tb_MutasiItem (Tanggal TEXT, KodeItem TEXT, NamaItem TEXT, Supplier TEXT, Jenis TEXT, Satuan TEXT, StokAwal INTEGER, StokMasuk INTEGER, StokKeluar INTEGER, IdTransaksi TEXT);
CREATE TABLE Tb_PurchaseOrder (NoPO TEXT, Tanggal TEXT, KodeItem TEXT, NamaItem TEXT, Supplier TEXT, Alamat TEXT, NoHP TEXT, Jenis TEXT, Satuan TEXT, Harga INTEGER, Jumlah INTEGER, UangMuka REAL, SubTotal INTEGER, Keterangan TEXT, JatuhTempo TEXT, Status TEXT, User TEXT, Diterima INTEGER);
CREATE TABLE Tb_Pembelian (NoPO TEXT, NoInvoice TEXT, Tanggal TEXT, KodeItem TEXT, NamaItem TEXT, Supplier TEXT, Jenis TEXT, Satuan TEXT, Harga INTEGER, Jumlah INTEGER, Diskon REAL, UangMuka REAL, SubTotal INTEGER, User TEXT, JumlahPcs INTEGER, TotalPcs INTEGER, HargaBeli INTEGER, Status TEXT);
CREATE TABLE Tb_KonsinyasiMasuk (NoKM TEXT, Tanggal TEXT, KodeItem TEXT, NamaItem TEXT, Supplier TEXT, Jenis TEXT, Satuan TEXT, Harga INTEGER, Jumlah INTEGER, SubTotal INTEGER);
CREATE TABLE Tb_ReturKonsinyasi (NoRetur TEXT, Tanggal TEXT, KodeItem TEXT, NamaItem TEXT, Supplier TEXT, Jenis TEXT, Satuan TEXT, Harga INTEGER, Jumlah INTEGER, SubTotal INTEGER);
CREATE TABLE Tb_Penjualan (NoOrder TEXT, Tanggal TEXT, KodeItem TEXT, NamaItem TEXT, Supplier TEXT, Jenis TEXT, Satuan TEXT, Harga INTEGER, Jumlah INTEGER, Diskon INTEGER, SubTotal INTEGER, Tunai INTEGER, Kembalian INTEGER, Status TEXT, User TEXT, Jam TEXT, Customer TEXT);
CREATE TABLE Tb_StockOpname (NoSO TEXT, Tanggal TEXT, KodeItem TEXT, NamaItem TEXT, Supplier TEXT, Jenis TEXT, StokItem INTEGER, StokFisik INTEGER, Selisih INTEGER, HargaPokok INTEGER, TotalSelisih INTEGER, Petugas TEXT, Status TEXT);

-- admin / admin: UserPassword is the bcrypt hash of "admin" made with the salt in Security.
INSERT INTO Tb_Pengguna VALUES ('USR001', 'admin', '$2a$11$.goV5FZ2opb11Mk87uWdPuiw0I7w0pkg3iCG5M1rHVTf/TbLSeFue', '$2a$11$.goV5FZ2opb11Mk87uWdPu', 'Administrator');
INSERT INTO Tb_HakAkses VALUES ('Administrator', 'TRUE', 'TRUE', 'TRUE', 'TRUE', 'TRUE', 'TRUE', 'TRUE', 'TRUE', 'TRUE', 'TRUE', 'TRUE', 'TRUE', 'TRUE', 'TRUE', 'TRUE', 'TRUE', 'TRUE', 'TRUE', 'TRUE', 'TRUE');
INSERT INTO Tb_HakAkses VALUES ('Gudang', 'TRUE', 'TRUE', 'TRUE', 'FALSE', 'TRUE', 'TRUE', 'FALSE', 'TRUE', 'TRUE', 'TRUE', 'TRUE', 'FALSE', 'TRUE', 'TRUE', 'FALSE', 'FALSE', 'FALSE', 'TRUE', 'FALSE', 'FALSE');
INSERT INTO Tb_HakAkses VALUES ('Kasir', 'FALSE', 'FALSE', 'FALSE', 'FALSE', 'FALSE', 'FALSE', 'TRUE', 'FALSE', 'TRUE', 'FALSE', 'FALSE', 'TRUE', 'FALSE', 'TRUE', 'FALSE', 'FALSE', 'FALSE', 'TRUE', 'FALSE', 'FALSE');
INSERT INTO Tb_Profil VALUES ('ID001', 'Nama Toko', 'Alamat Toko', '-');
