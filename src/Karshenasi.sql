-- Karshenasi.mdb in plain SQLite SQL; Karshenasi.vbproj builds it into the output folder with sqlite3.
-- The tables are as the program reads them before its own upgrade in Logo, which adds UpdateCode,
-- BackRpt, t11*/t12*, NameRpt, TelRpt, OrientionRpt, BackAddressA4/A5 and the table Tovzihatt.
-- viewForm is read by ordinal too: 0 ID, 1 Skine, 2 ImageBack, 3 Salem, 4 NamMarkaz, 5 Ramz.
-- CodeF (activation) and Ramz (password) are not filled. Layout in centimetres, the A4 preset.
CREATE TABLE viewForm (ID INTEGER PRIMARY KEY AUTOINCREMENT, Skine INTEGER, ImageBack BLOB, Salem TEXT,
  NamMarkaz TEXT, Ramz TEXT, CodeF TEXT,
  t1Top TEXT, t1Left TEXT, t1Width TEXT, t1Heigth TEXT, t1FontB TEXT, t1FontS TEXT, t1FontN TEXT,
  t2Top TEXT, t2Left TEXT, t2Width TEXT, t2Heigth TEXT, t2FontB TEXT, t2FontS TEXT, t2FontN TEXT,
  t3Top TEXT, t3Left TEXT, t3Width TEXT, t3Heigth TEXT, t3FontB TEXT, t3FontS TEXT, t3FontN TEXT,
  t4Top TEXT, t4Left TEXT, t4Width TEXT, t4Heigth TEXT, t4FontB TEXT, t4FontS TEXT, t4FontN TEXT,
  t5Top TEXT, t5Left TEXT, t5Width TEXT, t5Heigth TEXT, t5FontB TEXT, t5FontS TEXT, t5FontN TEXT,
  t6Top TEXT, t6Left TEXT, t6Width TEXT, t6Heigth TEXT, t6FontB TEXT, t6FontS TEXT, t6FontN TEXT,
  t7Top TEXT, t7Left TEXT, t7Width TEXT, t7Heigth TEXT, t7FontB TEXT, t7FontS TEXT, t7FontN TEXT,
  t8Top TEXT, t8Left TEXT, t8Width TEXT, t8Heigth TEXT, t8FontB TEXT, t8FontS TEXT, t8FontN TEXT,
  t9Top TEXT, t9Left TEXT, t9Width TEXT, t9Heigth TEXT, t9FontB TEXT, t9FontS TEXT, t9FontN TEXT,
  t10Top TEXT, t10Left TEXT, t10Width TEXT, t10Heigth TEXT,
  RptPage TEXT, AksRpt TEXT, Nazmaeshiii TEXT);
INSERT INTO viewForm VALUES (1, 0, X'89504E470D0A1A0A0000000D4948445200000001000000010802000000907753DE0000000C4944415478DA63F8FFFF3F0005FE02FE331295140000000049454E44AE426082', 'سالم', 'مرکز کارشناسی رنگ و بدنه', NULL, NULL,
  '4.4', '25', '4.8', '0.6', '1', '10', 'B Zar',
  '5.6', '25.6', '4', '0.6', '1', '10', 'B Zar',
  '4.4', '18.8', '5', '0.6', '1', '10', 'B Zar',
  '5.6', '13.6', '2.2', '0.6', '1', '10', 'B Zar',
  '5.6', '11.4', '2.2', '0.6', '1', '10', 'B Zar',
  '5.6', '16.1', '5', '0.6', '1', '10', 'B Zar',
  '7', '11.8', '19.5', '9.8', '1', '10', 'B Zar',
  '16.85', '13.8', '17.45', '0.6', '1', '10', 'B Zar',
  '16.85', '11.4', '2', '0.6', '1', '10', 'B Zar',
  '5.74', '2', '8.19', '9.8',
  'A4', 'Y', 'N');

-- 1 imgA (car diagram, replaced from Tasavir/ImgA.jpg at every start), 2 and 3 the legend images,
-- 4 imgGozaresh (the marked diagram the report shows).
CREATE TABLE ImgAsli (ID INTEGER PRIMARY KEY AUTOINCREMENT, imgA BLOB, imgN BLOB, imgD BLOB, imgGozaresh BLOB);
INSERT INTO ImgAsli SELECT 1, ImageBack, ImageBack, ImageBack, ImageBack FROM viewForm;

CREATE TABLE SabtC (ID INTEGER PRIMARY KEY AUTOINCREMENT, Tarikh TEXT, Saat TEXT, NamFamil TEXT, Ncolor TEXT,
  Ncar TEXT, numShasi TEXT, Pelak TEXT, shBcolor TEXT, shBshasi TEXT, Tovzihat TEXT, MablaghD TEXT,
  MablaghDN TEXT, MablaghDK TEXT, Pelak1 TEXT, Pelak2 TEXT, Pelak3 TEXT, Pelak4 TEXT, Pelak5 TEXT, Tell TEXT,
  Serial TEXT, NamFamilNotSpace TEXT, imgE TEXT, TColor TEXT);
CREATE TABLE NovColor (ID INTEGER PRIMARY KEY AUTOINCREMENT, Collor TEXT);
CREATE TABLE NovCar (ID INTEGER PRIMARY KEY AUTOINCREMENT, nCaar TEXT);

-- Keyboard, one row: b<n> a key's caption, M<n> the text it types, all empty.
CREATE TABLE Keybordd (ID INTEGER PRIMARY KEY AUTOINCREMENT,
  b1 TEXT, b2 TEXT, b3 TEXT, b4 TEXT, b5 TEXT, b6 TEXT, b7 TEXT, b8 TEXT, b9 TEXT, b10 TEXT, b11 TEXT,
  b12 TEXT, b13 TEXT, b14 TEXT, b15 TEXT, b16 TEXT, b17 TEXT, b18 TEXT, b19 TEXT, b20 TEXT, b21 TEXT,
  b22 TEXT, b23 TEXT, b24 TEXT, b25 TEXT, b26 TEXT, b27 TEXT, b28 TEXT, b29 TEXT, b30 TEXT, b31 TEXT,
  b32 TEXT, b33 TEXT, b34 TEXT, b35 TEXT, b36 TEXT, b37 TEXT, b38 TEXT, b39 TEXT, b40 TEXT, b41 TEXT,
  b42 TEXT, b43 TEXT, b44 TEXT, b45 TEXT, b46 TEXT, b47 TEXT, b48 TEXT, b49 TEXT, b50 TEXT, b51 TEXT,
  b52 TEXT, b53 TEXT, b54 TEXT, b55 TEXT, b56 TEXT, b57 TEXT, b58 TEXT, b59 TEXT, b60 TEXT, b61 TEXT,
  b62 TEXT, b63 TEXT, b64 TEXT, b65 TEXT, b66 TEXT, b67 TEXT, b68 TEXT, b69 TEXT, b70 TEXT, b71 TEXT,
  b72 TEXT, b73 TEXT, b74 TEXT, b75 TEXT, b76 TEXT, b77 TEXT, b78 TEXT, b79 TEXT, b80 TEXT, b81 TEXT,
  b82 TEXT, b83 TEXT, b84 TEXT, b85 TEXT, b86 TEXT, b87 TEXT, b88 TEXT, b89 TEXT, b90 TEXT, b91 TEXT,
  b92 TEXT, b93 TEXT, b94 TEXT, b95 TEXT, b96 TEXT, b97 TEXT, b98 TEXT, b99 TEXT, b100 TEXT, b101 TEXT,
  b102 TEXT, b103 TEXT, b104 TEXT, b105 TEXT, b106 TEXT, b107 TEXT, b108 TEXT, b109 TEXT, b110 TEXT,
  b111 TEXT, b112 TEXT, b113 TEXT, b114 TEXT, M1 TEXT, M2 TEXT, M3 TEXT, M4 TEXT, M5 TEXT, M6 TEXT, M7 TEXT,
  M8 TEXT, M9 TEXT, M10 TEXT, M11 TEXT, M12 TEXT, M13 TEXT, M14 TEXT, M15 TEXT, M16 TEXT, M17 TEXT, M18 TEXT,
  M19 TEXT, M20 TEXT, M21 TEXT, M22 TEXT, M23 TEXT, M24 TEXT, M25 TEXT, M26 TEXT, M27 TEXT, M28 TEXT,
  M29 TEXT, M30 TEXT, M31 TEXT, M32 TEXT, M33 TEXT, M34 TEXT, M35 TEXT, M36 TEXT, M37 TEXT, M38 TEXT,
  M39 TEXT, M40 TEXT, M41 TEXT, M42 TEXT, M43 TEXT, M44 TEXT, M45 TEXT, M46 TEXT, M47 TEXT, M48 TEXT,
  M49 TEXT, M50 TEXT, M51 TEXT, M52 TEXT, M53 TEXT, M54 TEXT, M55 TEXT, M56 TEXT, M57 TEXT, M58 TEXT,
  M59 TEXT, M60 TEXT, M61 TEXT, M62 TEXT, M63 TEXT, M64 TEXT, M65 TEXT, M66 TEXT, M67 TEXT, M68 TEXT,
  M69 TEXT, M70 TEXT, M71 TEXT, M72 TEXT, M73 TEXT, M74 TEXT, M75 TEXT, M76 TEXT, M77 TEXT, M78 TEXT,
  M79 TEXT, M80 TEXT, M81 TEXT, M82 TEXT, M83 TEXT, M84 TEXT, M85 TEXT, M86 TEXT, M87 TEXT, M88 TEXT,
  M89 TEXT, M90 TEXT, M91 TEXT, M92 TEXT, M93 TEXT, M94 TEXT, M95 TEXT, M96 TEXT, M97 TEXT, M98 TEXT,
  M99 TEXT, M100 TEXT, M101 TEXT, M102 TEXT, M103 TEXT, M104 TEXT, M105 TEXT, M106 TEXT, M107 TEXT, M108 TEXT,
  M109 TEXT, M110 TEXT, M111 TEXT, M112 TEXT, M113 TEXT, M114 TEXT);
INSERT INTO Keybordd VALUES (1,
  '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '',
  '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '',
  '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '',
  '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '',
  '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '',
  '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '',
  '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '',
  '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '', '',
  '', '', '', '', '', '', '', '', '', '', '', '');
