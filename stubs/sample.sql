-- Sample data of the HIS database for trying and testing the kiosk (load after db/schema.sql).
INSERT INTO computer (computer_name) VALUES ('KIOSK01'), ('KIOSK02'), ('KIOSK03');
INSERT INTO bsbase (bsb_station, bsb_stationname) VALUES ('301', '3병동'), ('501', '5병동');

-- Six patients of one name and birth date (paging), one found by birth date + phone (with three open
-- bills, their breakdowns and item lines, and a deposit), one by resident number, one with care charges.
INSERT INTO wj (wj_chart, wj_suname, wj_birthday, wj_hptel, wj_jumin) VALUES
 ('00000001', '김환자', '19800315', '010-1111-0001', HEX(AES_ENCRYPT('8003151000001', 'YOUR_AES_KEY'))),
 ('00000002', '김환자', '19800315', '010-1111-0002', HEX(AES_ENCRYPT('8003151000002', 'YOUR_AES_KEY'))),
 ('00000003', '김환자', '19800315', '010-1111-0003', HEX(AES_ENCRYPT('8003151000003', 'YOUR_AES_KEY'))),
 ('00000004', '김환자', '19800315', '010-1111-0004', HEX(AES_ENCRYPT('8003151000004', 'YOUR_AES_KEY'))),
 ('00000005', '김환자', '19800315', '010-1111-0005', HEX(AES_ENCRYPT('8003151000005', 'YOUR_AES_KEY'))),
 ('00000006', '김환자', '19800315', '010-1111-0006', HEX(AES_ENCRYPT('8003151000006', 'YOUR_AES_KEY'))),
 ('00000007', '홍길동', '19900101', '010-1234-5678', HEX(AES_ENCRYPT('9001011234567', 'YOUR_AES_KEY'))),
 ('00000008', '이주민', '19751212', '010-8888-0008', HEX(AES_ENCRYPT('7512122345678', 'YOUR_AES_KEY'))),
 ('00000009', '박간병', '19500505', '010-9999-0009', HEX(AES_ENCRYPT('5005052345678', 'YOUR_AES_KEY')));
INSERT INTO bohojalist (bo_chart, bo_tel) VALUES ('00000009', '010-7777-0009');

INSERT INTO it (it_auto, it_chart, it_suname, it_sex, it_birthday, it_bscode, it_gubun, it_ibymd, it_jinchal) VALUES
 (1, '00000001', '김환자', 'M', '19800315', '3010512', '1', '20260101', 'IM'), (2, '00000002', '김환자', 'F', '19800315', '3010513', '1', '20260101', 'IM'),
 (3, '00000003', '김환자', 'M', '19800315', '3010514', '1', '20260101', 'IM'), (4, '00000004', '김환자', 'F', '19800315', '5011205', '1', '20260101', 'GS'),
 (5, '00000005', '김환자', 'M', '19800315', '5011206', '1', '20260101', 'GS'), (6, '00000006', '김환자', 'F', '19800315', '5011207', '1', '20260101', 'GS'),
 (7, '00000007', '홍길동', 'M', '19900101', '3010501', '1', '20260101', 'IM'), (8, '00000008', '이주민', 'F', '19751212', '3010502', '1', '20260101', 'IM'),
 (9, '00000009', '박간병', 'F', '19500505', '5010801', '1', '20260101', 'NR');
INSERT INTO ich (ch_itauto, ch_saup, ch_yuhyung, ch_etc2, ch_startymd, ch_endymd, ch_jabo)
 SELECT it_auto, '1', '11', '1', '20260101', '', '0' FROM it;

INSERT INTO snbatch (snb_auto, snb_chart, snb_check, snb_dc, snb_restkumak, snb_fymd, snb_lymd, snb_index, snb_kind, snb_jongbl, snb_ilsu, snb_chongkumak, snb_bonkumak, snb_chungkumak) VALUES
 (1, '00000001', '1', '0', 15000, '20260101', '20260110', '1', '0', '1', 10, 50000, 15000, 35000),
 (2, '00000002', '1', '0', 16000, '20260101', '20260110', '1', '0', '1', 10, 50000, 16000, 34000),
 (3, '00000003', '1', '0', 17000, '20260101', '20260110', '1', '0', '1', 10, 50000, 17000, 33000),
 (4, '00000004', '1', '0', 18000, '20260101', '20260110', '1', '0', '1', 10, 50000, 18000, 32000),
 (5, '00000005', '1', '0', 19000, '20260101', '20260110', '1', '0', '1', 10, 50000, 19000, 31000),
 (6, '00000006', '1', '0', 20000, '20260101', '20260110', '1', '0', '1', 10, 50000, 20000, 30000),
 (7, '00000007', '1', '0', 10000, '20260101', '20260115', '1', '0', '1', 15, 40000, 10000, 30000),
 (8, '00000007', '1', '0', 20000, '20260116', '20260131', '1', '1', '1', 16, 70000, 20000, 50000),
 (9, '00000007', '1', '0', 30000, '20260201', '20260215', '1', '0', '1', 15, 90000, 30000, 60000),
 (10, '00000008', '1', '0', 25000, '20260101', '20260120', '1', '0', '1', 20, 80000, 25000, 55000);
INSERT INTO snbatch (snb_auto, snb_chart, snb_check, snb_dc, snb_restkumak, snb_fymd, snb_lymd, snb_index, snb_kind, snb_vender, snb_carecheck, snb_caretotal, snb_carerest, snb_daiperrest, snb_etcrest) VALUES
 (11, '00000009', '2', '0', 0, '20260101', '20260110', '2', '0', 'A', '1', 60000, 40000, 15000, 5000),
 (12, '00000009', '2', '0', 0, '20260111', '20260120', '2', '0', 'A', '1', 30000, 20000, 10000, 0),
 (13, '00000009', '2', '0', 0, '20260121', '20260131', '2', '0', 'B', '1', 20000, 20000, 0, 0);

INSERT INTO stbatch (stb_snbauto, stb_bonindex, stb_ilsu, stb_chongkumak, stb_bonkumak, stb_chungkumak) VALUES
 (7, '1', 15, 40000, 10000, 30000), (9, '1', 15, 90000, 30000, 60000);
INSERT INTO stbatchhk (stbh_snbauto, stbh_no, stbh_bon, stbh_chung) VALUES (7, 1, 4000, 12000), (7, 2, 6000, 18000), (9, 1, 30000, 60000);
INSERT INTO slbatch (slb_snbauto, slb_seq, slb_yscode, slb_ysmyung, slb_hcode, slb_mcode, slb_ilto, slb_haesu, slb_chongto, slb_danga, slb_kumak, slb_fymd, slb_lymd) VALUES
 (7, 1, 'AB220', '입원료', '01', 'A', 1, 1, 15, 2000, 30000, '20260101', '20260115'),
 (7, 2, 'M0111', '투약료', '02', 'M', 1, 3, 10, 1000, 10000, '20260101', '20260115'),
 (8, 1, 'AB220', '입원료', '01', 'A', 1, 1, 16, 2000, 32000, '20260116', '20260131'),
 (9, 1, 'AB220', '입원료', '01', 'A', 1, 1, 15, 2000, 30000, '20260201', '20260215');
INSERT INTO snbatchmoney (snbm_section, snbm_kind, snbm_itauto, snbm_chart, snbm_ymd, snbm_check, snbm_depositkumak, snbm_depositrest, snbm_dc) VALUES
 ('0', '1', 7, '00000007', '20260101', '1', 50000, 50000, '0');
