-- The HIS tables the kiosk reads and writes (only the columns it uses), on MariaDB.
-- kioskQuarevik is created by the program itself (modkioskQuarevik.kibTableCreate).

CREATE TABLE IF NOT EXISTS computer (
  computer_name VARCHAR(50) NOT NULL PRIMARY KEY
) DEFAULT CHARSET=utf8mb4;

-- Patients; wj_jumin is the resident number as HEX(AES_ENCRYPT(number, key)).
CREATE TABLE IF NOT EXISTS wj (
  wj_chart VARCHAR(8) NOT NULL PRIMARY KEY,
  wj_suname VARCHAR(50) NOT NULL DEFAULT '',
  wj_birthday VARCHAR(8) NOT NULL DEFAULT '',
  wj_hptel VARCHAR(20) NOT NULL DEFAULT '',
  wj_jumin VARCHAR(64) NOT NULL DEFAULT ''
) DEFAULT CHARSET=utf8mb4;

-- Admissions (it_gubun '2': discharged) and their insurance periods (ich).
CREATE TABLE IF NOT EXISTS it (
  it_auto INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  it_chart VARCHAR(8) NOT NULL DEFAULT '',
  it_suname VARCHAR(50) NOT NULL DEFAULT '',
  it_sex VARCHAR(1) NOT NULL DEFAULT '',
  it_gubun VARCHAR(1) NOT NULL DEFAULT '',
  it_enctype VARCHAR(1) NOT NULL DEFAULT '',
  it_birthday VARCHAR(8) NOT NULL DEFAULT '',
  it_ibymd VARCHAR(8) NOT NULL DEFAULT '',
  it_teymd VARCHAR(8) NOT NULL DEFAULT '',
  it_bscode VARCHAR(10) NOT NULL DEFAULT '',
  it_jinchal VARCHAR(10) NOT NULL DEFAULT '',
  it_chamgo VARCHAR(200) NOT NULL DEFAULT ''
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS ich (
  ch_auto INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  ch_itauto INT NOT NULL DEFAULT 0,
  ch_saup VARCHAR(10) NOT NULL DEFAULT '',
  ch_yuhyung VARCHAR(10) NOT NULL DEFAULT '',
  ch_etc2 VARCHAR(10) NOT NULL DEFAULT '',
  ch_jabo VARCHAR(10) NOT NULL DEFAULT '',
  ch_startymd VARCHAR(8) NOT NULL DEFAULT '',
  ch_endymd VARCHAR(8) NOT NULL DEFAULT ''
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS bohojalist (
  bo_chart VARCHAR(8) NOT NULL DEFAULT '',
  bo_tel VARCHAR(20) NOT NULL DEFAULT ''
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS bsbase (
  bsb_station VARCHAR(3) NOT NULL PRIMARY KEY,
  bsb_stationname VARCHAR(50) NOT NULL DEFAULT ''
) DEFAULT CHARSET=utf8mb4;

-- Bills: snb_restkumak is what is open of the bill, snb_carerest / snb_daiperrest / snb_etcrest of its care charges.
CREATE TABLE IF NOT EXISTS snbatch (
  snb_auto INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  snb_chart VARCHAR(8) NOT NULL DEFAULT '',
  snb_check VARCHAR(1) NOT NULL DEFAULT '',
  snb_dc VARCHAR(1) NOT NULL DEFAULT '',
  snb_carecheck VARCHAR(1) NOT NULL DEFAULT '',
  snb_index VARCHAR(1) NOT NULL DEFAULT '',
  snb_kind VARCHAR(1) NOT NULL DEFAULT '',
  snb_fymd VARCHAR(8) NOT NULL DEFAULT '',
  snb_lymd VARCHAR(8) NOT NULL DEFAULT '',
  snb_lastymd VARCHAR(8) NOT NULL DEFAULT '',
  snb_jongbl VARCHAR(20) NOT NULL DEFAULT '',
  snb_vender VARCHAR(20) NOT NULL DEFAULT '',
  snb_addbigup VARCHAR(20) NOT NULL DEFAULT '',
  snb_restkumak DOUBLE NOT NULL DEFAULT 0,
  snb_ilsu DOUBLE NOT NULL DEFAULT 0,
  snb_chongkumak DOUBLE NOT NULL DEFAULT 0,
  snb_chungkumak DOUBLE NOT NULL DEFAULT 0,
  snb_bonkumak DOUBLE NOT NULL DEFAULT 0,
  snb_bigupkumak DOUBLE NOT NULL DEFAULT 0,
  snb_jangkumak DOUBLE NOT NULL DEFAULT 0,
  snb_daebulkumak DOUBLE NOT NULL DEFAULT 0,
  snb_sangkumak DOUBLE NOT NULL DEFAULT 0,
  snb_all100 DOUBLE NOT NULL DEFAULT 0,
  snb_chong DOUBLE NOT NULL DEFAULT 0,
  snb_bchung DOUBLE NOT NULL DEFAULT 0,
  snb_achong DOUBLE NOT NULL DEFAULT 0,
  snb_bchong DOUBLE NOT NULL DEFAULT 0,
  snb_jiwonkumak DOUBLE NOT NULL DEFAULT 0,
  snb_pregkumak DOUBLE NOT NULL DEFAULT 0,
  snb_pregbigup DOUBLE NOT NULL DEFAULT 0,
  snb_drugmargin DOUBLE NOT NULL DEFAULT 0,
  snb_schong DOUBLE NOT NULL DEFAULT 0,
  snb_notpaykumak DOUBLE NOT NULL DEFAULT 0,
  snb_caretotal DOUBLE NOT NULL DEFAULT 0,
  snb_carerest DOUBLE NOT NULL DEFAULT 0,
  snb_daiperrest DOUBLE NOT NULL DEFAULT 0,
  snb_etcrest DOUBLE NOT NULL DEFAULT 0
) DEFAULT CHARSET=utf8mb4;

-- A bill's breakdown: totals (stbatch) and item groups 1 to 34 (stbatchhk).
CREATE TABLE IF NOT EXISTS stbatch (
  stb_snbauto INT NOT NULL PRIMARY KEY,
  stb_bonindex VARCHAR(10) NOT NULL DEFAULT '',
  stb_ilsu DOUBLE NOT NULL DEFAULT 0,
  stb_schong DOUBLE NOT NULL DEFAULT 0,
  stb_chongkumak DOUBLE NOT NULL DEFAULT 0,
  stb_bonkumak DOUBLE NOT NULL DEFAULT 0,
  stb_chungkumak DOUBLE NOT NULL DEFAULT 0,
  stb_bigupkumak DOUBLE NOT NULL DEFAULT 0,
  stb_jangkumak DOUBLE NOT NULL DEFAULT 0,
  stb_jiwonkumak DOUBLE NOT NULL DEFAULT 0,
  stb_allkumak DOUBLE NOT NULL DEFAULT 0,
  stb_allchongkumak DOUBLE NOT NULL DEFAULT 0,
  stb_achongkumak DOUBLE NOT NULL DEFAULT 0,
  stb_bchongkumak DOUBLE NOT NULL DEFAULT 0,
  stb_bchungkumak DOUBLE NOT NULL DEFAULT 0,
  stb_pregkumak DOUBLE NOT NULL DEFAULT 0,
  stb_pregbigup DOUBLE NOT NULL DEFAULT 0,
  stb_daebulkumak DOUBLE NOT NULL DEFAULT 0,
  stb_sangkumak DOUBLE NOT NULL DEFAULT 0,
  stb_drugmargin DOUBLE NOT NULL DEFAULT 0
) DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS stbatchhk (
  stbh_snbauto INT NOT NULL,
  stbh_no INT NOT NULL,
  stbh_bon DOUBLE NOT NULL DEFAULT 0,
  stbh_chung DOUBLE NOT NULL DEFAULT 0,
  stbh_all100 DOUBLE NOT NULL DEFAULT 0,
  stbh_bigup DOUBLE NOT NULL DEFAULT 0,
  PRIMARY KEY (stbh_snbauto, stbh_no)
) DEFAULT CHARSET=utf8mb4;

-- A bill's item lines.
CREATE TABLE IF NOT EXISTS slbatch (
  slb_auto INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  slb_snbauto INT NOT NULL DEFAULT 0,
  slb_seq INT NOT NULL DEFAULT 0,
  slb_yscode VARCHAR(20) NOT NULL DEFAULT '',
  slb_ycode VARCHAR(20) NOT NULL DEFAULT '',
  slb_yakgu VARCHAR(20) NOT NULL DEFAULT '',
  slb_hcode VARCHAR(20) NOT NULL DEFAULT '',
  slb_mcode VARCHAR(20) NOT NULL DEFAULT '',
  slb_gasan VARCHAR(20) NOT NULL DEFAULT '',
  slb_ysgu VARCHAR(20) NOT NULL DEFAULT '',
  slb_gu VARCHAR(20) NOT NULL DEFAULT '',
  slb_wecode VARCHAR(20) NOT NULL DEFAULT '',
  slb_fymd VARCHAR(20) NOT NULL DEFAULT '',
  slb_lymd VARCHAR(20) NOT NULL DEFAULT '',
  slb_dpgubun VARCHAR(20) NOT NULL DEFAULT '',
  slb_dpcode VARCHAR(20) NOT NULL DEFAULT '',
  slb_dpyoyangkiho VARCHAR(20) NOT NULL DEFAULT '',
  slb_ohcode VARCHAR(20) NOT NULL DEFAULT '',
  slb_omcode VARCHAR(20) NOT NULL DEFAULT '',
  slb_saup VARCHAR(20) NOT NULL DEFAULT '',
  slb_hanbang VARCHAR(20) NOT NULL DEFAULT '',
  slb_addcode VARCHAR(20) NOT NULL DEFAULT '',
  slb_ysmyung VARCHAR(100) NOT NULL DEFAULT '',
  slb_ilto DOUBLE NOT NULL DEFAULT 0,
  slb_haesu DOUBLE NOT NULL DEFAULT 0,
  slb_htoyak DOUBLE NOT NULL DEFAULT 0,
  slb_danga DOUBLE NOT NULL DEFAULT 0,
  slb_chongto DOUBLE NOT NULL DEFAULT 0,
  slb_kumak DOUBLE NOT NULL DEFAULT 0,
  slb_mdanga DOUBLE NOT NULL DEFAULT 0,
  slb_cdanga DOUBLE NOT NULL DEFAULT 0,
  slb_drugmargin DOUBLE NOT NULL DEFAULT 0,
  slb_bonkumak DOUBLE NOT NULL DEFAULT 0,
  slb_chungkumak DOUBLE NOT NULL DEFAULT 0,
  slb_allkumak DOUBLE NOT NULL DEFAULT 0,
  slb_selectkumak DOUBLE NOT NULL DEFAULT 0,
  slb_bigupkumak DOUBLE NOT NULL DEFAULT 0
) DEFAULT CHARSET=utf8mb4;

-- Payment lines of a bill: section '0' bills, '1' care.
CREATE TABLE IF NOT EXISTS snbatchlist (
  snbl_auto INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  snbl_snbauto INT NOT NULL DEFAULT 0,
  snbl_seq INT NOT NULL DEFAULT 0,
  snbl_snauto INT NOT NULL DEFAULT 0,
  snbl_section VARCHAR(1) NOT NULL DEFAULT '',
  snbl_check VARCHAR(1) NOT NULL DEFAULT '',
  snbl_sunapgu VARCHAR(1) NOT NULL DEFAULT '',
  snbl_tongyn VARCHAR(1) NOT NULL DEFAULT '',
  snbl_dc VARCHAR(1) NOT NULL DEFAULT '',
  snbl_carecheck VARCHAR(1) NOT NULL DEFAULT '',
  snbl_snymd VARCHAR(8) NOT NULL DEFAULT '',
  snbl_inuser VARCHAR(20) NOT NULL DEFAULT '',
  snbl_dcuser VARCHAR(20) NOT NULL DEFAULT '',
  snbl_indate VARCHAR(20) NOT NULL DEFAULT '',
  snbl_dcdate VARCHAR(20) NOT NULL DEFAULT '',
  snbl_etc1 VARCHAR(20) NOT NULL DEFAULT '',
  snbl_etc2 VARCHAR(20) NOT NULL DEFAULT '',
  snbl_etc3 VARCHAR(20) NOT NULL DEFAULT '',
  snbl_etc4 VARCHAR(20) NOT NULL DEFAULT '',
  snbl_etc5 VARCHAR(20) NOT NULL DEFAULT '',
  snbl_cashkumak DOUBLE NOT NULL DEFAULT 0,
  snbl_cardkumak DOUBLE NOT NULL DEFAULT 0,
  snbl_cashyongkumak DOUBLE NOT NULL DEFAULT 0,
  snbl_dckumak DOUBLE NOT NULL DEFAULT 0,
  snbl_misukumak DOUBLE NOT NULL DEFAULT 0,
  snbl_restkumak DOUBLE NOT NULL DEFAULT 0,
  snbl_depositkumak DOUBLE NOT NULL DEFAULT 0,
  snbl_depositrest DOUBLE NOT NULL DEFAULT 0,
  snbl_sdckumak DOUBLE NOT NULL DEFAULT 0,
  snbl_carecardkumak DOUBLE NOT NULL DEFAULT 0,
  snbl_carerest DOUBLE NOT NULL DEFAULT 0,
  snbl_daipercardkumak DOUBLE NOT NULL DEFAULT 0,
  snbl_daiperrest DOUBLE NOT NULL DEFAULT 0,
  snbl_etccardkumak DOUBLE NOT NULL DEFAULT 0,
  snbl_etcrest DOUBLE NOT NULL DEFAULT 0,
  snbl_caretotal DOUBLE NOT NULL DEFAULT 0
) DEFAULT CHARSET=utf8mb4;

-- Deposits (section '0') and what is drawn on them (section '1').
CREATE TABLE IF NOT EXISTS snbatchmoney (
  snbm_auto INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  snbm_itauto INT NOT NULL DEFAULT 0,
  snbm_snbmauto INT NOT NULL DEFAULT 0,
  snbm_seq INT NOT NULL DEFAULT 0,
  snbm_snblauto INT NOT NULL DEFAULT 0,
  snbm_section VARCHAR(1) NOT NULL DEFAULT '',
  snbm_kind VARCHAR(1) NOT NULL DEFAULT '',
  snbm_check VARCHAR(1) NOT NULL DEFAULT '',
  snbm_dc VARCHAR(1) NOT NULL DEFAULT '',
  snbm_chart VARCHAR(8) NOT NULL DEFAULT '',
  snbm_ymd VARCHAR(8) NOT NULL DEFAULT '',
  snbm_name VARCHAR(20) NOT NULL DEFAULT '',
  snbm_inuser VARCHAR(20) NOT NULL DEFAULT '',
  snbm_dcuser VARCHAR(20) NOT NULL DEFAULT '',
  snbm_indate VARCHAR(20) NOT NULL DEFAULT '',
  snbm_dcdate VARCHAR(20) NOT NULL DEFAULT '',
  snbm_etc1 VARCHAR(20) NOT NULL DEFAULT '',
  snbm_etc2 VARCHAR(20) NOT NULL DEFAULT '',
  snbm_etc3 VARCHAR(20) NOT NULL DEFAULT '',
  snbm_etc4 VARCHAR(20) NOT NULL DEFAULT '',
  snbm_etc5 VARCHAR(20) NOT NULL DEFAULT '',
  snbm_depositkumak DOUBLE NOT NULL DEFAULT 0,
  snbm_depositrest DOUBLE NOT NULL DEFAULT 0
) DEFAULT CHARSET=utf8mb4;

-- Payments saved by the accounting component (stand-in: stubs/pelnodexAccounting); sn_dc '1': cancelled.
CREATE TABLE IF NOT EXISTS sunap (
  sn_auto INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  sn_chart VARCHAR(8) NOT NULL DEFAULT '',
  sn_snymd VARCHAR(8) NOT NULL DEFAULT '',
  sn_symd VARCHAR(8) NOT NULL DEFAULT '',
  sn_eymd VARCHAR(8) NOT NULL DEFAULT '',
  sn_sunapgu VARCHAR(1) NOT NULL DEFAULT '',
  sn_detailprint VARCHAR(1) NOT NULL DEFAULT '',
  sn_dc VARCHAR(1) NOT NULL DEFAULT '',
  sn_suname VARCHAR(50) NOT NULL DEFAULT '',
  sn_hbymd VARCHAR(50) NOT NULL DEFAULT '',
  sn_user VARCHAR(50) NOT NULL DEFAULT '',
  sn_computer VARCHAR(50) NOT NULL DEFAULT '',
  sn_indate VARCHAR(50) NOT NULL DEFAULT '',
  sn_cash DOUBLE NOT NULL DEFAULT 0,
  sn_card DOUBLE NOT NULL DEFAULT 0,
  sn_line TEXT,
  sn_stline TEXT,
  sn_slline TEXT
) DEFAULT CHARSET=utf8mb4;
