' Replaces a company's budget analytic accounts in the konplan_anal table with a fixed list
' written into the code, and is meant to be run as a single step. The one method builds one SQL
' script as text. The script has a DELETE that clears every account code beginning with 4 or 7,
' followed by one INSERT per account, each setting the code, the name and an Anal_Delete value of
' '000'. It sends the script over a MySQL connection inside one transaction. The transaction is
' committed if every statement succeeds and rolled back if any fails. Errors are shown in a
' message box rather than passed to the caller.
Imports MySql.Data.MySqlClient

Partial Public Class Firma
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Replaces all analytic accounts whose code starts with 4 or 7 with the fixed budget list below.
  ''' It takes no arguments and returns nothing, and it leaves accounts with other first digits
  ''' untouched.
  ''' </summary>
  Public Sub _Mbush_Konto_ANALITIKA_Budget()
    ' Holds the complete SQL script built below; the declared name is used as it stands.
    Dim _ComamndInsert As String

    ' The whole job is one SQL script in a single string: one DELETE, then one INSERT per account,
    ' each ended by a semicolon. It goes to the server in a single ExecuteNonQuery call, so the
    ' statements run in the order written.
    _ComamndInsert = " DELETE from konplan_anal " &
         "where konplan_anal.Anal_konto like '" & "4" & "%' OR " &
         "konplan_anal.Anal_konto like '" & "7" & "%'; " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('401120', 'Основни плати - државни службеници', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('401130', 'Основни плати - други вработени', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('401140', 'Основни плати - работници во дкп', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('401150', 'Основни плати - наставници во странство', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('401160', 'Работа на определено време', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('401210', 'Плата за прекувремена работа', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('401220', 'Плата за време на празници', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('401230', 'Плата за работа во ноќна смена', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('401240', 'Плата за дежурства', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('401250', 'Функционален додаток', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('401290', 'Други додатоци на плата', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('401310', 'Персонален данок на доход од плата', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('401320', 'Персонален данок на доход од надоместоци', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('402110', 'Основни придонеси за пио', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('402120', 'Придонес за бенифициран стаж', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('402190', 'Други придонеси за пио', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('402210', 'Основни придонеси за здравство', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('402220', 'Основен придонес за професионално заболување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('402290', 'Други придонеси за фондот за здравство', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('402310', 'Основни продонеси до агенцијата за вработување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('402390', 'Други придонеси до агенцијата за вработување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('403110', 'Останати придонеси', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('404110', 'Надомест за годишен одмор', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('404120', 'Надомест за теренска работа', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('404130', 'Надомест за одвоен живот', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('404140', 'Надомест за дежурства', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('404150', 'Други надоместоци', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('411110', 'Финансирање на нови програми и потпрограми', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('412110', 'Постојана резерва (непредвидливи расходи)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('413110', 'Тековни резерви (разновидни расходи)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('414110', 'Капитални резерви', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('420110', 'Патување во земјата - хранарина (дневница)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('420120', 'Патување во земјата - патни расходи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('420130', 'Патување во земјата - сместување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('420140', 'Патување во земјата - споредни расходи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('420210', 'Патување во странство - хранарина (дневница)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('420220', 'Патување во странство - патни расходи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('420230', 'Патување во странство - сместување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('420240', 'Патување во странство - споредни расходи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('421110', 'Електрична енергија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('421120', 'Водовод и канализација', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('421130', 'Ѓубретарина', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('421140', 'Градска рента', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('421150', 'Медицински отпад', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('421190', 'Други комунални такси и услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('421210', 'Централно греење', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('421220', 'Дрва', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('421230', 'Јаглен', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('421240', 'Течни горива', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('421290', 'Други материјали за греење', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('421310', 'Пошта', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('421320', 'Телефон и телефакс', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('421390', 'Други трошоци за комуникација', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('421410', 'Горива и масла (моторни возила)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('421420', 'Регистрација на моторни возила', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('421430', 'Транспорт на стоки', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('421440', 'Транспорт на луѓе', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('423110', 'Канцелариски материјали', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('423120', 'Списанија, весници и други изданија за користење од страна на вработените', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('423190', 'Други административни материјали', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('423210', 'Материјали за аоп', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('423310', 'Униформи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('423320', 'Обувки', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('423330', 'Постелнина', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('423410', 'Прехранбени продукти и пијалаци', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('423510', 'Лекови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('423520', 'Вакцини', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('423530', 'Стоматолошки материјали', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('423540', 'Ортопедски средства и инплантанти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('423550', 'Санитетски материјали', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('423590', 'Други медицински материјали', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('423610', 'Наставно-образовни помагала', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('423620', 'Училишни материјали', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('423710', 'Средства за одржување на хигиена', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('423720', 'Материјали за разни поправки', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('423810', 'Ситен инвентар', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('423820', 'Амбалажа', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('423830', 'Резервни делови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('423910', 'Други материјали за специјална намена', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('423990', 'Други материјали', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('424110', 'Поправки и сервисирање на лесни возила (вклучувајќи резервни делови, гуми)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('424120', 'Поправки и сервисирање на товарни возила', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('424130', 'Поправки и сервисирање на авиони и хеликоптери', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('424140', 'Поправки и сервисирање на пловни објекти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('424190', 'Поправки на други возила', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('424210', 'Одржување на згради', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('424220', 'Услуги за обезбедување на објекти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('424230', 'Дезинфекција, дезинсекција и дератизација', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('424310', 'Одржување на мостови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('424320', 'Одржување на автопати, улици и патишта', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('424330', 'Одржување на аеродроми', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('424390', 'Одржување на други градби', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('424410', 'Поправки и одржување на мебел', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('424420', 'Поправки и одржување на софтверска и хардверска опрема', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('424430', 'Поправки и одржување на машини', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('424440', 'Поправки и одржување на друга опрема', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('424510', 'Одржување на зелени површини околу згради', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('424590', 'Одржување на други зелени површини', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425110', 'Изнајмување на канцелариски простор', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425120', 'Изнајмување на магацински простор', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425130', 'Изнајмување на друг тип на простор', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425140', 'Изнајмување на канцелариска опрема', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425150', 'Изнајмување на моторни возила', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425190', 'Изнајмување на друга опрема и опрема за специјални намени', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425210', 'Провизија за платен промет', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425220', 'Банкарска провизија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425230', 'Осигурување на вработени (несреќи, живот)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425240', 'Осигурување за повреда и инвалидитет', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425250', 'Осигурување на недвижности и права', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425260', 'Осигурување на моторни возила', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425270', 'Осигурување на воздухоплови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425290', 'Други финансиски услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425310', 'Правни услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425320', 'Судски вештачења', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425330', 'Судски преведувачи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425340', 'Судска експертиза', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425350', 'Судски курирски услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425360', 'Плаќање на судски такси', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425410', 'Плаќања за здравствени организации од министерството за здравство', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425420', 'Примарна здравствена заштита', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425430', 'Специјалистичко - консултативна здравствена заштита', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425440', 'Болнички услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425450', 'Здравствени услуги во странство', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425460', 'Ортопедски услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425490', 'Други здравстевени услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425510', 'Ветеринарни услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425520', 'Заштита од штетници во земјоделството', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425530', 'Уништување на штетни животни', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425540', 'Земјоделски производни услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425610', 'Услуги за заштита на водите, реките и езерата', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425620', 'Метеоролошки и хидрометеоролошки набљудувања', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425630', 'Испитување на кавалитетот на водите и воздухот', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425640', 'Изработка на просторни и урбанистички планови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425710', 'Обука за техничка култура', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425720', 'Услуги за развој на наставниот план и програма', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425730', 'Инструктори на кратки курсеви', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425740', 'Дополнителни активности', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425750', 'Услуги за вонучилишни образовни активности', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425760', 'Превозни услуги во образованието', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425790', 'Други образовни услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425910', 'Преведувачи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425920', 'Услуги за копирање, печатење и издавање', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425930', 'Научно истражување (вклучувајќи статистичко истражување)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425940', 'Рушење на објекти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425950', 'Плаќања за користење на приватен имот во одбраната', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425960', 'Пренос на програмите на мртв преку сателит', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425970', 'Консултантски услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425980', 'Надзор над одржување на изградбата', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('425990', 'Други договорни услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('426110', 'Членарини во меѓународни организации', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('426120', 'Членарини во домашни организации', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('426210', 'Расходи за репрезентација', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('426310', 'Семинари и конференции', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('426410', 'Објавување на огласи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('426990', 'Други оперативни расходи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('427110', 'Привремени вработувања', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('431110', 'Трансфери до фондот за пиом утврдени со закон', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('431910', 'Други трансфери до фондот за пиом', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('432110', 'Трансфери за невработени лица евидентирани во агенцијата за вработување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('432910', 'Други трансфери до агенцијата за вработување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('433110', 'Придонес за здравствено осигурување за невработени лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('433210', 'Придонес за здравствено осигурување за пензионери', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('433910', 'Други трансфери до фондот за здравствено осигурување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('441110', 'Дотации од ддв', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('442110', 'Издавачка дејност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('442120', 'Библиотечна дејност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('442130', 'Филмска дејност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('442140', 'Сценско-уметничка дејност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('442150', 'Заштита на недвижно културно наследство', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('442160', 'Ликовно творештво и галериска дејност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('442170', 'Културно уметнички манифестации', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('442180', 'Музејска и кинотечна дејност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('442190', 'Други трансфери од областа на културата', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('442210', 'Тековно одржување во дејноста основно образование', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('442220', 'Тековно одржување во дејноста средно образование', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('442230', 'Поддршка на ученички домови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('442240', 'Превоз на ученици од основното образование', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('442310', 'Поддршка на градинки', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('442320', 'Поддршка на старски домови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('442410', 'Дотации за активности на територијалните противпожарни единици', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('442910', 'Други наменски дотации', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('443110', 'Блок дотации по одделни намени', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('444110', 'Дотации за делегирани одделни надлежности', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('451110', 'Каматни плаќања кон меѓународниот монетарен фонд', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('451210', 'Каматни плаќања кон светската банка', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('451310', 'Каматни плаќања кон европската унија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('451410', 'Каматни плаќања кон други мултилатерални кредитори', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('451510', 'Каматни плаќања кон парискиот клуб на кредитори', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('451610', 'Каматни плаќања кон лондонскиот клуб на кредитори', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('451910', 'Каматни плаќања кон други билатерални кредитори', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('452110', 'Камата на задоцнет поврат на ддв', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('452210', 'Камата на државни записи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('452310', 'Камата на домашни обврзници', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('452410', 'Камата на кредити', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('453110', 'Камата на краткорочни позајмувања од централниот буџет', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('461110', 'Субвенции за цени', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('461120', 'Субвенции за железнички сообраќај', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('461130', 'Субвенции за јавни комунални претпријатија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('461140', 'Субвенции за стечајни претпријатија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('461150', 'Субвенции за јавни гласила', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('461190', 'Субвенции за други институции', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('461210', 'Субвенции за јавни финансиски претпријатија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('462110', 'Субвенции за приватни нефинансиски претпријатија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('462210', 'Субвенции за приватни финансиски претпријатија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('463110', 'Трансфери до здруженија на граѓани и фондации', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('463120', 'Трансфери до спортски клубови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('463130', 'Трансфери до македонскиот олимписки комитет', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('463140', 'Трансфери до организации кои се грижат за постари лица и хендикепирани деца', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('463150', 'Трансфери до месни заедници', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('463160', 'Трансфери до хуманитарни организации', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('463170', 'Трансфери до политички партии', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('463190', 'Останати трансфери до невладини организации', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('464110', 'Стипендии за студенти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('464120', 'Стипендии за поддршка на млади таленти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('464130', 'Стипендии за последипломски студии', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('464210', 'Плаќања за сместување на ученици од средно образование', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('464220', 'Плаќања за сместување на ученици од основно образование', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('464230', 'Плаќања за студентски домови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('464310', 'Плаќање за исхрана за деца со посебни потреби', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('464410', 'Државни награди', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('464420', 'Државни одликувања', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('464910', 'Плаќање по судски решенија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('464920', 'Надоместоци на граѓаните во извршување на правата и должностите во одбраната', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('464930', 'Плаќање кон неоправдано осудени лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('464940', 'Трансфери при пензионирање', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('464990', 'Други трансфери', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('465110', 'Главен долг по извршни исправи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('465120', 'Камата по извршни исправи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('465130', 'Трошоци по извршни исправи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('465210', 'Исплата по пресуди од судот за човекови права-стразбур', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('465310', 'Главен долг по судски порамнувања', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('465320', 'Камата по судски порамнувања', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('465330', 'Трошоци по судски порамнувања', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471110', 'Социјална парична помош', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471120', 'Постојана парична помош', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471130', 'Паричен надоместок за помош и нега', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471140', 'Здравствена заштита на корисници на социјална помош', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471150', 'Надоместок за скратено работно време', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471160', 'Еднократна парична помош и помош во натура', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471210', 'Детски додаток', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471220', 'Посебен детски додаток', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471230', 'Помош за новороденчиња', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471240', 'Помош за деца без родители и родителска грижа', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471250', 'Плаќања за образование, згрижување, одмор и рекреација', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471260', 'Родителски додаток за дете', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471270', 'Право на домување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471280', 'Надоместок за сместување и згрижување во згрижувачко семејство', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471290', 'Сместување во установи на деца без родители и родителска грижа', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471410', 'Помош за лица со пречки во физичкиот и психичкиот развој', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471420', 'Дневно и привремено згрижување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471510', 'Социјална помош за стари лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471610', 'Помош за азиланти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471620', 'Помош за бегалци од други земји', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471630', 'Помош за внатрешно раселени лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471710', 'Надоместок за семејства чиј хранител е на отслужување во арм', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471720', 'Помош за воени инвалиди и лица кои биле политички затвореници', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471730', 'Помош на цивилни инвалиди од војна', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471810', 'Помош за здравствена заштита на растенијата', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471820', 'Помош за здравствена заштита на животните', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471910', 'Исплати за осудени лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471920', 'Исхрана за бездомници и други социјални лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471930', 'Погребни трошоци за лица корисници на социјална помош', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('471990', 'Друга социјална помош', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('472110', 'Плаќања до пензионери од фондот за пиом', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('472210', 'Плаќања до инвалидите од фондот за пиом', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('472310', 'Плаќање по основа на задолжително капитално финансирано пензиско осигурување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('472410', 'Придонеси за здравствено осигурување на пензионери', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('472910', 'Исплати за солидарен фонд за починати корисници на пензии', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('472920', 'Други исплати од фондот за пиом', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('473110', 'Бенефиции за невработени лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('473210', 'Надоместоци за преквалификации', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('473310', 'Надоместоци за вработување на хендикепирани лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('473410', 'Придонеси за здравствено осигурување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('473510', 'Придонеси за пензиско осигурување на невработени лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('473910', 'Други плаќања од агенцијата за вработување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('474110', 'Надоместок за боледување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('474210', 'Надоместок за патни расходи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('474310', 'Надоместок за породилно отсуство', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('474910', 'Други надоместоци за здравствено осигурување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('480110', 'Купување на канцелариска опрема', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('480120', 'Купување на медицинска опрема', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('480130', 'Купување на лабораториска и научно-истражувачка опрема', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('480140', 'Купување на информатичка и видео опрема', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('480150', 'Купување на кујнска опрема', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('480160', 'Купување на опрема за греење и климатизација', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('480170', 'Геодетска опрема', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('480180', 'Купување на опрема за воздухоплови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('480190', 'Купување на друга опрема', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('480210', 'Купување на земјоделски машини', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('480220', 'Купување на машини за изградба', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('480290', 'Купување на други машини', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('480310', 'Плаќање на ддв за опрема купена од донации', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('481110', 'Подготвување проекти вклучувајќи дизајн на станбени објекти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('481120', 'Набавка или нова изградба на станбени објекти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('481130', 'Реконструкција на станбени објекти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('481210', 'Подготвување проекти на деловни објекти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('481220', 'Набавка или нова изградба на деловни објекти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('481230', 'Реконструкција на деловни објекти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482110', 'Подготвување проекти вклучувајќи дизајн на улици, патишта и автопати', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482120', 'Изградба на улици, патишта и автопати', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482130', 'Реконструкција на улици, патишта и автопати', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482210', 'Подготвување проекти вклучувајќи дизајн на мостови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482220', 'Изградба на мостови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482230', 'Реконструкција на мостови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482310', 'Подготвување проекти, вклучувајќи дизајн на пречистителни станици и колектори', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482320', 'Изградба на пречистителни станици и колектори', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482330', 'Реконструкција на пречистителни станици и колектори', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482410', 'Подготвување проекти вклучувајќи дизајн на депонии за отпад', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482420', 'Изградба на депонии за отпад', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482430', 'Реконструкција на депонии за отпад', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482510', 'Подготвување проекти вклучвајќи дизајн на средства за телекомуникација', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482520', 'Купување на средства за телекомуникација', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482530', 'Реконструкција на средства за телекомуникација', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482610', 'Подготвување проекти вклучувајќи дизајн на споменици', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482620', 'Изградба на споменици', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482630', 'Реконструкција на споменици', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482710', 'Подготвување проекти вклучувајќи дизајн на капацитети за водоснабдување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482720', 'Изградба на капацитети за водоснабдување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482730', 'Реконструкција на капацитети за водоснабдување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482810', 'Подготвување проекти вклучувајќи дизајн на капацитети во енергетиката', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482820', 'Изградба на капацитети во енергетиката', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482830', 'Реконструкција на капацитети во енергетиката', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482840', 'Трошоци за подготвување проекти за минерални суровини', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482910', 'Подготвување проекти вклучувајќи дизајн на други објекти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482920', 'Изградба на други објекти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482930', 'Реконструкција на други објекти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('482940', 'Надзор над изградбата', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('483110', 'Купување на канцелариски мебел', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('483120', 'Купување на училишен мебел', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('483190', 'Купување на друг мебел', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('484110', 'Купување на прехранбени производи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('484120', 'Купување на индустриски производи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('484130', 'Купување на лекови и санитетски материјали', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('484190', 'Други стратешки резерви', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485110', 'Пошумување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485120', 'Купување животни', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485210', 'Книжевни и уметнички оригинали', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485220', 'Патенти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485230', 'Компјутерстки софтвер', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485310', 'Музејски експонати', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485320', 'Уметнички дела', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485410', 'Земјиште', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485420', 'Надомест за одземен имот', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485430', 'Подземни богатства', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485440', 'Основни геолошки истражувања', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485490', 'Други природни богатства', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485510', 'Депозити', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485520', 'Хартии од вредност што не се акции', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485530', 'Кредити за општините', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485540', 'Студентски кредити во образованието', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485550', 'Кредити за јавни претпријатија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485560', 'Кредити за приватни претпријатија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485570', 'Плаќање по гаранции', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485580', 'Акции и друг капитал', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485610', 'Депозити', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485620', 'Должнички хартии од вредност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485630', 'Кредити', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485640', 'Акции и друг капитал', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485650', 'Капитал во меѓународни финансиски институции', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('485710', 'Книги за библиотеки и учебници', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('486110', 'Купување на моторни возила', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('486120', 'Купување на камиони', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('486130', 'Купување на пловни објекти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('486140', 'Купување на воздухоплови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('486190', 'Купување на други моторни возила', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('487110', 'Капитални трансфери до фондот за пиом', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('487210', 'Капитални трансфери до агенцијата за вработување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('487310', 'Капитални трансфери до фондот за здравствено осигурување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('487410', 'Капитални трансфери до агенција за државни патишта', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('488110', 'Капитални дотации за подрачја со специфични развојни потреби и развој на села', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('488190', 'Други капитални дотации', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('489110', 'Капитални субвенции за јавни здравствени установи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('489190', 'Капитални субвенции за други јавни нефинансиски претпријатија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('489210', 'Капитални субвенции за јавни финансиски претпријатија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('489310', 'Капитални субвенции за приватни нефинансиски претпријатија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('489410', 'Капитални субвенции за приватни финансиски претпријатија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('489510', 'Капитални трансфери за невладини организации', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('489610', 'Капитални трансфери за развој на плански региони', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('491110', 'Отплата на главнина по долгорочни заеми од ммф', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('491120', 'Отплата на главнина по долгорочни заеми од светската банка', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('491130', 'Отплата на главнина по долгорочни заеми од европската унија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('491140', 'Отплата на главнината од заемите на други мултилатерални кредитори', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('491150', 'Отплата на главнината од заемите на лондонскиот клуб на кредитори', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('491160', 'Отплата на главнината од заемите на парискиот клуб на кредитори', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('491190', 'Отплата на главнината од заемите на други билатерални кредитори', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('492110', 'Отплата на главнина на среднорочни обврзници', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('492120', 'Отплата на главнина на долгорочни обврзници', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('492210', 'Отплата на главнина на државни записи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('492310', 'Отплата на главнина на краткорочни позајмувања од банки', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('492320', 'Отплата на главнина на долгорочни позајмувања од банки', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('493110', 'Отплата на главнината на краткорочни позајмувања од централниот буџет', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('493210', 'Отплата на главнината на долгорочни позајмувања од централниот буџет', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711111', 'Данок на плати на вработени лица кај корисниците и единките корисници на средства од буџетот на рм, единиците на локалната самоуправа и градот скопје и фондовите основани со закон', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711112', 'Данок на плати на вработени лица во трговски друштва, јавни претпријатија, кај трговци и кај други правни и физички лица што вршат дејност кои не се корисници и единки корисници на буџетот', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711113', 'Данок на пензии', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711114', 'Данок на плати остварени во странство', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711115', 'Данок на примања остварени по основа на договор за дело', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711116', 'Данок на доход на земјоделска дејност утврден според катастарски приход', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711117', 'Данок на лични примања на носители на јавни функции, на членови на органи на управување и на органи на надзор, на трговски друштва, на членови на ману, судии поротници, вешти лица и слично', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711118', 'Данок на доход на приходи од самостојна дејност, освен од занаетчиска дејност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711119', 'Данок на доход на приходи од имот и имотни права по одбивка', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711120', 'Данок на доход на приходи од имот и имотни права по решение на органот за јавни приходи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711121', 'Данок на доход на приходи од авторски права и права од индустриска сопственост', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711122', 'Данок на доход на приходи од дивиденди и други приходи остварени со учество во добивката', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711123', 'Данок на доход на приходи од капитал - од камата', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711124', 'Данок на доход на приходи од капитални добивки - од продажба на недвижности', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711125', 'Данок на доход на приходи од капитални добивки - од продажба на хартии од вредност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711126', 'Данок на доход на приходи од добивки - од игри на среќа и други наградни игри', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711127', 'Данок на доход утврден со годишно решение на органот за јавни приходи, освен од даночни обврзници кои се занимаваат со занаетчиска дејност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711128', 'Данок на доход на други видови приходи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711129', 'Камата за ненавремено плаќање на персонален данок од доход', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711130', 'Данок на други лични примања на вработени лица кај корисниците и единките корисници на средства од буџетот на рм, единиците на локалната самоуправа и градот скопје и фондовите основани со закон', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711131', 'Данок на други лични примања на вработени лица во трговски друштва, јавни претпријатија, кај трговци и кај други правни и физички лица што вршат дејност, кои не се корисници и единки корисници на буџетот', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711132', 'Данок на други лични примања остварени во странство', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711133', 'Данок на доход од физички лица кои се занимаваат со занаетчиска дејност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711134', 'Данок на доход на земјоделска дејност утврден според вистински доход', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711135', 'Данок на доход на приходи од самостојна дејност според паушално утврден нето приход', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711136', 'Данок на доход на приходи од капитални добивки - од учество во капиталот', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711137', 'Данок на доход утврден со годишно решение на органот за јавни приходи, од даночни обврзници кои се занимаваат со занаетчиска дејност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711138', 'Данок на доход од неоданочени или нецелосно оданочени приходи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711139', 'Данок на доход на приходи од занаетчиска дејност според паушално утврден нето приход', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711140', 'Камата за ненавремено плаќање на персонален данок на доход од занаетчиска дејност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711211', 'Месечни аконтации на данок на добивка за даночни обврзници - корисници и единки корисници на средства од буџетот на рм, единици на локалната самоуправа и фондови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711212', 'Месечни аконтации на данок на добивки за даночни обврзници - трговски друштва, јавни претпријатија и други правни лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711213', 'Данок на добивка по годишен даночен биланс за даночни обврзници - корисници и единки корисници на средства од буџетот на рм, единици на локалната самоуправа и фондови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711214', 'Данок на добивка утврден при престанување на условите за користење на даночни олеснувања и ослободувања за даночни обврзници-корисници и единки корисници на средства од буџетот на рм, единици на локалната самоуправа и фондови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711215', 'Камата за ненавремено плаќање на данокот на добивка', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711216', 'Данок на добивка по годишен даночен биланс за даночни обврзници - трговски друштва, јавни претпријатија и други правни лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711217', 'Данок на добивка утврден при престанување на условите за користење на даночни олеснувања и ослободувања за даночни обврзници - трговски друштва, јавни претпријатија и други правни лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711218', 'Задржан данок на приход од дивиденди, платен на странски правни лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711219', 'Задржан данок на приход од камата од резидент, платен на странски правни лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711220', 'Задржан данок на приход од камата од нерезидент кој има постојана деловна единица во рм, ако каматата е на трошок на постојаната деловна единица, платен на странски правни лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711221', 'Задржан данок на приход од авторски хонорар исплатен од резидент, платен на странски правни лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711222', 'Задржан данок на приход од авторски хонорар исплатен од нерезидент со постојана деловна единица во рм, ако авторскиот хонорар е на трошок на постојаната деловна единица, платен на странски правни лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711223', 'Задржан данок на приход од забавни или спортски активности кои се вршат во рм, платен на странски правни лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711224', 'Задржан данок на приход од вршењето на менаџмент, консалтинг, финансиски, технички, административни услуги на истражување и развој и други услуги, ако приходот е исплатен од резидент или ако приходот е на трошок на постојаната деловна единица во рм', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711225', 'Задржан данок на приход остварен од наем на подвижни и недвижни добра во рм, платен на странски правни лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711226', 'Задржан данок на приход во форма на награди кои се доделени на натпревари во рм, до колку приходот од секој натпревар ја надминува денарската противвредност од 500 евра, платен на странски правни лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711227', 'Задржан данок на приход од осигурителни премии за осигурување или реосигурување од ризици во рм, платен на странски правни лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711228', 'Задржан данок на приход од телекомуникациски услуги помеѓу рм и странска држава, платен на странски правни лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('711229', 'Годишен данок на вкупен приход', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712111', 'Придонес од добивка за пензиско и инвалидско осигурување за стаж на осигурување што се смета со зголемено траење', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712113', 'Придонес од плати за пензиско и инвалидско осигурување за работници кај правни лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712114', 'Придонес од плати на вработени кај физички лица кои вршат самостојна дејност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712116', 'Придонес за пензиско и инвалидско осигурување на физички лица што вршат самостојна дејност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712117', 'Придонес за продолжено пензиско и инвалидско осигурување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712121', 'Придонес за пензиско и инвалидско осигурување за вработени кај странски и меѓународни органи и организации и дипломатски и конзуларни претставништва', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712122', 'Придонес за пензиско и инвалидско осигурување за изминати години', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712124', 'Придонес за пензиско и инвалидско осигурување за индивидуални земјоделци', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712211', 'Дополнителен придонес за задолжително здравствено осигурување во случај на повреда на работа и професионално заболување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712213', 'Придонес за задолжително здравствено осигурување од бруто плати и надоместоци од плати на вработени кај правни лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712215', 'Придонес за задолжително здравствено осигурување на лица кои вршат самостојна дејност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712216', 'Придонес за задолжително здравствено осигурување од бруто плати на вработени кај лица кои вршат самостојна дејност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712221', 'Придонес за задолжително здравствено осигурување на лица кои се занимаваат со земјоделство, сточарство, живинарство, пчеларство или риболов', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712222', 'Придонес за задолжително здравствено осигурување на други осигуреници (осигуреници кај странски работодавци, или во служба на меѓународни мисии ...)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712223', 'Придонес за здравствено осигурување за изминати години', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712225', 'Други приходи на фондот за здравствено осигурување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712311', 'Придонес за вработување од плати на работниците од правни лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712315', 'Придонес за вработување од плати на работници вработени кај лица кои вршат самостојна дејност, односно кај физички лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712316', 'Придонес за вработување што го уплатуваат работниците на привремена работа во странство', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712317', 'Придонес за вработување за изминати години', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712411', 'Придонес за пензиско и инвалидско осигурување што го плаќа агенцијата за вработување на рм на невработени лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712412', 'Придонес за пензиско и инвалидско осигурување за боледување над 21 ден од фондот за здравствено осигурување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712413', 'Придонес за пензиско и инвалидско осигурување што го плаќа фпиом за корисниците на надоместоците по основа на инвалидност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712414', 'Придонес за пензиско и инвалидско осигурување што го плаќаат центарот за социјални работи и надоместок на плата за скратено работно време поради нега на хендикепирано дете', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712511', 'Придонес за задолжително здравствено осигурување на невработени лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712512', 'Придонес за задолжително здравствено осигурување на корисници на пензии и парични надоместоци според прописите на пензиското и инвалидското осигурување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712513', 'Средства за задолжително здравствено осигурување од основниот буџет', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('712514', 'Придонес за задолжително здравствено осигурување на корисници на права од социјална заштита', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('713111', 'Данок на имот', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('713112', 'Данок на имот по повисока стапка', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('713211', 'Данок на наследство и подарок', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('713311', 'Данок на промет на недвижности', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('713312', 'Данок на промет на недвижности по повисока стапка', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('713512', 'Камата за ненавремено плаќање на данокот на имот', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714115', 'Данок на додадена вредност при увоз на добра', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714116', 'Данок на додадена вредност при промет во земјата', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714118', 'Камата за ненавремено плаќање на данокот на додадена вредност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714119', 'Данок на додадена вредност по основа на донации', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714212', 'Акциза на моторен бензин (мб-86)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714213', 'Акциза на безоловен бензин бмб-95', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714214', 'Акциза на керозин како погонско гориво', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714215', 'Акциза на гасно масло како погонско гориво (д-1)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714216', 'Акциза на керозин како гориво за греење', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714217', 'Акциза на масло за ложење (мазут)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714218', 'Акциза на гасно масло како гориво за греење (ел)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714219', 'Акциза на минерални масла од тарифните ознаки 2710 00 39 00, 2710 00 87 00, 2710 00 88 00, 2710 00 89 00, 2710 00 92 00 и 2710 00 94 00', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714220', 'Акциза на течен нафтен гас како погонско гориво (тнг-пг)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714221', 'Акциза при увоз на минерални масла', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714222', 'Акциза на тутунски добра', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714223', 'Акциза при увоз на тутунски добра (преработки од тутун)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714224', 'Акциза на етил алкохол, меѓупроизводи, други пенливи и непенливи пијалаци', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714227', 'Акциза при увоз на етил алкохол, меѓупроизводи, други пенливи и непенливи пијалаци', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714230', 'Акциза на пиво', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714231', 'Акциза при увоз на пиво', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714232', 'Акциза на патнички автомобили', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714235', 'Акциза на луксузни производи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714249', 'Камата за ненавремено плаќање на акцизи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714250', 'Акциза на моторен бензин (мб-98)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714251', 'Акциза на авионски бензин (тарифна ознака 2710 11 31 00)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714252', 'Акциза на гасно масло како погонско гориво (д-2)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714253', 'Акциза на течен нафтен гас како гориво за греење (тнг-гг)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714254', 'Акциза на моторен бензин мб-96 (премиум)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714255', 'Акциза на безоловен моторен бензин бмб-90 (регулар)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714256', 'Акциза на безоловен моторен бензин бмб-95 (премиум)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714257', 'Акциза на гориво за дизел мотори д (дизел)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714258', 'Акциза на мазут м-1 и мазут м-2', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714259', 'Акциза на безоловен моторен бензин бмб - 91 (регулар)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714260', 'Акциза на безоловен моторен бензин бмб - 98 (супер)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714261', 'Акциза на гориво за дизел мотори д - е иии (дизел - е иии)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714262', 'Акциза на дизел гориво еуродизел (д-е ив)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('714263', 'Акциза на гасно масло-гориво за греење (ел-1)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('715112', 'Царини од правни лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('715113', 'Царини од физички лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('715211', 'Посебни такси на увезени стоки од правни лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('715212', 'Посебни такси на увезени стоки од физички лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('715311', 'Посебни давачки при увозот на земјоделски и прехранбени производи (прелевмани)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('715312', 'Прелевмани за примарни земјоделски производи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('715313', 'Прелевмани за преработени земјоделски производи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('715316', 'Лежарина на стоки сместени во царински магацини и стоваришта', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('715317', 'Компензаторна камата', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('715318', 'Камати за ненавремено платени царински давачки', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('715319', 'Останати приходи од царини', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('715320', 'Царина од увоз на земјоделска механизација и опрема', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('715321', 'Такса за извоз на непреработени и преработени земјоделски производи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('715322', 'Приходи за поддршка на надворешната трговија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('715323', 'Царински давачки за индустриски производи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('715324', 'Царински давачки по вредност за земјоделски производи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('715325', 'Царински давачки по единечна мерка за земјоделски производи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('715326', 'Компензаторна камата (ддв)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('715327', 'Камата за долг (ддв)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('715328', 'Камата за долг (царина)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('715329', 'Компензаторна камата (царина)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('715330', 'Акциза по единична мерка за тутунски производи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('715331', 'Акциза по вредност за тутунски производи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('717111', 'Комунална такса за привремен престој', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('717112', 'Комунална такса за истакнување на фирма, односно назив на деловна просторија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('717115', 'Комунална такса за користење на улици со патнички, товарни, моторни возила, автобуси, специјални возила и моторцикли, што се плаќа при регистрација на возилата', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('717116', 'Комунална такса за користење и одржување на јавно осветление', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('717119', 'Други приходи по основа на комунална дејност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('717121', 'Посебни превозни такси', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('717129', 'Други комунални такси', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('717130', 'Комунална такса за користење на површини во кампови, подигање на шатори и за друга слична привремена употреба', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('717131', 'Комунална такса за користење на просторот пред деловни простории за вршење на дејност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('717132', 'Комунална такса за истакнување на реклами, објави и огласи на јавни места', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('717133', 'Комунална такса за користење музика во јавните локали', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('717134', 'Комунална такса за поставување на витрини за изложување на стоки надвор од деловните простории', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('717135', 'Комунална такса за користење на плоштади и друг простор во градовите и другите населени места, со цел изложување на предмети, приредување изложби и забавни приредби за вршење на дејност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('717136', 'Комунална такса за користење на просторот за паркирање на моторни возила', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('717137', 'Надоместок за уредување на градежно земјиште', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('717138', 'Надоместоци од комунална дејност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('717140', 'Камата за ненавремено плаќање на комунални такси кои се приход на елс', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718111', 'Дозволи за вршење на бизнис', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718112', 'Професионални дозволи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718113', 'Надомест за лиценци од игри на среќа', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718114', 'Месечен паушален надоместок од одделни игри на среќа', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718115', 'Надомест за пренамена и закуп на земјиште', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718116', 'Приходи од локации за изградба на инвестициони објекти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718117', 'Надомест за добивање на лиценца за угостителска дејност во ноќен бар, кабаре, дискоклуб и дискоклуб на отворен простор', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718118', 'Надоместок за заштита на животната средина за добивање дозвола за увоз на употребувани производи, стоки и отпадоци и остатоци од олово, пепел и остатоци што содржат главно олово, отпадоци и остатоци од потрошени примарни ќелии', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718119', 'Надоместок за заштита на животната средина за добивање на дозвола за извоз на делови собрани од природата', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718120', 'Надоместок за заштита на животната средина за добивање на дозвола за увоз на супстанции што ја осиромашуваат озонската обвивка', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718121', 'Надоместок за заштита на животната средина при регистрација на моторни возила и пловни објекти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718122', 'Надоместок за заштита на животната средина при сеча на дрва', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718123', 'Надоместок за заштита на животната средина за управување со индустриски неопасен отпад', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718124', 'Надоместок за заштита на животната средина при производство или увоз на тутунски производи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718125', 'Надоместок за заштита на животната средина при производство или увоз на нафтени деривати', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718126', 'Надоместок за заштита на животната средина за пластични производи и амбалажа од пластични маси', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718127', 'Надоместок кој го плаќаат операторите на инсталациите со б-интегрирана еколошка дозвола на општината, односно градот скопје', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718128', 'Надомест за заштита на природата за влез и посета на заштитено подрачје', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718129', 'Надомест за заштита на природата за паркирање во заштитено подрачје', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718130', 'Надомест за заштита на природата за посета на посебни објекти во заштитеното подрачје', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718131', 'Надомест за заштита на природата за отстрел на диви видови животни и собирање на диви видови растенија и габи и други шумски плодови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718132', 'Надомест за заштита на природата за престој во заштитено подрачје', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718133', 'Средства за заштита на природата стекнати со вршење на активности во зона на активно управување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718134', 'Надомест за управување со отпад на општината, односно градот скопје', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718135', 'Надомест што го плаќаат правните лица кои што произведуваат или увезуваат тутунски производи кои содржат штетни материи по здравјето на населението', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718136', 'Надомест кој го плаќаат операторите на инсталации со а-интегрирана еколошка дозвола', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718137', 'Надоместок што го плаќаат правните лица кои што произведуваат или увезуваат тутунски производи за финансирање на примарното тутунско производство, за дополнително финансирање на примарното земјоделско производство и за промоција на извозот', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718138', 'Надомест за производство на енергија од фосилни горива', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718139', 'Надомест за добивање на лиценца за продажба на алкохолни пијалаци', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718140', 'Надомест за одржување на јавна чистота', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718141', 'Надомест за добивање на лиценца за изработување на урбанистички планови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718142', 'Надомест за добивање на лиценца за проектирање, надзор и изведувач', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718211', 'Надомест за употреба на автопат или магистрален пат, нивен дел или објект на патот (автопатска такса)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718212', 'Надомест за употреба на јавните патишта (патна такса) за моторни и приклучни возила - странски превозници', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718213', 'Надомест за употреба на јавните патишта (патна такса) за моторни и приклучни возила што подлежат на регистрација', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718215', 'Надомест за изградба и користење на комерцијални објекти на кои е дозволен пристап на јавен пат надвор од населено место', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('718216', 'Надоместоци за штета сторена на патот и објектите на патот', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('721111', 'Вишок на оперативна готовина од дополнителните активности на корисниците и единките корисници', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('721211', 'Добивка од народната банка', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('721214', 'Камата на депонирани средства во нбрм', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('721216', 'Добивки од јавното претпријатие за стопанисување со станбен и деловен простор', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('721219', 'Други добивки од јавните институции', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('721311', 'Камати од депозити во комерцијални банки', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('721312', 'Камата на заеми и кредити', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('721313', 'Претприемачки приход и приходи од имот', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('721319', 'Други приходи на имот', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722111', 'Глоби од сообраќајни прекршоци', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722113', 'Глоби за кривични дела', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722114', 'Глоби за девизни прекршоци', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722115', 'Парични средства добиени од продажба на одземени стоки', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722116', 'Приходи од мерење на емисија на штетни материи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722117', 'Приходи од асистенции', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722118', 'Глоби за даночни прекршоци', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722119', 'Глоби за царински прекршоци', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722120', 'Глоби за невоведување и некористење на фискална опрема', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722121', 'Приходи остварени по инспекциски надзор на угостителски објекти по отстранување на недостатоците', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722122', 'Глоби за сторени прекршоци од областа на заштита од пожари и експлозии', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722123', 'Глоби за сторени прекршоци од области во надлежност на органот за економија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722124', 'Глоби за сторени прекршоци од области во надлежност на органот за животна средина и просторно планирање', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722125', 'Глоби за сторени прекршоци од области во надлежност на органот за земјоделство, шумарство и водостопанство', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722126', 'Глоби за сторени прекршоци од области во надлежност на органот за транспорт и врски', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722127', 'Глоби за сторени прекршоци во областа на заштитата на личните податоци', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722128', 'Глоби за сторени прекршоци од области во надлежност на органот за култура', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722129', 'Други глоби', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722130', 'Глоби за сторени прекршоци од области на органот за труд и социјала', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722131', 'Парични средства за намалување или отстранување на штетните последици од кривични дела', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722211', 'Судски такси во готови пари што ги плаќаат правни лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722213', 'Судски такси во готови пари што ги плаќаат физички лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722214', 'Приходи остварени со продажба на мало на судски таксени марки', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722312', 'Конзуларни такси', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722313', 'Административни такси во готови пари', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722314', 'Приходи остварени со продажба на мало на административни таксени марки', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722315', 'Административни такси кои се плаќаат за списите и дејствијата кај органите на општината', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722316', 'Други локални такси', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722317', 'Административни такси кои се плаќаат за списите и дејствијата кај органот надлежен за царина', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722318', 'Административни такси за европски патенти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722319', 'Административни такси за патенти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722320', 'Административни такси за трговски марки', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722321', 'Административни такси за индустриски дизајн и географски називи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('722322', 'Административна такса за увоз, извоз и транзит на стока', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723011', 'Такси за диплома и сертификат', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723012', 'Такси за запишување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723013', 'Такса за испити', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723014', 'Такси лабораториски', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723019', 'Други образовни такси', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723111', 'Целодневна и претшколска грижа', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723112', 'Средства за екскурзии', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723113', 'Школарини за недипломски курсеви и семинари', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723114', 'Станарини во ученички и студентски домови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723115', 'Такси за учество во студентски клубови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723116', 'Надоместоци за оброци во ученички и студентски домови, училишта, градинки и други институции', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723119', 'Други помошни активности во образованието', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723211', 'Регистарски таблички за превозни средства', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723212', 'Книги и други материјали за образование', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723213', 'Хемиски материјали', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723214', 'Лабораториски материјали', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723215', 'Медицински материјали', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723216', 'Лекови и вакцини', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723217', 'Канцелариски материјали', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723218', 'Продажба на печати и административни марки', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723219', 'Приходи од продажба на производи и стоки', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723220', 'Приходи од продажба на други производи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723311', 'Приходи остварени од надомест за слетување-лендинг', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723312', 'Приходи од терминални услуги-атц', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723313', 'Приходи од дадени услуги за прелет', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723314', 'Приходи од преглед на пловидбеност на воздухоплов', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723315', 'Приходи од полагање на испити за лиценци и овластување на воздухопловен персонал', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723316', 'Приходи од осветлување на полетно-слетната патека', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723319', 'Други воздухопловни услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723411', 'Членарини во институции во областа на културата', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723412', 'Приходи од билети за културни манифестации', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723413', 'Членарини во спортски клубови и спортски организации', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723414', 'Приходи од билети за спортски приредби', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723419', 'Други такси за приеми и членарини', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723511', 'Услуги од кафетерии и ресторани', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723512', 'Репрезентативни услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723519', 'Други прехранбени услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723611', 'Услуги за публикување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723612', 'Услуги за печатење', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723613', 'Услуги за копирање', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723711', 'Издавање на хотелски соби', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723712', 'Издавање на станови и станбени објекти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723713', 'Издавања на рекреативни објекти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723719', 'Други услуги од сместување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723811', 'Приходи од амбулантски здравствени услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723812', 'Приходи од болнички услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723813', 'Приходи од сертификат на лекови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723814', 'Приходи од сертификат на отрови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723815', 'Приходи од доделување звање примариус', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723816', 'Приходи остварени од комисија за утврдување на услови по однос на простор, опрема и кадар за основање на здравствени организации за самостојно вршење на здравствена дејност со личен труд', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723817', 'Приходи остварени од посебна комисија за утврдување на здравствена способност на кандидатите за возачи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723818', 'Приходи остварени од инспекторски надзор во постапки поведени по барање на странката', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723819', 'Други приходи од здравствени услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723911', 'Закупнина од објекти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723912', 'Закупнина од машини', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723913', 'Закупнина од опрема', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723914', 'Приходи од закупнина на општински имот', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('723915', 'Закуп на објекти и рекламен простор на граничен премин', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724111', 'Приходи од земјоделски услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724112', 'Надомест за изработка на просторни и урбанистички планови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724113', 'Приходи од архивски услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724114', 'Приходи од стандардизација', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724115', 'Приходи од услуги од метеорологијата', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724116', 'Приходи од катастарски услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724117', 'Приходи од геодетски услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724118', 'Приходи од противпожарни услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724119', 'Приходи од возачки дозволи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724120', 'Приходи од владини инспекции', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724121', 'Приходи од хидролошки мерки', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724122', 'Приходи од пасошки услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724124', 'Приходи од услуги за сместување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724125', 'Приходи од тендери (јавни нарачки)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724126', 'Приходи од меѓународна заштита на жигови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724127', 'Приходи од здравствена заштита на животни', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724128', 'Приходи од задолжителна контрола на растенија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724129', 'Приходи од прогноза на време', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724130', 'Приходи од превоз со авион и моторни возила', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724131', 'Приходи од странски центар за генетски истражувања', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724132', 'Надомест на трошоци за судска и прекршочна постапка', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724133', 'Приходи од игри на среќа од неподигнати стокови и парични добивки', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724134', 'Приходи од регистрација на возила за спи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724135', 'Посебни давачки за игри на среќа и забавни игри од 4% и 18%', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724136', 'Приходи од услуги за следење на состојбите на загаденоста на животната средина', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724149', 'Други владини услуги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724150', 'Приходи од метрологија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724151', 'Приходи од акредитација', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724152', 'Приходи од издавање на услови за планирање на просторот за изработка на урбанистички планови', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724153', 'Приходи остварени од наплата на глоби и трошоци изречени во парничните, прекршочните, кривичните и управните постапки', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724154', 'Надомест за водење на жалбена постапка по јавни набавки', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724155', 'Надоместок за полагање стручен испит за стекнување звање управувач со чамец', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724156', 'Надоместок за издавање одобрение за пристапување на странски пловен објект во внатрешните води на рм', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724157', 'Надоместок за издавање на бродски исправи и книги', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724158', 'Надоместок за преглед на чамец', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('724159', 'Надоместок за вршење надзор над градба на чамец', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725911', 'Придонес на средства за солидарност од добивка од правни лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725913', 'Придонес од плати за средства на солидарност од правни лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725915', 'Придонес на средства за солидарност од лица кои вршат самостојна дејност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725916', 'Други средства за солидарност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725917', 'Приходи на месните заедници, местен самопридонес и други приходи на месните заедници', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725918', 'Приходи по основа на отпис на обврски', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725919', 'Приходи по основа на вишоци', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725920', 'Приходи од наплатени пенали, награди и слично', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725921', 'Приходи од наплатени отпишани побарувања', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725922', 'Приходи од осигурување на имот', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725923', 'Приходи од одземени средства по посебни прописи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725925', 'Придонес од доход за водостопанство', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725926', 'Приходи за водостопанство од физички лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725927', 'Други приходи за водостопанство', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725928', 'Други приходи на фондот за патишта', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725929', 'Надомест од сопственици на моторни и запрежни возила', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725930', 'Приходи на органите на управата', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725932', 'Приходи од курсни разлики', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725939', 'Останати неданочни приходи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725940', 'Приходи по основ на надоместоци за услуги на гранични премини', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725941', 'Приходи од минати години', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725943', '2% од наплатените премии за осигурување на моторни возила (каско) и осигурување од одговорност од употреба на моторните возила', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725944', 'Еднократни надоместоци за добивање на одобренија за користење на радиофреквенциите кои се доделуваат преку јавен тендер', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725945', 'Приходи од наплатени пенали кои се приход на елс', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725946', 'Приходи од наплата на партиципации', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725947', 'Приходи од надомест на штета', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725948', 'Камата за ненавремено плаќање на придонесите за здравствено осигурување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725949', 'Камата за ненавремено плаќање на придонесите за пензиско и инвалидско осигурување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725950', 'Камата за ненавремено плаќање на придонесите за вработување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725951', 'Надоместоци за заштита на детето', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725952', 'Надоместоци за црвен крст', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725953', 'Надоместоци наменети за одржлив развој', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725954', 'Надоместоци наменети за пошумување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725955', 'Надоместоци за заштита и обезбедување вода', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725956', 'Надоместоци за заштита на инвалидни лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725957', 'Надоместоци за заштита на авторски права', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725958', 'Надоместоци за радиодифузна такса', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('725959', 'Надоместоци за користење на царински терминали', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('731111', 'Приходи од продажба на капитални средства', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('731112', 'Приходи од продажба на деловни објекти', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('731113', 'Приходи од продажба на транспортна опрема', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('731114', 'Приходи од продажба на машинска опрема', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('731115', 'Продажба на мебел и друга опрема', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('731116', 'Приходи од продажба на други капитални средства', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('731117', 'Приходи од продажба на општински имот', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('731118', 'Приходи од продажба на претпријатија со општествен капитал', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('731119', 'Приходи од продажба на државен капитал при трансформација на јавни установи', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('731120', 'Приходи од продажба на капитални средства кои се имот на општините', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('732111', 'Приходи од продажба на стоки од стокови резерви', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('733111', 'Приходи од продажба на неизградено градежно замјиште во сопственост на република македонија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('733112', 'Приходи од продажба на правата на минерали', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('733113', 'Приходи од продажба на авторски права, патенти и заштитни трговски знаци', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('733115', 'Приходи од закуп на земјоделско земјиште во сопственост на државата', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('733117', 'Приходи од концесии на земјоделско земјиште во сопственост на државата', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('733118', 'Надоместок за детални геолошки истражувања', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('733119', 'Надоместок за концесии за експлоатација на минерални суровини (по основа на простор)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('733120', 'Надоместок за концесии за експлоатација на минерални суровини (по основа на експлоатирана минерална суровина)', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('733121', 'Надоместок за концесии на дивечот во ловиштата', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('733122', 'Надоместок за концесии на рибниот фонд', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('733123', 'Надоместок за концесии на водите', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('733124', 'Надоместок за концесии за вршење на радиодифузна дејност - радио и телевизија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('733125', 'Надоместок за концесии за дистрибуција на радио и тв програми преку кабелска мрежа', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('733127', 'Приходи од приватизација на градежно изградено земјиште во сопственост на република македонија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('733128', 'Приходи од продажба и закуп на средства во државна сопственост, кои престанале да ги користат органите на државната власт', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('733129', 'Приходи од враќање на примен надомест за одземен и експроприран имот', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('733131', 'Приходи од надомест за долготраен закуп и времен закуп на градежно земјиште', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('733132', 'Приходи на елс остварени при отуѓување и закуп на градежно земјиште сопственост на рм', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('733133', 'Приходи остварени при отуѓување и закуп на градежно земјиште сопственост на рм во постапки согласно кои паричните средства се распределуваат 60% на буџетот на рм и 40% на елс', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('733134', 'Надоместок за трајна пренамена на земјоделско земјиште', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('734111', 'Дивиденда по основа на акции стекнати од трансформацијата', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('734112', 'Дивиденда од македонски телекомуникации', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('741111', 'Тековни трансфери од други нивоа на власт', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('741112', 'Трансфери од буџетот на рм', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('741113', 'Трансфери од буџетите на фондовите', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('741114', 'Пренесен вишок на приходи од претходната година', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('741115', 'Дотации на општината, од приходи од ддв', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('741116', 'Наменска дотација на општината за активности од културата', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('741117', 'Наменска дотација на општината за активности од образованието', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('741118', 'Наменска дотација на општината за активности од социјалната заштита', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('741119', 'Наменска дотација на општината за активности од пожарникарство', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('741120', 'Блок дотации на општината по одделни намени', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('741121', 'Дотации на општината за делегирани надлежности', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('741211', 'Капитални трансфери од други нивоа на власт', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('742111', 'Приходи од обединетите нации', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('742112', 'Приходи од меѓународниот монетарен фонд', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('742113', 'Приходи од светската банка', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('742114', 'Приходи од европската унија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('742115', 'Приходи од европските држави', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('742116', 'Приходи по меѓународни конвенции во фондот за здравствено осигурување', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('742119', 'Други општи и тековни донации', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('743211', 'Капитални донации', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('744111', 'Донации од приватни компании', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('744211', 'Донации од физички лица', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('744311', 'Гранд од МОН или Донација од МОН', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('751111', 'Краткорочни позајмици од финансиски институции', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('751211', 'Задолжување од краткорочни хартии од вредност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('751311', 'Краткорочни позајмици од други нивоа на власт', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('753111', 'Задолжување од долгорочни обврзници', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('754111', 'Други домашни задолжувања', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('761111', 'Задолжување кај меѓународниот монетарен фонд', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('761112', 'Задолжување кај светската банка', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('761113', 'Задолжување кај европската унија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('761114', 'Задолжување кај европската банка за обнова и развој', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('761119', 'Други задолжувања кај меѓународни развојни агенции', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('762111', 'Задолжување кај странски влади', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('769111', 'Други задолжувања во странство', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('771111', 'Приходи од продажба на акции на државен капитал во јавни претпријатија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('771211', 'Приходи од продажба на акции и удели на државен капитал', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('771212', 'Приходи од продажба на удели, акции и други хартии од вредност', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('781111', 'Приходи од наплатени заеми дадени на локална самоуправа', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('781112', 'Приходи од наплатени заеми дадени на банки', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('781113', 'Приходи од наплатени заеми дадени на јавни претпријатија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('781114', 'Приходи од наплатени заеми дадени на приватни претпријатија', '000'); " &
         " INSERT INTO `konplan_anal` " &
         "(konplan_anal.Anal_konto, konplan_anal.Anal_Emri, konplan_anal.Anal_Delete) " &
         " VALUES ('781115', 'Приходи од наплатени заеми дадени на други институции', '000'); "

    ' The command object is created before the Try block, but the connection is only created
    ' inside it, so a bad connection string is reported by the Catch below.
    Dim sqlCom As New MySqlCommand
    ' The connection is declared outside the Try and starts as Nothing, so that the Finally block
    ' can reach it. If the MySqlConnection constructor throws, for example on a malformed
    ' connection string, sqlCon is still Nothing. The Finally test then skips the Close call
    ' instead of failing with a null reference inside the cleanup code.
    Dim sqlCon As MySqlConnection = Nothing
    ' Starting as Nothing lets the Catch block tell how far the method got before the failure. If
    ' the constructor, Open or BeginTransaction threw, no transaction exists and no rollback is
    ' attempted. If the failure came later, during ExecuteNonQuery or Commit, sqlTran holds the
    ' live transaction and the Catch block tries to undo it.
    Dim sqlTran As MySqlTransaction = Nothing
    ' Everything from creating the connection through Commit is inside this one Try. A failure at
    ' any stage, whether a bad connection string, an unreachable server, an SQL error in any
    ' statement of the script, or a failed commit, ends up in the same Catch block. Whatever
    ' happens, the Finally block closes any connection that was created.
    Try
      ' The connection string is read from application settings each time the method runs.
      sqlCon = New MySqlConnection(My.Settings.DBConnStr)
      ' If the server cannot be reached, Open throws and none of the statements run, so the
      ' existing rows stay as they were.
      sqlCon.Open()
      ' The DELETE and all INSERTs run in one transaction, so they are kept or undone together.
      sqlTran = sqlCon.BeginTransaction()
      ' The command gets its text, its open connection and its transaction before it is executed.
      ' The connection was opened on the lines above, so the command can run straight away. The
      ' transaction was begun on that same connection. Binding the command to it puts every
      ' statement of the script under the single Commit or Rollback that follows.
      With sqlCom
        ' The whole multi-statement script goes into one command, and the server runs the
        ' statements in the order they were written. The DELETE must stay first. Every code in the
        ' INSERTs also begins with 4 or 7, so a DELETE placed at the end would remove the rows
        ' just added and leave no 4 or 7 accounts at all. Running the method twice gives the same
        ' final rows, because the second DELETE clears what the first run inserted.
        .CommandText = _ComamndInsert
        ' This is the connection opened on the lines above, which is still open at this point. The
        ' command is not given a connection of its own. It shares the one that the transaction was
        ' started on, and that connection is later closed by both the success path and the Finally
        ' block.
        .Connection = sqlCon
        ' Attaching the transaction puts the DELETE and every INSERT in the batch under it. If any
        ' statement fails, nothing has been committed yet, so the rows already deleted or inserted
        ' can still be undone. The all-or-nothing behaviour also depends on the table's storage
        ' engine supporting transactions, since that is how MySQL handles rollback.
        .Transaction = sqlTran
        ' The number of affected rows returned by ExecuteNonQuery is not used.
        .ExecuteNonQuery()
      End With
      ' Commit is reached only after ExecuteNonQuery has returned without throwing, which means
      ' every statement in the script ran. If, for example, the hundredth INSERT fails,
      ' ExecuteNonQuery throws and this line is skipped. The Catch block then rolls back the
      ' DELETE and the ninety-nine earlier INSERTs, so the table keeps its previous 4 and 7
      ' accounts.
      sqlTran.Commit()
      ' This line runs only when Open and the whole batch finished without an exception.
      sqlCon.Close()
    Catch ex As Exception
      ' sqlTran is not Nothing only if BeginTransaction succeeded. In that case the failure came
      ' from ExecuteNonQuery or Commit, and there may be deleted or inserted rows still waiting to
      ' be undone. When the failure happened earlier, nothing was changed in the table, so the
      ' rollback is skipped.
      If sqlTran IsNot Nothing Then
        ' The rollback has its own Try with an empty Catch. An error while rolling back, for
        ' example because the connection has already dropped, is therefore ignored. The original
        ' exception then still reaches the message box below instead of being replaced by the
        ' rollback error.
        Try
          ' This undoes the DELETE and any INSERTs that ran before the failing statement, leaving
          ' konplan_anal as it was before the method started. If the Commit itself was the step
          ' that threw, this call may also fail. The surrounding empty Catch absorbs that error.
          sqlTran.Rollback()
        Catch
        End Try
      End If
      ' The full exception text, including the stack trace, is shown to the user, and the method
      ' then returns normally. The caller gets no sign that the load failed.
      MsgBox(ex.ToString)
    Finally
      ' The Finally block runs on both the success path and the failure path. On success the
      ' connection was already closed just after Commit, and calling Close again on a closed
      ' ADO.NET connection is allowed, so the repeated call does no harm. On failure this is the
      ' only place the connection gets closed. The Nothing test covers the case where the
      ' connection was never created.
      If sqlCon IsNot Nothing Then sqlCon.Close()
    End Try
  End Sub

End Class
