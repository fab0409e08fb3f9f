-- veriler veritabani (SQLite): tablolar, sutunlar verilerDataSet tablolarinin sirasiyla

CREATE TABLE [kurum] (
    [kurum_adi] TEXT,
    [il_ilce] TEXT,
    [duzenleyen_ad] TEXT,
    [duzenleyen_unvan] TEXT,
    [onaylayan_ad] TEXT,
    [onaylayan_unvan] TEXT,
    [veriyolu] TEXT,
    [mudur_sabit_ekders] INTEGER,
    [mudury_sabit_ekders] INTEGER,
    [hesaplama_yontemi] TEXT,
    [mudur_sabit_pt] INTEGER,
    [mudur_sabit_sl] INTEGER,
    [mudur_sabit_cr] INTEGER,
    [mudur_sabit_pr] INTEGER,
    [mudur_sabit_cm] INTEGER,
    [mudury_sabit_pt] INTEGER,
    [mudury_sabit_sl] INTEGER,
    [mudury_sabit_cr] INTEGER,
    [mudury_sabit_pr] INTEGER,
    [mudury_sabit_cm] INTEGER,
    [mudurby_sabit_pt] INTEGER,
    [mudurby_sabit_sl] INTEGER,
    [mudurby_sabit_cr] INTEGER,
    [mudurby_sabit_pr] INTEGER,
    [mudurby_sabit_cm] INTEGER,
    [rehberlikci_sabit_pt] INTEGER,
    [rehberlikci_sabit_sl] INTEGER,
    [rehberlikci_sabit_cr] INTEGER,
    [rehberlikci_sabit_pr] INTEGER,
    [rehberlikci_sabit_cm] INTEGER,
    [panmy_sabit_pt] INTEGER,
    [panmy_sabit_sl] INTEGER,
    [panmy_sabit_cr] INTEGER,
    [panmy_sabit_pr] INTEGER,
    [panmy_sabit_cm] INTEGER
);

CREATE TABLE [kurulum_bilgi] (
    [kod] INTEGER,
    [bilgi] TEXT
);

CREATE TABLE [ogretmenler] (
    [ogretmen_kodu] TEXT,
    [adi] TEXT,
    [bransi] TEXT,
    [unvan_kodu] TEXT,
    [unvan_adi] TEXT,
    [tc_no] TEXT,
    [saymanlik_no] TEXT,
    [maas_karsiligi] INTEGER,
    [planlama] INTEGER,
    [rehberlik] TEXT,
    [ders_ucretli] TEXT,
    [kulup] TEXT,
    [yuksek_lisans] TEXT,
    [rehberlik_kulup_isle] TEXT
);

CREATE TABLE [ek_ders_bilgileri] (
    [ogretmen_kodu] TEXT,
    [ek_ders_kodu] TEXT,
    [ek_ders_adi] TEXT
);

CREATE TABLE [Planlama_Kalemleri] (
    [ek_ders_kodu] TEXT,
    [ek_ders_adi] TEXT
);

CREATE TABLE [ders_programlari] (
    [program_kodu] TEXT,
    [baslangic_tarihi] DATETIME,
    [bitis_tarihi] DATETIME
);

CREATE TABLE [ders_programlari_detay] (
    [program_kodu] TEXT,
    [ogretmen_kodu] TEXT,
    [pazartesi] INTEGER,
    [sali] INTEGER,
    [carsamba] INTEGER,
    [persembe] INTEGER,
    [cuma] INTEGER,
    [cumartesi] INTEGER,
    [pazar] INTEGER,
    [rehberlik_gunu] TEXT
);

CREATE TABLE [dyk_programlari] (
    [program_kodu] TEXT,
    [baslangic_tarihi] DATETIME,
    [bitis_tarihi] DATETIME
);

CREATE TABLE [dyk_programlari_detay] (
    [program_kodu] TEXT,
    [ogretmen_kodu] TEXT,
    [pazartesi] INTEGER,
    [sali] INTEGER,
    [carsamba] INTEGER,
    [persembe] INTEGER,
    [cuma] INTEGER,
    [cumartesi] INTEGER,
    [pazar] INTEGER
);

CREATE TABLE [acik_lise_programi] (
    [program_kodu] TEXT,
    [baslangic_tarihi] DATETIME,
    [bitis_tarihi] DATETIME
);

CREATE TABLE [acik_lise_programi_detay] (
    [program_kodu] TEXT,
    [ogretmen_kodu] TEXT,
    [pazartesi] INTEGER,
    [sali] INTEGER,
    [carsamba] INTEGER,
    [persembe] INTEGER,
    [cuma] INTEGER,
    [cumartesi] INTEGER,
    [pazar] INTEGER
);

CREATE TABLE [egzersiz_programi] (
    [program_kodu] TEXT,
    [baslangic_tarihi] DATETIME,
    [bitis_tarihi] DATETIME
);

CREATE TABLE [egzersiz_programi_detay] (
    [program_kodu] TEXT,
    [ogretmen_kodu] TEXT,
    [pazartesi] INTEGER,
    [sali] INTEGER,
    [carsamba] INTEGER,
    [persembe] INTEGER,
    [cuma] INTEGER,
    [cumartesi] INTEGER,
    [pazar] INTEGER
);

CREATE TABLE [devamsizlik] (
    [kayit_no] TEXT,
    [ogretmen_no] TEXT,
    [baslangic] DATETIME,
    [bitis] DATETIME,
    [turu] TEXT,
    [aciklama] TEXT,
    [ozur_durumu] TEXT
);

CREATE TABLE [devamsizlik_detay] (
    [devamsizlik_kayit_no] TEXT,
    [ogretmen_no] TEXT,
    [tarih] DATETIME,
    [turu] TEXT,
    [ozur_durumu] TEXT
);

INSERT INTO [kurum] VALUES ('', '', '', '', '', '', '', 25, 20, 'a', 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0, 0);

-- yedek tablolari
