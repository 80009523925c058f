-- The calendar database: schema and a small sample, made into cyvoro1.db at build time.
CREATE TABLE Taghvim (ID INTEGER PRIMARY KEY, date_key TEXT NOT NULL, monasebat TEXT, calendar TEXT NOT NULL);
CREATE TABLE Azan (ID INTEGER PRIMARY KEY, sobh TEXT, toloo TEXT, zohr TEXT, maqreb TEXT, month INTEGER NOT NULL, day INTEGER NOT NULL);
CREATE TABLE c_DeferentOghat (ID INTEGER PRIMARY KEY, city_name TEXT NOT NULL, diffrent INTEGER NOT NULL);
CREATE TABLE tell_list (ID INTEGER PRIMARY KEY, name TEXT NOT NULL, tell TEXT NOT NULL);

-- date_key is month then day, two digits each; calendar 'sh' is the solar one, 'gh' the lunar one.
INSERT INTO Taghvim (ID, date_key, monasebat, calendar) VALUES
(1, '0101', 'آغاز سال هجری قمری', 'gh'),
(2, '0101', 'عید نوروز', 'sh'),
(3, '0102', 'عید نوروز', 'sh'),
(4, '0112', 'روز جمهوری اسلامی', 'sh'),
(5, '0113', 'روز طبیعت', 'sh');

-- Prayer times of the reference city (ID 1 below, difference 0).
INSERT INTO Azan (ID, sobh, toloo, zohr, maqreb, month, day) VALUES
(1, '4:42', '6:04', '12:08', '18:13', 1, 1),
(2, '4:41', '6:03', '12:08', '18:14', 1, 2),
(3, '4:39', '6:01', '12:07', '18:15', 1, 3),
(4, '4:38', '5:59', '12:07', '18:16', 1, 4),
(5, '4:36', '5:58', '12:07', '18:17', 1, 5);

INSERT INTO c_DeferentOghat (ID, city_name, diffrent) VALUES
(1, 'تهران', 0),
(2, 'مشهد', -23),
(3, 'اصفهان', 7),
(4, 'تبریز', 20),
(5, 'شیراز', 9);

INSERT INTO tell_list (ID, name, tell) VALUES
(1, 'پلیس', '110'),
(2, 'هلال احمر', '112'),
(3, 'اورژانس', '115'),
(4, 'اطلاعات تلفن', '118'),
(5, 'آتش‌نشانی', '125');
