-- The vendor's register that Variables.DB_Conn_srv_zalsatec_net_zalsatec names (debt check,
-- licence register). That server can't be had: the connection string (app.config,
-- Jalvelix.My.MySettings.DB_Conn_srv_zalsatec_net_zalsatec) points at a database on this machine's
-- server, which start-mariadb.sh fills with company.sql (mat_promet, klient, ...) and this table.
-- It ships empty: nothing is made to pass a licence or debt check.

CREATE TABLE `mat_evd_zalsatec` (
  `EvdID` int(11) NOT NULL AUTO_INCREMENT,
  `Evd_KlientGUI` varchar(100) DEFAULT '',
  `Evd_Klientlimit` double DEFAULT '0',
  `Evd_KlinetID` int(11) DEFAULT '0',
  PRIMARY KEY (`EvdID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

