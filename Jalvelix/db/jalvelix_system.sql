-- jalvelix_system: the memos (prg_memo) and the payroll tables that the payroll forms read there
-- (they connect with "server=Prg_Server;...;database=jalvelix_system"). The code creates
-- plt_vid_organ, plt_vid_staz, plt_vid_vrabdejnost and plt_epdd_sub_2019 itself (Rregullo_Baza_*).
-- start-mariadb.sh loads this file into jalvelix_system.

CREATE TABLE `plt_epdd_id` (
  `EPDD_ID` varchar(4) NOT NULL DEFAULT '',
  `EPDD_Ime` varchar(255) DEFAULT '',
  PRIMARY KEY (`EPDD_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `plt_epdd_id_2019` (
  `EPDD_ID` varchar(4) NOT NULL DEFAULT '',
  `EPDD_Ime` varchar(255) DEFAULT '',
  PRIMARY KEY (`EPDD_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `plt_epdd_pres` (
  `PDD_ID` int(11) NOT NULL AUTO_INCREMENT,
  `PDD_Bruto` double DEFAULT '0',
  `PDD_EMBG` varchar(50) DEFAULT '',
  `PDD_FDatum_DO` date DEFAULT NULL,
  `PDD_FDatumOD` date DEFAULT NULL,
  `PDD_FEDB` varchar(50) DEFAULT '',
  `PDD_Femail` varchar(50) DEFAULT '',
  `PDD_FID` varchar(50) DEFAULT '',
  `PDD_Firma_ID` int(11) DEFAULT '0',
  `PDD_Firma_Ime` varchar(255) DEFAULT '',
  `PDD_FKontakt` varchar(100) DEFAULT '',
  `PDD_FZabeleshka` varchar(100) DEFAULT '',
  `PDD_FZirosmetka` varchar(50) DEFAULT '',
  `PDD_Ime` varchar(255) DEFAULT '',
  `PDD_IznosPOdDan` double DEFAULT '0',
  `PDD_NacinIsp` varchar(100) DEFAULT '',
  `PDD_Neto` double DEFAULT '0',
  `PDD_Odbitoci` double DEFAULT '0',
  `PDD_Opstina` int(11) DEFAULT '0',
  `PDD_PddIznos` double DEFAULT '0',
  `PDD_Posto_Oslob` double DEFAULT '0',
  `PDD_Posto_PDD` double DEFAULT '0',
  `PDD_Prezime` varchar(255) DEFAULT '',
  `PDD_PrihodDatum` date DEFAULT NULL,
  `PDD_SubVIdPDD` int(11) DEFAULT '0',
  `PDD_Transakciska` varchar(100) DEFAULT '',
  `PDD_VidPDD` varchar(100) DEFAULT '',
  PRIMARY KEY (`PDD_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `plt_epdd_sub` (
  `e_pdd_sub_id` int(11) NOT NULL AUTO_INCREMENT,
  `e_pdd_id` varchar(4) DEFAULT NULL,
  `e_pdd_oslob_posto` double DEFAULT '0',
  `e_pdd_posto` double DEFAULT '0',
  `e_pdd_sub_ime` varchar(255) DEFAULT NULL,
  PRIMARY KEY (`e_pdd_sub_id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `plt_firma` (
  `Firma_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Firma_Adresa` varchar(255) DEFAULT '',
  `Firma_AdresaBr` varchar(255) DEFAULT '',
  `Firma_DB` varchar(100) DEFAULT '',
  `Firma_Delete` int(11) DEFAULT '0',
  `Firma_Depo1` varchar(50) DEFAULT '',
  `Firma_Depo2` varchar(50) DEFAULT '',
  `Firma_Depo3` varchar(50) DEFAULT '',
  `Firma_dod_plata_Neto` double DEFAULT '0',
  `Firma_EDB` varchar(50) DEFAULT '',
  `Firma_email` varchar(50) DEFAULT '',
  `Firma_Emri` varchar(255) DEFAULT '',
  `Firma_G_Identif` varchar(100) DEFAULT '',
  `Firma_G_Programa` varchar(100) DEFAULT '',
  `Firma_G_Razdel` varchar(100) DEFAULT '',
  `Firma_G_RKB` varchar(100) DEFAULT '',
  `Firma_G_TrzorSmetka` varchar(50) DEFAULT '',
  `Firma_KontaktLice` varchar(100) DEFAULT '',
  `Firma_KontaktLiceTel` varchar(50) DEFAULT '',
  `Firma_Maticen` varchar(50) DEFAULT '',
  `Firma_Mesto` varchar(255) DEFAULT '',
  `Firma_NjesiPune` varchar(50) DEFAULT '',
  `Firma_OznakaZO` varchar(10) DEFAULT '',
  `Firma_Pov_Br` varchar(100) DEFAULT '',
  `Firma_SifOpstina` varchar(100) DEFAULT '',
  `Firma_Tel` varchar(50) DEFAULT '',
  `Firma_TelFax` varchar(50) DEFAULT '',
  `Firma_VidObvrznik` varchar(100) DEFAULT '',
  `Firma_VidSop` varchar(100) DEFAULT '',
  `Firma_web` varchar(50) DEFAULT '',
  `Firma_zip` varchar(50) DEFAULT '',
  `Firma_Ziro1` varchar(50) DEFAULT '',
  `Firma_Ziro2` varchar(50) DEFAULT '',
  `Firma_Ziro3` varchar(50) DEFAULT '',
  `Firma_Ziro4` varchar(50) DEFAULT '',
  PRIMARY KEY (`Firma_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `plt_g_koeficient` (
  `Koef_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Koef_Ime` varchar(255) DEFAULT '',
  `Koef_Koeficient` double DEFAULT '0',
  PRIMARY KEY (`Koef_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `plt_g_odbitoci` (
  `Odb_ID` int(11) NOT NULL AUTO_INCREMENT,
  `OdbDoDatum` date DEFAULT NULL,
  `OdbEMGB` varchar(100) DEFAULT '',
  `OdbFirmaID` int(11) DEFAULT '0',
  `OdbOdDatum` date DEFAULT NULL,
  `OdbSuma` double DEFAULT '0',
  PRIMARY KEY (`Odb_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `plt_g_rashkonta` (
  `Rash_Konto` varchar(10) DEFAULT '',
  `Rash_KontoIme` varchar(255) DEFAULT ''
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `plt_g_smetkipridones` (
  `Smetki_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Smetki_Banka` varchar(100) DEFAULT '',
  `Smetki_EDB` varchar(50) DEFAULT '',
  `Smetki_FirmaID` int(11) DEFAULT '0',
  `Smetki_LicKarta` varchar(100) DEFAULT '',
  `Smetki_Mesto` varchar(255) DEFAULT '',
  `Smetki_Nacin` int(11) DEFAULT '0',
  `Smetki_PodPrograma` varchar(100) DEFAULT '',
  `Smetki_PrihodnaSifra` varchar(50) DEFAULT '',
  `Smetki_Primatel` varchar(50) DEFAULT '',
  `Smetki_RashodnaSifra` varchar(50) DEFAULT '',
  `Smetki_UplatSmetka1` varchar(50) DEFAULT '',
  `Smetki_UplatSmetka2` varchar(50) DEFAULT '',
  `Smetki_UplatSmetka3` varchar(50) DEFAULT '',
  `Smetki_VidSmetka` varchar(50) DEFAULT '',
  `Smetki_ZiroSmetka` varchar(50) DEFAULT '',
  PRIMARY KEY (`Smetki_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `plt_g_trezor` (
  `Trz_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Trz_10SmetkaPrimac` varchar(50) DEFAULT '',
  `Trz_11NazivPrimac` varchar(255) DEFAULT '',
  `Trz_11NazivPrimac_Kir` varchar(255) DEFAULT '',
  `Trz_12PodsmetkaPrimac` varchar(50) DEFAULT '',
  `Trz_13KontoPrimac` varchar(10) DEFAULT '',
  `Trz_14ProgramPrimac` varchar(100) DEFAULT '',
  `Trz_15PovikBr` varchar(100) DEFAULT '',
  `Trz_15PovikBr_Kir` varchar(100) DEFAULT '',
  `Trz_16VidObrazec` varchar(100) DEFAULT '',
  `Trz_17Nacin` varchar(100) DEFAULT '',
  `Trz_18Edb` varchar(50) DEFAULT '',
  `Trz_19DataDospeanost` date DEFAULT NULL,
  `Trz_2SlogRedenBr` int(11) DEFAULT '0',
  `Trz_3EdinSmetkatrz` varchar(50) DEFAULT '',
  `Trz_4KorSmetka` varchar(50) DEFAULT '',
  `Trz_5Konto` varchar(10) DEFAULT '',
  `Trz_6Programa` varchar(100) DEFAULT '',
  `Trz_7CelNaDoznaka` varchar(100) DEFAULT '',
  `Trz_7CelNaDoznaka_Kir` varchar(100) DEFAULT '',
  `Trz_8Sifra` varchar(50) DEFAULT '',
  `Trz_9Iznos` double DEFAULT '0',
  `Trz_Baranje` int(11) DEFAULT '0',
  `Trz_DataValuta` date DEFAULT NULL,
  `Trz_Datum` date DEFAULT NULL,
  `Trz_Firma_Kir` varchar(100) DEFAULT '',
  `Trz_Firma_Lat` varchar(100) DEFAULT '',
  `Trz_FirmaID` int(11) DEFAULT '0',
  `Trz_InterenTip` varchar(50) DEFAULT '',
  `Trz_Mesto_Kir` varchar(255) DEFAULT '',
  `Trz_Mesto_Lat` varchar(255) DEFAULT '',
  `Trz_SmetkaID` varchar(50) DEFAULT '',
  `Trz_VidObraz` varchar(100) DEFAULT '',
  PRIMARY KEY (`Trz_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `plt_g_vred_koef` (
  `vred_koef_ID` int(11) NOT NULL AUTO_INCREMENT,
  `vred_koef_Opis` varchar(255) DEFAULT '',
  `vred_koef_Vred` double DEFAULT '0',
  PRIMARY KEY (`vred_koef_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `plt_meseci` (
  `Mes_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Mes_Dan_Osloboduvanje` varchar(100) DEFAULT '',
  `Mes_DopZO` double DEFAULT '0',
  `Mes_Godina` int(11) DEFAULT '0',
  `Mes_Mesec` int(11) DEFAULT '0',
  `Mes_Min_Osn` double DEFAULT '0',
  `Mes_PD1_iznos` double DEFAULT '0',
  `Mes_PD1_posto` double DEFAULT '0',
  `Mes_PD2_iznos` double DEFAULT '0',
  `Mes_PD2_posto` double DEFAULT '0',
  `Mes_PD3_iznos` double DEFAULT '0',
  `Mes_PD3_posto` double DEFAULT '0',
  `Mes_PD4_iznos` double DEFAULT '0',
  `Mes_PD4_posto` double DEFAULT '0',
  `Mes_PDD_Posto` double DEFAULT '0',
  `Mes_PIO` double DEFAULT '0',
  `Mes_PridVrabot` double DEFAULT '0',
  `Mes_Pros_Plata` double DEFAULT '0',
  `Mes_Rab_Casovi` double DEFAULT '0',
  `Mes_VredKoef` double DEFAULT '0',
  `Mes_ZO` double DEFAULT '0',
  PRIMARY KEY (`Mes_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `plt_opstina` (
  `Opstina_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Opstina_Ime` varchar(255) DEFAULT '',
  PRIMARY KEY (`Opstina_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `plt_oznaka_zo` (
  `Oznaka_ZO` varchar(10) NOT NULL DEFAULT '',
  `Oznaka_Zo_Ime` varchar(255) DEFAULT '',
  PRIMARY KEY (`Oznaka_ZO`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `plt_pddgi` (
  `pddgi_ID` int(11) NOT NULL AUTO_INCREMENT,
  `pddgi_DatumMes` date DEFAULT NULL,
  `pddgi_email` varchar(50) DEFAULT '',
  `pddgi_Fax` varchar(50) DEFAULT '',
  `pddgi_FirmaEDB` varchar(50) DEFAULT '',
  `pddgi_FirmaID` int(11) DEFAULT '0',
  `pddgi_FirmaNaziv` varchar(255) DEFAULT '',
  `pddgi_Godina` int(11) DEFAULT '0',
  `pddgi_NaselenoMes` varchar(100) DEFAULT '',
  `pddgi_opstina` varchar(100) DEFAULT '',
  `pddgi_PunBruto` double DEFAULT '0',
  `pddgi_PunDanOsl` varchar(100) DEFAULT '',
  `pddgi_punEMBG` varchar(50) DEFAULT '',
  `pddgi_PunGodina` int(11) DEFAULT '0',
  `pddgi_PunIme` varchar(255) DEFAULT '',
  `pddgi_PunMesec` int(11) DEFAULT '0',
  `pddgi_PunNetoIsp` double DEFAULT '0',
  `pddgi_PunOdbitoci` double DEFAULT '0',
  `pddgi_PunPersDan` varchar(100) DEFAULT '',
  `pddgi_PunPrezime` varchar(255) DEFAULT '',
  `pddgi_punSifra` varchar(50) DEFAULT '',
  `pddgi_tel` varchar(50) DEFAULT '',
  `pddgi_Ulica` varchar(100) DEFAULT '',
  `pddgi_Ulicabr` varchar(100) DEFAULT '',
  PRIMARY KEY (`pddgi_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `plt_pddgisifri` (
  `pddgi_sifra_Id` varchar(50) NOT NULL DEFAULT '',
  `pddgi_sifra_Emri` varchar(255) DEFAULT '',
  PRIMARY KEY (`pddgi_sifra_Id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `plt_povikuvanje` (
  `plt_Povik_ID` int(11) NOT NULL AUTO_INCREMENT,
  `plt_Povik_Ime` varchar(255) DEFAULT '',
  PRIMARY KEY (`plt_Povik_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `plt_presmetki` (
  `Pres_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Pres_1_1` double DEFAULT '0',
  `Pres_1_2` double DEFAULT '0',
  `Pres_3_0` double DEFAULT '0',
  `Pres_3_1` varchar(100) DEFAULT NULL,
  `Pres_3_10` double DEFAULT '0',
  `Pres_3_12` double DEFAULT '0',
  `pres_3_13` double DEFAULT '0',
  `Pres_3_14` double DEFAULT '0',
  `Pres_3_15` double DEFAULT '0',
  `Pres_3_16` double DEFAULT '0',
  `pres_3_17` varchar(100) DEFAULT NULL,
  `pres_3_17_b` varchar(100) DEFAULT NULL,
  `Pres_3_2` varchar(100) DEFAULT NULL,
  `pres_3_23` varchar(100) DEFAULT NULL,
  `pres_3_24` double DEFAULT '0',
  `pres_3_25` double DEFAULT '0',
  `pres_3_27` varchar(100) DEFAULT NULL,
  `pres_3_28` varchar(100) DEFAULT NULL,
  `pres_3_29` varchar(100) DEFAULT NULL,
  `Pres_3_3` varchar(100) DEFAULT NULL,
  `pres_3_30` double DEFAULT '0',
  `pres_3_31` double DEFAULT '0',
  `pres_3_32` double DEFAULT '0',
  `pres_3_40` double DEFAULT '0',
  `pres_3_41` double DEFAULT '0',
  `pres_3_42` double DEFAULT '0',
  `pres_3_43` double DEFAULT '0',
  `pres_3_44` double DEFAULT '0',
  `pres_3_45` double DEFAULT '0',
  `pres_3_46` double DEFAULT '0',
  `Pres_3_5` double DEFAULT '0',
  `Pres_3_6` double DEFAULT '0',
  `Pres_3_6_b` double DEFAULT '0',
  `Pres_3_6_c` double DEFAULT '0',
  `Pres_3_7` double DEFAULT '0',
  `Pres_3_8` double DEFAULT '0',
  `Pres_3_9` double DEFAULT '0',
  `Pres_DanOslob` varchar(100) DEFAULT '',
  `Pres_F1_PrekuVrCasovi` double DEFAULT '0',
  `Pres_F1_PrekuVrIznos` double DEFAULT '0',
  `Pres_F1_VidPromena` varchar(100) DEFAULT '',
  `Pres_F1_VidPromenaData` varchar(100) DEFAULT '',
  `Pres_LiBolDataDo` date DEFAULT NULL,
  `Pres_LiBolDataOd` date DEFAULT NULL,
  `Pres_LiBolProcent` double DEFAULT '0',
  `Pres_LiBrutoBezPrid` int(11) DEFAULT '0',
  `Pres_LiKoef` double DEFAULT '0',
  `Pres_LiKoefKlasen` double DEFAULT '0',
  `Pres_LiKoefKomP` double DEFAULT '0',
  `Pres_LiKoefPres` double DEFAULT '0',
  `Pres_LiKoefUslovi` double DEFAULT '0',
  `Pres_LiLicnoOslob` double DEFAULT '0',
  `Pres_LiMesFondCas` double DEFAULT '0',
  `Pres_LiNocCas` double DEFAULT '0',
  `Pres_LiNocIznos` double DEFAULT '0',
  `Pres_LiNocRabProc` double DEFAULT '0',
  `Pres_LiOdbDrug` double DEFAULT '0',
  `Pres_LiOdbOsig` double DEFAULT '0',
  `Pres_LiOdbSind` double DEFAULT '0',
  `Pres_LiOdbSponz` double DEFAULT '0',
  `Pres_LiOdbSudZab` double DEFAULT '0',
  `Pres_LiOdbVkupno` double DEFAULT '0',
  `Pres_LiOsnovBrutoPlata` double DEFAULT '0',
  `Pres_LiOsnzaPresonal` double DEFAULT '0',
  `Pres_LiOstvCasovi` double DEFAULT '0',
  `Pres_LiProcMinTrud` double DEFAULT '0',
  `Pres_LiProcPlac` double DEFAULT '0',
  `Pres_LiStazGod` double DEFAULT '0',
  `Pres_LiStazMes` double DEFAULT '0',
  `Pres_LiVkupPrid` int(11) DEFAULT '0',
  `Pres_LiVkupPridPDD` double DEFAULT '0',
  `Pres_LiVredBod` varchar(50) DEFAULT '',
  `Pres_LiVredKlasen` double DEFAULT '0',
  `Pres_LiVredKomP` double DEFAULT '0',
  `Pres_LiVredMinTrud` double DEFAULT '0',
  `Pres_LiVredUslovi` double DEFAULT '0',
  PRIMARY KEY (`Pres_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `plt_vid_obvrznik` (
  `Vid_Obvrz_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Vid_Obvrznik_Ime` varchar(255) DEFAULT '',
  PRIMARY KEY (`Vid_Obvrz_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `plt_vid_organ_subjekt` (
  `Nad_Organ_ID_S` varchar(3) NOT NULL DEFAULT '',
  `Nad_Organ_Ime_S` varchar(250) DEFAULT '',
  PRIMARY KEY (`Nad_Organ_ID_S`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `plt_vraboteni` (
  `Vrb_ID` int(11) NOT NULL AUTO_INCREMENT,
  `Vrb_Adresa` varchar(255) DEFAULT '',
  `Vrb_Data_Prestanok` date DEFAULT NULL,
  `Vrb_Data_Vrab` date DEFAULT NULL,
  `Vrb_Deponent` varchar(50) DEFAULT '',
  `Vrb_email` varchar(50) DEFAULT '',
  `Vrb_EMBG` varchar(50) DEFAULT '',
  `Vrb_Emri` varchar(255) DEFAULT '',
  `Vrb_F_Bol_DO` date DEFAULT NULL,
  `Vrb_F_Bol_OD` date DEFAULT NULL,
  `Vrb_F_Bol_Procent` double DEFAULT '0',
  `Vrb_F_Bol_Tip` varchar(50) DEFAULT '',
  `Vrb_F_Bruto_Plata` double DEFAULT '0',
  `Vrb_F_Drugo` double DEFAULT '0',
  `Vrb_F_Hranarina` double DEFAULT '0',
  `Vrb_F_Neto_Plata` double DEFAULT '0',
  `Vrb_F_Odbitoci` double DEFAULT '0',
  `Vrb_F_OdBruto` double DEFAULT '0',
  `Vrb_F_Osl_PDD` varchar(100) DEFAULT '',
  `Vrb_F_Osl_PDD_Oznaka` varchar(100) DEFAULT '',
  `Vrb_F_OznZO` varchar(10) DEFAULT '',
  `Vrb_F_PatniTros` double DEFAULT '0',
  `Vrb_F_Vrs_Dejnost` varchar(100) DEFAULT '',
  `Vrb_Firma` int(11) DEFAULT '0',
  `Vrb_Funkcija` varchar(100) DEFAULT '',
  `Vrb_G_Casa` varchar(100) DEFAULT '',
  `Vrb_G_Klas_Rak` varchar(100) DEFAULT '',
  `Vrb_G_Koeficient` int(11) DEFAULT '0',
  `Vrb_G_Komb_Par` varchar(100) DEFAULT '',
  `Vrb_G_NocRabCas` varchar(100) DEFAULT '',
  `Vrb_G_NocRabProc` double DEFAULT '0',
  `Vrb_G_ObrF1` varchar(100) DEFAULT '',
  `Vrb_G_ObrF1Datum` date DEFAULT NULL,
  `Vrb_G_Odb_Drugo` double DEFAULT '0',
  `Vrb_G_Odb_Osiguruvanje` varchar(100) DEFAULT '',
  `Vrb_G_Odb_Sind` varchar(100) DEFAULT '',
  `Vrb_G_Odb_Sponz` varchar(100) DEFAULT '',
  `Vrb_G_Odb_SudZabrana` varchar(100) DEFAULT '',
  `Vrb_G_Usl_Rabota` varchar(100) DEFAULT '',
  `Vrb_konto` varchar(10) DEFAULT '',
  `Vrb_Mbiemri` varchar(255) DEFAULT '',
  `Vrb_Mesto` varchar(255) DEFAULT '',
  `Vrb_Nacional` varchar(100) DEFAULT '',
  `Vrb_Opstina` varchar(100) DEFAULT '',
  `Vrb_OrgEd` varchar(50) DEFAULT '',
  `Vrb_Pol` varchar(100) DEFAULT '',
  `Vrb_Proc_Plac` double DEFAULT '0',
  `Vrb_RabotnaZadaca` varchar(100) DEFAULT '',
  `Vrb_Skola` varchar(100) DEFAULT '',
  `Vrb_Smetka` varchar(50) DEFAULT '',
  `Vrb_Staz_God` varchar(100) DEFAULT '',
  `Vrb_Staz_Mes` varchar(100) DEFAULT '',
  `Vrb_Tel` varchar(50) DEFAULT '',
  `Vrb_Vid_Rab_Odnos` varchar(100) DEFAULT '',
  `Vrb_Vid_Rab_Odnos_Datum` date DEFAULT NULL,
  `Vrb_Vid_Staz` varchar(100) DEFAULT '',
  `Vrb_VredKoef` double DEFAULT '0',
  PRIMARY KEY (`Vrb_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

CREATE TABLE `prg_memo` (
  `memo_ID` int(11) NOT NULL AUTO_INCREMENT,
  `memo_memo` varchar(500) DEFAULT '',
  PRIMARY KEY (`memo_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;


-- The payroll reference lists (no form fills them). plt_pddgisifri holds the PDD-GI income codes that the
-- return's XML export writes (Plt_PDDGI_StavkiKomplet), plt_epdd_id_2019 the e-PDD income types that the
-- code's own plt_epdd_sub_2019 rows belong to; their names are not in the code and stay empty. The official
-- codes of municipalities, health-insurance marks and taxpayer types are not known here: each list holds one
-- row, code 1 without a name, the fewest that let the payroll company and employee forms save (README).
INSERT INTO plt_opstina (Opstina_ID, Opstina_Ime) VALUES (1, '');
INSERT INTO plt_oznaka_zo (Oznaka_ZO, Oznaka_Zo_Ime) VALUES ('1', '');
INSERT INTO plt_vid_obvrznik (Vid_Obvrz_ID, Vid_Obvrznik_Ime) VALUES (1, '');
INSERT INTO plt_pddgisifri (pddgi_sifra_Id) VALUES ('01'), ('1a'), ('1b'), ('1v'), ('1g'), ('02'), ('03'), ('04'), ('05'), ('06'), ('07'), ('08'), ('09'), ('10'), ('11'), ('12'), ('13'), ('14');
INSERT INTO plt_epdd_id_2019 (EPDD_ID) VALUES ('T1'), ('T3'), ('T4'), ('T5'), ('T6'), ('T7'), ('T9'), ('T10'), ('T11');
