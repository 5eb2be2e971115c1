-- The installation's common file: units, the report rows of form 02, the check rules of both
-- parts (each an SQL condition on the data table that marks a row as wrong) and the
-- installation's own values that batdau reads.
CREATE TABLE dv (ma TEXT, noidung TEXT);
INSERT INTO dv VALUES ('001', 'Phòng Thống kê thành phố'), ('002', 'Phòng Thống kê huyện Đông Anh'),
  ('003', 'Phòng Thống kê huyện Gia Lâm'), ('004', 'Phòng Thống kê huyện Sóc Sơn');
CREATE TABLE nen02 (madong INTEGER, solieu REAL);
WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 365)
INSERT INTO nen02 SELECT i, 0 FROM n;
CREATE TABLE quitac02p1 (quitac TEXT);
INSERT INTO quitac02p1 VALUES ('d2>d1');
CREATE TABLE quitac02p2 (quitac TEXT);
INSERT INTO quitac02p2 VALUES ('d249>d248');
CREATE TABLE thongtin (ma TEXT, noidung TEXT);
INSERT INTO thongtin VALUES ('donvi', '01'), ('tendonvi', 'tỉnh Hà Nam'), ('coquan', 'Cục Thống kê'),
  ('diadanh', 'Phủ Lý'), ('tenbieu', 'BÁO CÁO THỐNG KÊ BIỂU 02'), ('lapbieu', 'Người lập biểu'),
  ('tlapbieu', 'Nguyễn Văn An'), ('lanhdao', 'Cục trưởng'), ('tlanhdao', 'Trần Văn Bình');
