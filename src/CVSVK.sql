-- The schema and first data of CVSVK.db, run by the program when it opens an empty database.
CREATE TABLE AWTGG25nkvbf (BAIff TEXT PRIMARY KEY, FkblJKF TEXT, Mechanism TEXT, cier6878elk TEXT, cnelfcveo516d TEXT, dkeif648erm TEXT, fkehf861e TEXT, jbdsbsksdn TEXT, kdbsfljdfID TEXT, vbdcsco TEXT, vbfef2646fkh TEXT, viefm5fb TEXT);
CREATE TABLE bwowt (vwh18tg TEXT PRIMARY KEY, BAIff TEXT, DCTsdwgi TEXT, FFDf TEXT, ProductName TEXT, VCVDs TEXT, VFvvefew TEXT, bfvbdj TEXT, bgehbc TEXT, bwbt165d TEXT, bwnpwn TEXT, dsdjvb TEXT, egfvds TEXT, egvfd TEXT, ekgbjeb TEXT, fefvcv TEXT, ffti TEXT, fghsh TEXT, gogwi TEXT, hnowith TEXT, jdhbdfjgd TEXT, netwb TEXT, tbevfd TEXT, thbfdv TEXT, tjhhjffbfdb TEXT, vadvog36e TEXT, vfvevge TEXT, bwntn BLOB, bdjvds BLOB, bevve BLOB, bwt BLOB);
CREATE TABLE fvhjbfh (CDvbve TEXT, Password TEXT, VSVhv TEXT, efo5153gf TEXT, egwgig TEXT, gebwjw TEXT, idhptepg TEXT, userName TEXT, wtgomgwg TEXT, wvmgte TEXT);
CREATE TABLE sdbfgt (Class TEXT, Gdgsd TEXT, dfbjbfj TEXT, ehfbfge TEXT, enveoe TEXT, fnoeq TEXT, fqeoeg TEXT, geonvo TEXT, gsgdf TEXT, stdName TEXT, tblbmfp TEXT, vei116egf TEXT, vneq36d TEXT);
CREATE TABLE BOCD (vbege TEXT PRIMARY KEY, bae TEXT, bteidbj TEXT, didhvid TEXT, ebbdne TEXT, fsgfbd TEXT, ntwndf TEXT, vevie TEXT, vndove TEXT);
CREATE TABLE VCFS (vfvf TEXT PRIMARY KEY, bqetbdf TEXT, dsvbsbg TEXT, e3gefv TEXT, ebeqgdv TEXT, egdvx TEXT, tehbfdv TEXT, veggvd TEXT);
CREATE TABLE hzcvi (fdvjbvj TEXT PRIMARY KEY, egetg TEXT, vefe TEXT, vefge TEXT, vfd TEXT);
CREATE TABLE GPT1257jwpsen (Dhek78bnID TEXT PRIMARY KEY, BHLIfe5nk TEXT, Category TEXT, DrugName TEXT, Jlbli546khbhi TEXT, bdvdshvh TEXT, bfegf36 TEXT, bfj26elfn TEXT, bfvvfh TEXT, bjcbjbfj TEXT, bjdbfjdf TEXT, bjvbjbfdjg TEXT, bvoof164 TEXT, ciebiTDFkr TEXT, cvcdvh TEXT, dnkbg TEXT, gffdgfdg TEXT, jdbjfbsdjf TEXT);

-- 20 papers: the first is the current one ("2"), the others are not taken yet ("1").
INSERT INTO AWTGG25nkvbf (BAIff, cnelfcveo516d, dkeif648erm)
WITH RECURSIVE paper(n) AS (SELECT 1 UNION ALL SELECT n + 1 FROM paper WHERE n < 20)
SELECT n, CASE WHEN n = 1 THEN '2' ELSE '1' END, 'Mock test ' || n FROM paper;

-- 124 questions a paper; every tenth one is an assertion and reason question (layout "5"),
-- whose assertion is egvfd and whose reason is the question text bwbt165d.
INSERT INTO bwowt (vwh18tg, BAIff, vfvevge, VCVDs, bwbt165d, egvfd, vadvog36e, DCTsdwgi, egfvds, tjhhjffbfdb, bwnpwn, FFDf, tbevfd, ffti, netwb)
WITH RECURSIVE question(id) AS (SELECT 1 UNION ALL SELECT id + 1 FROM question WHERE id < 2480)
SELECT id, (id - 1) / 124 + 1, (id - 1) % 124 + 1,
       CASE WHEN id % 10 = 0 THEN '5' ELSE '1' END,
       CASE WHEN id % 10 = 0 THEN 'Reason' ELSE 'Question' END || ' ' || ((id - 1) % 124 + 1) || ' of mock test ' || ((id - 1) / 124 + 1),
       CASE WHEN id % 10 = 0 THEN 'Assertion ' || ((id - 1) % 124 + 1) || ' of mock test ' || ((id - 1) / 124 + 1) END,
       'Option A', 'Option B', 'Option C', 'Option D',
       (id - 1) % 4 + 1, '0', '0', '0', ((id - 1) % 124 + 1) * 10
FROM question;

-- The security questions; the first row holds the trial account that the trial log-in shows.
INSERT INTO hzcvi (fdvjbvj, vfd, vefe, vefge, egetg) VALUES
    ('1', 'What is your favourite place to visit ?', 'demo123', 'password', 'demoplace'),
    ('2', 'What is the name of your first school ?', NULL, NULL, NULL),
    ('3', 'What is your pet''s name ?', NULL, NULL, NULL);

-- The trial: its start (set at the first log-in) and its length in days.
INSERT INTO BOCD (vbege, ntwndf, vevie) VALUES ('1', NULL, '15');
-- The authentication code of the last purchase request.
INSERT INTO VCFS (vfvf, veggvd) VALUES ('1', NULL);
-- The activation: "1" once a licence key was accepted.
INSERT INTO GPT1257jwpsen (Dhek78bnID, BHLIfe5nk) VALUES ('1', '0');
