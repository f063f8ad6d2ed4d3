-- Tables the program reads but never creates, with the columns its queries use.
-- jinryoclose, dinfoment, displayset and displaySkinSet are created by the program itself.
CREATE TABLE IF NOT EXISTS computer (
  computer_name VARCHAR(100) NOT NULL PRIMARY KEY
);
CREATE TABLE IF NOT EXISTS setup (
  su_kwamok VARCHAR(10) NOT NULL,
  su_no VARCHAR(10) NOT NULL,
  su_value VARCHAR(255),
  PRIMARY KEY (su_kwamok, su_no)
);
CREATE TABLE IF NOT EXISTS baselist (
  bl_gubun VARCHAR(50) NOT NULL,
  bl_item VARCHAR(50) NOT NULL,
  bl_value VARCHAR(255),
  PRIMARY KEY (bl_gubun, bl_item)
);
CREATE TABLE IF NOT EXISTS doctor (
  doctor_code VARCHAR(2) NOT NULL,
  doctor_ymd VARCHAR(8) NOT NULL,
  doctor_myung VARCHAR(100) NOT NULL DEFAULT '',
  doctor_name VARCHAR(100) NOT NULL DEFAULT '',
  doctor_jungji VARCHAR(8) NOT NULL DEFAULT '',
  doctor_etc3 VARCHAR(255) NOT NULL DEFAULT '',
  doctor_etc7 VARCHAR(255) NOT NULL DEFAULT '',
  doctor_etc11 VARCHAR(255) NOT NULL DEFAULT '',
  PRIMARY KEY (doctor_code, doctor_ymd)
);
CREATE TABLE IF NOT EXISTS jd (
  jd_ymd VARCHAR(8) NOT NULL,
  jd_chart VARCHAR(20) NOT NULL,
  jd_time VARCHAR(10) NOT NULL,
  jd_jinchal VARCHAR(2) NOT NULL DEFAULT '',
  jd_suname VARCHAR(100) NOT NULL DEFAULT '',
  jd_check VARCHAR(2) NOT NULL DEFAULT '0',
  jd_gubun VARCHAR(10) NOT NULL DEFAULT '',
  jd_boryu VARCHAR(2) NOT NULL DEFAULT '0',
  jd_xray VARCHAR(2) NOT NULL DEFAULT '0',
  jd_lab VARCHAR(2) NOT NULL DEFAULT '0',
  jd_pt VARCHAR(2) NOT NULL DEFAULT '0',
  jd_sayu VARCHAR(255) NOT NULL DEFAULT '',
  jd_etc5 VARCHAR(255),
  jd_etc7 VARCHAR(255) NOT NULL DEFAULT '',
  jd_etc8 VARCHAR(255) NOT NULL DEFAULT '',
  PRIMARY KEY (jd_ymd, jd_chart, jd_time)
);
CREATE TABLE IF NOT EXISTS eyeexam (
  ee_ymd VARCHAR(8) NOT NULL,
  ee_chart VARCHAR(20) NOT NULL,
  ee_chk VARCHAR(2) NOT NULL DEFAULT '',
  ee_state VARCHAR(2) NOT NULL DEFAULT '',
  ee_dc VARCHAR(2) NOT NULL DEFAULT '',
  PRIMARY KEY (ee_ymd, ee_chart)
);
