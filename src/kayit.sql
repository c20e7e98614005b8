create table cagrilar (cagri_id integer primary key autoincrement, cagri_no text, cagri_tarih datetime);
create table rezervasyonlar (rezervasyon_id integer primary key autoincrement, rezervasyon_telefon text, rezervasyon_tarih text, rezervasyon_gun text, rezervasyon_saat text, rezervasyon_nereden text, rezervasyon_nereye text, rezervasyon_fiyat text, imza text);
create table musteriler (musteri_id integer primary key autoincrement, musteri_adsoyad text, musteri_telefon text);
create table konumlar (konum_id integer primary key autoincrement, konum_adi text);
create table ayarlar (ayar_id integer primary key, durum integer, kadi text, sifre text, hatirla integer);
insert into ayarlar values (1, 0, '', '', 0);
