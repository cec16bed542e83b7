-- Sample data for trying SanpaiWEB against the SQL Server stand-in (T-SQL, applied after
-- 002_RALBETO/src/Database/ralbeto.sql). One company (member 900000001, password pass0001,
-- EDI number 1234567: the member the web centre stand-in knows) and a few rows in each master.

-- Company: the member (RALBETO_ID) and its own shipper code h_code 1.
INSERT INTO ralbeto.Cn_kaisya (cnst, name, y_no, adr1, adr2, tel, fax, u_date, u_tanto, SEND_TANTO, RALBETO_ID, PASSWORD, MAIL, WEB_KBN, T_CODE, S_CODE, user_id, h_code, h_codes, t2_code, t3_code, s2_code, s3_code)
VALUES (1, N'サンプル産業株式会社', '100-0001', N'東京都千代田区千代田', N'1-1', '03-0000-0001', '03-0000-0002', '2024-04-01', 1, N'担当 太郎', 900000001, 'pass0001', 'info@example.com', 1, 0, 0, 1, 1, 0, 0, 0, 0, 0)
GO

-- m01 shippers / m02 their sites (h_code 1 is the company itself, EDI number 1234567)
INSERT INTO ralbeto.m01 (h_code, kana, name, y_no, adr1, adr2, tel, fax, mani_kbn, jisha_kbn, hyouji_kbn, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_NO, EDI_PASS, EDI_FLG, WEB_KBN, DAIRI, TYOKU, COMP_H, jw_news)
VALUES (1, N'ｻﾝﾌﾟﾙｻﾝｷﾞｮｳ', N'サンプル産業株式会社', '100-0001', N'東京都千代田区千代田', N'1-1', '03-0000-0001', '03-0000-0002', 0, 1, 0, 0, '2024-04-01', 1, 900000001, '1234567', 'edipass1', 1, 1, 0, 0, 1, 1)
INSERT INTO ralbeto.m01 (h_code, kana, name, y_no, adr1, adr2, tel, fax, mani_kbn, jisha_kbn, hyouji_kbn, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_NO, EDI_PASS, EDI_FLG, WEB_KBN, DAIRI, TYOKU, COMP_H)
VALUES (2, N'ﾆｼﾆﾎﾝｾｲｿﾞｳ', N'西日本製造株式会社', '530-0001', N'大阪府大阪市北区梅田', N'2-2', '06-0000-0001', '06-0000-0002', 0, 0, 0, 0, '2024-04-01', 1, 900000001, '2345678', '', 1, 1, 0, 0, 0)
GO
INSERT INTO ralbeto.m02 (h_code, j_code, kana, name, y_no, adr1, adr2, tel, fax, hyouji_kbn, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_NO, EDI_FLG, WEB_KBN, name_web, adr1_web, adr2_web)
VALUES (1, 1, N'ﾎﾝｼｬｺｳｼﾞｮｳ', N'本社工場', '100-0001', N'東京都千代田区千代田', N'1-1', '03-0000-0001', '', 0, 0, '2024-04-01', 1, 900000001, '1234567', 1, 1, '', '', '')
INSERT INTO ralbeto.m02 (h_code, j_code, kana, name, y_no, adr1, adr2, tel, fax, hyouji_kbn, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_NO, EDI_FLG, WEB_KBN, name_web, adr1_web, adr2_web)
VALUES (2, 1, N'ｵｵｻｶｺｳｼﾞｮｳ', N'大阪工場', '530-0001', N'大阪府大阪市北区梅田', N'2-2', '06-0000-0001', '', 0, 0, '2024-04-01', 1, 900000001, '2345678', 1, 1, '', '', '')
GO

-- m03 carriers / m04 their sites
INSERT INTO ralbeto.m03 (t_code, kana, name, y_no, adr1, adr2, tel, fax, jisha_kbn, hyouji_kbn, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_NO, EDI_PASS, EDI_FLG, WEB_KBN, jisha_hannyu)
VALUES (1, N'ﾄｳｷｮｳｳﾝﾊﾟﾝ', N'東京運搬株式会社', '135-0001', N'東京都江東区毛利', N'3-3', '03-1111-0001', '', 0, 0, 0, '2024-04-01', 1, 900000001, '3456789', '', 1, 1, 0)
INSERT INTO ralbeto.m03 (t_code, kana, name, y_no, adr1, adr2, tel, fax, jisha_kbn, hyouji_kbn, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_NO, EDI_PASS, EDI_FLG, WEB_KBN, jisha_hannyu)
VALUES (2, N'ｶﾝｻｲﾕｿｳ', N'関西輸送有限会社', '550-0001', N'大阪府大阪市西区土佐堀', N'4-4', '06-1111-0001', '', 0, 0, 0, '2024-04-01', 1, 900000001, '4567890', '', 1, 1, 0)
GO
INSERT INTO ralbeto.m04 (t_code, ｊ_code, kana, name, y_no, adr1, adr2, tel, hyouji_kbn, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_NO, EDI_FLG, WEB_KBN)
VALUES (1, 1, N'ｺｳﾄｳｴｲｷﾞｮｳｼｮ', N'江東営業所', '135-0001', N'東京都江東区毛利', N'3-3', '03-1111-0001', 0, 0, '2024-04-01', 1, 900000001, '3456789', 1, 1)
GO

-- m05 disposal firms / m06 their plants
INSERT INTO ralbeto.m05 (s_code, kana, name, y_no, adr1, adr2, tel, fax, jisha_kbn, hyouji_kbn, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_FLG, WEB_KBN)
VALUES (1, N'ｶﾝﾄｳｼｮﾘ', N'関東処理センター株式会社', '260-0001', N'千葉県千葉市中央区都町', N'5-5', '043-000-0001', '', 0, 0, 0, '2024-04-01', 1, 900000001, 1, 1)
INSERT INTO ralbeto.m05 (s_code, kana, name, y_no, adr1, adr2, tel, fax, jisha_kbn, hyouji_kbn, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_FLG, WEB_KBN)
VALUES (2, N'ｻｲｼｭｳｼｮﾌﾞﾝ', N'最終処分株式会社', '370-0001', N'群馬県高崎市中居町', N'6-6', '027-000-0001', '', 0, 0, 0, '2024-04-01', 1, 900000001, 1, 1)
GO
INSERT INTO ralbeto.m06 (s_code, j_code, kana, name, y_no, adr1, adr2, tel, fax, co_code1, sh_code1, hyouji_kbn, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_NO, EDI_PASS, EDI_FLG, WEB_KBN, jisha_shobun, name_web, adr1_web, adr2_web)
VALUES (1, 1, N'ﾁﾊﾞｺｳｼﾞｮｳ', N'千葉工場', '260-0001', N'千葉県千葉市中央区都町', N'5-5', '043-000-0001', '', 1, 1, 0, 0, '2024-04-01', 1, 900000001, '5678901', '', 1, 1, 0, '', '', '')
INSERT INTO ralbeto.m06 (s_code, j_code, kana, name, y_no, adr1, adr2, tel, fax, co_code1, sh_code1, hyouji_kbn, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_NO, EDI_PASS, EDI_FLG, WEB_KBN, jisha_shobun, name_web, adr1_web, adr2_web)
VALUES (2, 1, N'ﾀｶｻｷｼｮﾌﾞﾝｼﾞｮｳ', N'高崎最終処分場', '370-0001', N'群馬県高崎市中居町', N'6-6', '027-000-0001', '', 2, 1, 0, 0, '2024-04-01', 1, 900000001, '6789012', '', 1, 1, 0, '', '', '')
GO

-- m101 waste kinds, m102 waste names, m10 manifest kinds
INSERT INTO ralbeto.m101 (kind_code, mkind_code, kbn, name, name_tekiyo, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_KIND, WEB_KBN) VALUES (1, 1, 0, N'汚泥', N'汚泥', 0, '2024-04-01', 1, 900000001, '0200', 1)
INSERT INTO ralbeto.m101 (kind_code, mkind_code, kbn, name, name_tekiyo, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_KIND, WEB_KBN) VALUES (2, 2, 0, N'廃プラスチック類', N'廃プラスチック類', 0, '2024-04-01', 1, 900000001, '0600', 1)
INSERT INTO ralbeto.m101 (kind_code, mkind_code, kbn, name, name_tekiyo, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_KIND, WEB_KBN) VALUES (3, 3, 0, N'金属くず', N'金属くず', 0, '2024-04-01', 1, 900000001, '1300', 1)
GO
INSERT INTO ralbeto.m102 (kind_code, name_code, name, learn_cnt, u_date, u_tanto, RALBETO_ID, WEB_KBN, EDI_NAME, co_code, sh_code) VALUES (1, 1, N'有機性汚泥', 0, '2024-04-01', 1, 900000001, 1, '0201', 1, 1)
INSERT INTO ralbeto.m102 (kind_code, name_code, name, learn_cnt, u_date, u_tanto, RALBETO_ID, WEB_KBN, EDI_NAME, co_code, sh_code) VALUES (2, 1, N'廃プラスチック', 0, '2024-04-01', 1, 900000001, 1, '0601', 1, 2)
INSERT INTO ralbeto.m102 (kind_code, name_code, name, learn_cnt, u_date, u_tanto, RALBETO_ID, WEB_KBN, EDI_NAME, co_code, sh_code) VALUES (3, 1, N'鉄くず', 0, '2024-04-01', 1, 900000001, 1, '1301', 2, 1)
GO
INSERT INTO ralbeto.m10 (m_kbn, mkind_code, kind_code, name, learn_cnt, u_date, u_tanto, RALBETO_ID, WEB_KBN) VALUES (1, 1, 1, N'汚泥', 0, '2024-04-01', 1, 900000001, 1)
INSERT INTO ralbeto.m10 (m_kbn, mkind_code, kind_code, name, learn_cnt, u_date, u_tanto, RALBETO_ID, WEB_KBN) VALUES (1, 2, 2, N'廃プラスチック類', 0, '2024-04-01', 1, 900000001, 1)
INSERT INTO ralbeto.m10 (m_kbn, mkind_code, kind_code, name, learn_cnt, u_date, u_tanto, RALBETO_ID, WEB_KBN) VALUES (1, 3, 3, N'金属くず', 0, '2024-04-01', 1, 900000001, 1)
GO

-- m11 forms, m12 units, m13 treatment classes, m131 treatment methods, m17 packing
INSERT INTO ralbeto.m11 (fg_code, fg_name, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_FG, WEB_KBN) VALUES (1, N'固形状', 0, '2024-04-01', 1, 900000001, '01', 1)
INSERT INTO ralbeto.m11 (fg_code, fg_name, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_FG, WEB_KBN) VALUES (2, N'泥状', 0, '2024-04-01', 1, 900000001, '02', 1)
INSERT INTO ralbeto.m11 (fg_code, fg_name, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_FG, WEB_KBN) VALUES (3, N'液状', 0, '2024-04-01', 1, 900000001, '03', 1)
GO
INSERT INTO ralbeto.m12 (un_code, un_name, row_num, disp_flag, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_UN, WEB_KBN) VALUES (1, 't', 1, 1, 0, '2024-04-01', 1, 900000001, 1, 1)
INSERT INTO ralbeto.m12 (un_code, un_name, row_num, disp_flag, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_UN, WEB_KBN) VALUES (2, 'm3', 2, 1, 0, '2024-04-01', 1, 900000001, 2, 1)
INSERT INTO ralbeto.m12 (un_code, un_name, row_num, disp_flag, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_UN, WEB_KBN) VALUES (3, 'kg', 3, 1, 0, '2024-04-01', 1, 900000001, 3, 1)
GO
INSERT INTO ralbeto.m13 (co_code, co_name, learn_cnt, u_date, u_tanto, RALBETO_ID, WEB_KBN) VALUES (1, N'中間処理', 0, '2024-04-01', 1, 900000001, 1)
INSERT INTO ralbeto.m13 (co_code, co_name, learn_cnt, u_date, u_tanto, RALBETO_ID, WEB_KBN) VALUES (2, N'最終処分', 0, '2024-04-01', 1, 900000001, 1)
GO
INSERT INTO ralbeto.m131 (co_code, sh_code, sh_name, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_SH, WEB_KBN) VALUES (1, 1, N'焼却', 0, '2024-04-01', 1, 900000001, 101, 1)
INSERT INTO ralbeto.m131 (co_code, sh_code, sh_name, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_SH, WEB_KBN) VALUES (1, 2, N'破砕', 0, '2024-04-01', 1, 900000001, 102, 1)
INSERT INTO ralbeto.m131 (co_code, sh_code, sh_name, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_SH, WEB_KBN) VALUES (2, 1, N'埋立', 0, '2024-04-01', 1, 900000001, 201, 1)
GO
INSERT INTO ralbeto.m17 (yb_code, yb_name, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_YB, WEB_KBN) VALUES (1, N'バラ', 0, '2024-04-01', 1, 900000001, 1, 1)
INSERT INTO ralbeto.m17 (yb_code, yb_name, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_YB, WEB_KBN) VALUES (2, N'ドラム缶', 0, '2024-04-01', 1, 900000001, 3, 1)
INSERT INTO ralbeto.m17 (yb_code, yb_name, learn_cnt, u_date, u_tanto, RALBETO_ID, EDI_YB, WEB_KBN) VALUES (3, N'フレコン', 0, '2024-04-01', 1, 900000001, 5, 1)
GO

-- Staff and department
INSERT INTO ralbeto.Bsec (b_code, name, learn_cnt, u_date, u_tanto, RALBETO_ID, WEB_KBN) VALUES (1, N'業務部', 0, '2024-04-01', 1, 900000001, 1)
INSERT INTO ralbeto.Btanto (t_code, name, b_code, cnst, learn_cnt, u_date, u_tanto, RALBETO_ID, WEB_KBN, retire, e_mail) VALUES (1, N'担当 太郎', 1, 1, 0, '2024-04-01', 1, 900000001, 1, 0, 'tanto@example.com')
GO

-- Settings screen, トランザクション処理 (code 1001-16) off: under Mono, System.Transactions throws at the end of
-- a scope whose connections have closed (mono/mono#16440), although the server committed.
INSERT INTO ralbeto.RALBETO_CODE (CODE_ID, CODE_NO, CODE_NAME, CODE_YOBI, LEARN_CNT, MEMO, U_DATE, U_TANTO) VALUES (1001, 16, '0', '', 0, N'トランザクション処理', '2024-04-01', 1)
GO
