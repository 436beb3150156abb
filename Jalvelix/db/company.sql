-- Company database of Jalvelix: the database that My.Settings.DBConnStr / Prg_Database name
-- (<year>_<name>, e.g. 2019_demo_web). start-mariadb.sh loads this file into a fresh one.
-- It holds every table and column that the code's SQL reads or writes and that the code does not
-- create itself (the tables it creates, e.g. in the upgrade Mod_Ndrime_Ne_Baze.Ndro_Databazat,
-- are left to it), the four stored procedures of the code's own scripts, and the rows the program
-- needs to start. No program user (prg_user) ships: a test or a try adds its own.
-- The server runs with lower_case_table_names=1 (the code writes Firma, ART, Fin_Stav ...), a
-- sql_mode without STRICT_TRANS_TABLES / ONLY_FULL_GROUP_BY, and utf8 as utf8mb3.

CREATE TABLE `amortgod` (
  `AmortGod_ID` int(11) NOT NULL AUTO_INCREMENT,
  `AmortGod` double DEFAULT '0',
  `AmortGod_AmortID` int(11) DEFAULT '0',
  `AmortGod_Vlera` double DEFAULT '0',
  PRIMARY KEY (`AmortGod_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `amortizim` (
  `Amort_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Amort_Active` double DEFAULT '0',
  `Amort_ArcBr` double DEFAULT '0',
  `Amort_CmimiFurn` double DEFAULT '0',
  `Amort_Data_Furn` date DEFAULT NULL,
  `Amort_Data_Pun` date DEFAULT NULL,
  `Amort_Dobavuvac` varchar(50) DEFAULT '',
  `Amort_Foto` longblob,
  `Amort_ID_BrCode` double DEFAULT '0',
  `Amort_Konto` varchar(10) DEFAULT '',
  `Amort_Konto_Emri` varchar(255) DEFAULT '',
  `Amort_Konto_Pop` varchar(10) DEFAULT '',
  `Amort_Konto_Pop_Sub` varchar(10) DEFAULT '',
  `Amort_Konto_Sub` varchar(10) DEFAULT '',
  `Amort_Kto_Grupa` double DEFAULT '0',
  `Amort_Llog_Shuma` double DEFAULT '0',
  `Amort_Location` double DEFAULT '0',
  `Amort_Opis` varchar(255) DEFAULT '',
  `Amort_Perqind_Amort` double DEFAULT '0',
  `Amort_PoslGodAmort` double DEFAULT '0',
  `Amort_Revalorizacija_Brdok` double DEFAULT '0',
  `Amort_Revalorizacija_Konto` varchar(10) DEFAULT '',
  `Amort_Revalorizacija_KontoSub` varchar(10) DEFAULT '',
  `Amort_Revalorizacija_Vlera` double DEFAULT '0',
  PRIMARY KEY (`Amort_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `amortizim_pres` (
  `AmortPres_ID` int(11) NOT NULL AUTO_INCREMENT,
  `AmortPres_Amortizzacija` double DEFAULT '0',
  `AmortPres_AmortMesecno` double DEFAULT '0',
  `AmortPres_Grupa` double DEFAULT '0',
  `AmortPres_Konto` varchar(10) DEFAULT '',
  `AmortPres_KontoSub` varchar(10) DEFAULT '',
  `AmortPres_KorKonto` varchar(10) DEFAULT '',
  `AmortPres_KorKontoSub` varchar(10) DEFAULT '',
  `AmortPres_Meseci` double DEFAULT '0',
  `AmortPres_NabVred` double DEFAULT '0',
  `AmortPres_PorcAmort` double DEFAULT '0',
  `AmortPres_Revalor` double DEFAULT '0',
  `AmortPres_Revalor_Brdok` double DEFAULT '0',
  `AmortPres_RevalorSub` double DEFAULT '0',
  `AmortPres_RevalorVred` double DEFAULT '0',
  `AmortPres_Tekovna` double DEFAULT '0',
  `AmortPres_VkupAmort` double DEFAULT '0',
  PRIMARY KEY (`AmortPres_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `art` (
  `Art_ID` varchar(20) NOT NULL DEFAULT '',
  `Art_BrutoTezina` double DEFAULT '0',
  `Art_Cmim_Shites_Gar` double DEFAULT '0',
  `Art_Cmimi_Extra` double DEFAULT '0',
  `Art_Cmimi_Extra_DDV` double DEFAULT '0',
  `Art_Cmimi_Furnizues` double DEFAULT '0',
  `Art_Cmimi_Furnizues_DDV` double DEFAULT '0',
  `Art_Cmimi_Pakic` double DEFAULT '0',
  `Art_Cmimi_Pakic_DDV` double DEFAULT '0',
  `Art_Cmimi_Plan_Furn` double DEFAULT '0',
  `Art_Cmimi_Plan_Shit` double DEFAULT '0',
  `Art_Cmimi_Shumic` double DEFAULT '0',
  `Art_Cmimi_Shumic_DDV` double DEFAULT '0',
  `Art_Cmimi_Weekend` double DEFAULT '0',
  `Art_Cmimi_Weekend_DDV` double DEFAULT '0',
  `Art_DekFoto1` blob,
  `Art_DekFoto2` blob,
  `Art_DekFoto3` blob,
  `Art_DekFoto4` blob,
  `Art_Delete` int(11) DEFAULT '0',
  `Art_desc_DE` varchar(150) DEFAULT '',
  `Art_desc_EN` varchar(150) DEFAULT '',
  `Art_desc_MK` varchar(150) DEFAULT '',
  `Art_desc_SQ` varchar(150) DEFAULT '',
  `Art_Emri` varchar(150) DEFAULT '',
  `Art_Foto` longblob,
  `Art_Foto_ID` varchar(50) DEFAULT '',
  `Art_Grup_ID` int(11) DEFAULT '0',
  `Art_HScode` varchar(50) DEFAULT '',
  `Art_ime_DE` varchar(50) DEFAULT '',
  `Art_ime_EN` varchar(50) DEFAULT '',
  `Art_ime_MK` varchar(50) DEFAULT '',
  `Art_ime_SQ` varchar(50) DEFAULT '',
  `Art_MinZaliha` double DEFAULT '0',
  `Art_MK` int(11) DEFAULT '0',
  `Art_Model` varchar(150) DEFAULT '',
  `Art_Njesia` varchar(20) DEFAULT '',
  `Art_NrIntern` varchar(20) DEFAULT '',
  `Art_Paket_Sasia` double DEFAULT '0',
  `Art_Pershkrim` varchar(300) DEFAULT '',
  `Art_Prodhim` int(11) DEFAULT '0',
  `Art_Proiz_ID` int(11) DEFAULT '1',
  `Art_Rest_Poz` int(11) DEFAULT '0',
  `Art_Sherbim` int(11) DEFAULT '0',
  `Art_Tatim_ID` int(11) DEFAULT '0',
  `Art_TipCena` varchar(8) DEFAULT 'PROS',
  `Art_Vaga` int(11) DEFAULT '0',
  `Art_WebPoracka` int(11) DEFAULT '1',
  `Art_ZaRest` int(11) DEFAULT '0',
  PRIMARY KEY (`Art_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `artgrup` (
  `ArtGrup_ID` int(11) NOT NULL AUTO_INCREMENT,
  `ArtGrup_DE` varchar(50) DEFAULT '',
  `ArtGrup_Do` int(11) DEFAULT '0',
  `ArtGrup_Emri` varchar(255) DEFAULT '',
  `ArtGrup_EN` varchar(50) DEFAULT '',
  `ArtGrup_Kampanja` int(11) DEFAULT '0',
  `ArtGrup_MK` varchar(50) DEFAULT '',
  `ArtGrup_Od` int(11) DEFAULT '0',
  `ArtGrup_Posto` int(11) DEFAULT '0',
  `ArtGrup_Shkronja` int(11) DEFAULT '0',
  `ArtGrup_SQ` varchar(50) DEFAULT '',
  PRIMARY KEY (`ArtGrup_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `bilans_bs` (
  `Bil_BS_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Bil_BS_AOP` int(11) DEFAULT '0',
  `Bil_BS_Vlera_Tek` double DEFAULT '0',
  PRIMARY KEY (`Bil_BS_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `bilans_bu` (
  `Bil_BU_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Bil_BU_AOP` int(11) DEFAULT '0',
  `Bil_BU_Vlera_Tek` double DEFAULT '0',
  PRIMARY KEY (`Bil_BU_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `bilans_marza` (
  `BilansMarza_6_Analitika` double DEFAULT '0',
  `BilansMarza_6_Sub` double DEFAULT '0',
  `BilansMarza_9_Analitika` double DEFAULT '0',
  `BilansMarza_9_Sub` double DEFAULT '0',
  `BilansMarza_Za_Dok` double DEFAULT '0'
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `bilans_pospod` (
  `Bil_PP_AOP` int(11) DEFAULT '0',
  `Bil_PP_Vlera_Tek` double DEFAULT '0'
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `bilans_spd` (
  `Bilans_SPD_IntID` int(11) DEFAULT '0',
  `Bilans_SPD_Vlera` double DEFAULT '0'
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `dan_bilans` (
  `DB_AOP` int(11) DEFAULT '0',
  `DB_Vlera` double DEFAULT '0'
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- The activity register that the statements' pickers read; Firma's Load (regullo_Dejnost) fills it.
CREATE TABLE `dejnost` (
  `Dejnost_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Dejnost_Sifra` varchar(20) DEFAULT NULL,
  `Dejnost_emri` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`Dejnost_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `fin_bilans` (
  `Bilans_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Bilans_BrNalog` varchar(100) DEFAULT '',
  `Bilans_data` date DEFAULT NULL,
  `Bilans_Dolzi` double DEFAULT '0',
  `Bilans_Konto` varchar(10) DEFAULT '',
  `Bilans_Opis` varchar(150) DEFAULT '',
  `Bilans_Pobaruva` double DEFAULT '0',
  `Bilans_TipNal_ID` int(11) DEFAULT '0',
  PRIMARY KEY (`Bilans_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `fin_ddv_prijava_shtojc` (
  `ddv_priav_shtojc_ID` int(11) NOT NULL AUTO_INCREMENT,
  `ddv_priav_shtojc_BROJ` double DEFAULT '0',
  `ddv_priav_shtojc_DATUM` date DEFAULT NULL,
  `ddv_priav_shtojc_DATUMPLAC` date DEFAULT NULL,
  `ddv_priav_shtojc_DDV` double DEFAULT '0',
  `ddv_priav_shtojc_EDB` varchar(50) DEFAULT '',
  `ddv_priav_shtojc_FID` varchar(50) DEFAULT '',
  `ddv_priav_shtojc_IZNOS` double DEFAULT '0',
  `ddv_priav_shtojc_NAZIV` varchar(255) DEFAULT '',
  `ddv_priav_shtojc_RBR` double DEFAULT '0',
  `ddv_priav_shtojc_TIP` varchar(50) DEFAULT '',
  PRIMARY KEY (`ddv_priav_shtojc_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `fin_ddv_prijavi` (
  `ddv_id` int(11) NOT NULL AUTO_INCREMENT,
  `ddv_1` double DEFAULT '0',
  `ddv_10` double DEFAULT '0',
  `ddv_11` double DEFAULT '0',
  `ddv_12` double DEFAULT '0',
  `ddv_13` double DEFAULT '0',
  `ddv_14` double DEFAULT '0',
  `ddv_15` double DEFAULT '0',
  `ddv_16` double DEFAULT '0',
  `ddv_17` double DEFAULT '0',
  `ddv_18` double DEFAULT '0',
  `ddv_19` double DEFAULT '0',
  `ddv_2` double DEFAULT '0',
  `ddv_20` double DEFAULT '0',
  `ddv_21` double DEFAULT '0',
  `ddv_22` double DEFAULT '0',
  `ddv_23` double DEFAULT '0',
  `ddv_24` double DEFAULT '0',
  `ddv_25` double DEFAULT '0',
  `ddv_26` double DEFAULT '0',
  `ddv_27` double DEFAULT '0',
  `ddv_28` double DEFAULT '0',
  `ddv_29` double DEFAULT '0',
  `ddv_3` double DEFAULT '0',
  `ddv_30` double DEFAULT '0',
  `ddv_31` double DEFAULT '0',
  `ddv_31c` double DEFAULT '0',
  `ddv_32` double DEFAULT '0',
  `ddv_32c` double DEFAULT '0',
  `ddv_4` double DEFAULT '0',
  `ddv_5` double DEFAULT '0',
  `ddv_6` double DEFAULT '0',
  `ddv_7` double DEFAULT '0',
  `ddv_8` double DEFAULT '0',
  `ddv_9` double DEFAULT '0',
  `ddv_Datum` date DEFAULT NULL,
  `ddv_DO` date DEFAULT NULL,
  `ddv_EDB` varchar(50) DEFAULT '',
  `ddv_fid` varchar(50) DEFAULT '',
  `ddv_kvartal` double DEFAULT '0',
  `ddv_OD` date DEFAULT NULL,
  `ddv_p1` double DEFAULT '0',
  `ddv_p2` double DEFAULT '0',
  `ddv_p3` double DEFAULT '0',
  `ddv_p4` double DEFAULT '0',
  `ddv_p5` double DEFAULT '0',
  `ddv_p6` double DEFAULT '0',
  `ddv_p7` double DEFAULT '0',
  `ddv_p8` double DEFAULT '0',
  `ddv_Rok` double DEFAULT '0',
  `ddv_smet_EMBG` varchar(50) DEFAULT '',
  `ddv_smet_ime` varchar(255) DEFAULT '',
  `ddv_smet_Prezime` varchar(255) DEFAULT '',
  `ddv_smet_svojstvo` double DEFAULT '0',
  PRIMARY KEY (`ddv_id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `fin_formula` (
  `For_ID` int(11) NOT NULL AUTO_INCREMENT,
  `For_AOP` int(11) DEFAULT '0',
  `For_Formula` varchar(255) DEFAULT '',
  `For_TIP` varchar(50) DEFAULT '',
  PRIMARY KEY (`For_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `fin_stav` (
  `Fin_Stav_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Fin_Stav_Br_nalog` int(11) DEFAULT '0',
  `Fin_Stav_Datetime` datetime DEFAULT NULL,
  `Fin_Stav_Datum_evid` date DEFAULT NULL,
  `Fin_Stav_Datum_nal` date DEFAULT NULL,
  `Fin_Stav_DatumValuta` date DEFAULT NULL,
  `Fin_Stav_DevIznos` double DEFAULT '0',
  `Fin_Stav_DevIznosD` double DEFAULT '0',
  `Fin_Stav_DevIznosP` double DEFAULT '0',
  `Fin_Stav_DevKurs` double DEFAULT '0',
  `Fin_Stav_DevValuta` varchar(150) DEFAULT '',
  `Fin_Stav_Dolzi` double DEFAULT '0',
  `Fin_Stav_DP` varchar(2) DEFAULT '',
  `Fin_Stav_Edit` int(11) DEFAULT '0',
  `Fin_Stav_Godina` int(11) DEFAULT '0',
  `Fin_Stav_Iznos` double DEFAULT '0',
  `Fin_Stav_KonPlan_Anal_ID` varchar(10) DEFAULT '',
  `Fin_Stav_KontoKomplet` varchar(12) DEFAULT '',
  `Fin_Stav_Mesec` int(11) DEFAULT '0',
  `Fin_Stav_Nr_rend` int(11) DEFAULT '0',
  `Fin_Stav_Opis` varchar(255) DEFAULT '',
  `Fin_Stav_pershkrim` varchar(255) DEFAULT '',
  `Fin_Stav_Pobaruva` double DEFAULT '0',
  `Fin_Stav_RabotnaGodina` int(11) DEFAULT '0',
  `Fin_Stav_SubAnal` varchar(6) DEFAULT '',
  `Fin_Stav_tip_nal_emri` varchar(100) DEFAULT '',
  `Fin_Stav_tip_nal_ID` int(11) DEFAULT '0',
  `Fin_Stav_User_ID` int(11) DEFAULT '0',
  PRIMARY KEY (`Fin_Stav_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `fin_stav_presaldo` (
  `Fin_Stav_PocSaldo_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Fin_Stav_PocSaldo_Br_nalog` double DEFAULT '0',
  `Fin_Stav_PocSaldo_Datum_evid` date DEFAULT NULL,
  `Fin_Stav_PocSaldo_Dolzi` double DEFAULT '0',
  `Fin_Stav_PocSaldo_KonPlan_Anal_ID` varchar(10) DEFAULT '',
  `Fin_Stav_PocSaldo_KontoKomplet` varchar(12) DEFAULT '',
  `Fin_Stav_PocSaldo_Opis` varchar(255) DEFAULT '',
  `Fin_Stav_PocSaldo_pershkrim` varchar(255) DEFAULT '',
  `Fin_Stav_PocSaldo_Pobaruva` double DEFAULT '0',
  `Fin_Stav_PocSaldo_SubAnal` varchar(6) DEFAULT '',
  `Fin_Stav_PocSaldo_tip_nal_ID` int(11) DEFAULT '0',
  `Fin_Stav_PocSaldo_tip_nal_emri` varchar(100) DEFAULT '',
  `Fin_Stav_PocSaldo_Nr_rend` int(11) DEFAULT '0',
  `Fin_Stav_PocSaldo_Datum_nal` date DEFAULT NULL,
  PRIMARY KEY (`Fin_Stav_PocSaldo_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `fin_tip_nal` (
  `Fin_tip_nal_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Fin_tip_nal_sifra` varchar(10) DEFAULT '',
  `Fin_tip_nal_Emri` varchar(255) DEFAULT '',
  PRIMARY KEY (`Fin_tip_nal_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `firma` (
  `Firma_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Firma_Adresa` varchar(255) DEFAULT '',
  `Firma_AdresaBr` varchar(255) DEFAULT '',
  `Firma_AnalitikaBrKar` int(11) DEFAULT '6',
  `Firma_ArkaNr` int(11) DEFAULT '1',
  `Firma_Cena_OrgED` int(11) DEFAULT '0',
  `Firma_DB_Version` varchar(20) DEFAULT '',
  `Firma_Dejnost_ID` int(11) DEFAULT '0',
  `Firma_Depo1` varchar(50) DEFAULT '',
  `Firma_Depo2` varchar(50) DEFAULT '',
  `Firma_Depo3` varchar(50) DEFAULT '',
  `Firma_Depo4` varchar(50) DEFAULT '',
  `Firma_EDB` varchar(50) DEFAULT '',
  `Firma_EDBMK` varchar(50) DEFAULT '0',
  `Firma_email` varchar(50) DEFAULT '',
  `Firma_Email_Info` varchar(150) DEFAULT '',
  `Firma_Emri` varchar(255) DEFAULT '',
  `Firma_EmriShkurt` varchar(255) DEFAULT '',
  `Firma_Faktura_Barcode` int(11) DEFAULT '0',
  `Firma_Grup_Art_Fakt` int(11) DEFAULT '0',
  `Firma_IspToFaktGrup` int(11) DEFAULT '0',
  `Firma_Knig_Ista_Programa` int(11) DEFAULT '0',
  `Firma_Kusur` int(11) DEFAULT '1',
  `Firma_Logo` longblob,
  `Firma_Logo_Memo` longblob,
  `Firma_Logo_Pecat` longblob,
  `Firma_Maticen` varchar(50) DEFAULT '',
  `Firma_Memo_Fakt_cm` double DEFAULT '3.7',
  `Firma_Memo_Isp_cm` double DEFAULT '3.5',
  `Firma_Mesto` varchar(255) DEFAULT '',
  `Firma_NjesiPune` varchar(10) DEFAULT '663000',
  `Firma_Odluka_Ceni` int(11) DEFAULT '0',
  `Firma_Odluka_DDV` int(11) DEFAULT '0',
  `Firma_Odluka_FifoLifo` int(11) DEFAULT '0',
  `Firma_Odluka_FinStavki` int(11) DEFAULT '0',
  `Firma_Odluka_Foto` longblob,
  `Firma_Odluka_SubAnalitika` int(11) DEFAULT '0',
  `Firma_Opt_ArtBarkodChar` int(11) DEFAULT '0',
  `Firma_Opt_ArtOpis` int(11) DEFAULT '0',
  `Firma_Opt_ArtPaket` int(11) DEFAULT '0',
  `Firma_Opt_CenaIsprat` int(11) DEFAULT '0',
  `Firma_Opt_FI_Rok` int(11) DEFAULT '0',
  `Firma_Opt_FI_Serija` int(11) DEFAULT '0',
  `Firma_Opt_FinStavki_DolziPobaruva` int(11) DEFAULT '0',
  `Firma_Opt_FK_Br_Interna` int(11) DEFAULT '0',
  `Firma_Opt_IspratSlika` int(11) DEFAULT '0',
  `Firma_Opt_Maloprodazba` int(11) DEFAULT '0',
  `Firma_Opt_MemoFaktIsp` int(11) DEFAULT '0',
  `Firma_Opt_PrintKlientPozita` varchar(1) DEFAULT 'D',
  `Firma_Opt_PromDok` int(11) DEFAULT '0',
  `Firma_OptClubCardVkupno` int(11) DEFAULT '0',
  `Firma_Print_Footer` int(11) DEFAULT '0',
  `Firma_Print_Jazik` varchar(10) DEFAULT 'MKSQ',
  `Firma_Print_Text_Faktura` varchar(1500) DEFAULT '',
  `Firma_Print_Text_Faktura2` varchar(1500) DEFAULT '',
  `Firma_Print_Text_Ispratnica` varchar(1500) DEFAULT '',
  `Firma_Print_Text_Ispratnica2` varchar(1500) DEFAULT '',
  `Firma_Print_ZaostanatDolg` int(11) DEFAULT '0',
  `Firma_Rabnal_Zaliha` int(11) DEFAULT '0',
  `Firma_Rest_Active` int(11) DEFAULT '1',
  `Firma_rest_cmimi` varchar(1) DEFAULT 'S',
  `Firma_rest_Default_Login` int(11) DEFAULT '0',
  `Firma_Rest_Kampanja_Procent` double DEFAULT '0',
  `Firma_Rest_Kampanja_Tip_Grupa` varchar(1) DEFAULT 'N',
  `Firma_Rest_Masa_Regioni` int(11) DEFAULT '0',
  `Firma_Rest_Muzika_Art` int(11) DEFAULT '0',
  `Firma_Rest_Prom_konobar` int(11) DEFAULT '1',
  `Firma_rest_Storno` int(11) DEFAULT '0',
  `Firma_RumbDec` int(11) DEFAULT '0',
  `Firma_Tel` varchar(50) DEFAULT '',
  `Firma_TelFax` varchar(50) DEFAULT '',
  `Firma_Tip` varchar(1) DEFAULT 'F',
  `Firma_Valuta` varchar(10) DEFAULT 'DEN',
  `Firma_VidSop` varchar(50) DEFAULT '',
  `Firma_web` varchar(50) DEFAULT '',
  `Firma_zip` varchar(50) DEFAULT '',
  `Firma_Ziro1` varchar(25) DEFAULT '',
  `Firma_Ziro2` varchar(30) DEFAULT '',
  `Firma_Ziro3` varchar(30) DEFAULT '',
  `Firma_Ziro4` varchar(30) DEFAULT '',
  PRIMARY KEY (`Firma_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `kat_intermag` (
  `IntMag_ID` int(11) NOT NULL AUTO_INCREMENT,
  `IntMag_Emri` varchar(255) DEFAULT '',
  `IntMag_Pershkrim` varchar(255) DEFAULT '',
  PRIMARY KEY (`IntMag_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `kat_kompenzim` (
  `Kompenzim_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Kompenzim_Art` varchar(100) DEFAULT '',
  `Kompenzim_Data` date DEFAULT NULL,
  `Kompenzim_KlientID` int(11) DEFAULT '0',
  `Kompenzim_Muaji` int(11) DEFAULT '0',
  `Kompenzim_Shkaku` varchar(100) DEFAULT '',
  `Kompenzim_Viti` int(11) DEFAULT '0',
  `Kompenzim_Vlera` double DEFAULT '0',
  PRIMARY KEY (`Kompenzim_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `kat_koop` (
  `Klient_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Klient_delete` int(11) DEFAULT '0',
  `Klient_Emri` varchar(255) DEFAULT '',
  `Klient_Emri_MK` varchar(255) DEFAULT '',
  `Klient_Linija` varchar(100) DEFAULT '',
  `Klient_Mbiemri` varchar(255) DEFAULT '',
  `Klient_NrTatimor` varchar(100) DEFAULT '',
  `Klient_Opshtina` varchar(100) DEFAULT '',
  `Klient_Vendi` varchar(255) DEFAULT '',
  `Klient_ZiroLlog1` varchar(50) DEFAULT '',
  `Klient_Mbiemri_MK` varchar(255) DEFAULT '',
  `Klient_Vendi_MK` varchar(255) DEFAULT '',
  PRIMARY KEY (`Klient_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `kat_opstina` (
  `Opstina_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Opstina_Ime` varchar(255) DEFAULT '',
  PRIMARY KEY (`Opstina_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `klient` (
  `Klient_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Klient_AfatPagese` int(11) DEFAULT '0',
  `Klient_Clean` int(11) DEFAULT '0',
  `Klient_DataRacanje` date DEFAULT NULL,
  `Klient_Deponen1` varchar(50) DEFAULT '',
  `Klient_Email` varchar(100) DEFAULT '',
  `Klient_Emri` varchar(255) DEFAULT '',
  `Klient_fin` int(11) DEFAULT '1',
  `Klient_KD` varchar(1) DEFAULT '',
  `Klient_KlubCard_Vkupno` int(11) DEFAULT '0',
  `Klient_KlubCardID` varchar(30) DEFAULT '',
  `Klient_Konto` varchar(10) DEFAULT '',
  `Klient_Konto_Sub` varchar(6) DEFAULT '',
  `Klient_Konto_Zemja` varchar(2) DEFAULT '',
  `Klient_Kup_Dob` varchar(1) DEFAULT '',
  `Klient_Mesecno` int(11) DEFAULT '0',
  `Klient_NewsLetter` int(11) DEFAULT '1',
  `Klient_NrBiznisit` varchar(100) DEFAULT '',
  `Klient_NrTatimor` varchar(100) DEFAULT '',
  `Klient_perqindja` double DEFAULT '0',
  `Klient_Pershkrim` varchar(200) DEFAULT '',
  `Klient_PersonKontakt` varchar(100) DEFAULT '',
  `Klient_PersonKontaktTel` varchar(100) DEFAULT '',
  `Klient_Pobaruva` double DEFAULT '0',
  `Klient_Rruga` varchar(255) DEFAULT '',
  `Klient_RrugaNr` varchar(255) DEFAULT '',
  `Klient_Tel` varchar(100) DEFAULT '',
  `Klient_TelFax` varchar(100) DEFAULT '',
  `Klient_tip` int(11) DEFAULT '0',
  `Klient_Vendi` varchar(255) DEFAULT '',
  `Klient_ZiroLlog1` varchar(50) DEFAULT '',
  PRIMARY KEY (`Klient_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `komerc` (
  `Komerc_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Komerc_delete` int(11) DEFAULT '0',
  `Komerc_Emri` varchar(255) DEFAULT '',
  `Komerc_Mbiemri` varchar(255) DEFAULT '',
  `Komerc_Tel` varchar(50) DEFAULT '',
  PRIMARY KEY (`Komerc_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `konplan_anal` (
  `Anal_konto` varchar(10) NOT NULL DEFAULT '',
  `Anal_Emri` varchar(500) DEFAULT '',
  `Anal_Delete` int(11) DEFAULT '0',
  `Anal_Sub` int(11) DEFAULT '0',
  PRIMARY KEY (`Anal_konto`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- The chart's groups, classes and synthetic accounts (the closing sheet's levels, the annual accounts' check);
-- Firma's chart button (_Mbush_Konto_Firma) fills them.
CREATE TABLE `konplan_grupa` (
  `Grupa_konto` varchar(2) NOT NULL DEFAULT '',
  `Grupa_Emri` varchar(150) DEFAULT NULL,
  PRIMARY KEY (`Grupa_konto`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `konplan_klasa` (
  `Klasa_Konto` varchar(1) NOT NULL,
  `Klasa_Emri` varchar(150) NOT NULL,
  PRIMARY KEY (`Klasa_Konto`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `konplan_sint` (
  `Sint_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Sint_ID_Kod` varchar(3) DEFAULT '',
  `Sint_Emri` varchar(150) DEFAULT '',
  `Sint_Delete` tinyint(3) unsigned zerofill DEFAULT '000',
  PRIMARY KEY (`Sint_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `llojtatimesh` (
  `Tatim_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Tatim_Emri` varchar(255) DEFAULT '',
  `Tatim_Perqin` double DEFAULT '0',
  PRIMARY KEY (`Tatim_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `mat_devnaim` (
  `MatDev_ID` int(11) NOT NULL AUTO_INCREMENT,
  `MatDev_BrKalk` int(11) DEFAULT '0',
  PRIMARY KEY (`MatDev_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `mat_findok` (
  `Mat_FinDok_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Mat_FinDok_0_DDV` double DEFAULT '0',
  `Mat_FinDok_0_Marza` double DEFAULT '0',
  `Mat_FinDok_0_ProdVred` double DEFAULT '0',
  `Mat_FinDok_0_Vkupno` double DEFAULT '0',
  `Mat_FinDok_10_DDV` double DEFAULT '0',
  `Mat_FinDok_10_Marza` double DEFAULT '0',
  `Mat_FinDok_10_ProdVred` double DEFAULT '0',
  `Mat_FinDok_10_Vkupno` double DEFAULT '0',
  `Mat_FinDok_18_DDV` double DEFAULT '0',
  `Mat_FinDok_18_Marza` double DEFAULT '0',
  `Mat_FinDok_18_ProdVred` double DEFAULT '0',
  `Mat_FinDok_18_Vkupno` double DEFAULT '0',
  `Mat_FinDok_5_DDV` double DEFAULT '0',
  `Mat_FinDok_5_Marza` double DEFAULT '0',
  `Mat_FinDok_5_ProdVred` double DEFAULT '0',
  `Mat_FinDok_5_Vkupno` double DEFAULT '0',
  `Mat_FinDok_660` double DEFAULT '0',
  `Mat_FinDok_663` double DEFAULT '0',
  `Mat_FinDok_664005` double DEFAULT '0',
  `Mat_FinDok_664010` double DEFAULT '0',
  `Mat_FinDok_664018` double DEFAULT '0',
  `Mat_FinDok_669` double DEFAULT '0',
  `Mat_FinDok_669_Konto` varchar(6) DEFAULT '',
  `Mat_FinDok_Analitika` varchar(6) DEFAULT '',
  `Mat_FinDok_Analitika_Dev` varchar(6) DEFAULT '',
  `Mat_FinDok_Arhiv_Br` varchar(50) DEFAULT '',
  `Mat_FinDok_BrDok` int(11) DEFAULT '0',
  `Mat_FinDok_BrFakturaIzlez` double DEFAULT '0',
  `Mat_FinDok_BrFakturaVlez` varchar(50) DEFAULT '',
  `Mat_FinDok_DataDok` date DEFAULT NULL,
  `Mat_FinDok_Dena` double DEFAULT '0',
  `Mat_FinDok_DevCarina` double DEFAULT '0',
  `Mat_FinDok_DevCartaksFra` varchar(100) DEFAULT '',
  `Mat_FinDok_DevCartaksIznos` double DEFAULT '0',
  `Mat_FinDok_DevCartaksKonto` varchar(10) DEFAULT '',
  `Mat_FinDok_DevDrugoFra` varchar(100) DEFAULT '',
  `Mat_FinDok_DevDrugoIznos` double DEFAULT '0',
  `Mat_FinDok_DevDrugoKonto` varchar(10) DEFAULT '',
  `Mat_FinDok_DevKurs` double DEFAULT '0',
  `Mat_FinDok_DevOsigFra` varchar(100) DEFAULT '',
  `Mat_FinDok_DevOsigIznos` double DEFAULT '0',
  `Mat_FinDok_DevOsigKonto` varchar(10) DEFAULT '',
  `Mat_FinDok_DevShpedDDVIznos` double DEFAULT '0',
  `Mat_FinDok_DevShpedDDVKonto` varchar(10) DEFAULT '',
  `Mat_FinDok_DevShpedFra` varchar(100) DEFAULT '',
  `Mat_FinDok_DevShpedIznos` double DEFAULT '0',
  `Mat_FinDok_DevShpedKonto` varchar(10) DEFAULT '',
  `Mat_FinDok_DevShpedTroshIznos` double DEFAULT '0',
  `Mat_FinDok_DevShpedTroshKonto` varchar(9) DEFAULT '',
  `Mat_FinDok_DevShpedUslIznos` double DEFAULT '0',
  `Mat_FinDok_DevShpedUslKonto` varchar(10) DEFAULT '',
  `Mat_FinDok_DevTransFra` varchar(100) DEFAULT '',
  `Mat_FinDok_DevTransIznos` double DEFAULT '0',
  `Mat_FinDok_DevTransKonto` varchar(10) DEFAULT '',
  `Mat_FinDok_DevUcd` varchar(100) DEFAULT '',
  `Mat_FinDok_DevValuta` varchar(50) DEFAULT '',
  `Mat_FinDok_Dob_NEDDV` double DEFAULT '0',
  `Mat_FinDok_Dobavuvac` varchar(50) DEFAULT '',
  `Mat_FinDok_DobDDVMK` int(11) DEFAULT '0',
  `Mat_FinDok_Drugo_DDV18` double DEFAULT '0',
  `Mat_FinDok_Drugo_DDV5` double DEFAULT '0',
  `Mat_FinDok_Edit` int(11) DEFAULT '0',
  `Mat_FinDok_FID` varchar(50) DEFAULT '',
  `Mat_FinDok_Iznos10DDV` double DEFAULT '0',
  `Mat_FinDok_Iznos18DDV` double DEFAULT '0',
  `Mat_FinDok_Iznos5DDV` double DEFAULT '0',
  `Mat_FinDok_IznosBezDDV` double DEFAULT '0',
  `Mat_FinDok_IznosSoDDV` double DEFAULT '0',
  `Mat_FinDok_Kamata_Konto` varchar(10) DEFAULT '',
  `Mat_FinDok_Kamata_Suma` double DEFAULT '0',
  `Mat_FinDok_KontoPr1` varchar(10) DEFAULT '',
  `Mat_FinDok_KontoPr2` varchar(10) DEFAULT '',
  `Mat_FinDok_KontoPr2_0` double DEFAULT '0',
  `Mat_FinDok_KontoPr2_18` double DEFAULT '0',
  `Mat_FinDok_KontoPr2_5` double DEFAULT '0',
  `Mat_FinDok_KontoPr2Vkupno` double DEFAULT '0',
  `Mat_FinDok_KontoPr3` varchar(10) DEFAULT '',
  `Mat_FinDok_KontoPr3_0` double DEFAULT '0',
  `Mat_FinDok_KontoPr3_18` double DEFAULT '0',
  `Mat_FinDok_KontoPr3_5` double DEFAULT '0',
  `Mat_FinDok_KontoPr3Vkupno` double DEFAULT '0',
  `Mat_FinDok_Marza` double DEFAULT '0',
  `Mat_FinDok_Opis` varchar(255) DEFAULT '',
  `Mat_FinDok_Orig_DDV18` double DEFAULT '0',
  `Mat_FinDok_Orig_DDV5` double DEFAULT '0',
  `Mat_FinDok_Osn0` double DEFAULT '0',
  `Mat_FinDok_Osn10` double DEFAULT '0',
  `Mat_FinDok_Osn18` double DEFAULT '0',
  `Mat_FinDok_Osn218` double DEFAULT '0',
  `Mat_FinDok_Osn25` double DEFAULT '0',
  `Mat_FinDok_Osn5` double DEFAULT '0',
  `Mat_FinDok_OsnVkupno` double DEFAULT '0',
  `Mat_FinDok_Plateno` double DEFAULT '0',
  `Mat_FinDok_PlatenoKesh` int(11) DEFAULT '0',
  `Mat_FinDok_ProdMesto_Sub` varchar(6) DEFAULT '',
  `Mat_FinDok_Stavki` int(11) DEFAULT '0',
  `Mat_FinDok_TipDok` varchar(50) DEFAULT '',
  `Mat_FinDok_Trans_DDV18` double DEFAULT '0',
  `Mat_FinDok_Trans_DDV5` double DEFAULT '0',
  `Mat_FinDok_VlezIzlez` varchar(100) DEFAULT '',
  PRIMARY KEY (`Mat_FinDok_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `mat_findok_out` (
  `mat_FinDok_Out_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Mat_FinDok_Out_AnalitikaKonto` varchar(9) DEFAULT '',
  `Mat_FinDok_Out_AnalitikaKontoUsluga` varchar(9) DEFAULT '',
  `Mat_FinDok_Out_Arhiv_Br` varchar(50) DEFAULT '',
  `Mat_FinDok_Out_BrDok` int(11) DEFAULT '0',
  `Mat_FinDok_Out_BrFakt` varchar(50) DEFAULT '',
  `Mat_FinDok_Out_Clen32` int(11) DEFAULT '0',
  `Mat_FinDok_Out_DataDO` date DEFAULT NULL,
  `Mat_FinDok_Out_DataDok` date DEFAULT NULL,
  `Mat_FinDok_Out_DDV10` int(11) DEFAULT '0',
  `Mat_FinDok_Out_DDV18` double DEFAULT '0',
  `Mat_FinDok_Out_DDV5` double DEFAULT '0',
  `Mat_FinDok_Out_Dena` double DEFAULT '0',
  `Mat_FinDok_Out_Edit` int(11) DEFAULT '0',
  `Mat_FinDok_Out_FID` varchar(50) DEFAULT '',
  `Mat_FinDok_Out_Komercialist` varchar(9) DEFAULT '',
  `Mat_FinDok_Out_Kupuvac` varchar(50) DEFAULT '',
  `Mat_FinDok_Out_MultiOE` int(11) DEFAULT '0',
  `Mat_FinDok_Out_Opis` varchar(100) DEFAULT '',
  `Mat_FinDok_Out_Plateno` double DEFAULT '0',
  `Mat_FinDok_Out_ProdMesto` varchar(255) DEFAULT '',
  `Mat_FinDok_Out_ProdMesto_Sub` varchar(9) DEFAULT '',
  `Mat_FinDok_Out_ProdVred0` int(11) DEFAULT '0',
  `Mat_FinDok_Out_ProdVred0konto` varchar(50) DEFAULT '',
  `Mat_FinDok_Out_ProdVred10` int(11) DEFAULT '0',
  `Mat_FinDok_Out_ProdVred10konto` varchar(50) DEFAULT '',
  `Mat_FinDok_Out_ProdVred18` double DEFAULT '0',
  `Mat_FinDok_Out_ProdVred18konto` varchar(10) DEFAULT '',
  `Mat_FinDok_Out_ProdVred5` double DEFAULT '0',
  `Mat_FinDok_Out_ProdVred5konto` varchar(10) DEFAULT '',
  `Mat_FinDok_Out_Stavki` int(11) DEFAULT '0',
  `Mat_FinDok_Out_Usluga` int(11) DEFAULT '0',
  `Mat_Findok_Out_Usluga0` double DEFAULT '0',
  `Mat_FinDok_Out_Usluga0konto` varchar(6) DEFAULT '',
  `Mat_Findok_Out_Usluga10` double DEFAULT '0',
  `Mat_FinDok_Out_Usluga10ddv` double DEFAULT '0',
  `Mat_FinDok_Out_Usluga10konto` varchar(6) DEFAULT '',
  `Mat_FinDok_Out_Usluga18` double DEFAULT '0',
  `Mat_FinDok_Out_Usluga18ddv` double DEFAULT '0',
  `Mat_Findok_Out_Usluga18konto` varchar(10) DEFAULT '',
  `Mat_FinDok_Out_Usluga5` double DEFAULT '0',
  `Mat_FinDok_Out_Usluga5ddv` double DEFAULT '0',
  `Mat_FinDok_Out_Usluga5konto` varchar(10) DEFAULT '',
  `Mat_FinDok_Out_UslugaDDV` double DEFAULT '0',
  `Mat_FinDok_Out_UslugaIznos` double DEFAULT '0',
  `Mat_FinDok_Out_VetUsluga` int(11) DEFAULT '0',
  `Mat_FinDok_Out_VkupIznos` double DEFAULT '0',
  `Mat_FinFok_Out_TipDok` varchar(50) DEFAULT '',
  PRIMARY KEY (`mat_FinDok_Out_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `mat_knig_etu` (
  `Mat_Knig_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Mat_Knig_BrDok` int(11) DEFAULT '0',
  `Mat_Knig_BrFakt` varchar(50) DEFAULT '',
  `Mat_Knig_DataFakt` date DEFAULT NULL,
  `Mat_Knig_Datum` date DEFAULT NULL,
  `Mat_Knig_ETDnevenPromet` double DEFAULT '0',
  `Mat_Knig_ETnabvredSoDDV` double DEFAULT '0',
  `Mat_Knig_ETprodvredsoDDV` double DEFAULT '0',
  `Mat_Knig_ETUnazivusl` varchar(255) DEFAULT '',
  `Mat_Knig_ETUVredBezDDV` double DEFAULT '0',
  `Mat_Knig_ETUVredDDV` double DEFAULT '0',
  `Mat_Knig_ETUVredsoDDV` double DEFAULT '0',
  `Mat_Knig_FID` varchar(50) DEFAULT '',
  `Mat_Knig_ProdMesto` varchar(255) DEFAULT '',
  `Mat_Knig_tip` int(11) DEFAULT '0',
  `Mat_knig_TipDok` varchar(50) DEFAULT '',
  PRIMARY KEY (`Mat_Knig_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `mat_knig_kdfi` (
  `Mat_Knig_KDFI_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Mat_Knig_KDFI_BrFiskZatv` varchar(50) DEFAULT '',
  `Mat_Knig_KDFI_Danok_10` double DEFAULT '0',
  `Mat_Knig_KDFI_DanokMK_10` double DEFAULT '0',
  `Mat_Knig_KDFI_FID` varchar(50) DEFAULT '',
  `Mat_Knig_KDFI_KasaBr` varchar(50) DEFAULT '',
  `Mat_Knig_KDFI_Promet_10` double DEFAULT '0',
  PRIMARY KEY (`Mat_Knig_KDFI_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `mat_koop` (
  `koop_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Koop_Artikal` varchar(100) DEFAULT '',
  `Koop_Cena` double DEFAULT '0',
  `Koop_d1` double DEFAULT '0',
  `Koop_d10` double DEFAULT '0',
  `Koop_d11` double DEFAULT '0',
  `Koop_d12` double DEFAULT '0',
  `Koop_d13` double DEFAULT '0',
  `Koop_d14` double DEFAULT '0',
  `Koop_d15` double DEFAULT '0',
  `Koop_d16` double DEFAULT '0',
  `Koop_d17` double DEFAULT '0',
  `Koop_d18` double DEFAULT '0',
  `Koop_d19` double DEFAULT '0',
  `Koop_d2` double DEFAULT '0',
  `Koop_d20` double DEFAULT '0',
  `Koop_d21` double DEFAULT '0',
  `Koop_d22` double DEFAULT '0',
  `Koop_d23` double DEFAULT '0',
  `Koop_d24` double DEFAULT '0',
  `Koop_d25` double DEFAULT '0',
  `Koop_d26` double DEFAULT '0',
  `Koop_d27` double DEFAULT '0',
  `Koop_d28` double DEFAULT '0',
  `Koop_d29` double DEFAULT '0',
  `Koop_d3` double DEFAULT '0',
  `Koop_d30` double DEFAULT '0',
  `Koop_d31` double DEFAULT '0',
  `Koop_d4` double DEFAULT '0',
  `Koop_d5` double DEFAULT '0',
  `Koop_d6` double DEFAULT '0',
  `Koop_d7` double DEFAULT '0',
  `Koop_d8` double DEFAULT '0',
  `Koop_d9` double DEFAULT '0',
  `Koop_Godina` int(11) DEFAULT '0',
  `Koop_Kompenzacii` double DEFAULT '0',
  `Koop_Koop_ID` int(11) DEFAULT '0',
  `Koop_Mesec` int(11) DEFAULT '0',
  `Koop_OdbProc` double DEFAULT '0',
  `Koop_OdbVlera` double DEFAULT '0',
  `Koop_OrgEd` varchar(50) DEFAULT '',
  `Koop_VkupnaVrednost` double DEFAULT '0',
  `Koop_VkupnoLitri` double DEFAULT '0',
  `Koop_VkupnoVlera` double DEFAULT '0',
  PRIMARY KEY (`koop_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `mat_nivelacija` (
  `Nivel_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Nivel_ArtNaziv` varchar(255) DEFAULT '',
  `Nivel_Data` date DEFAULT NULL,
  `Nivel_DDV` double DEFAULT '0',
  `Nivel_FID` varchar(50) DEFAULT '',
  `Nivel_N_BrKart` int(11) DEFAULT '0',
  `Nivel_N_CenasoDDV` double DEFAULT '0',
  `Nivel_N_EdMera` varchar(50) DEFAULT '',
  `Nivel_N_Iznos` double DEFAULT '0',
  `Nivel_N_Kolicina` double DEFAULT '0',
  `Nivel_NivBr` int(11) DEFAULT '0',
  `Nivel_Odobri` varchar(100) DEFAULT '',
  `Nivel_OE` varchar(50) DEFAULT '',
  `Nivel_Proc` double DEFAULT '0',
  `Nivel_Proc_Pokac` double DEFAULT '0',
  `Nivel_S_BrKart` int(11) DEFAULT '0',
  `Nivel_S_CenasoDDV` double DEFAULT '0',
  `Nivel_S_EdMera` varchar(50) DEFAULT '',
  `Nivel_S_Iznos` double DEFAULT '0',
  `Nivel_S_Kolicina` double DEFAULT '0',
  `Nivel_Sifra` varchar(50) DEFAULT '',
  `Nivel_Zadolzi` double DEFAULT '0',
  PRIMARY KEY (`Nivel_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `mat_promet` (
  `MatProm_ID` int(11) NOT NULL AUTO_INCREMENT,
  `MatProm_DataEvd` datetime DEFAULT NULL,
  `MatProm_DateTime` datetime DEFAULT NULL,
  `MatProm_Dena` int(11) DEFAULT '0',
  `MatProm_Dolzi` double DEFAULT '0',
  `MatProm_DP` varchar(2) DEFAULT '',
  `MatProm_FID` varchar(100) DEFAULT '',
  `MatProm_IntBr` int(11) DEFAULT '0',
  `MatProm_Klient` varchar(50) DEFAULT '',
  `MatProm_Klient_ID` int(11) DEFAULT '0',
  `MatProm_Komercialist` varchar(6) DEFAULT '',
  `MatProm_Opis` varchar(255) DEFAULT '',
  `MatProm_Pobaruva` double DEFAULT '0',
  `MatProm_ProdMesto` varchar(255) DEFAULT '',
  `MatProm_Rest_Reg` int(11) DEFAULT '0',
  `MatProm_Rest_Tav` int(11) DEFAULT '0',
  `MatProm_TipDok` varchar(50) DEFAULT '',
  `MatProm_User` int(11) DEFAULT '0',
  `MatProm_VidPlac` varchar(100) DEFAULT '',
  PRIMARY KEY (`MatProm_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `mat_stavki_in` (
  `Mat_Stavki_In_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Mat_FinDok_Drugo_DDV18` double DEFAULT '0',
  `Mat_FinDok_Drugo_DDV5` double DEFAULT '0',
  `Mat_FinDok_Orig_DDV18` double DEFAULT '0',
  `Mat_FinDok_Orig_DDV5` double DEFAULT '0',
  `Mat_FinDok_Trans_DDV18` double DEFAULT '0',
  `Mat_FinDok_Trans_DDV5` double DEFAULT '0',
  `Mat_ST_IN_Analitika` varchar(6) DEFAULT '',
  `Mat_ST_IN_Arhiv_Br` varchar(50) DEFAULT '',
  `Mat_ST_IN_BrDok` int(11) DEFAULT '0',
  `Mat_ST_IN_BrFaktura` varchar(50) DEFAULT '',
  `Mat_ST_IN_DataTimeRec` datetime DEFAULT NULL,
  `Mat_ST_IN_Datum` datetime DEFAULT NULL,
  `Mat_ST_IN_DatumPLateno` datetime DEFAULT NULL,
  `Mat_ST_IN_DDVStapka` double DEFAULT '0',
  `Mat_ST_IN_DevIznos` double DEFAULT '0',
  `Mat_ST_IN_DevParDrugiIznos` double DEFAULT '0',
  `Mat_ST_IN_DevParDrugoBrfakt` varchar(50) DEFAULT '',
  `Mat_ST_IN_DevParDrugoKonto` varchar(10) DEFAULT '',
  `Mat_ST_IN_DevParKurs` double DEFAULT '0',
  `Mat_ST_IN_DevParOsigbrfakt` varchar(50) DEFAULT '',
  `Mat_ST_IN_DevParOsigIznos` double DEFAULT '0',
  `Mat_ST_IN_DevParOsigKonto` varchar(10) DEFAULT '',
  `Mat_ST_IN_DevParShpedTroshIznos` double DEFAULT '0',
  `Mat_ST_IN_DevParShpedTroshKonto` varchar(9) DEFAULT '',
  `Mat_ST_IN_DevParTransportBrfakt` varchar(50) DEFAULT '',
  `Mat_ST_IN_DevParTransportInzos` double DEFAULT '0',
  `Mat_ST_IN_DevParTransportKonto` varchar(10) DEFAULT '',
  `Mat_ST_IN_Dobavuvac` varchar(50) DEFAULT '',
  `Mat_ST_IN_DobDDV` int(11) DEFAULT '0',
  `Mat_ST_IN_Edit` int(11) DEFAULT '0',
  `Mat_ST_IN_EdMera` varchar(50) DEFAULT '',
  `Mat_ST_IN_EmriArt` varchar(300) DEFAULT '',
  `Mat_ST_IN_FID` varchar(50) DEFAULT '',
  `Mat_ST_IN_infoDDV10` double DEFAULT '0',
  `Mat_ST_IN_infoDDV18` double DEFAULT '0',
  `Mat_ST_IN_infoDDV5` double DEFAULT '0',
  `Mat_ST_IN_IntMagacin` int(11) DEFAULT '0',
  `Mat_ST_IN_Kalo_Cena` double DEFAULT '0',
  `Mat_ST_IN_Kalo_Kolicina` double DEFAULT '0',
  `Mat_ST_IN_Kalo_Vrednost` double DEFAULT '0',
  `Mat_ST_IN_KCenaBezDDV` double DEFAULT '0',
  `Mat_ST_IN_KCenaSoDDV` double DEFAULT '0',
  `Mat_ST_IN_KEdinCenaSoDDV` double DEFAULT '0',
  `Mat_ST_IN_KEdinCenBezDDV` double DEFAULT '0',
  `Mat_ST_IN_KEdinCenBezDDVBezTrosh` double DEFAULT '0',
  `Mat_ST_IN_KEdinDDVVlez` double DEFAULT '0',
  `Mat_ST_IN_KIznosBezDDV` double DEFAULT '0',
  `Mat_ST_IN_KIznosBezDDVBezTrosh` double DEFAULT '0',
  `Mat_ST_IN_KIznosDDVVlez` double DEFAULT '0',
  `Mat_ST_IN_KIznosSoDDV` double DEFAULT '0',
  `Mat_ST_IN_Klient_ID` int(11) DEFAULT '0',
  `Mat_ST_IN_KlientSub` varchar(13) DEFAULT '',
  `Mat_ST_IN_Kol` double DEFAULT '0',
  `Mat_ST_IN_KolicinaPopis` double DEFAULT '0',
  `Mat_ST_IN_Komercialist` varchar(100) DEFAULT '',
  `Mat_ST_IN_KRabatDen` double DEFAULT '0',
  `Mat_ST_IN_KRabatPos` double DEFAULT '0',
  `Mat_ST_IN_Kup_EdCenaSoTroshoci` double DEFAULT '0',
  `Mat_ST_IN_Kup_IznosSoTroshoci` double DEFAULT '0',
  `Mat_ST_IN_KVkupTrosak` double DEFAULT '0',
  `Mat_ST_IN_MarzaDen` double DEFAULT '0',
  `Mat_ST_IN_MarzaPer` double DEFAULT '0',
  `Mat_ST_IN_Merena_Kolicina` double DEFAULT '0',
  `Mat_ST_IN_Opis` varchar(300) DEFAULT '',
  `Mat_ST_IN_Oprema` int(11) DEFAULT '0',
  `Mat_ST_IN_Osnovica0` double DEFAULT '0',
  `Mat_ST_IN_Osnovica18` double DEFAULT '0',
  `Mat_ST_IN_Osnovica5` double DEFAULT '0',
  `Mat_ST_IN_PCenaBezDDV` double DEFAULT '0',
  `Mat_ST_IN_PCenaSoDDV` double DEFAULT '0',
  `Mat_ST_IN_PDDVEdinIzlez` double DEFAULT '0',
  `Mat_ST_IN_PDDVIznosIzlez` double DEFAULT '0',
  `Mat_ST_IN_PIznosBezDDV` double DEFAULT '0',
  `Mat_ST_IN_PIznosSoDDV` double DEFAULT '0',
  `Mat_ST_IN_Plan_Cena` double DEFAULT '0',
  `Mat_ST_IN_Plan_Iznos` double DEFAULT '0',
  `Mat_ST_IN_Plan_Prod_Iznos` double DEFAULT '0',
  `Mat_ST_IN_Plan_Prod_Razlika` double DEFAULT '0',
  `Mat_ST_IN_Plan_ProdCena` double DEFAULT '0',
  `Mat_ST_IN_Plan_Razlika` double DEFAULT '0',
  `Mat_ST_IN_PlateniKesh` int(11) DEFAULT '0',
  `Mat_ST_IN_Plateno` int(11) DEFAULT '0',
  `Mat_ST_IN_PlatenoIznos` double DEFAULT '0',
  `Mat_ST_IN_Pr1` varchar(100) DEFAULT '',
  `Mat_ST_IN_Pr2` varchar(100) DEFAULT '',
  `Mat_ST_IN_Pr3` varchar(100) DEFAULT '',
  `Mat_ST_IN_PredZaliha` double DEFAULT '0',
  `Mat_ST_IN_Proc_Kalo` double DEFAULT '0',
  `Mat_ST_IN_Rbr` int(11) DEFAULT '0',
  `Mat_ST_IN_RokPlac` int(11) DEFAULT '0',
  `Mat_ST_IN_Sifra` varchar(50) DEFAULT '',
  `Mat_ST_IN_TipDok` varchar(50) DEFAULT '',
  `Mat_ST_IN_Troshoci` double DEFAULT '0',
  `Mat_ST_IN_User` varchar(100) DEFAULT '',
  `Mat_St_In_Usluga` int(11) DEFAULT '0',
  `Mat_ST_IN_VI` varchar(1) DEFAULT '',
  PRIMARY KEY (`Mat_Stavki_In_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `mat_stavki_isprat_out` (
  `mat_Isprat_Out_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Mat_Ispart_User_Feder_OUT` int(11) DEFAULT '0',
  `Mat_Ispart_User_Feder_OUT_Datatime` datetime DEFAULT NULL,
  `Mat_Ispart_User_PRoizvod_IN` int(11) DEFAULT '0',
  `Mat_Ispart_User_PRoizvod_IN_Datatime` datetime DEFAULT NULL,
  `Mat_Ispart_User_PRoizvod_OUT` int(11) DEFAULT '0',
  `Mat_Ispart_User_PRoizvod_OUT_Datatime` datetime DEFAULT NULL,
  `Mat_Ispart_User_Suncer_OUT` int(11) DEFAULT '0',
  `Mat_Ispart_User_Suncer_OUT_Datatime` datetime DEFAULT NULL,
  `Mat_Isprat_Out_Analitika` varchar(6) DEFAULT '',
  `Mat_Isprat_Out_Arhiv_Br` varchar(50) DEFAULT '',
  `Mat_Isprat_Out_BrDok` int(11) DEFAULT '0',
  `Mat_Isprat_Out_CenaBezDDV` double DEFAULT '0',
  `Mat_Isprat_Out_CenaSoDDV` double DEFAULT '0',
  `Mat_Isprat_Out_Clen32` int(11) DEFAULT '0',
  `Mat_Isprat_Out_Col_Rok` varchar(100) DEFAULT '',
  `Mat_Isprat_Out_Col_Serija` varchar(100) DEFAULT '',
  `Mat_Isprat_Out_DateTimeRec` datetime DEFAULT NULL,
  `Mat_Isprat_Out_Datum` datetime DEFAULT NULL,
  `Mat_Isprat_Out_DatumDO` datetime DEFAULT NULL,
  `Mat_Isprat_Out_DDVStapka` double DEFAULT '0',
  `Mat_Isprat_Out_Dev_Cena` double DEFAULT '0',
  `Mat_Isprat_Out_Dev_Iznos` double DEFAULT '0',
  `Mat_Isprat_Out_Edit` int(11) DEFAULT '0',
  `Mat_Isprat_Out_EdMera` varchar(50) DEFAULT '',
  `Mat_Isprat_Out_Faktura` int(11) DEFAULT '0',
  `Mat_Isprat_Out_FID` varchar(50) DEFAULT '',
  `Mat_Isprat_Out_GUI` varchar(40) DEFAULT '',
  `Mat_Isprat_Out_IspBr` varchar(50) DEFAULT '',
  `Mat_Isprat_Out_KlientSub` varchar(13) DEFAULT '',
  `Mat_Isprat_Out_Kolicina` double DEFAULT '0',
  `Mat_Isprat_Out_Komercialist` varchar(100) DEFAULT '',
  `Mat_Isprat_Out_Kupuvac` varchar(6) DEFAULT '',
  `Mat_Isprat_Out_Kupuvac_Adresa` varchar(150) DEFAULT '',
  `Mat_Isprat_Out_Kupuvac_ID` int(11) DEFAULT '0',
  `Mat_Isprat_Out_Kupuvac_Ime` varchar(150) DEFAULT '',
  `Mat_Isprat_Out_Kupuvac_Mesto` varchar(150) DEFAULT '',
  `Mat_Isprat_Out_Kurs` double DEFAULT '0',
  `Mat_Isprat_Out_MultiOE` int(11) DEFAULT '0',
  `Mat_Isprat_Out_Nab_Cena_BezDDV` double DEFAULT '0',
  `Mat_Isprat_Out_Nab_Cena_SoDDV` double DEFAULT '0',
  `Mat_Isprat_Out_Naziv` varchar(150) DEFAULT '',
  `Mat_Isprat_Out_Opis` varchar(100) DEFAULT '',
  `Mat_Isprat_Out_Opis_Art_Opis` varchar(500) DEFAULT '',
  `Mat_Isprat_Out_Opis_Faktura` varchar(255) DEFAULT '',
  `Mat_Isprat_Out_PaketKol` double DEFAULT '0',
  `Mat_Isprat_Out_Plan_Cena` double DEFAULT '0',
  `Mat_Isprat_Out_Plan_Iznos` double DEFAULT '0',
  `Mat_Isprat_Out_PresmDDV` double DEFAULT '0',
  `Mat_Isprat_Out_ProdCenaBezDDV` double DEFAULT '0',
  `Mat_Isprat_Out_ProdCenaSoDDV` double DEFAULT '0',
  `Mat_Isprat_Out_ProdIznosBezDDV` double DEFAULT '0',
  `Mat_Isprat_Out_ProdIznosSoDDV` double DEFAULT '0',
  `Mat_Isprat_Out_ProdMesto` varchar(6) DEFAULT '',
  `Mat_Isprat_Out_RabatDen` double DEFAULT '0',
  `Mat_Isprat_Out_RabatPos` double DEFAULT '0',
  `Mat_Isprat_Out_Rabnal` int(11) DEFAULT '0',
  `Mat_Isprat_Out_Rabnal_CasDO` time DEFAULT NULL,
  `Mat_Isprat_Out_Rabnal_CasOD` time DEFAULT NULL,
  `Mat_Isprat_Out_Rabnal_DataDO` date DEFAULT NULL,
  `Mat_Isprat_Out_Rabnal_DataOD` date DEFAULT NULL,
  `Mat_Isprat_Out_Rabnal_Lokacija` varchar(300) DEFAULT '',
  `Mat_Isprat_Out_Rabnal_Rabota` varchar(1000) DEFAULT '',
  `Mat_Isprat_Out_Rabnal_Rabotnici` varchar(300) DEFAULT '',
  `Mat_Isprat_Out_Rbr` int(11) DEFAULT '0',
  `Mat_Isprat_Out_RokDena` int(11) DEFAULT '0',
  `Mat_Isprat_Out_Select` int(11) DEFAULT '0',
  `Mat_Isprat_Out_Sifra` varchar(6) DEFAULT '',
  `Mat_Isprat_Out_TipDok` varchar(6) DEFAULT '',
  `Mat_Isprat_Out_User` int(11) DEFAULT '0',
  `Mat_Isprat_Out_Usluga` tinyint(4) DEFAULT '0',
  `Mat_Isprat_Out_Valuta` varchar(30) DEFAULT '',
  PRIMARY KEY (`mat_Isprat_Out_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `mat_stavki_out` (
  `Mat_Stavki_Out_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Mat_Stavki_IntMagacin` int(11) DEFAULT '0',
  `Mat_Stavki_Out_Analitic` varchar(6) DEFAULT '',
  `Mat_Stavki_Out_Arhiv_Br` varchar(50) DEFAULT '',
  `Mat_Stavki_Out_Art_Opis` varchar(500) DEFAULT '',
  `Mat_Stavki_Out_artMK` int(11) DEFAULT '0',
  `Mat_Stavki_Out_BrDok` int(11) DEFAULT '0',
  `Mat_Stavki_Out_BrFakt` varchar(50) DEFAULT '',
  `Mat_Stavki_Out_BrKasa` int(11) DEFAULT '0',
  `Mat_Stavki_Out_CenaBezDDV` double DEFAULT '0',
  `Mat_Stavki_Out_CenaSoDDV` double DEFAULT '0',
  `Mat_Stavki_Out_Clen32` int(11) DEFAULT '0',
  `Mat_Stavki_Out_Col_Rok` varchar(100) DEFAULT '',
  `Mat_Stavki_Out_Col_Serija` varchar(100) DEFAULT '',
  `Mat_Stavki_Out_DateTimeRec` datetime DEFAULT NULL,
  `Mat_Stavki_Out_Datum` datetime DEFAULT NULL,
  `Mat_Stavki_Out_DatumDO` date DEFAULT NULL,
  `Mat_Stavki_Out_DatumKasa` date DEFAULT NULL,
  `Mat_Stavki_Out_DDVStapka` double DEFAULT '0',
  `Mat_Stavki_Out_Dev_ArtEmri` varchar(150) DEFAULT '',
  `Mat_Stavki_Out_Dev_Brtablica` varchar(50) DEFAULT '',
  `Mat_Stavki_Out_Dev_BrutoKgr` double DEFAULT '0',
  `Mat_Stavki_Out_Dev_Cena` double DEFAULT '0',
  `Mat_Stavki_Out_Dev_Iznos` double DEFAULT '0',
  `Mat_Stavki_Out_Dev_Kurs` double DEFAULT '0',
  `Mat_Stavki_Out_Dev_NetoKgr` double DEFAULT '0',
  `Mat_Stavki_Out_Dev_NrPelet` double DEFAULT '0',
  `Mat_Stavki_Out_Dev_Valuta` varchar(30) DEFAULT '',
  `Mat_Stavki_Out_Dev_Vkup_Kol` double DEFAULT '0',
  `Mat_Stavki_Out_Edit` int(11) DEFAULT '0',
  `Mat_Stavki_Out_EdMera` varchar(50) DEFAULT '',
  `Mat_Stavki_Out_FID` varchar(50) DEFAULT '',
  `Mat_Stavki_Out_Firma_Deponent` varchar(200) DEFAULT '',
  `Mat_Stavki_Out_Firma_DeponentKir` varchar(200) DEFAULT '',
  `Mat_Stavki_Out_Firma_Ziro` varchar(200) DEFAULT '',
  `Mat_Stavki_Out_Godina` int(11) DEFAULT '0',
  `Mat_Stavki_Out_GUI` varchar(40) DEFAULT '',
  `Mat_Stavki_Out_IznosBezDDV` double DEFAULT '0',
  `Mat_Stavki_Out_IznosSoDDV` double DEFAULT '0',
  `Mat_Stavki_Out_Kir_Adresa` varchar(200) DEFAULT '',
  `Mat_Stavki_Out_Kir_Firma` varchar(200) DEFAULT '',
  `Mat_Stavki_Out_Kir_Mesto` varchar(200) DEFAULT '',
  `Mat_Stavki_Out_Klient_Adresa` varchar(100) DEFAULT '',
  `Mat_Stavki_Out_Klient_Emri` varchar(150) DEFAULT '',
  `Mat_Stavki_Out_Klient_Kir` varchar(200) DEFAULT '',
  `Mat_Stavki_Out_Klient_Kir_Adresa` varchar(200) DEFAULT '',
  `Mat_Stavki_Out_Klient_Kir_Mesto` varchar(200) DEFAULT '',
  `Mat_Stavki_Out_Klient_Mesto` varchar(100) DEFAULT '',
  `Mat_Stavki_Out_KlientID` int(11) DEFAULT '0',
  `Mat_Stavki_Out_KlientSub` varchar(13) DEFAULT '',
  `Mat_Stavki_Out_Kolicina` double DEFAULT '0',
  `Mat_Stavki_Out_Komercialist` varchar(100) DEFAULT '',
  `Mat_Stavki_Out_Kupuvac` varchar(50) DEFAULT '',
  `Mat_Stavki_Out_Kupuvac_ID` int(11) DEFAULT '0',
  `Mat_Stavki_Out_Kurs` double DEFAULT '0',
  `Mat_Stavki_Out_Mesec` int(11) DEFAULT '0',
  `Mat_Stavki_Out_MultiOE` int(11) DEFAULT '0',
  `Mat_Stavki_Out_Nab_Cena_BezDDV` double DEFAULT '0',
  `Mat_Stavki_Out_Nab_Cena_SoDDV` double DEFAULT '0',
  `Mat_Stavki_Out_Nacin` int(11) DEFAULT '0',
  `Mat_Stavki_Out_Naziv` varchar(255) DEFAULT '',
  `Mat_Stavki_Out_Opis` varchar(100) DEFAULT '',
  `Mat_Stavki_Out_Opis_Faktura` varchar(255) DEFAULT '',
  `Mat_Stavki_Out_PaketKol` double DEFAULT '0',
  `Mat_Stavki_Out_Plan_Cena` double DEFAULT '0',
  `Mat_Stavki_Out_Plan_Iznos` double DEFAULT '0',
  `Mat_Stavki_Out_Plateno` int(11) DEFAULT '0',
  `Mat_Stavki_Out_PlatenoIznos` double DEFAULT '0',
  `Mat_Stavki_Out_Potpisnik` varchar(200) DEFAULT '',
  `Mat_Stavki_Out_PP30_CelDoznaka` varchar(200) DEFAULT '',
  `Mat_Stavki_Out_PP30_Iznos` varchar(200) DEFAULT '',
  `Mat_Stavki_Out_PresDDV` double DEFAULT '0',
  `Mat_Stavki_Out_ProCenaBezDDV` double DEFAULT '0',
  `Mat_Stavki_Out_ProCenaSoDDV` double DEFAULT '0',
  `Mat_Stavki_Out_ProdMesto` varchar(255) DEFAULT '',
  `Mat_Stavki_Out_RabatDen` double DEFAULT '0',
  `Mat_Stavki_Out_RabatPos` double DEFAULT '0',
  `Mat_Stavki_Out_Rbr` int(11) DEFAULT '0',
  `Mat_Stavki_Out_Rest_RegID` int(11) DEFAULT '0',
  `Mat_Stavki_Out_Rest_Table` int(11) DEFAULT '0',
  `Mat_Stavki_Out_Rok` int(11) DEFAULT '0',
  `Mat_Stavki_Out_Save` int(11) DEFAULT '0',
  `Mat_Stavki_Out_Sifra` varchar(50) DEFAULT '',
  `Mat_Stavki_Out_Storno` int(11) DEFAULT '0',
  `Mat_Stavki_Out_TipDok` varchar(50) DEFAULT '',
  `Mat_Stavki_Out_Transporter` varchar(150) DEFAULT '',
  `Mat_Stavki_Out_User` int(11) DEFAULT '0',
  `Mat_Stavki_Out_Usluga` int(11) DEFAULT '0',
  `Mat_Stavki_Out_Valuta` varchar(30) DEFAULT '',
  `Mat_Stavki_Rest_Gati` int(11) DEFAULT '0',
  `Mat_Stavki_Rest_GatiDateTime` datetime DEFAULT NULL,
  `Mat_Stavki_Rest_Pershkrimi` varchar(100) DEFAULT '',
  `Mat_Stavki_Rest_PorGati` int(11) DEFAULT '0',
  `Mat_Stavki_Rest_PorGatiDateTime` datetime DEFAULT NULL,
  `Mat_Stavki_Out_Kasa_CC` double DEFAULT '0',
  PRIMARY KEY (`Mat_Stavki_Out_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `mat_stavki_out_kasa` (
  `Mat_Stavki_Out_Kasa_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Kasa_Rest_Gati` int(11) DEFAULT '0',
  `Kasa_Rest_GatiDateTime` datetime DEFAULT NULL,
  `Kasa_Rest_Kujna` int(11) DEFAULT '0',
  `Kasa_Rest_Pershkrimi` varchar(100) NOT NULL DEFAULT '',
  `Kasa_Rest_PorGati` int(11) DEFAULT '0',
  `Kasa_Rest_PorGatiDateTime` datetime DEFAULT NULL,
  `Kasa_Rest_Shank` int(11) DEFAULT '0',
  `Mat_Stavki_Out_DateTimeRec` datetime DEFAULT NULL,
  `Mat_Stavki_Out_Kasa_Art_Opis` varchar(150) DEFAULT '',
  `Mat_Stavki_Out_Kasa_BrDok` int(11) DEFAULT '0',
  `Mat_Stavki_Out_Kasa_BrKasa` int(11) DEFAULT '0',
  `Mat_Stavki_Out_Kasa_Datum` datetime DEFAULT NULL,
  `mat_stavki_out_kasa_DDVStapka` double DEFAULT '0',
  `Mat_Stavki_Out_Kasa_EdMera` varchar(255) DEFAULT '',
  `Mat_Stavki_Out_Kasa_FID` varchar(50) DEFAULT '',
  `Mat_Stavki_Out_Kasa_IznosBezDDV` double DEFAULT '0',
  `Mat_Stavki_Out_Kasa_IznosSoDDV` double DEFAULT '0',
  `Mat_Stavki_Out_Kasa_Kolicina` double DEFAULT '0',
  `Mat_Stavki_Out_Kasa_Kupuvac` varchar(7) DEFAULT NULL,
  `Mat_Stavki_Out_Kasa_Kupuvac_ID` int(11) DEFAULT '0',
  `Mat_Stavki_Out_Kasa_MK` tinyint(4) DEFAULT '0',
  `Mat_Stavki_Out_Kasa_Nacin` tinyint(4) DEFAULT '0',
  `Mat_Stavki_Out_Kasa_Naziv` varchar(255) DEFAULT '',
  `Mat_Stavki_Out_Kasa_ProCenaBezDDV` double DEFAULT '0',
  `Mat_Stavki_Out_Kasa_ProCenaSoDDV` double DEFAULT '0',
  `Mat_Stavki_Out_Kasa_ProdMesto` varchar(7) DEFAULT NULL,
  `Mat_Stavki_Out_Kasa_Rabat_Den` double DEFAULT '0',
  `Mat_Stavki_Out_Kasa_Rabat_Posto` double DEFAULT '0',
  `Mat_Stavki_Out_Kasa_Rbr` int(11) DEFAULT '0',
  `Mat_Stavki_Out_Kasa_RegID` int(11) DEFAULT '0',
  `Mat_Stavki_Out_Kasa_Save` tinyint(4) DEFAULT '0',
  `Mat_Stavki_Out_Kasa_Sifra` varchar(6) DEFAULT '',
  `Mat_Stavki_Out_Kasa_Storno` tinyint(4) DEFAULT '0',
  `Mat_Stavki_Out_Kasa_Table` int(11) DEFAULT '0',
  `Mat_Stavki_Out_Kasa_TipDok` varchar(6) DEFAULT NULL,
  `Mat_Stavki_Out_Kasa_User` int(11) DEFAULT '0',
  `Mat_Stavki_Out_Kasa_Usluga` int(11) DEFAULT '0',
  `Mat_Stavki_Out_Kasa_CC` double DEFAULT '0',
  PRIMARY KEY (`Mat_Stavki_Out_Kasa_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `njesia_pune` (
  `NjesiaPune_Konto` varchar(10) NOT NULL DEFAULT '',
  `NjesiaPune_Adresa` varchar(255) DEFAULT '',
  `NjesiaPune_delete` int(11) DEFAULT '0',
  `NjesiaPune_Emri` varchar(255) DEFAULT '',
  `NjesiaPune_Tel` varchar(50) DEFAULT '',
  `NjesiaPune_Vendi` varchar(255) DEFAULT '',
  PRIMARY KEY (`NjesiaPune_Konto`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `obvelix_listadolzinici` (
  `dolz_ID` int(11) NOT NULL AUTO_INCREMENT,
  `dolz_Zgrada` varchar(10) DEFAULT '',
  `dolz_KlientID` int(11) DEFAULT '0',
  `dolz_Emri` varchar(255) DEFAULT '',
  `dolz_Dolzi` double DEFAULT '0',
  `dolz_Datum` date DEFAULT NULL,
  `dolz_DoPari` double DEFAULT '0',
  `dolz_DatumDo` date DEFAULT NULL,
  PRIMARY KEY (`dolz_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `prg_user` (
  `User_ID` int(11) NOT NULL AUTO_INCREMENT,
  `User_Boja` varchar(30) DEFAULT '',
  `User_Edit` int(11) DEFAULT '0',
  `User_Emri` varchar(255) DEFAULT '',
  `User_Kujna` int(11) DEFAULT '1',
  `User_Level` int(11) DEFAULT '9',
  `User_Mbiemri` varchar(255) DEFAULT '',
  `User_OE` varchar(12) DEFAULT '663000',
  `User_Pass` varchar(50) DEFAULT '',
  `User_Potpis` longblob,
  `User_Shank` int(11) DEFAULT '1',
  `User_Tel` varchar(30) DEFAULT '',
  PRIMARY KEY (`User_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `restorant` (
  `Rest_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Rest_DevId` varchar(30) NOT NULL DEFAULT '',
  `Rest_Gati` int(11) DEFAULT '0',
  `Rest_GatiDateTime` datetime DEFAULT NULL,
  `Rest_Kujna` int(11) DEFAULT '1',
  `Rest_Pershkrimi` varchar(100) DEFAULT '',
  `Rest_PorGati` int(11) DEFAULT '0',
  `Rest_PorGatiDateTime` datetime DEFAULT NULL,
  `Rest_RegionID` int(11) DEFAULT '0',
  `Rest_Shank` int(11) DEFAULT '1',
  PRIMARY KEY (`Rest_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `saldo_konto` (
  `Saldo_Konto_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Saldo_Konto_KontoSub` varchar(10) DEFAULT '',
  `Saldo_Konto_KontoSubEmri` varchar(100) DEFAULT '',
  PRIMARY KEY (`Saldo_Konto_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `zaklucen_list` (
  `Zakl_List_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Zakl_List_Grupa` varchar(3) DEFAULT NULL,
  `Zakl_List_Klasa` varchar(1) DEFAULT NULL,
  `Zakl_List_konto` varchar(10) DEFAULT '',
  `Zakl_List_Konto_emri` varchar(150) DEFAULT NULL,
  `Zakl_List_Poc_Dolzi` double NOT NULL DEFAULT '0',
  `Zakl_List_Poc_Pob` double NOT NULL DEFAULT '0',
  `Zakl_List_Saldo_Dolzi` double NOT NULL DEFAULT '0',
  `Zakl_List_Saldo_Pob` double NOT NULL DEFAULT '0',
  `Zakl_List_Sint` varchar(3) DEFAULT '',
  `Zakl_List_SubAnal` varchar(6) DEFAULT '',
  `Zakl_List_Tek_Dolzi` double NOT NULL DEFAULT '0',
  `Zakl_List_Tek_Pob` double NOT NULL DEFAULT '0',
  `Zakl_List_Vkup_Dolzi` double NOT NULL DEFAULT '0',
  `Zakl_List_Vkup_Pob` double NOT NULL DEFAULT '0',
  PRIMARY KEY (`Zakl_List_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `zaklucen_list_pred` (
  `Zakl_List_konto` varchar(10) DEFAULT '',
  `Zakl_List_Poc_Dolzi` double NOT NULL DEFAULT '0',
  `Zakl_List_Poc_Pob` double NOT NULL DEFAULT '0',
  `Zakl_List_Saldo_Dolzi` double NOT NULL DEFAULT '0',
  `Zakl_List_Saldo_Pob` double NOT NULL DEFAULT '0',
  `Zakl_List_Tek_Dolzi` double NOT NULL DEFAULT '0',
  `Zakl_List_Tek_Pob` double NOT NULL DEFAULT '0',
  `Zakl_List_Vkup_Dolzi` double NOT NULL DEFAULT '0',
  `Zakl_List_Vkup_Pob` double NOT NULL DEFAULT '0'
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- The four stored procedures, from the scripts that Funkcionet_Perbashketa (Jalvelix/src/Funkcionet_Perbashketa.DatabaseProcedures.vb)
-- writes out and runs through mysql.exe (krijo_Proceduren_AddColumnUnlessExists,
-- krijo_Proceduren_SaldoKonto_sub); the bodies are the code's own.
DELIMITER //
create procedure AddColumnUnlessExists(
 IN dbName tinytext,
 IN tableName tinytext,
 IN fieldName tinytext,
 IN fieldDef text)
begin
	IF NOT EXISTS (
		SELECT * FROM information_schema.COLUMNS
		WHERE column_name=fieldName
		and table_name=tableName
		and table_schema=dbName
		)
	THEN
		set @ddl=CONCAT('ALTER TABLE ',dbName,'.',tableName,
			' ADD COLUMN ',fieldName,' ',fieldDef);
	prepare stmt from @ddl;
		execute stmt;
	END IF;
end
//
CREATE PROCEDURE `saldonew` (IN kontoja VARCHAR(10))
BEGIN
DECLARE Saldoja DOUBLE;
set @saldoja = 0;
DROP TABLE IF EXISTS `saldo_konto_new`;
CREATE TABLE `saldo_konto_new` (
  `Saldo_Konto_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Saldo_Konto_Konto` varchar(6) DEFAULT '',
  `Saldo_Konto_Emri` varchar(150) DEFAULT '',
  `Saldo_Konto_Datum` date DEFAULT NULL,
  `Saldo_Konto_TipNal` int(11) DEFAULT '0',
  `Saldo_Konto_BrNal` int(11) DEFAULT '0',
  `Saldo_Konto_Opis` varchar(150) DEFAULT NULL,
  `Saldo_Konto_Dolzi` double DEFAULT '0',
  `Saldo_Konto_Pobaruva` double DEFAULT '0',
  `Saldo_Konto_Saldo` double DEFAULT '0',
  PRIMARY KEY (`Saldo_Konto_ID`)
) ENGINE=InnoDB AUTO_INCREMENT=2 DEFAULT CHARSET=utf8;

INSERT INTO saldo_konto_new (
	Saldo_Konto_Datum,
	Saldo_Konto_TipNal,
	Saldo_Konto_BrNal,
	Saldo_Konto_Konto,
	Saldo_Konto_Emri,
	Saldo_Konto_Opis,
	Saldo_Konto_Dolzi,
	Saldo_Konto_Pobaruva,
	Saldo_Konto_Saldo
) SELECT
	Fin_Stav_PocSaldo_Datum_evid,
	Fin_Stav_PocSaldo_tip_nal_ID,
	Fin_Stav_PocSaldo_Br_nalog,
	Fin_Stav_PocSaldo_KonPlan_Anal_ID,
	Anal_Emri,
	Fin_Stav_PocSaldo_Opis,
	Fin_Stav_PocSaldo_Dolzi,
	Fin_Stav_PocSaldo_Pobaruva,
	 @Saldoja := @saldoja + Fin_Stav_PocSaldo_Dolzi - Fin_Stav_PocSaldo_Pobaruva
FROM
	(
		(
			SELECT
				fin_stav_presaldo.Fin_Stav_PocSaldo_Datum_evid,
				fin_stav_presaldo.Fin_Stav_PocSaldo_tip_nal_ID,
				fin_stav_presaldo.Fin_Stav_PocSaldo_Br_nalog,
				fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID,
				konplan_anal.Anal_Emri,
				fin_stav_presaldo.Fin_Stav_PocSaldo_Opis,
				fin_stav_presaldo.Fin_Stav_PocSaldo_Dolzi,
				fin_stav_presaldo.Fin_Stav_PocSaldo_Pobaruva
			FROM
				fin_stav_presaldo,
				konplan_anal
			WHERE
				fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID = kontoja
			AND fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID = konplan_anal.Anal_konto
		)
		UNION ALL
			(
				SELECT
					fin_stav.Fin_Stav_Datum_evid,
					fin_stav.Fin_Stav_tip_nal_ID,
					fin_stav.Fin_Stav_Br_nalog,
					fin_stav.Fin_Stav_KonPlan_Anal_ID,
					konplan_anal.Anal_Emri,
					fin_stav.Fin_Stav_Opis,
					fin_stav.Fin_Stav_Dolzi,
					fin_stav.Fin_Stav_Pobaruva
				FROM
					fin_stav,
					konplan_anal
				WHERE
					fin_stav.Fin_Stav_KonPlan_Anal_ID = kontoja
				AND fin_stav.Fin_Stav_KonPlan_Anal_ID = konplan_anal.Anal_konto
			)
	) AS UNIONTBL;

END
//
CREATE PROCEDURE `saldonew_oddo`(IN kontoja VARCHAR(10), IN Datum_Od date, IN Datum_Do date)
BEGIN
                DECLARE Saldoja DOUBLE;
                set @saldoja = 0;
                DROP TABLE IF EXISTS `saldo_konto_new`;
                CREATE TABLE `saldo_konto_new` (
                  `Saldo_Konto_ID` int(11) NOT NULL AUTO_INCREMENT,
                  `Saldo_Konto_Konto` varchar(6) DEFAULT '',
                  `Saldo_Konto_Emri` varchar(150) DEFAULT '',
                  `Saldo_Konto_Datum` date DEFAULT NULL,
                  `Saldo_Konto_TipNal` int(11) DEFAULT '0',
                  `Saldo_Konto_BrNal` int(11) DEFAULT '0',
                  `Saldo_Konto_Opis` varchar(150) DEFAULT NULL,
                  `Saldo_Konto_Dolzi` double DEFAULT '0',
                  `Saldo_Konto_Pobaruva` double DEFAULT '0',
                  `Saldo_Konto_Saldo` double DEFAULT '0',
		  `Saldo_Konto_SubAnal` varchar(6) DEFAULT '',
                  PRIMARY KEY (`Saldo_Konto_ID`)
                ) ENGINE=InnoDB AUTO_INCREMENT=2 DEFAULT CHARSET=utf8;
                  INSERT INTO saldo_konto_new (
                	Saldo_Konto_Datum,
                	Saldo_Konto_TipNal,
                	Saldo_Konto_BrNal,
                	Saldo_Konto_Konto,
                	Saldo_Konto_Emri,
                	Saldo_Konto_Opis,
                	Saldo_Konto_Dolzi,
                	Saldo_Konto_Pobaruva,
                	Saldo_Konto_Saldo
                ) SELECT
                	Fin_Stav_PocSaldo_Datum_evid,
                	Fin_Stav_PocSaldo_tip_nal_ID,
                	Fin_Stav_PocSaldo_Br_nalog,
                	Fin_Stav_PocSaldo_KonPlan_Anal_ID,
                	Anal_Emri,
                	Fin_Stav_PocSaldo_Opis,
                	Fin_Stav_PocSaldo_Dolzi,
                	Fin_Stav_PocSaldo_Pobaruva,
                	 @Saldoja := @saldoja + Fin_Stav_PocSaldo_Dolzi - Fin_Stav_PocSaldo_Pobaruva
                FROM
                	(
                		(
                			SELECT
                				fin_stav_presaldo.Fin_Stav_PocSaldo_Datum_evid,
                				fin_stav_presaldo.Fin_Stav_PocSaldo_tip_nal_ID,
                				fin_stav_presaldo.Fin_Stav_PocSaldo_Br_nalog,
                				fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID,
                				konplan_anal.Anal_Emri,
                				fin_stav_presaldo.Fin_Stav_PocSaldo_Opis,
                				fin_stav_presaldo.Fin_Stav_PocSaldo_Dolzi,
                				fin_stav_presaldo.Fin_Stav_PocSaldo_Pobaruva
                			FROM
                				fin_stav_presaldo, konplan_anal
                			WHERE
                				fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID = kontoja
               			AND fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID = konplan_anal.Anal_konto
					AND fin_stav_presaldo.Fin_Stav_PocSaldo_Datum_evid between Datum_Od AND Datum_Do
				)
                		UNION ALL
                			(
                				SELECT
                					fin_stav.Fin_Stav_Datum_evid,
                					fin_stav.Fin_Stav_tip_nal_ID,
                					fin_stav.Fin_Stav_Br_nalog,
                					fin_stav.Fin_Stav_KonPlan_Anal_ID,
                					konplan_anal.Anal_Emri,
                					fin_stav.Fin_Stav_Opis,
                					fin_stav.Fin_Stav_Dolzi,
                					fin_stav.Fin_Stav_Pobaruva
                				FROM
                					fin_stav,   konplan_anal
                				WHERE
                					fin_stav.Fin_Stav_KonPlan_Anal_ID = kontoja AND fin_stav.Fin_Stav_KonPlan_Anal_ID = konplan_anal.Anal_konto AND fin_stav.Fin_Stav_Datum_evid between Datum_Od AND Datum_Do
                			)
                	) AS UNIONTBL;
                END
//
CREATE DEFINER=`appuser`@`%` PROCEDURE `saldonew_oddo_sub`(IN kontoja VARCHAR(10), IN kontoja_Sub VARCHAR(10),IN Datum_Od date, IN Datum_Do date)
 BEGIN
        DECLARE Saldoja DOUBLE;
				set @saldoja = 0;
              DROP TABLE IF EXISTS `saldo_konto_new`; CREATE TABLE `saldo_konto_new` (`Saldo_Konto_ID` int(11) NOT NULL AUTO_INCREMENT, `Saldo_Konto_Konto` varchar(6) DEFAULT '',`Saldo_Konto_Emri` varchar(300) DEFAULT '',`Saldo_Konto_Sub_Konto` varchar(6) DEFAULT '',
 `Saldo_Konto_Sub_Emri` varchar(300) DEFAULT '',`Saldo_Konto_Datum` date DEFAULT NULL, `Saldo_Konto_TipNal` int(11) DEFAULT '0', `Saldo_Konto_BrNal` int(11) DEFAULT '0', `Saldo_Konto_Opis` varchar(150) DEFAULT NULL, `Saldo_Konto_Dolzi` double DEFAULT '0', `Saldo_Konto_Pobaruva` double DEFAULT '0',
 `Saldo_Konto_Saldo` double DEFAULT '0',PRIMARY KEY (`Saldo_Konto_ID`) ) ENGINE=InnoDB AUTO_INCREMENT=2 DEFAULT CHARSET=utf8;
 INSERT INTO saldo_konto_new (Saldo_Konto_Konto,Saldo_Konto_Emri,Saldo_Konto_Sub_Konto, Saldo_Konto_Sub_Emri,   Saldo_Konto_Datum,  Saldo_Konto_TipNal,Saldo_Konto_BrNal,Saldo_Konto_Opis, Saldo_Konto_Dolzi,  Saldo_Konto_Pobaruva,Saldo_Konto_Saldo)
 SELECT Fin_Stav_PocSaldo_KonPlan_Anal_ID,Anal_Emri, Fin_Stav_PocSaldo_SubAnal, Klient_Emri, Fin_Stav_PocSaldo_Datum_evid,Fin_Stav_PocSaldo_tip_nal_ID, Fin_Stav_PocSaldo_Br_nalog, Fin_Stav_PocSaldo_Opis, Fin_Stav_PocSaldo_Dolzi,Fin_Stav_PocSaldo_Pobaruva, @Saldoja := @Saldoja + (Fin_Stav_PocSaldo_Dolzi - Fin_Stav_PocSaldo_Pobaruva)
 FROM (
 (SELECT Fin_Stav_PocSaldo_KonPlan_Anal_ID,Anal_Emri, Fin_Stav_PocSaldo_SubAnal, Klient_Emri, Fin_Stav_PocSaldo_Datum_evid,Fin_Stav_PocSaldo_tip_nal_ID, Fin_Stav_PocSaldo_Br_nalog,  Fin_Stav_PocSaldo_Opis,  Fin_Stav_PocSaldo_Dolzi,Fin_Stav_PocSaldo_Pobaruva FROM  fin_stav_presaldo, konplan_anal, klient WHERE Fin_Stav_PocSaldo_KonPlan_Anal_ID = kontoja AND
 Fin_Stav_PocSaldo_SubAnal = kontoja_Sub AND Fin_Stav_PocSaldo_SubAnal = Klient_Konto_Sub AND Fin_Stav_PocSaldo_KonPlan_Anal_ID = konplan_anal.Anal_konto AND Fin_Stav_PocSaldo_Datum_evid between Datum_Od AND Datum_Do )
 UNION ALL ( SELECT Fin_Stav_KonPlan_Anal_ID,  Anal_Emri,Fin_Stav_SubAnal, Klient_Emri, Fin_Stav_Datum_evid,  Fin_Stav_tip_nal_ID, Fin_Stav_Br_nalog,  Fin_Stav_Opis,  Fin_Stav_Dolzi, Fin_Stav_Pobaruva FROM   fin_stav, konplan_anal, klient WHERE   fin_stav.Fin_Stav_KonPlan_Anal_ID = kontoja AND fin_stav.Fin_Stav_SubAnal = kontoja_Sub AND fin_stav.Fin_Stav_SubAnal = Klient_Konto_Sub AND fin_stav.Fin_Stav_KonPlan_Anal_ID = Anal_konto AND  fin_stav.Fin_Stav_Datum_evid between Datum_Od AND Datum_Do )
 ) AS UNIONTBL ORDER BY Fin_Stav_PocSaldo_Datum_evid ASC;
 END
//
DELIMITER ;

-- The company profile row that lexodb reads (Firma_ID = 1; every column it reads is non-NULL).
-- Firma_DB_Version '' (the column's default in the code) makes the first login's upgrade
-- (Mod_Ndrime_Ne_Baze.Ndro_Databazat) run every step; it then stores 24.02.14.01.
-- The pictures are empty, not NULL: Firma's lexodb_Print reads them as bytes; the logo is a plain white
-- 8x8 JPEG, which the login writes to <company>.jpg and the POS shows (it ends without one). Firma_EDBMK (the
-- company form's 0/1 choice, opt_MK, which the POS reads as a number) takes its column's default 0.
INSERT INTO `firma` (`Firma_ID`, `Firma_Emri`, `Firma_EmriShkurt`, `Firma_Adresa`, `Firma_Mesto`, `Firma_NjesiPune`, `Firma_Tip`, `Firma_Print_Jazik`, `Firma_DB_Version`, `Firma_Logo`, `Firma_Logo_Memo`, `Firma_Logo_Pecat`, `Firma_Odluka_Foto`)
VALUES (1, 'Demo', 'Demo', 'Adresa', 'Skopje', '663000', 'F', 'MK', '', 0xffd8ffe000104a46494600010100000100010000ffdb004300100b0c0e0c0a100e0d0e1211101318281a181616183123251d283a333d3c3933383740485c4e404457453738506d51575f626768673e4d71797064785c656763ffc0000b080008000801011100ffc40014000100000000000000000000000000000007ffc40014100100000000000000000000000000000000ffda0008010100003f00407fffd9, '', '', '');

-- The work unit that the settings' default (Firma_NjesiPune, prg_user.User_OE) name.
INSERT INTO `njesia_pune` (`NjesiaPune_Konto`, `NjesiaPune_Emri`, `NjesiaPune_Adresa`, `NjesiaPune_Vendi`, `NjesiaPune_Tel`, `NjesiaPune_delete`)
VALUES ('663000', 'Demo', 'Adresa', 'Skopje', '', 0);

-- The 32 fields of the VAT return: fin_DDV_prijava reads them in order as f1 ... f32 (For_TIP 'DDV') and its
-- formula editor stores a field's formula by UPDATE only, so each row is here, '0' (nothing taken) until set there.
INSERT INTO `fin_formula` (`For_AOP`, `For_Formula`, `For_TIP`) VALUES (1, '0', 'DDV'), (2, '0', 'DDV'), (3, '0', 'DDV'), (4, '0', 'DDV'), (5, '0', 'DDV'), (6, '0', 'DDV'), (7, '0', 'DDV'), (8, '0', 'DDV'), (9, '0', 'DDV'), (10, '0', 'DDV'), (11, '0', 'DDV'), (12, '0', 'DDV'), (13, '0', 'DDV'), (14, '0', 'DDV'), (15, '0', 'DDV'), (16, '0', 'DDV'), (17, '0', 'DDV'), (18, '0', 'DDV'), (19, '0', 'DDV'), (20, '0', 'DDV'), (21, '0', 'DDV'), (22, '0', 'DDV'), (23, '0', 'DDV'), (24, '0', 'DDV'), (25, '0', 'DDV'), (26, '0', 'DDV'), (27, '0', 'DDV'), (28, '0', 'DDV'), (29, '0', 'DDV'), (30, '0', 'DDV'), (31, '0', 'DDV'), (32, '0', 'DDV');
