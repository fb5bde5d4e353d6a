-- ZenneRix MySQL (MariaDB 10.11) schema, worked out from the SQL in src/*.vb.
--
-- Load it into each database the connection strings name, e.g.
--   mysql booking_database < db/schema.sql
-- The file can be loaded again over an existing database: tables are only created when
-- missing, views are replaced, and the start-up rows are only added when their table is empty.
--
-- The program writes '' into auto-increment keys (insert into X values ('', ...)), '-' and ''
-- into number columns and text dates into date columns. That only works when the session
-- runs without STRICT_TRANS_TABLES, so the server (or every connection) must run with a
-- non-strict sql_mode, e.g. SET GLOBAL sql_mode='' (or sql_mode="" under [mysqld]).
-- Table names are case-sensitive here (lower_case_table_names=0, the Linux default): the code
-- names sysoffice_PaymenType and sysoffice_GroupAgent with capitals.
--
-- Dates: a date column the code reads back as text and writes again into SQL is VARCHAR, so the
-- 'yyyy-MM-dd' text survives the round trip; a date column the code reads with
-- Format(..., "yyyy-MM-dd") or CDate is DATE; columns filled with now() are DATETIME.

SET SESSION sql_mode = '';
SET NAMES utf8mb4;

-- ---------------------------------------------------------------------------------------
-- Start-up settings and version
-- ---------------------------------------------------------------------------------------

-- LoadPengaturan (frmUtama.LoginAndNavigation.vb) reads the first row: rs(0) ping time, rs(1) ping server, and
-- isLogin, ruleJamCheckin, ruleTanggalCheckin by name.
CREATE TABLE IF NOT EXISTS sysoffice_settings (
  ping_time INT NOT NULL DEFAULT 0,
  server_ping VARCHAR(255) NOT NULL DEFAULT '',
  isLogin INT NOT NULL DEFAULT 0,
  ruleJamCheckin INT NOT NULL DEFAULT 1,
  ruleTanggalCheckin INT NOT NULL DEFAULT 1
) DEFAULT CHARSET=utf8mb4;

-- GetVersiServer (Module1.CargoAndCharterIncome.vb) compares versi with ServerTerbaru in frmUtama.SkinsAndLoad.vb.
CREATE TABLE IF NOT EXISTS calvator_version (
  versi VARCHAR(50) NOT NULL DEFAULT '',
  deskripsi TEXT,
  tanggalupdate DATETIME NULL
) DEFAULT CHARSET=utf8mb4;

-- ---------------------------------------------------------------------------------------
-- Users and logs
-- ---------------------------------------------------------------------------------------

-- CekLogin, CekSupervisor, GetNama, GetNamadariPassword (Module1*.vb).
-- status_user: Reservasi, Owner, Akunting, Sales, Collector; status_supervisor: YA / TIDAK.
CREATE TABLE IF NOT EXISTS sysoffice_user (
  server_kode VARCHAR(50) NOT NULL,
  password VARCHAR(255) NOT NULL DEFAULT '',
  nama_user VARCHAR(255) NOT NULL DEFAULT '',
  status_user VARCHAR(50) NOT NULL DEFAULT '',
  status_supervisor VARCHAR(10) NOT NULL DEFAULT 'TIDAK',
  kantor VARCHAR(255) NOT NULL DEFAULT '',
  PRIMARY KEY (server_kode)
) DEFAULT CHARSET=utf8mb4;

-- SaveLog: values ('', now(), user code, user name, activity).
CREATE TABLE IF NOT EXISTS sysoffice_log (
  id_log INT NOT NULL AUTO_INCREMENT,
  tanggal DATETIME NULL,
  server_kode VARCHAR(50) DEFAULT '',
  nama_user VARCHAR(255) DEFAULT '',
  aktivitas TEXT,
  PRIMARY KEY (id_log)
) DEFAULT CHARSET=utf8mb4;

-- SaveLogHapus: values ('', ticket, dariTransaksi, now(), user code).
CREATE TABLE IF NOT EXISTS sysoffice_log_hapus (
  id_log_hapus INT NOT NULL AUTO_INCREMENT,
  TicketNumber VARCHAR(50) DEFAULT '',
  dariTransaksi VARCHAR(100) DEFAULT '',
  tanggal DATETIME NULL,
  server_kode VARCHAR(50) DEFAULT '',
  PRIMARY KEY (id_log_hapus)
) DEFAULT CHARSET=utf8mb4;

-- KirimLogOwner: values ('', now(), supervisor, rincian, status).
CREATE TABLE IF NOT EXISTS sysoffice_log_owner (
  id_log_owner INT NOT NULL AUTO_INCREMENT,
  tanggal DATETIME NULL,
  supervisor VARCHAR(255) DEFAULT '',
  rincian TEXT,
  statusnya VARCHAR(100) DEFAULT '',
  PRIMARY KEY (id_log_owner)
) DEFAULT CHARSET=utf8mb4;

-- frmSupervisor: values ('', now(), 'Hapus Check-In', reason, supervisor name).
CREATE TABLE IF NOT EXISTS sysoffice_alasan (
  id_alasan INT NOT NULL AUTO_INCREMENT,
  tanggal DATETIME NULL,
  jenis VARCHAR(100) DEFAULT '',
  alasan TEXT,
  nama_user VARCHAR(255) DEFAULT '',
  PRIMARY KEY (id_alasan)
) DEFAULT CHARSET=utf8mb4;

-- Tickets already sent to the boarding system (frmMonitoringEasybook, frmKonfirmCheckin).
CREATE TABLE IF NOT EXISTS easy_log (
  id_log INT NOT NULL AUTO_INCREMENT,
  ticket_number VARCHAR(50) DEFAULT '',
  tanggal DATETIME NULL,
  PRIMARY KEY (id_log),
  KEY (ticket_number)
) DEFAULT CHARSET=utf8mb4;

-- frmUpdateNett: values ('', jam, now(), keterangan).
CREATE TABLE IF NOT EXISTS persentation_log (
  id_log INT NOT NULL AUTO_INCREMENT,
  jam VARCHAR(50) DEFAULT '',
  tanggal DATETIME NULL,
  keterangan TEXT,
  PRIMARY KEY (id_log)
) DEFAULT CHARSET=utf8mb4;

-- ---------------------------------------------------------------------------------------
-- Counters (one row each; read with no WHERE and raised with update ... + 1)
-- ---------------------------------------------------------------------------------------

-- GenerateKode* (Module1.NewIncomeAndCodes.vb, Module1.CargoAndCharterIncome.vb, Module1.ServerCargoAndSaldo.vb), frmBalanceAcc.
CREATE TABLE IF NOT EXISTS sysoffice_tiket (
  NomerPrebooking INT NOT NULL DEFAULT 1,
  nomerSanur INT NOT NULL DEFAULT 1,
  nomerLembongan INT NOT NULL DEFAULT 1,
  NomerAccOnly INT NOT NULL DEFAULT 1,
  NomerCharter INT NOT NULL DEFAULT 1,
  TiketBalance INT NOT NULL DEFAULT 1,
  NomerInvoiceBalance INT NOT NULL DEFAULT 1
) DEFAULT CHARSET=utf8mb4;

-- Cargo ticket numbers (Module1.ServerCargoAndSaldo.vb, frmCargoOnly.SaveAndPrint.vb).
CREATE TABLE IF NOT EXISTS sysoffice_tiket_cargo (
  cargo_sanur INT NOT NULL DEFAULT 1,
  cargo_lembongan INT NOT NULL DEFAULT 1
) DEFAULT CHARSET=utf8mb4;

-- Invoice numbers (frmBalanceAcc, frmCetakInvoice, frmBayar*).
CREATE TABLE IF NOT EXISTS sysoffice_invoice (
  num_invoice_piutang INT NOT NULL DEFAULT 1,
  num_invoice_fee INT NOT NULL DEFAULT 1
) DEFAULT CHARSET=utf8mb4;

-- ---------------------------------------------------------------------------------------
-- Accounting
-- ---------------------------------------------------------------------------------------

-- frmMasterPengeluaran: values ('', nama_pengeluaran, flag); flag Pengeluaran / Penerimaan.
CREATE TABLE IF NOT EXISTS accounting_master_pengeluaran (
  kode_pengeluaran INT NOT NULL AUTO_INCREMENT,
  nama_pengeluaran VARCHAR(255) DEFAULT '',
  flag VARCHAR(50) DEFAULT '',
  PRIMARY KEY (kode_pengeluaran)
) DEFAULT CHARSET=utf8mb4;

-- frmTransaksiPengeluaranAccounting reads dr2(0)..dr2(11) in this order and formats
-- tanggal_transaksi with Format(..., "yyyy-MM-dd").
CREATE TABLE IF NOT EXISTS accounting_transaksi_pengeluaran (
  id_transaksi_pengeluaran INT NOT NULL AUTO_INCREMENT,
  tanggal_transaksi DATE NULL,
  kategori VARCHAR(100) DEFAULT '',
  kategori_pengeluaran VARCHAR(255) DEFAULT '',
  accounting_simpan VARCHAR(255) DEFAULT '',
  user_belanja VARCHAR(255) DEFAULT '',
  item_pengeluaran TEXT,
  qty DOUBLE DEFAULT 0,
  harga_satuan DOUBLE DEFAULT 0,
  sub_total DOUBLE DEFAULT 0,
  bank VARCHAR(100) DEFAULT '',
  keterangan TEXT,
  last_update DATETIME NULL,
  PRIMARY KEY (id_transaksi_pengeluaran)
) DEFAULT CHARSET=utf8mb4;

-- Monthly cash and bank journal: filled by frmJurnalCashBank, read by frmRekapanCashdanBank.
CREATE TABLE IF NOT EXISTS accounting_jurnal_bank_cash_trial (
  id_jurnal INT NOT NULL AUTO_INCREMENT,
  bulan INT DEFAULT 0,
  tahun INT DEFAULT 0,
  tanggal DATE NULL,
  transaksi_kategori VARCHAR(255) DEFAULT '',
  keterangan TEXT,
  pengeluaran_cash_lain DOUBLE DEFAULT 0,
  pengeluaran_lain_bri DOUBLE DEFAULT 0,
  pengeluaran_lain_bca DOUBLE DEFAULT 0,
  pembayaran_komisi_bulan_ini DOUBLE DEFAULT 0,
  pembayaran_komisi_bulan_lalu DOUBLE DEFAULT 0,
  PRIMARY KEY (id_jurnal)
) DEFAULT CHARSET=utf8mb4;

-- frmRekapLaporan reads link_laporan of the first row.
CREATE TABLE IF NOT EXISTS sysoffice_pengaturan_accounting (
  link_laporan VARCHAR(255) DEFAULT ''
) DEFAULT CHARSET=utf8mb4;

-- Receivables report (frmGenerateLaporanPiutang): "select *" shown by column position.
CREATE TABLE IF NOT EXISTS calvator_piutang (
  id_piutang INT NOT NULL AUTO_INCREMENT,
  nama_agent VARCHAR(255) DEFAULT '',
  piutang_bulan_sebelum DOUBLE DEFAULT 0,
  piutang_bulan2 DOUBLE DEFAULT 0,
  total_piutang_bulan2 DOUBLE DEFAULT 0,
  komisi_bulan_sebelum DOUBLE DEFAULT 0,
  komisi_bulan2 DOUBLE DEFAULT 0,
  total_komisi_bulan2 DOUBLE DEFAULT 0,
  bca_bulan2 DOUBLE DEFAULT 0,
  bri_bulan2 DOUBLE DEFAULT 0,
  cash_bulan2 DOUBLE DEFAULT 0,
  sisa_piutang_bulan2 DOUBLE DEFAULT 0,
  pembayaran_komisi_bulan2 DOUBLE DEFAULT 0,
  sisa_komisi_bulan2 DOUBLE DEFAULT 0,
  total_payment_bulan2 DOUBLE DEFAULT 0,
  piutang_bulan1 DOUBLE DEFAULT 0,
  piutang_edc_bulan1 DOUBLE DEFAULT 0,
  komisi_bulan1 DOUBLE DEFAULT 0,
  bca_bulan1 DOUBLE DEFAULT 0,
  bri_bulan1 DOUBLE DEFAULT 0,
  cash_bulan1 DOUBLE DEFAULT 0,
  sisa_piutang_bulan1 DOUBLE DEFAULT 0,
  total_komisi_bulan1 DOUBLE DEFAULT 0,
  sisa_komisi_bulan1 DOUBLE DEFAULT 0,
  total_payment_bulan1 DOUBLE DEFAULT 0,
  piutang_bulan0 DOUBLE DEFAULT 0,
  piutang_edc_bulan0 DOUBLE DEFAULT 0,
  komisi_bulan0 DOUBLE DEFAULT 0,
  bca_bulan0 DOUBLE DEFAULT 0,
  bri_bulan0 DOUBLE DEFAULT 0,
  cash_bulan0 DOUBLE DEFAULT 0,
  sisa_piutang_bulan0 DOUBLE DEFAULT 0,
  total_komisi_bulan0 DOUBLE DEFAULT 0,
  sisa_komisi_bulan0 DOUBLE DEFAULT 0,
  total_payment_bulan0 DOUBLE DEFAULT 0,
  GrandTotalSisaKomisi DOUBLE DEFAULT 0,
  GrandTotalPayment DOUBLE DEFAULT 0,
  GrandTotalSisaPiutangAwal DOUBLE DEFAULT 0,
  GrandTotalPembayaranKomisi DOUBLE DEFAULT 0,
  GrandTotalSisaFee DOUBLE DEFAULT 0,
  GrandTotalPembayaranFee DOUBLE DEFAULT 0,
  GrandTotalPembayaranPiutang DOUBLE DEFAULT 0,
  GrandTotalSisaPiutang DOUBLE DEFAULT 0,
  periode_bulan VARCHAR(50) DEFAULT '',
  periode_tahun VARCHAR(10) DEFAULT '',
  agent_kanan VARCHAR(255) DEFAULT '',
  sales VARCHAR(255) DEFAULT '',
  pembayaran_piutang_bulan2 DOUBLE DEFAULT 0,
  PRIMARY KEY (id_piutang),
  KEY (periode_bulan, periode_tahun)
) DEFAULT CHARSET=utf8mb4;

-- Receivables report 2021 (frmLaporanPiutang2021): SetGrid labels its 49 columns by position.
CREATE TABLE IF NOT EXISTS calvator_piutang_2021 (
  id_piutang INT NOT NULL AUTO_INCREMENT,
  nama_agent VARCHAR(255) DEFAULT '',
  piutang_lama DOUBLE DEFAULT 0,
  piutang_lalu DOUBLE DEFAULT 0,
  piutang_lalu_total DOUBLE DEFAULT 0,
  bca_lalu DOUBLE DEFAULT 0,
  bri_lalu DOUBLE DEFAULT 0,
  cash_lalu DOUBLE DEFAULT 0,
  total_payment_lalu DOUBLE DEFAULT 0,
  sisa_piutang_lalu DOUBLE DEFAULT 0,
  komisi_lama DOUBLE DEFAULT 0,
  komisi_lalu DOUBLE DEFAULT 0,
  pembayaran_komisi_lalu DOUBLE DEFAULT 0,
  pembayaran_komisi_lalu_bca DOUBLE DEFAULT 0,
  pembayaran_komisi_lalu_bri DOUBLE DEFAULT 0,
  sisa_komisi_lalu DOUBLE DEFAULT 0,
  piutang_kemarin DOUBLE DEFAULT 0,
  edc_kemarin DOUBLE DEFAULT 0,
  bca_kemarin DOUBLE DEFAULT 0,
  bri_kemarin DOUBLE DEFAULT 0,
  cash_kemarin DOUBLE DEFAULT 0,
  total_payment_kemarin DOUBLE DEFAULT 0,
  sisa_piutang_kemarin DOUBLE DEFAULT 0,
  komisi_kemarin DOUBLE DEFAULT 0,
  pembayaran_komisi_kemarin DOUBLE DEFAULT 0,
  pembayaran_komisi_kemarin_bca DOUBLE DEFAULT 0,
  pembayaran_komisi_kemarin_bri DOUBLE DEFAULT 0,
  sisa_komisi_kemarin DOUBLE DEFAULT 0,
  piutang_sekarang DOUBLE DEFAULT 0,
  piutang_edc_sekarang DOUBLE DEFAULT 0,
  bca_sekarang DOUBLE DEFAULT 0,
  bri_sekarang DOUBLE DEFAULT 0,
  cash_sekarang DOUBLE DEFAULT 0,
  total_payment_sekarang DOUBLE DEFAULT 0,
  sisa_piutang_sekarang DOUBLE DEFAULT 0,
  komisi_sekarang DOUBLE DEFAULT 0,
  pembayaran_komisi_sekarang DOUBLE DEFAULT 0,
  pembayaran_komisi_sekarang_bca DOUBLE DEFAULT 0,
  pembayaran_komisi_sekarang_bri DOUBLE DEFAULT 0,
  sisa_komisi_sekarang DOUBLE DEFAULT 0,
  grand_total_payment_komisi DOUBLE DEFAULT 0,
  grand_total_sisa_komisi DOUBLE DEFAULT 0,
  grand_total_payment_piutang DOUBLE DEFAULT 0,
  grand_total_sisa_piutang DOUBLE DEFAULT 0,
  kolektor VARCHAR(255) DEFAULT '',
  tlp VARCHAR(100) DEFAULT '',
  sales VARCHAR(255) DEFAULT '',
  periode_bulan VARCHAR(50) DEFAULT '',
  periode_tahun VARCHAR(10) DEFAULT '',
  komisi_lalu_total DOUBLE DEFAULT 0,
  PRIMARY KEY (id_piutang),
  KEY (periode_bulan, periode_tahun)
) DEFAULT CHARSET=utf8mb4;

-- ---------------------------------------------------------------------------------------
-- Master data: agents, prices, places, boats, trips
-- ---------------------------------------------------------------------------------------

-- Agents. frmDataAgent inserts 43 values ('' each) and then updates by kode_agent;
-- frmCetakDataAgent shows "select 0 as Kolom, aa.*" by position (Columns(1) = kode_agent ...
-- Columns(43) = status_aktif). Fares are read by built-up names
-- (wna|wni)_(ow|rt)_(adult|child)_(include|exclude), hotels, paket1..paket5, paket_extra;
-- flag_trip holds the route ("Sanur - Lembongan") the agent is priced for.
CREATE TABLE IF NOT EXISTS sysoffice_agent (
  kode_agent INT NOT NULL AUTO_INCREMENT,
  nama_agent VARCHAR(255) DEFAULT '',
  alamat TEXT,
  telp VARCHAR(100) DEFAULT '',
  email VARCHAR(255) DEFAULT '',
  tgl_kontrak VARCHAR(20) DEFAULT '',
  wna_ow_adult_include DOUBLE DEFAULT 0,
  wna_ow_child_include DOUBLE DEFAULT 0,
  wna_rt_adult_include DOUBLE DEFAULT 0,
  wna_rt_child_include DOUBLE DEFAULT 0,
  wna_ow_adult_exclude DOUBLE DEFAULT 0,
  wna_ow_child_exclude DOUBLE DEFAULT 0,
  wna_rt_adult_exclude DOUBLE DEFAULT 0,
  wna_rt_child_exclude DOUBLE DEFAULT 0,
  wni_ow_adult_include DOUBLE DEFAULT 0,
  wni_ow_child_include DOUBLE DEFAULT 0,
  wni_rt_adult_include DOUBLE DEFAULT 0,
  wni_rt_child_include DOUBLE DEFAULT 0,
  wni_ow_adult_exclude DOUBLE DEFAULT 0,
  wni_ow_child_exclude DOUBLE DEFAULT 0,
  wni_rt_adult_exclude DOUBLE DEFAULT 0,
  wni_rt_child_exclude DOUBLE DEFAULT 0,
  hotels DOUBLE DEFAULT 0,
  activities DOUBLE DEFAULT 0,
  paket1 DOUBLE DEFAULT 0,
  paket2 DOUBLE DEFAULT 0,
  paket3 DOUBLE DEFAULT 0,
  paket4 DOUBLE DEFAULT 0,
  paket5 DOUBLE DEFAULT 0,
  paket_extra DOUBLE DEFAULT 0,
  flag_trip VARCHAR(100) DEFAULT '',
  nama_sales VARCHAR(255) DEFAULT '',
  status_verifikasi VARCHAR(20) DEFAULT 'Belum',
  saldo DOUBLE DEFAULT 0,
  isCash INT DEFAULT 0,
  isCredit INT DEFAULT 0,
  isAccount INT DEFAULT 0,
  isSaldo INT DEFAULT 0,
  tanggal_berakhir VARCHAR(20) DEFAULT '',
  username VARCHAR(100) DEFAULT '',
  password VARCHAR(255) DEFAULT '',
  statusAgentKhusus VARCHAR(20) DEFAULT '',
  status_aktif VARCHAR(20) DEFAULT 'AKTIF',
  PRIMARY KEY (kode_agent),
  KEY (nama_agent)
) DEFAULT CHARSET=utf8mb4;

-- Agents whose fares frmGroupAgent changes together. frmPopupAgentGroup inserts
-- ('', kode_Agent, nama_agent) through the spelling sysoffice_GroupAgent (view below).
CREATE TABLE IF NOT EXISTS sysoffice_groupagent (
  id_group INT NOT NULL AUTO_INCREMENT,
  kode_Agent VARCHAR(50) DEFAULT '',
  nama_agent VARCHAR(255) DEFAULT '',
  PRIMARY KEY (id_group)
) DEFAULT CHARSET=utf8mb4;

CREATE OR REPLACE VIEW sysoffice_GroupAgent AS
  SELECT id_group, kode_Agent, nama_agent FROM sysoffice_groupagent;

-- Agent saldo top-up history. Inserts give 11 values:
-- ('', ticket, agent, tanggal, cash, bca, bri, SaldoOut, SisaSaldo, note, user).
CREATE TABLE IF NOT EXISTS sysoffice_history_topup (
  kode_history INT NOT NULL AUTO_INCREMENT,
  TicketNumber VARCHAR(50) DEFAULT '',
  nama_agent VARCHAR(255) DEFAULT '',
  tanggal DATE NULL,
  topup_cash DOUBLE DEFAULT 0,
  topup_bca DOUBLE DEFAULT 0,
  topup_bri DOUBLE DEFAULT 0,
  SaldoOut DOUBLE DEFAULT 0,
  SisaSaldo DOUBLE DEFAULT 0,
  note TEXT,
  nama_server VARCHAR(255) DEFAULT '',
  PRIMARY KEY (kode_history),
  KEY (nama_agent)
) DEFAULT CHARSET=utf8mb4;

-- Discount an agent gets on saldo top-ups: values ('', nama_agent, persentase_diskon).
CREATE TABLE IF NOT EXISTS sysoffice_diskon_saldo (
  id_diskon INT NOT NULL AUTO_INCREMENT,
  nama_agent VARCHAR(255) DEFAULT '',
  persentase_diskon DOUBLE DEFAULT 0,
  PRIMARY KEY (id_diskon)
) DEFAULT CHARSET=utf8mb4;

-- Fares for local passengers: (domestik|lembongan|kitas)_(ow|rt)_(adult|child), per route.
CREATE TABLE IF NOT EXISTS sysoffice_local (
  id_local INT NOT NULL AUTO_INCREMENT,
  flag_trip VARCHAR(100) DEFAULT '',
  domestik_ow_adult DOUBLE DEFAULT 0,
  domestik_ow_child DOUBLE DEFAULT 0,
  domestik_rt_adult DOUBLE DEFAULT 0,
  domestik_rt_child DOUBLE DEFAULT 0,
  lembongan_ow_adult DOUBLE DEFAULT 0,
  lembongan_ow_child DOUBLE DEFAULT 0,
  lembongan_rt_adult DOUBLE DEFAULT 0,
  lembongan_rt_child DOUBLE DEFAULT 0,
  kitas_ow_adult DOUBLE DEFAULT 0,
  kitas_ow_child DOUBLE DEFAULT 0,
  kitas_rt_adult DOUBLE DEFAULT 0,
  kitas_rt_child DOUBLE DEFAULT 0,
  PRIMARY KEY (id_local)
) DEFAULT CHARSET=utf8mb4;

-- Price of a FOC passenger (first row).
CREATE TABLE IF NOT EXISTS sysoffice_harga_foc (
  nominal_harga_foc DOUBLE DEFAULT 0
) DEFAULT CHARSET=utf8mb4;

-- Cargo price list (frmCariHargaCargo).
CREATE TABLE IF NOT EXISTS sysoffice_harga_cargo (
  id_harga INT NOT NULL AUTO_INCREMENT,
  nama_barang VARCHAR(255) DEFAULT '',
  harga DOUBLE DEFAULT 0,
  harga_agent DOUBLE DEFAULT 0,
  PRIMARY KEY (id_harga)
) DEFAULT CHARSET=utf8mb4;

-- Net price of activity-only packages (frmNetActivityOnly), agent and direct.
CREATE TABLE IF NOT EXISTS sysoffice_activity_only (
  id_act INT NOT NULL AUTO_INCREMENT,
  nama_act VARCHAR(255) DEFAULT '',
  harga DOUBLE DEFAULT 0,
  PRIMARY KEY (id_act)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS sysoffice_activity_only_direct (
  id_act INT NOT NULL AUTO_INCREMENT,
  nama_act VARCHAR(255) DEFAULT '',
  harga DOUBLE DEFAULT 0,
  PRIMARY KEY (id_act)
) DEFAULT CHARSET=utf8mb4;

-- Payment types offered by id (1 Cash, 2 Credit, ... as the agent flags allow).
CREATE TABLE IF NOT EXISTS sysoffice_PaymenType (
  id INT NOT NULL AUTO_INCREMENT,
  PaymentType VARCHAR(100) DEFAULT '',
  PRIMARY KEY (id)
) DEFAULT CHARSET=utf8mb4;

-- Pickup / drop areas with their price and pickup times (frmArea):
-- values ('', lokasi, harga, keterangan, pagi, siang, sore, server).
CREATE TABLE IF NOT EXISTS sysoffice_extra (
  kode_extra INT NOT NULL AUTO_INCREMENT,
  lokasi VARCHAR(255) DEFAULT '',
  harga DOUBLE DEFAULT 0,
  keterangan VARCHAR(100) DEFAULT '',
  pagi VARCHAR(50) DEFAULT '',
  siang VARCHAR(50) DEFAULT '',
  sore VARCHAR(50) DEFAULT '',
  server VARCHAR(255) DEFAULT '',
  PRIMARY KEY (kode_extra),
  KEY (lokasi)
) DEFAULT CHARSET=utf8mb4;

-- Hotels (frmTambahDataHotel): values ('', str_lokasi, str_nama_hotel, str_link_lokasi,
-- str_hp, 0); "order by 2" sorts on the area.
CREATE TABLE IF NOT EXISTS sysoffice_hotels (
  num_kode_hotel INT NOT NULL AUTO_INCREMENT,
  str_lokasi VARCHAR(255) DEFAULT '',
  str_nama_hotel VARCHAR(255) DEFAULT '',
  str_link_lokasi TEXT,
  str_hp VARCHAR(100) DEFAULT '',
  status_hide INT DEFAULT 0,
  PRIMARY KEY (num_kode_hotel),
  KEY (str_nama_hotel)
) DEFAULT CHARSET=utf8mb4;

-- Areas of the dynamic pickup price (frmAreaDinamis): values ('', lokasi, harga, keterangan).
CREATE TABLE IF NOT EXISTS sysoffice_area (
  kode_extra INT NOT NULL AUTO_INCREMENT,
  lokasi VARCHAR(255) DEFAULT '',
  harga DOUBLE DEFAULT 0,
  keterangan VARCHAR(100) DEFAULT '',
  PRIMARY KEY (kode_extra)
) DEFAULT CHARSET=utf8mb4;

-- Pickup time per area and trip (frmPopupAreaDetail):
-- values ('', nama_lokasi, keterangan_waktu, jam_penjemputan).
CREATE TABLE IF NOT EXISTS sysoffice_area_detail (
  id_area_detail INT NOT NULL AUTO_INCREMENT,
  nama_lokasi VARCHAR(255) DEFAULT '',
  keterangan_waktu VARCHAR(100) DEFAULT '',
  jam_penjemputan VARCHAR(50) DEFAULT '',
  PRIMARY KEY (id_area_detail)
) DEFAULT CHARSET=utf8mb4;

-- Drivers (frmTambahDataDriver): values ('', nama, alamat, phone, base, username, password,
-- status).
CREATE TABLE IF NOT EXISTS sysoffice_driver (
  id_driver INT NOT NULL AUTO_INCREMENT,
  nama_driver VARCHAR(255) DEFAULT '',
  alamat TEXT,
  phone VARCHAR(100) DEFAULT '',
  base VARCHAR(100) DEFAULT '',
  username VARCHAR(100) DEFAULT '',
  password VARCHAR(255) DEFAULT '',
  status_driver VARCHAR(50) DEFAULT '',
  PRIMARY KEY (id_driver)
) DEFAULT CHARSET=utf8mb4;

-- Departure times per route (str_rute = port of departure).
CREATE TABLE IF NOT EXISTS sysoffice_trip (
  num_kode_trip INT NOT NULL AUTO_INCREMENT,
  str_rute VARCHAR(100) DEFAULT '',
  str_destination VARCHAR(100) DEFAULT '',
  str_time VARCHAR(50) DEFAULT '',
  PRIMARY KEY (num_kode_trip)
) DEFAULT CHARSET=utf8mb4;

-- Boats and their seats.
CREATE TABLE IF NOT EXISTS sysoffice_boat (
  id_boat INT NOT NULL AUTO_INCREMENT,
  nama_boat VARCHAR(100) DEFAULT '',
  kapasitas INT DEFAULT 0,
  PRIMARY KEY (id_boat)
) DEFAULT CHARSET=utf8mb4;

-- Boat and seats per departure (frmDefaultMaxBoat, frmBookingList):
-- values ('', date_depart, time_depart, nama_boat, kapasitas_max, kapasitas_terisi).
CREATE TABLE IF NOT EXISTS sysoffice_boat_mapping (
  id_mapping INT NOT NULL AUTO_INCREMENT,
  date_depart VARCHAR(20) DEFAULT '',
  time_depart VARCHAR(50) DEFAULT '',
  nama_boat VARCHAR(255) DEFAULT '',
  kapasitas_max INT DEFAULT 0,
  kapasitas_terisi INT DEFAULT 0,
  PRIMARY KEY (id_mapping),
  KEY (date_depart, time_depart)
) DEFAULT CHARSET=utf8mb4;

-- Nationalities; status WNI / WNA.
CREATE TABLE IF NOT EXISTS sysoffice_country (
  kode_country INT NOT NULL AUTO_INCREMENT,
  country VARCHAR(100) DEFAULT '',
  status VARCHAR(10) DEFAULT '',
  PRIMARY KEY (kode_country)
) DEFAULT CHARSET=utf8mb4;

-- Members (frmMember): values (nomer_member, agent, nama, company, nationality, phone,
-- status_, kitas_ktp, jenis_kelamin, tgl_expire, diskon, 'Belum', '0', free check-ins,
-- tanggal_lahir); the grid formats columns 9 and 14 with "yyyy-MM-dd".
CREATE TABLE IF NOT EXISTS sysoffice_member (
  nomer_member VARCHAR(20) NOT NULL,
  agent VARCHAR(255) DEFAULT '',
  nama_member VARCHAR(255) DEFAULT '',
  company VARCHAR(255) DEFAULT '',
  nationality VARCHAR(100) DEFAULT '',
  phone VARCHAR(100) DEFAULT '',
  status_ VARCHAR(50) DEFAULT '',
  kitas_ktp VARCHAR(100) DEFAULT '',
  jenis_kelamin VARCHAR(20) DEFAULT '',
  tgl_expire DATE NULL,
  diskon DOUBLE DEFAULT 0,
  status_validasi VARCHAR(20) DEFAULT 'Belum',
  jumlah_checkin INT DEFAULT 0,
  mininum_checkin_free INT DEFAULT 0,
  tanggal_lahir DATE NULL,
  PRIMARY KEY (nomer_member)
) DEFAULT CHARSET=utf8mb4;

-- Trips a member card covers (frmMember check list).
CREATE TABLE IF NOT EXISTS sysoffice_member_trip (
  id_trip INT NOT NULL AUTO_INCREMENT,
  trip VARCHAR(100) DEFAULT '',
  PRIMARY KEY (id_trip)
) DEFAULT CHARSET=utf8mb4;

-- Members taken into a check-in being entered (random_id = the entry's key).
CREATE TABLE IF NOT EXISTS sysoffice_temp_member (
  idnya INT NOT NULL AUTO_INCREMENT,
  random_id VARCHAR(100) DEFAULT '',
  kode_member VARCHAR(50) DEFAULT '',
  agent VARCHAR(255) DEFAULT '',
  status_ VARCHAR(50) DEFAULT '',
  PRIMARY KEY (idnya)
) DEFAULT CHARSET=utf8mb4;

-- Passengers of a booking being entered (random_id = the entry's key, no = row number).
CREATE TABLE IF NOT EXISTS sysoffice_pass_temp (
  id_pass INT NOT NULL AUTO_INCREMENT,
  random_id VARCHAR(100) DEFAULT '',
  no INT DEFAULT 0,
  nama_pass VARCHAR(255) DEFAULT '',
  status VARCHAR(50) DEFAULT '',
  nationaliti VARCHAR(100) DEFAULT '',
  jenis_kelamin VARCHAR(20) DEFAULT '',
  kode_member VARCHAR(50) DEFAULT '',
  PRIMARY KEY (id_pass)
) DEFAULT CHARSET=utf8mb4;

-- ---------------------------------------------------------------------------------------
-- Bookings and check-ins
-- ---------------------------------------------------------------------------------------

-- Pre-bookings. Readers use "select *" positions 0..40 (Module1.CopyTabletoTable.vb: column 20 is
-- status_return; 24, 27, 29, 30, 35, 36, 37 are amounts) and the names below.
-- Dates are kept as the 'yyyy-MM-dd' text the program writes and reads back.
CREATE TABLE IF NOT EXISTS sysoffice_prebooking (
  id_prebooking INT NOT NULL AUTO_INCREMENT,
  BookingDate VARCHAR(20) DEFAULT '',
  TicketNumber VARCHAR(50) DEFAULT '',
  TipeTrip VARCHAR(100) DEFAULT '',
  BookedBy VARCHAR(255) DEFAULT '',
  Agent VARCHAR(255) DEFAULT '',
  numWNA_Adult INT DEFAULT 0,
  numWNA_Child INT DEFAULT 0,
  numWNI_Adult INT DEFAULT 0,
  numWNI_Child INT DEFAULT 0,
  numFOC INT DEFAULT 0,
  numGuide INT DEFAULT 0,
  NumBaby INT DEFAULT 0,
  Departure VARCHAR(100) DEFAULT '',
  DateDeparture VARCHAR(20) DEFAULT '',
  TimeDeparture VARCHAR(50) DEFAULT '',
  PinPointPickupDep VARCHAR(255) DEFAULT '',
  DriverPinPointDep VARCHAR(255) DEFAULT '',
  DropOffDep VARCHAR(255) DEFAULT '',
  DriverDropOffDep VARCHAR(255) DEFAULT '',
  status_return VARCHAR(20) DEFAULT '',
  status_cargo VARCHAR(20) DEFAULT '',
  PaymentType VARCHAR(100) DEFAULT '',
  ServerID VARCHAR(255) DEFAULT '',
  TotalHargaTIket DOUBLE DEFAULT 0,
  HargaPickupDepart DOUBLE DEFAULT 0,
  HargaPickupReturn DOUBLE DEFAULT 0,
  TotalHargaExtra DOUBLE DEFAULT 0,
  PaymentTypeExtra VARCHAR(100) DEFAULT '',
  GrandTotal DOUBLE DEFAULT 0,
  GrandTotalCargo DOUBLE DEFAULT 0,
  TicketNumber_Count INT DEFAULT 1,
  PassangerName VARCHAR(255) DEFAULT '',
  Nationality VARCHAR(100) DEFAULT '',
  AdditionalTypeExtra VARCHAR(100) DEFAULT '',
  AdditionalCharges DOUBLE DEFAULT 0,
  downpayment DOUBLE DEFAULT 0,
  sisabayar DOUBLE DEFAULT 0,
  bank VARCHAR(100) DEFAULT '',
  handphone VARCHAR(100) DEFAULT '',
  remark TEXT,
  status VARCHAR(50) DEFAULT '',
  paymenttype_DP VARCHAR(100) DEFAULT '',
  nominal_DP_BCA DOUBLE DEFAULT 0,
  nominal_DP_BRI DOUBLE DEFAULT 0,
  lastUpdate DATETIME NULL,
  srcServer VARCHAR(255) DEFAULT '',
  PRIMARY KEY (id_prebooking),
  KEY (TicketNumber),
  KEY (DateDeparture, TimeDeparture)
) DEFAULT CHARSET=utf8mb4;

CREATE OR REPLACE VIEW view_prebooking AS
  SELECT * FROM sysoffice_prebooking;

-- Check-ins. frmCancel and frmTransaksiCharter insert 58 values in this order ('' id first,
-- now() for lastUpdate, the user code for srcServer); "select *" readers use column 20 as
-- status_return and the names below.
CREATE TABLE IF NOT EXISTS sysoffice_checkin (
  id_prebooking INT NOT NULL AUTO_INCREMENT,
  BookingDate VARCHAR(20) DEFAULT '',
  TicketNumber VARCHAR(50) DEFAULT '',
  TipeTrip VARCHAR(100) DEFAULT '',
  BookedBy VARCHAR(255) DEFAULT '',
  Agent VARCHAR(255) DEFAULT '',
  numWNA_Adult INT DEFAULT 0,
  numWNA_Child INT DEFAULT 0,
  numWNI_Adult INT DEFAULT 0,
  numWNI_Child INT DEFAULT 0,
  numFOC INT DEFAULT 0,
  numGuide INT DEFAULT 0,
  NumBaby INT DEFAULT 0,
  Departure VARCHAR(100) DEFAULT '',
  DateDeparture VARCHAR(20) DEFAULT '',
  TimeDeparture VARCHAR(50) DEFAULT '',
  PinPointPickupDep VARCHAR(255) DEFAULT '',
  DriverPinPointDep VARCHAR(255) DEFAULT '',
  DropOffDep VARCHAR(255) DEFAULT '',
  DriverDropOffDep VARCHAR(255) DEFAULT '',
  status_return VARCHAR(20) DEFAULT '',
  status_cargo VARCHAR(20) DEFAULT '',
  PaymentType VARCHAR(100) DEFAULT '',
  ServerID VARCHAR(255) DEFAULT '',
  TotalHargaTIket DOUBLE DEFAULT 0,
  HargaPickupDepart DOUBLE DEFAULT 0,
  HargaPickupReturn DOUBLE DEFAULT 0,
  TotalHargaExtra DOUBLE DEFAULT 0,
  PaymentTypeExtra VARCHAR(100) DEFAULT '',
  GrandTotal DOUBLE DEFAULT 0,
  GrandTotalCargo DOUBLE DEFAULT 0,
  status_print VARCHAR(20) DEFAULT 'Belum',
  print_date VARCHAR(20) DEFAULT '1990-01-01',
  print_by VARCHAR(255) DEFAULT '',
  status_bayar VARCHAR(20) DEFAULT 'Belum',
  nominal_bayar_piutang DOUBLE DEFAULT 0,
  nominal_bayar_fee DOUBLE DEFAULT 0,
  TicketNumber_Count INT DEFAULT 1,
  PassangerName VARCHAR(255) DEFAULT '',
  Nationality VARCHAR(100) DEFAULT '',
  StatusCheckIn INT DEFAULT 0,
  AdditionalTypeExtra VARCHAR(100) DEFAULT '',
  AdditionalCharges DOUBLE DEFAULT 0,
  downpayment DOUBLE DEFAULT 0,
  sisabayar DOUBLE DEFAULT 0,
  jumlah_bayar DOUBLE DEFAULT 0,
  bank VARCHAR(100) DEFAULT '',
  handphone VARCHAR(100) DEFAULT '',
  remark TEXT,
  NumUrut INT DEFAULT 1,
  jenis_kelamin VARCHAR(20) DEFAULT '',
  status VARCHAR(50) DEFAULT '',
  nominal_refund DOUBLE DEFAULT 0,
  paymenttype_DP VARCHAR(100) DEFAULT '',
  nominal_DP_BCA DOUBLE DEFAULT 0,
  nominal_DP_BRI DOUBLE DEFAULT 0,
  lastUpdate DATETIME NULL,
  srcServer VARCHAR(255) DEFAULT '',
  PRIMARY KEY (id_prebooking),
  KEY (TicketNumber),
  KEY (DateDeparture, TimeDeparture),
  KEY (srcServer)
) DEFAULT CHARSET=utf8mb4;

-- Check-in list of one departure as frmBookingList shows it (38 columns by position); filled
-- by "insert into sysoffice_checkin_view select ..." (Module1.ServerCargoAndSaldo.vb SimpanViewCheckin,
-- frmCheckinProblem) and read together with cargo rows in a UNION.
CREATE TABLE IF NOT EXISTS sysoffice_checkin_view (
  id_prebooking INT DEFAULT 0,
  BookingDate VARCHAR(20) DEFAULT '',
  Departure VARCHAR(100) DEFAULT '',
  DateDeparture VARCHAR(20) DEFAULT '',
  TimeDeparture VARCHAR(50) DEFAULT '',
  TicketNumber VARCHAR(50) DEFAULT '',
  PassangerName VARCHAR(255) DEFAULT '',
  numWNA_Adult INT DEFAULT 0,
  numWNA_Child INT DEFAULT 0,
  numWNI_Adult INT DEFAULT 0,
  numWNI_Child INT DEFAULT 0,
  numFOC INT DEFAULT 0,
  numGuide INT DEFAULT 0,
  NumBaby INT DEFAULT 0,
  cargo INT DEFAULT 0,
  Nationality VARCHAR(100) DEFAULT '',
  TipeTrip VARCHAR(100) DEFAULT '',
  Agent VARCHAR(255) DEFAULT '',
  BookedBy VARCHAR(255) DEFAULT '',
  handphone VARCHAR(100) DEFAULT '',
  PinPointPickupDep VARCHAR(255) DEFAULT '',
  DriverPinPointDep VARCHAR(255) DEFAULT '',
  DropOffDep VARCHAR(255) DEFAULT '',
  DriverDropOffDep VARCHAR(255) DEFAULT '',
  TotalHargaExtra DOUBLE DEFAULT 0,
  downpayment DOUBLE DEFAULT 0,
  cancel DOUBLE DEFAULT 0,
  ColCCHide DOUBLE DEFAULT 0,
  CollectCash DOUBLE DEFAULT 0,
  GTotalCash DOUBLE DEFAULT 0,
  DPCC DOUBLE DEFAULT 0,
  InfoCancelCC DOUBLE DEFAULT 0,
  CollectCC DOUBLE DEFAULT 0,
  GTCollectCC DOUBLE DEFAULT 0,
  remark TEXT,
  ServerID VARCHAR(255) DEFAULT '',
  PaymentType VARCHAR(100) DEFAULT '',
  AdditionalCharges DOUBLE DEFAULT 0,
  KEY (TicketNumber),
  KEY (DateDeparture, TimeDeparture)
) DEFAULT CHARSET=utf8mb4;

-- Pre-booking list of one departure (29 columns, frmBookingList GridView1), filled by
-- Module1.ServerCargoAndSaldo.vb SimpanViewPrebooking.
CREATE TABLE IF NOT EXISTS sysoffice_prebooking_view (
  id_prebooking INT DEFAULT 0,
  BookingDate VARCHAR(20) DEFAULT '',
  Departure VARCHAR(100) DEFAULT '',
  DateDeparture VARCHAR(20) DEFAULT '',
  TimeDeparture VARCHAR(50) DEFAULT '',
  TicketNumber VARCHAR(50) DEFAULT '',
  PassangerName VARCHAR(255) DEFAULT '',
  numWNA_Adult INT DEFAULT 0,
  numWNA_Child INT DEFAULT 0,
  numWNI_Adult INT DEFAULT 0,
  numWNI_Child INT DEFAULT 0,
  numFOC INT DEFAULT 0,
  numGuide INT DEFAULT 0,
  NumBaby INT DEFAULT 0,
  cargo INT DEFAULT 0,
  Nationality VARCHAR(100) DEFAULT '',
  TipeTrip VARCHAR(100) DEFAULT '',
  Agent VARCHAR(255) DEFAULT '',
  BookedBy VARCHAR(255) DEFAULT '',
  handphone VARCHAR(100) DEFAULT '',
  PinPointPickupDep VARCHAR(255) DEFAULT '',
  HP VARCHAR(100) DEFAULT '',
  DropOffDep VARCHAR(255) DEFAULT '',
  TotalHargaExtra DOUBLE DEFAULT 0,
  downpayment DOUBLE DEFAULT 0,
  SisaBayar DOUBLE DEFAULT 0,
  remark TEXT,
  ServerID VARCHAR(255) DEFAULT '',
  StatusPayment VARCHAR(50) DEFAULT '',
  KEY (TicketNumber)
) DEFAULT CHARSET=utf8mb4;

-- Driver remarks for the pickup and for the drop-off: values ('', TicketNumber, remark).
CREATE TABLE IF NOT EXISTS sysoffice_remark_driver (
  id_remark INT NOT NULL AUTO_INCREMENT,
  TicketNumber VARCHAR(50) DEFAULT '',
  remark TEXT,
  PRIMARY KEY (id_remark),
  KEY (TicketNumber)
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS sysoffice_remark_driver_drop (
  id_remark INT NOT NULL AUTO_INCREMENT,
  TicketNumber VARCHAR(50) DEFAULT '',
  remark TEXT,
  PRIMARY KEY (id_remark),
  KEY (TicketNumber)
) DEFAULT CHARSET=utf8mb4;

-- Driver fee per ticket (frmLaporanPickupDrop.DriverAssignment.vb): values ('', depart_date, depart_time,
-- driver, now(), ticket, base, area, drop-off, passenger, hotel, nominal, PICKUP|DROP, BELUM).
CREATE TABLE IF NOT EXISTS sysoffice_driver_nominal (
  id_driver_nominal INT NOT NULL AUTO_INCREMENT,
  depart_date VARCHAR(20) DEFAULT '',
  depart_time VARCHAR(50) DEFAULT '',
  nama_driver VARCHAR(255) DEFAULT '',
  tanggal_input DATETIME NULL,
  tiket_nomer VARCHAR(50) DEFAULT '',
  baselokasi VARCHAR(100) DEFAULT '',
  area VARCHAR(255) DEFAULT '',
  drop_off VARCHAR(255) DEFAULT '',
  pax VARCHAR(255) DEFAULT '',
  hotel VARCHAR(255) DEFAULT '',
  nominal DOUBLE DEFAULT 0,
  statusnya VARCHAR(20) DEFAULT '',
  status_paid VARCHAR(20) DEFAULT 'BELUM',
  PRIMARY KEY (id_driver_nominal),
  KEY (tiket_nomer)
) DEFAULT CHARSET=utf8mb4;

-- Cancellations: values ('', TicketNumber, date, nominal_cancel, pendapatan_cancel,
-- payment_type_cancel, bank, server).
CREATE TABLE IF NOT EXISTS sysoffice_transaksi_cancel (
  id_cancel INT NOT NULL AUTO_INCREMENT,
  TicketNumber VARCHAR(50) DEFAULT '',
  tanggal_transaksi DATE NULL,
  nominal_cancel DOUBLE DEFAULT 0,
  pendapatan_cancel DOUBLE DEFAULT 0,
  payment_type_cancel VARCHAR(100) DEFAULT '',
  bank VARCHAR(100) DEFAULT '',
  server VARCHAR(255) DEFAULT '',
  PRIMARY KEY (id_cancel),
  KEY (TicketNumber)
) DEFAULT CHARSET=utf8mb4;

-- Down payments of pre-bookings (frmLaporanDownPayment shows "select *" by position).
CREATE TABLE IF NOT EXISTS sysoffice_downpayment_2021 (
  id_downpayment INT NOT NULL AUTO_INCREMENT,
  BookingDate VARCHAR(20) DEFAULT '',
  TicketNumber VARCHAR(50) DEFAULT '',
  Departure VARCHAR(100) DEFAULT '',
  DateDeparture VARCHAR(20) DEFAULT '',
  TimeDeparture VARCHAR(50) DEFAULT '',
  PassangerName VARCHAR(255) DEFAULT '',
  Agent VARCHAR(255) DEFAULT '',
  ServerKredit VARCHAR(255) DEFAULT '',
  DP_Cash DOUBLE DEFAULT 0,
  DP_BCA DOUBLE DEFAULT 0,
  DP_BRI DOUBLE DEFAULT 0,
  TanggalDebet VARCHAR(20) DEFAULT '',
  ServerDebet VARCHAR(255) DEFAULT '',
  Debet DOUBLE DEFAULT 0,
  Sisa DOUBLE DEFAULT 0,
  PRIMARY KEY (id_downpayment),
  KEY (TicketNumber)
) DEFAULT CHARSET=utf8mb4;

-- Down payment taken with a new booking (frmDirectBooking); deleted by paket_pass_form.
CREATE TABLE IF NOT EXISTS sysoffice_downpayment (
  id_downpayment INT NOT NULL AUTO_INCREMENT,
  ticket_number VARCHAR(50) DEFAULT '',
  BookingDate VARCHAR(20) DEFAULT '',
  nominal DOUBLE DEFAULT 0,
  bank VARCHAR(100) DEFAULT '',
  server VARCHAR(255) DEFAULT '',
  PRIMARY KEY (id_downpayment),
  KEY (ticket_number)
) DEFAULT CHARSET=utf8mb4;

-- Chartered boats (frmTransaksiCharter): 13 values, ticket number first.
CREATE TABLE IF NOT EXISTS sysoffice_chartered (
  ticketnumber VARCHAR(50) DEFAULT '',
  nama_boat VARCHAR(255) DEFAULT '',
  agent VARCHAR(255) DEFAULT '',
  depart VARCHAR(100) DEFAULT '',
  depart_date VARCHAR(20) DEFAULT '',
  depart_time VARCHAR(50) DEFAULT '',
  destination VARCHAR(255) DEFAULT '',
  booking_by VARCHAR(255) DEFAULT '',
  jumlah_pax VARCHAR(50) DEFAULT '',
  payment_type VARCHAR(100) DEFAULT '',
  nominal_bayar DOUBLE DEFAULT 0,
  remark TEXT,
  kode_server VARCHAR(255) DEFAULT '',
  KEY (ticketnumber)
) DEFAULT CHARSET=utf8mb4;

-- ---------------------------------------------------------------------------------------
-- Cargo
-- ---------------------------------------------------------------------------------------

-- Cargo-only shipments (frmCargoOnly): 18 values ('' id, ..., now() lastUpdate, srcServer).
-- frmCargoOnly.LoadAndClear.vb reads DateDeparture with Format(..., "yyyy-MM-dd").
CREATE TABLE IF NOT EXISTS sysoffice_cargoonly (
  id_cargo INT NOT NULL AUTO_INCREMENT,
  BookingDate DATE NULL,
  TicketNumber VARCHAR(50) DEFAULT '',
  Departure VARCHAR(100) DEFAULT '',
  DateDeparture DATE NULL,
  Time VARCHAR(50) DEFAULT '',
  Agent VARCHAR(255) DEFAULT '',
  bookedby VARCHAR(255) DEFAULT '',
  handphone VARCHAR(100) DEFAULT '',
  Pengirim VARCHAR(255) DEFAULT '',
  Penerima VARCHAR(255) DEFAULT '',
  JumlahItem INT DEFAULT 0,
  PaymentType VARCHAR(100) DEFAULT '',
  GrandTotal DOUBLE DEFAULT 0,
  remark TEXT,
  server VARCHAR(255) DEFAULT '',
  lastUpdate DATETIME NULL,
  srcServer VARCHAR(255) DEFAULT '',
  PRIMARY KEY (id_cargo),
  KEY (TicketNumber),
  KEY (DateDeparture)
) DEFAULT CHARSET=utf8mb4;

-- Items of a cargo ticket: values ('', TicketNumber, NamaItem, qtyCargo, hargaCargo).
CREATE TABLE IF NOT EXISTS sysoffice_cargoonly_detail (
  id INT NOT NULL AUTO_INCREMENT,
  TicketNumber VARCHAR(50) DEFAULT '',
  NamaItem VARCHAR(255) DEFAULT '',
  qtyCargo INT DEFAULT 0,
  hargaCargo DOUBLE DEFAULT 0,
  PRIMARY KEY (id),
  KEY (TicketNumber)
) DEFAULT CHARSET=utf8mb4;

-- Cargo taken with a pre-booking (only deleted by paket_pass_form), and cargo taken with a
-- check-in (agent renamed by frmEditNamaAgent): same columns as the cargo-only tables.
CREATE TABLE IF NOT EXISTS sysoffice_cargoonly_prebooking LIKE sysoffice_cargoonly;
CREATE TABLE IF NOT EXISTS sysoffice_cargoonly_detail_prebooking LIKE sysoffice_cargoonly_detail;
CREATE TABLE IF NOT EXISTS sysoffice_cargo LIKE sysoffice_cargoonly;

-- Cargo tickets whose income is to be worked out again (FrmHitungUlangCargo reads column 0).
CREATE TABLE IF NOT EXISTS sysoffice_cargo_double (
  TicketNumber VARCHAR(50) NOT NULL DEFAULT ''
) DEFAULT CHARSET=utf8mb4;

-- Cargo ticket numbers given out but not used: values ('', TicketNumber).
CREATE TABLE IF NOT EXISTS sysoffice_tiket_cargo_hilang (
  id_hilang INT NOT NULL AUTO_INCREMENT,
  TicketNumber VARCHAR(50) DEFAULT '',
  PRIMARY KEY (id_hilang)
) DEFAULT CHARSET=utf8mb4;

-- ---------------------------------------------------------------------------------------
-- Income (pendapatan) and payments
-- ---------------------------------------------------------------------------------------

-- Income per ticket. Every insert gives 54 values in this order ('' id, ..., now() lastUpdate,
-- srcServer, booked_by); frmPendapatan shows "select *" by position (column 31 "Collect by
-- Saldo" is saldo). depart_date is read with Format/CDate, so it is a DATE.
CREATE TABLE IF NOT EXISTS sysoffice_pendapatan (
  id_laporan INT NOT NULL AUTO_INCREMENT,
  depart_date DATE NULL,
  depart_from VARCHAR(100) DEFAULT '',
  depart_time VARCHAR(50) DEFAULT '',
  ticket_number VARCHAR(50) DEFAULT '',
  guest_name VARCHAR(255) DEFAULT '',
  wna_adult INT DEFAULT 0,
  wna_child INT DEFAULT 0,
  wni_adult INT DEFAULT 0,
  wni_child INT DEFAULT 0,
  foc INT DEFAULT 0,
  guide INT DEFAULT 0,
  infant INT DEFAULT 0,
  cargo INT DEFAULT 0,
  type_trip VARCHAR(100) DEFAULT '',
  nationality VARCHAR(100) DEFAULT '',
  agent VARCHAR(255) DEFAULT '',
  nominal_boat DOUBLE DEFAULT 0,
  nominal_activity DOUBLE DEFAULT 0,
  nominal_hotel DOUBLE DEFAULT 0,
  nominal_cargo DOUBLE DEFAULT 0,
  nominal_extra_charge DOUBLE DEFAULT 0,
  nominal_additional DOUBLE DEFAULT 0,
  nominal_cancellatin_fee DOUBLE DEFAULT 0,
  nominal_total_price DOUBLE DEFAULT 0,
  nominal_deposit DOUBLE DEFAULT 0,
  nominal_deposit_BCA DOUBLE DEFAULT 0,
  nominal_deposit_BRI DOUBLE DEFAULT 0,
  nominal_collect_cash DOUBLE DEFAULT 0,
  nominal_collect_BCA DOUBLE DEFAULT 0,
  nominal_collect_BRI DOUBLE DEFAULT 0,
  saldo DOUBLE DEFAULT 0,
  nominal_account DOUBLE DEFAULT 0,
  nominal_fee DOUBLE DEFAULT 0,
  InvoicePrintDate DATE NULL,
  InvoicePrintBy VARCHAR(255) DEFAULT '',
  InvoiceNo VARCHAR(100) DEFAULT '',
  InvoicePayment_Cash DOUBLE DEFAULT 0,
  InvoicePayment_BCA DOUBLE DEFAULT 0,
  InvoicePayment_BRI DOUBLE DEFAULT 0,
  PaidBy VARCHAR(255) DEFAULT '',
  PaidDate DATE NULL,
  AccountBalanceFee DOUBLE DEFAULT 0,
  AccountPaidBySaldo DOUBLE DEFAULT 0,
  FeePaidRp DOUBLE DEFAULT 0,
  FeePaidBCA DOUBLE DEFAULT 0,
  FeePaidBRI DOUBLE DEFAULT 0,
  FeePaidDate DATE NULL,
  TotalInvoice DOUBLE DEFAULT 0,
  TotalFee DOUBLE DEFAULT 0,
  periode_lock VARCHAR(50) DEFAULT '',
  lastUpdate DATETIME NULL,
  srcServer VARCHAR(255) DEFAULT '',
  booked_by VARCHAR(255) DEFAULT '',
  PRIMARY KEY (id_laporan),
  KEY (ticket_number),
  KEY (agent),
  KEY (depart_date, depart_time)
) DEFAULT CHARSET=utf8mb4;

-- Copies of income rows with the same 54 columns ("insert into X select * from
-- sysoffice_pendapatan ..."). They carry no key, so a row may be copied again.
-- rows of the receivables report (frmLaporanPiutang2021, Module1.UpdateRekapanAkunting.vb)
CREATE TABLE IF NOT EXISTS sysoffice_pendapatan_piutang AS SELECT * FROM sysoffice_pendapatan WHERE 1 = 0;
-- rows of a printed invoice (frmBalanceAcc, frmReprintInvoice)
CREATE TABLE IF NOT EXISTS sysoffice_pendapatan_invoice AS SELECT * FROM sysoffice_pendapatan WHERE 1 = 0;
-- 2020 opening balances (frmViewInputPendapatan)
CREATE TABLE IF NOT EXISTS sysoffice_pendapatan_2020 AS SELECT * FROM sysoffice_pendapatan WHERE 1 = 0;
-- June rows checked by fixAgent
CREATE TABLE IF NOT EXISTS sysoffice_pendapatan_juni AS SELECT * FROM sysoffice_pendapatan WHERE 1 = 0;

-- Collector report (frmPendapatanKolektor2021): "INSERT INTO sysoffice_pendapatan_kolektor
-- select ..." with the income columns except saldo (53 columns).
CREATE TABLE IF NOT EXISTS sysoffice_pendapatan_kolektor AS SELECT
  id_laporan,
  depart_date,
  depart_from,
  depart_time,
  ticket_number,
  guest_name,
  wna_adult,
  wna_child,
  wni_adult,
  wni_child,
  foc,
  guide,
  infant,
  cargo,
  type_trip,
  nationality,
  agent,
  nominal_boat,
  nominal_activity,
  nominal_hotel,
  nominal_cargo,
  nominal_extra_charge,
  nominal_additional,
  nominal_cancellatin_fee,
  nominal_total_price,
  nominal_deposit,
  nominal_deposit_BCA,
  nominal_deposit_BRI,
  nominal_collect_cash,
  nominal_collect_BCA,
  nominal_collect_BRI,
  nominal_account,
  nominal_fee,
  InvoicePrintDate,
  InvoicePrintBy,
  InvoiceNo,
  InvoicePayment_Cash,
  InvoicePayment_BCA,
  InvoicePayment_BRI,
  PaidBy,
  PaidDate,
  AccountBalanceFee,
  AccountPaidBySaldo,
  FeePaidRp,
  FeePaidBCA,
  FeePaidBRI,
  FeePaidDate,
  TotalInvoice,
  TotalFee,
  periode_lock,
  lastUpdate,
  srcServer,
  booked_by
  FROM sysoffice_pendapatan WHERE 1 = 0;

-- Account and fee payments per ticket: values ('', ticket_nomer, tangal_bayar, nominal,
-- payment_type, server, ACCOUNT|FEE, bank).
CREATE TABLE IF NOT EXISTS sysoffice_bayar_acc_fee (
  id_bayar INT NOT NULL AUTO_INCREMENT,
  ticket_nomer VARCHAR(50) DEFAULT '',
  tangal_bayar DATE NULL,
  nominal DOUBLE DEFAULT 0,
  payment_type VARCHAR(100) DEFAULT '',
  server VARCHAR(255) DEFAULT '',
  jenis_payment VARCHAR(20) DEFAULT '',
  bank VARCHAR(50) DEFAULT '',
  PRIMARY KEY (id_bayar),
  KEY (ticket_nomer)
) DEFAULT CHARSET=utf8mb4;

-- Fees paid out (frmBayarFeeSatuan): values ('', now(), ticket, paid by).
CREATE TABLE IF NOT EXISTS sysoffice_paidbyfee (
  id_paid INT NOT NULL AUTO_INCREMENT,
  tanggal DATETIME NULL,
  ticket_number VARCHAR(50) DEFAULT '',
  paid_by VARCHAR(255) DEFAULT '',
  PRIMARY KEY (id_paid)
) DEFAULT CHARSET=utf8mb4;

-- EDC card receivables (frmKonfirmAccounting): values ('', now(), ticketnumber, bank, nominal).
CREATE TABLE IF NOT EXISTS sysoffice_piutang_edc (
  id_edc INT NOT NULL AUTO_INCREMENT,
  tanggal DATETIME NULL,
  ticketnumber VARCHAR(100) DEFAULT '',
  bank VARCHAR(50) DEFAULT '',
  nominal DOUBLE DEFAULT 0,
  PRIMARY KEY (id_edc)
) DEFAULT CHARSET=utf8mb4;

-- PIN of a fee receipt (frmFeeAgentReceipt): values ('', pin, ticket_number, namaAgent).
CREATE TABLE IF NOT EXISTS sysoffice_pin (
  id_pin INT NOT NULL AUTO_INCREMENT,
  pin VARCHAR(50) DEFAULT '',
  ticket_number VARCHAR(50) DEFAULT '',
  namaAgent VARCHAR(255) DEFAULT '',
  PRIMARY KEY (id_pin)
) DEFAULT CHARSET=utf8mb4;

-- Net report per departure time (frmUpdateNett.HitungNett): one table per time, values
-- ('', depart_date, depart_time, nett, wna_adult, wna_child, wni_adult, wni_child, foc, guide,
-- infant, cargo, total).
CREATE TABLE IF NOT EXISTS persentation_nett0830 (
  id_nett INT NOT NULL AUTO_INCREMENT,
  depart_date DATE NULL,
  depart_time VARCHAR(50) DEFAULT '',
  nominal_total_price DOUBLE DEFAULT 0,
  wna_adult INT DEFAULT 0,
  wna_child INT DEFAULT 0,
  wni_adult INT DEFAULT 0,
  wni_child INT DEFAULT 0,
  foc INT DEFAULT 0,
  guide INT DEFAULT 0,
  infant INT DEFAULT 0,
  cargo INT DEFAULT 0,
  total INT DEFAULT 0,
  PRIMARY KEY (id_nett),
  KEY (depart_date)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS persentation_nett0830transfer (
  id_nett INT NOT NULL AUTO_INCREMENT,
  depart_date DATE NULL,
  depart_time VARCHAR(50) DEFAULT '',
  nominal_total_price DOUBLE DEFAULT 0,
  wna_adult INT DEFAULT 0,
  wna_child INT DEFAULT 0,
  wni_adult INT DEFAULT 0,
  wni_child INT DEFAULT 0,
  foc INT DEFAULT 0,
  guide INT DEFAULT 0,
  infant INT DEFAULT 0,
  cargo INT DEFAULT 0,
  total INT DEFAULT 0,
  PRIMARY KEY (id_nett),
  KEY (depart_date)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS persentation_nett0930 (
  id_nett INT NOT NULL AUTO_INCREMENT,
  depart_date DATE NULL,
  depart_time VARCHAR(50) DEFAULT '',
  nominal_total_price DOUBLE DEFAULT 0,
  wna_adult INT DEFAULT 0,
  wna_child INT DEFAULT 0,
  wni_adult INT DEFAULT 0,
  wni_child INT DEFAULT 0,
  foc INT DEFAULT 0,
  guide INT DEFAULT 0,
  infant INT DEFAULT 0,
  cargo INT DEFAULT 0,
  total INT DEFAULT 0,
  PRIMARY KEY (id_nett),
  KEY (depart_date)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS persentation_nett0930transfer (
  id_nett INT NOT NULL AUTO_INCREMENT,
  depart_date DATE NULL,
  depart_time VARCHAR(50) DEFAULT '',
  nominal_total_price DOUBLE DEFAULT 0,
  wna_adult INT DEFAULT 0,
  wna_child INT DEFAULT 0,
  wni_adult INT DEFAULT 0,
  wni_child INT DEFAULT 0,
  foc INT DEFAULT 0,
  guide INT DEFAULT 0,
  infant INT DEFAULT 0,
  cargo INT DEFAULT 0,
  total INT DEFAULT 0,
  PRIMARY KEY (id_nett),
  KEY (depart_date)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS persentation_nett1230 (
  id_nett INT NOT NULL AUTO_INCREMENT,
  depart_date DATE NULL,
  depart_time VARCHAR(50) DEFAULT '',
  nominal_total_price DOUBLE DEFAULT 0,
  wna_adult INT DEFAULT 0,
  wna_child INT DEFAULT 0,
  wni_adult INT DEFAULT 0,
  wni_child INT DEFAULT 0,
  foc INT DEFAULT 0,
  guide INT DEFAULT 0,
  infant INT DEFAULT 0,
  cargo INT DEFAULT 0,
  total INT DEFAULT 0,
  PRIMARY KEY (id_nett),
  KEY (depart_date)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS persentation_nett1230transfer (
  id_nett INT NOT NULL AUTO_INCREMENT,
  depart_date DATE NULL,
  depart_time VARCHAR(50) DEFAULT '',
  nominal_total_price DOUBLE DEFAULT 0,
  wna_adult INT DEFAULT 0,
  wna_child INT DEFAULT 0,
  wni_adult INT DEFAULT 0,
  wni_child INT DEFAULT 0,
  foc INT DEFAULT 0,
  guide INT DEFAULT 0,
  infant INT DEFAULT 0,
  cargo INT DEFAULT 0,
  total INT DEFAULT 0,
  PRIMARY KEY (id_nett),
  KEY (depart_date)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS persentation_nett1330 (
  id_nett INT NOT NULL AUTO_INCREMENT,
  depart_date DATE NULL,
  depart_time VARCHAR(50) DEFAULT '',
  nominal_total_price DOUBLE DEFAULT 0,
  wna_adult INT DEFAULT 0,
  wna_child INT DEFAULT 0,
  wni_adult INT DEFAULT 0,
  wni_child INT DEFAULT 0,
  foc INT DEFAULT 0,
  guide INT DEFAULT 0,
  infant INT DEFAULT 0,
  cargo INT DEFAULT 0,
  total INT DEFAULT 0,
  PRIMARY KEY (id_nett),
  KEY (depart_date)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS persentation_nett1330transfer (
  id_nett INT NOT NULL AUTO_INCREMENT,
  depart_date DATE NULL,
  depart_time VARCHAR(50) DEFAULT '',
  nominal_total_price DOUBLE DEFAULT 0,
  wna_adult INT DEFAULT 0,
  wna_child INT DEFAULT 0,
  wni_adult INT DEFAULT 0,
  wni_child INT DEFAULT 0,
  foc INT DEFAULT 0,
  guide INT DEFAULT 0,
  infant INT DEFAULT 0,
  cargo INT DEFAULT 0,
  total INT DEFAULT 0,
  PRIMARY KEY (id_nett),
  KEY (depart_date)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS persentation_nett1600 (
  id_nett INT NOT NULL AUTO_INCREMENT,
  depart_date DATE NULL,
  depart_time VARCHAR(50) DEFAULT '',
  nominal_total_price DOUBLE DEFAULT 0,
  wna_adult INT DEFAULT 0,
  wna_child INT DEFAULT 0,
  wni_adult INT DEFAULT 0,
  wni_child INT DEFAULT 0,
  foc INT DEFAULT 0,
  guide INT DEFAULT 0,
  infant INT DEFAULT 0,
  cargo INT DEFAULT 0,
  total INT DEFAULT 0,
  PRIMARY KEY (id_nett),
  KEY (depart_date)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS persentation_nett1600transfer (
  id_nett INT NOT NULL AUTO_INCREMENT,
  depart_date DATE NULL,
  depart_time VARCHAR(50) DEFAULT '',
  nominal_total_price DOUBLE DEFAULT 0,
  wna_adult INT DEFAULT 0,
  wna_child INT DEFAULT 0,
  wni_adult INT DEFAULT 0,
  wni_child INT DEFAULT 0,
  foc INT DEFAULT 0,
  guide INT DEFAULT 0,
  infant INT DEFAULT 0,
  cargo INT DEFAULT 0,
  total INT DEFAULT 0,
  PRIMARY KEY (id_nett),
  KEY (depart_date)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS persentation_nett1700 (
  id_nett INT NOT NULL AUTO_INCREMENT,
  depart_date DATE NULL,
  depart_time VARCHAR(50) DEFAULT '',
  nominal_total_price DOUBLE DEFAULT 0,
  wna_adult INT DEFAULT 0,
  wna_child INT DEFAULT 0,
  wni_adult INT DEFAULT 0,
  wni_child INT DEFAULT 0,
  foc INT DEFAULT 0,
  guide INT DEFAULT 0,
  infant INT DEFAULT 0,
  cargo INT DEFAULT 0,
  total INT DEFAULT 0,
  PRIMARY KEY (id_nett),
  KEY (depart_date)
) DEFAULT CHARSET=utf8mb4;
CREATE TABLE IF NOT EXISTS persentation_nett1700transfer (
  id_nett INT NOT NULL AUTO_INCREMENT,
  depart_date DATE NULL,
  depart_time VARCHAR(50) DEFAULT '',
  nominal_total_price DOUBLE DEFAULT 0,
  wna_adult INT DEFAULT 0,
  wna_child INT DEFAULT 0,
  wni_adult INT DEFAULT 0,
  wni_child INT DEFAULT 0,
  foc INT DEFAULT 0,
  guide INT DEFAULT 0,
  infant INT DEFAULT 0,
  cargo INT DEFAULT 0,
  total INT DEFAULT 0,
  PRIMARY KEY (id_nett),
  KEY (depart_date)
) DEFAULT CHARSET=utf8mb4;

-- ---------------------------------------------------------------------------------------
-- Views
-- ---------------------------------------------------------------------------------------

-- Open account and fee per agent (frmBalanceAccFee: columns 0 agent, 1 acc, 2 fee).
CREATE OR REPLACE VIEW view_balance_acc AS
  SELECT agent, SUM(nominal_account) AS acc, SUM(nominal_fee) AS fee
  FROM sysoffice_pendapatan
  GROUP BY agent;

-- Gross takings per departure date (frmLaporanBruto): depart_date, then for 08:30, 09:30,
-- 12:30, 13:30, 16:00 and 17:00 the cash, BCA and BRI collected, the cash, BCA and BRI
-- deposits, the account and the fee (49 columns by position).
CREATE OR REPLACE VIEW view_bruto AS
  SELECT depart_date,
    SUM(CASE WHEN depart_time = '08:30' THEN nominal_collect_cash ELSE 0 END) AS coll_cash_0830,
    SUM(CASE WHEN depart_time = '08:30' THEN nominal_collect_BCA ELSE 0 END) AS coll_bca_0830,
    SUM(CASE WHEN depart_time = '08:30' THEN nominal_collect_BRI ELSE 0 END) AS coll_bri_0830,
    SUM(CASE WHEN depart_time = '08:30' THEN nominal_deposit ELSE 0 END) AS dp_cash_0830,
    SUM(CASE WHEN depart_time = '08:30' THEN nominal_deposit_BCA ELSE 0 END) AS dp_bca_0830,
    SUM(CASE WHEN depart_time = '08:30' THEN nominal_deposit_BRI ELSE 0 END) AS dp_bri_0830,
    SUM(CASE WHEN depart_time = '08:30' THEN nominal_account ELSE 0 END) AS account_0830,
    SUM(CASE WHEN depart_time = '08:30' THEN nominal_fee ELSE 0 END) AS fee_0830,
    SUM(CASE WHEN depart_time = '09:30' THEN nominal_collect_cash ELSE 0 END) AS coll_cash_0930,
    SUM(CASE WHEN depart_time = '09:30' THEN nominal_collect_BCA ELSE 0 END) AS coll_bca_0930,
    SUM(CASE WHEN depart_time = '09:30' THEN nominal_collect_BRI ELSE 0 END) AS coll_bri_0930,
    SUM(CASE WHEN depart_time = '09:30' THEN nominal_deposit ELSE 0 END) AS dp_cash_0930,
    SUM(CASE WHEN depart_time = '09:30' THEN nominal_deposit_BCA ELSE 0 END) AS dp_bca_0930,
    SUM(CASE WHEN depart_time = '09:30' THEN nominal_deposit_BRI ELSE 0 END) AS dp_bri_0930,
    SUM(CASE WHEN depart_time = '09:30' THEN nominal_account ELSE 0 END) AS account_0930,
    SUM(CASE WHEN depart_time = '09:30' THEN nominal_fee ELSE 0 END) AS fee_0930,
    SUM(CASE WHEN depart_time = '12:30' THEN nominal_collect_cash ELSE 0 END) AS coll_cash_1230,
    SUM(CASE WHEN depart_time = '12:30' THEN nominal_collect_BCA ELSE 0 END) AS coll_bca_1230,
    SUM(CASE WHEN depart_time = '12:30' THEN nominal_collect_BRI ELSE 0 END) AS coll_bri_1230,
    SUM(CASE WHEN depart_time = '12:30' THEN nominal_deposit ELSE 0 END) AS dp_cash_1230,
    SUM(CASE WHEN depart_time = '12:30' THEN nominal_deposit_BCA ELSE 0 END) AS dp_bca_1230,
    SUM(CASE WHEN depart_time = '12:30' THEN nominal_deposit_BRI ELSE 0 END) AS dp_bri_1230,
    SUM(CASE WHEN depart_time = '12:30' THEN nominal_account ELSE 0 END) AS account_1230,
    SUM(CASE WHEN depart_time = '12:30' THEN nominal_fee ELSE 0 END) AS fee_1230,
    SUM(CASE WHEN depart_time = '13:30' THEN nominal_collect_cash ELSE 0 END) AS coll_cash_1330,
    SUM(CASE WHEN depart_time = '13:30' THEN nominal_collect_BCA ELSE 0 END) AS coll_bca_1330,
    SUM(CASE WHEN depart_time = '13:30' THEN nominal_collect_BRI ELSE 0 END) AS coll_bri_1330,
    SUM(CASE WHEN depart_time = '13:30' THEN nominal_deposit ELSE 0 END) AS dp_cash_1330,
    SUM(CASE WHEN depart_time = '13:30' THEN nominal_deposit_BCA ELSE 0 END) AS dp_bca_1330,
    SUM(CASE WHEN depart_time = '13:30' THEN nominal_deposit_BRI ELSE 0 END) AS dp_bri_1330,
    SUM(CASE WHEN depart_time = '13:30' THEN nominal_account ELSE 0 END) AS account_1330,
    SUM(CASE WHEN depart_time = '13:30' THEN nominal_fee ELSE 0 END) AS fee_1330,
    SUM(CASE WHEN depart_time = '16:00' THEN nominal_collect_cash ELSE 0 END) AS coll_cash_1600,
    SUM(CASE WHEN depart_time = '16:00' THEN nominal_collect_BCA ELSE 0 END) AS coll_bca_1600,
    SUM(CASE WHEN depart_time = '16:00' THEN nominal_collect_BRI ELSE 0 END) AS coll_bri_1600,
    SUM(CASE WHEN depart_time = '16:00' THEN nominal_deposit ELSE 0 END) AS dp_cash_1600,
    SUM(CASE WHEN depart_time = '16:00' THEN nominal_deposit_BCA ELSE 0 END) AS dp_bca_1600,
    SUM(CASE WHEN depart_time = '16:00' THEN nominal_deposit_BRI ELSE 0 END) AS dp_bri_1600,
    SUM(CASE WHEN depart_time = '16:00' THEN nominal_account ELSE 0 END) AS account_1600,
    SUM(CASE WHEN depart_time = '16:00' THEN nominal_fee ELSE 0 END) AS fee_1600,
    SUM(CASE WHEN depart_time = '17:00' THEN nominal_collect_cash ELSE 0 END) AS coll_cash_1700,
    SUM(CASE WHEN depart_time = '17:00' THEN nominal_collect_BCA ELSE 0 END) AS coll_bca_1700,
    SUM(CASE WHEN depart_time = '17:00' THEN nominal_collect_BRI ELSE 0 END) AS coll_bri_1700,
    SUM(CASE WHEN depart_time = '17:00' THEN nominal_deposit ELSE 0 END) AS dp_cash_1700,
    SUM(CASE WHEN depart_time = '17:00' THEN nominal_deposit_BCA ELSE 0 END) AS dp_bca_1700,
    SUM(CASE WHEN depart_time = '17:00' THEN nominal_deposit_BRI ELSE 0 END) AS dp_bri_1700,
    SUM(CASE WHEN depart_time = '17:00' THEN nominal_account ELSE 0 END) AS account_1700,
    SUM(CASE WHEN depart_time = '17:00' THEN nominal_fee ELSE 0 END) AS fee_1700
  FROM sysoffice_pendapatan
  GROUP BY depart_date;

-- Net report by date (frmLaporanNet): slot 1..6 = 08:30, 09:30, 12:30, 13:30, 16:00, 17:00
-- from the persentation_nett tables.
CREATE OR REPLACE VIEW v_net AS
  SELECT d.depart_date,
    t1.nominal_total_price AS Nett_1, t1.wna_adult AS WNA_Adult_1, t1.wna_child AS WNA_Child_1, t1.wni_adult AS WNI_adult_1, t1.wni_child AS WNI_child_1, t1.foc AS foc_1, t1.guide AS guide_1, t1.infant AS infant_1, t1.cargo AS cargo_1, t1.total AS total_1,
    t2.nominal_total_price AS Nett_2, t2.wna_adult AS WNA_Adult_2, t2.wna_child AS WNA_Child_2, t2.wni_adult AS WNI_adult_2, t2.wni_child AS WNI_child_2, t2.foc AS foc_2, t2.guide AS guide_2, t2.infant AS infant_2, t2.cargo AS cargo_2, t2.total AS total_2,
    t3.nominal_total_price AS Nett_3, t3.wna_adult AS WNA_Adult_3, t3.wna_child AS WNA_Child_3, t3.wni_adult AS WNI_adult_3, t3.wni_child AS WNI_child_3, t3.foc AS foc_3, t3.guide AS guide_3, t3.infant AS infant_3, t3.cargo AS cargo_3, t3.total AS total_3,
    t4.nominal_total_price AS Nett_4, t4.wna_adult AS WNA_Adult_4, t4.wna_child AS WNA_Child_4, t4.wni_adult AS WNI_adult_4, t4.wni_child AS WNI_child_4, t4.foc AS foc_4, t4.guide AS guide_4, t4.infant AS infant_4, t4.cargo AS cargo_4, t4.total AS total_4,
    t5.nominal_total_price AS Nett_5, t5.wna_adult AS WNA_Adult_5, t5.wna_child AS WNA_Child_5, t5.wni_adult AS WNI_adult_5, t5.wni_child AS WNI_child_5, t5.foc AS foc_5, t5.guide AS guide_5, t5.infant AS infant_5, t5.cargo AS cargo_5, t5.total AS total_5,
    t6.nominal_total_price AS Nett_6, t6.wna_adult AS WNA_Adult_6, t6.wna_child AS WNA_Child_6, t6.wni_adult AS WNI_adult_6, t6.wni_child AS WNI_child_6, t6.foc AS foc_6, t6.guide AS guide_6, t6.infant AS infant_6, t6.cargo AS cargo_6, t6.total AS total_6
  FROM (SELECT depart_date FROM persentation_nett0830 UNION SELECT depart_date FROM persentation_nett0930 UNION SELECT depart_date FROM persentation_nett1230 UNION SELECT depart_date FROM persentation_nett1330 UNION SELECT depart_date FROM persentation_nett1600 UNION SELECT depart_date FROM persentation_nett1700) d
  LEFT JOIN persentation_nett0830 t1 ON t1.depart_date = d.depart_date
  LEFT JOIN persentation_nett0930 t2 ON t2.depart_date = d.depart_date
  LEFT JOIN persentation_nett1230 t3 ON t3.depart_date = d.depart_date
  LEFT JOIN persentation_nett1330 t4 ON t4.depart_date = d.depart_date
  LEFT JOIN persentation_nett1600 t5 ON t5.depart_date = d.depart_date
  LEFT JOIN persentation_nett1700 t6 ON t6.depart_date = d.depart_date;

-- ---------------------------------------------------------------------------------------
-- Rows the program needs before anyone can use it (added only when the table is empty)
-- ---------------------------------------------------------------------------------------

-- LoadPengaturan: ping every 5000 ms against this machine; isLogin = 1 keeps the nav bar
-- disabled until someone logs in; both check-in rules enforced.
INSERT INTO sysoffice_settings (ping_time, server_ping, isLogin, ruleJamCheckin, ruleTanggalCheckin)
  SELECT 5000, 'http://127.0.0.1/', 1, 1, 1 FROM DUAL
  WHERE NOT EXISTS (SELECT 1 FROM sysoffice_settings);

-- GetVersiServer: the version this build expects (ServerTerbaru in frmUtama.SkinsAndLoad.vb).
INSERT INTO calvator_version (versi, deskripsi, tanggalupdate)
  SELECT 'V.22.4', 'V.22.4', NOW() FROM DUAL
  WHERE NOT EXISTS (SELECT 1 FROM calvator_version);

-- Number counters: the ticket and invoice numbers are built from these single rows.
INSERT INTO sysoffice_tiket (NomerPrebooking, nomerSanur, nomerLembongan, NomerAccOnly, NomerCharter, TiketBalance, NomerInvoiceBalance)
  SELECT 1, 1, 1, 1, 1, 1, 1 FROM DUAL
  WHERE NOT EXISTS (SELECT 1 FROM sysoffice_tiket);

INSERT INTO sysoffice_tiket_cargo (cargo_sanur, cargo_lembongan)
  SELECT 1, 1 FROM DUAL
  WHERE NOT EXISTS (SELECT 1 FROM sysoffice_tiket_cargo);

INSERT INTO sysoffice_invoice (num_invoice_piutang, num_invoice_fee)
  SELECT 1, 1 FROM DUAL
  WHERE NOT EXISTS (SELECT 1 FROM sysoffice_invoice);
