-- 顧客マスター メンテナンス: PostgreSQL のスキーマ（元のサーバーの代わり）
SET client_min_messages = warning;
DROP TABLE IF EXISTS sname, gengo, point_chg, kmf, tenpo, tanto;
-- その他名（会社・メイン・サブ・名称・値１・値２）
CREATE TABLE sname (kaisya integer, main integer, sub bigint, name varchar(40), value1 numeric DEFAULT 0, value2 numeric DEFAULT 0, PRIMARY KEY (kaisya, main, sub));
-- 元号（開始日 yyyymmdd、最終年）
CREATE TABLE gengo (name varchar(10), value1 integer, value2 integer);
-- ポイント換算（旧ポイント → 新ポイント）
CREATE TABLE point_chg (old_point integer PRIMARY KEY, value1 integer);
-- 顧客マスター・店舗・担当者
CREATE TABLE kmf (kaisya integer, code bigint, name varchar(40), PRIMARY KEY (kaisya, code));
CREATE TABLE tenpo (kaisya integer, code bigint, name varchar(40), PRIMARY KEY (kaisya, code));
CREATE TABLE tanto (kaisya integer, code bigint, name varchar(40), PRIMARY KEY (kaisya, code));
