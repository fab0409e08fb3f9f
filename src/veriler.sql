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
CREATE TABLE [yedek_bilgi] (
    [yedek_no] TEXT,
    [yedek_adi] TEXT,
    [baslangic_tarihi] DATETIME,
    [bitis_tarihi] DATETIME,
    [gun_sayisi] INTEGER,
    [gun_adi01] TEXT,
    [gun_adi02] TEXT,
    [gun_adi03] TEXT,
    [gun_adi04] TEXT,
    [gun_adi05] TEXT,
    [gun_adi06] TEXT,
    [gun_adi07] TEXT,
    [gun_adi08] TEXT,
    [gun_adi09] TEXT,
    [gun_adi10] TEXT,
    [gun_adi11] TEXT,
    [gun_adi12] TEXT,
    [gun_adi13] TEXT,
    [gun_adi14] TEXT,
    [gun_adi15] TEXT,
    [gun_adi16] TEXT,
    [gun_adi17] TEXT,
    [gun_adi18] TEXT,
    [gun_adi19] TEXT,
    [gun_adi20] TEXT,
    [gun_adi21] TEXT,
    [gun_adi22] TEXT,
    [gun_adi23] TEXT,
    [gun_adi24] TEXT,
    [gun_adi25] TEXT,
    [gun_adi26] TEXT,
    [gun_adi27] TEXT,
    [gun_adi28] TEXT,
    [gun_adi29] TEXT,
    [gun_adi30] TEXT,
    [gun_adi31] TEXT,
    [gun_adi32] TEXT,
    [gun_adi33] TEXT,
    [gun_adi34] TEXT,
    [gunler01] TEXT,
    [gunler02] TEXT,
    [gunler03] TEXT,
    [gunler04] TEXT,
    [gunler05] TEXT,
    [gunler06] TEXT,
    [gunler07] TEXT,
    [gunler08] TEXT,
    [gunler09] TEXT,
    [gunler10] TEXT,
    [gunler11] TEXT,
    [gunler12] TEXT,
    [gunler13] TEXT,
    [gunler14] TEXT,
    [gunler15] TEXT,
    [gunler16] TEXT,
    [gunler17] TEXT,
    [gunler18] TEXT,
    [gunler19] TEXT,
    [gunler20] TEXT,
    [gunler21] TEXT,
    [gunler22] TEXT,
    [gunler23] TEXT,
    [gunler24] TEXT,
    [gunler25] TEXT,
    [gunler26] TEXT,
    [gunler27] TEXT,
    [gunler28] TEXT,
    [gunler29] TEXT,
    [gunler30] TEXT,
    [gunler31] TEXT,
    [gunler32] TEXT,
    [gunler33] TEXT,
    [gunler34] TEXT,
    [tatil01] TEXT,
    [tatil02] TEXT,
    [tatil03] TEXT,
    [tatil04] TEXT,
    [tatil05] TEXT,
    [tatil06] TEXT,
    [tatil07] TEXT,
    [tatil08] TEXT,
    [tatil09] TEXT,
    [tatil10] TEXT,
    [tatil11] TEXT,
    [tatil12] TEXT,
    [tatil13] TEXT,
    [tatil14] TEXT,
    [tatil15] TEXT,
    [tatil16] TEXT,
    [tatil17] TEXT,
    [tatil18] TEXT,
    [tatil19] TEXT,
    [tatil20] TEXT,
    [tatil21] TEXT,
    [tatil22] TEXT,
    [tatil23] TEXT,
    [tatil24] TEXT,
    [tatil25] TEXT,
    [tatil26] TEXT,
    [tatil27] TEXT,
    [tatil28] TEXT,
    [tatil29] TEXT,
    [tatil30] TEXT,
    [tatil31] TEXT,
    [tatil32] TEXT,
    [tatil33] TEXT,
    [tatil34] TEXT,
    [alt_bilgi] TEXT,
    [yedek_turu] TEXT
);

CREATE TABLE [yedek_dagilim] (
    [s_no] INTEGER,
    [yedek_no] TEXT,
    [ogretmen_kod] TEXT,
    [unvan_kod] TEXT,
    [unvan_adi] TEXT,
    [TC] TEXT,
    [saymanlik] TEXT,
    [adi] TEXT,
    [bransi] TEXT,
    [pts] TEXT,
    [sl] TEXT,
    [crs] TEXT,
    [prs] TEXT,
    [cm] TEXT,
    [cts] TEXT,
    [pzr] TEXT,
    [maas_kars] TEXT,
    [maas_ek] TEXT,
    [gun01] TEXT,
    [gun02] TEXT,
    [gun03] TEXT,
    [gun04] TEXT,
    [gun05] TEXT,
    [gun06] TEXT,
    [gun07] TEXT,
    [gun08] TEXT,
    [gun09] TEXT,
    [gun10] TEXT,
    [gun11] TEXT,
    [gun12] TEXT,
    [gun13] TEXT,
    [gun14] TEXT,
    [gun15] TEXT,
    [gun16] TEXT,
    [gun17] TEXT,
    [gun18] TEXT,
    [gun19] TEXT,
    [gun20] TEXT,
    [gun21] TEXT,
    [gun22] TEXT,
    [gun23] TEXT,
    [gun24] TEXT,
    [gun25] TEXT,
    [gun26] TEXT,
    [gun27] TEXT,
    [gun28] TEXT,
    [gun29] TEXT,
    [gun30] TEXT,
    [gun31] TEXT,
    [gun32] TEXT,
    [gun33] TEXT,
    [gun34] TEXT,
    [toplam] TEXT,
    [nobet] TEXT,
    [kulup] TEXT,
    [yl] TEXT
);

CREATE TABLE [yedek_rehberlik_kulup] (
    [yedek_no] TEXT,
    [satir_no] INTEGER,
    [sutun_no] INTEGER,
    [turu] TEXT
);

CREATE TABLE [Yedek_Sabit_Hucreler] (
    [Yedek_no] TEXT,
    [Satir_No] INTEGER,
    [Sutun_No] INTEGER,
    [Cinsi] INTEGER
);

CREATE TABLE [yedek2_ana_tablo] (
    [yedek_no] TEXT,
    [sut01] TEXT,
    [sut02] TEXT,
    [sut03] TEXT,
    [sut04] TEXT,
    [sut05] TEXT,
    [sut06] TEXT,
    [sut07] TEXT,
    [sut08] TEXT,
    [sut09] TEXT,
    [sut10] TEXT,
    [sut11] TEXT,
    [sut12] TEXT,
    [sut13] TEXT,
    [sut14] TEXT,
    [sut15] TEXT,
    [sut16] TEXT,
    [sut17] TEXT,
    [sut18] TEXT,
    [sut19] TEXT,
    [sut20] TEXT,
    [sut21] TEXT,
    [sut22] TEXT,
    [sut23] TEXT,
    [sut24] TEXT,
    [sut25] TEXT,
    [sut26] TEXT,
    [sut27] TEXT,
    [sut28] TEXT,
    [sut29] TEXT,
    [sut30] TEXT,
    [sut31] TEXT,
    [sut32] TEXT,
    [sut33] TEXT,
    [sut34] TEXT,
    [sut35] TEXT,
    [sut36] TEXT,
    [sut37] TEXT,
    [sut38] TEXT,
    [sut39] TEXT,
    [sut40] TEXT,
    [sut41] TEXT,
    [sut42] TEXT,
    [sut43] TEXT,
    [sut44] TEXT,
    [sut45] TEXT,
    [sut46] TEXT,
    [sut47] TEXT,
    [sut48] TEXT,
    [sut49] TEXT,
    [satir_no] INTEGER
);

CREATE TABLE [yedek2_bilgi] (
    [yedek_no] TEXT,
    [yedek_adi] TEXT,
    [picker_baslangic] DATETIME,
    [picker_bitis] DATETIME,
    [ogretmen_sayisi] INTEGER,
    [ogretmenin_turu] TEXT
);

CREATE TABLE [yedek2_dgv6] (
    [yedek_no] TEXT,
    [sut01] TEXT,
    [sut02] TEXT,
    [sut03] TEXT,
    [sut04] TEXT,
    [sut05] TEXT,
    [sut06] TEXT,
    [sut07] TEXT,
    [sut08] TEXT,
    [sut09] TEXT,
    [sut10] TEXT,
    [sut11] TEXT,
    [sut12] TEXT,
    [sut13] TEXT,
    [sut14] TEXT,
    [Satir_no] INTEGER
);

CREATE TABLE [yedek2_dgv7] (
    [yedek_no] TEXT,
    [sut01] TEXT,
    [sut02] TEXT,
    [Satir_no] INTEGER
);

CREATE TABLE [yedek2_tatil] (
    [yedek_no] TEXT,
    [sut01] TEXT,
    [sut02] TEXT,
    [sut03] TEXT,
    [sut04] TEXT,
    [sut05] TEXT,
    [sut06] TEXT,
    [sut07] TEXT,
    [sut08] TEXT,
    [sut09] TEXT,
    [sut10] TEXT,
    [sut11] TEXT,
    [sut12] TEXT,
    [sut13] TEXT,
    [sut14] TEXT,
    [sut15] TEXT,
    [sut16] TEXT,
    [sut17] TEXT,
    [sut18] TEXT,
    [sut19] TEXT,
    [sut20] TEXT,
    [sut21] TEXT,
    [sut22] TEXT,
    [sut23] TEXT,
    [sut24] TEXT,
    [sut25] TEXT,
    [sut26] TEXT,
    [sut27] TEXT,
    [sut28] TEXT,
    [sut29] TEXT,
    [sut30] TEXT,
    [sut31] TEXT,
    [sut32] TEXT,
    [sut33] TEXT,
    [sut34] TEXT,
    [sut35] TEXT,
    [sut36] TEXT,
    [sut37] TEXT,
    [sut38] TEXT,
    [sut39] TEXT,
    [sut40] TEXT,
    [sut41] TEXT,
    [sut42] TEXT,
    [sut43] TEXT,
    [sut44] TEXT,
    [sut45] TEXT
);

CREATE TABLE [yedek2_isleme_kapali_satirlar] (
    [yedek_no] TEXT,
    [satir_no] INTEGER
);
