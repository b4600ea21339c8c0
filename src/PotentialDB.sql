-- PotentialDB.accdb in its plainest working form. Away from Windows the build runs this through
-- sqlite3 and the OleDb stand-in (stubs/OleDb) opens the result as a SQLite database.
-- Three tables, one row per idol: IdolPotential (potential levels), IdolIntroduce (whom an idol
-- introduces and who introduces her) and IdolProfile. Every name and figure below is made up.

BEGIN TRANSACTION;

CREATE TABLE IdolPotential (
    PtDummy1   TEXT,
    PtDummy2   TEXT,
    PtIdolName TEXT NOT NULL PRIMARY KEY,
    PtIdolKana TEXT,
    PtIdolType TEXT,
    PtTotal    INTEGER,
    PtVocal    INTEGER,
    PtDance    INTEGER,
    PtVisual   INTEGER,
    PtLife     INTEGER,
    PtBackUp1  TEXT,
    PtBackUp2  TEXT,
    PtBackUp3  TEXT,
    PtBackUp4  TEXT,
    PtBackUp5  TEXT
);

CREATE TABLE IdolIntroduce (
    IntroName     TEXT NOT NULL PRIMARY KEY,
    Intro1Text    TEXT,
    Intro1Theme   TEXT,
    Intro1Idol1   TEXT,
    Intro1Idol2   TEXT,
    Intro1Idol3   TEXT,
    Intro1Idol4   TEXT,
    Intro1Idol5   TEXT,
    Intro1Idol6   TEXT,
    Intro1Idol7   TEXT,
    Intro1Idol8   TEXT,
    Intro1Idol9   TEXT,
    InvIntro1Idol TEXT,
    InvIntro2Idol TEXT,
    InvIntro3Idol TEXT,
    InvIntro4Idol TEXT,
    InvIntro5Idol TEXT,
    InvIntro6Idol TEXT,
    InvIntro7Idol TEXT
);

CREATE TABLE IdolProfile (
    ProfName         TEXT NOT NULL PRIMARY KEY,
    ProfKana         TEXT,
    ProfType         TEXT,
    ProfAge          INTEGER,
    ProfHeight       INTEGER,
    ProfWeight       INTEGER,
    ProfBust         INTEGER,
    ProfWaist        INTEGER,
    ProfHip          INTEGER,
    ProfCup          TEXT,
    ProfBirthday     TEXT,
    ProfSunSign      TEXT,
    ProfBloodType    TEXT,
    ProfDominantHand TEXT,
    ProfHobby        TEXT,
    ProfCV           TEXT,
    ProfBirthplace   TEXT
);

-- Potential levels run from 0 to 10; PtTotal is their sum. The Dummy and BackUp columns stay
-- NULL, as nothing reads them.
INSERT INTO IdolPotential (PtIdolName, PtIdolKana, PtIdolType, PtVocal, PtDance, PtVisual, PtLife) VALUES
    ('朝比奈こはる', 'あさひなこはる', 'キュート', 10, 5, 5, 0),
    ('桜庭ももか', 'さくらばももか', 'キュート', 3, 3, 3, 1),
    ('白石なな', 'しらいしなな', 'キュート', 0, 0, 0, 0),
    ('氷室れいな', 'ひむろれいな', 'クール', 5, 10, 5, 2),
    ('青山しおり', 'あおやましおり', 'クール', 0, 10, 0, 0),
    ('黒川みお', 'くろかわみお', 'クール', 2, 4, 1, 0),
    ('夏目ひまり', 'なつめひまり', 'パッション', 5, 5, 10, 0),
    ('赤城かえで', 'あかぎかえで', 'パッション', 0, 0, 0, 10),
    ('橘ことね', 'たちばなことね', 'パッション', 7, 0, 3, 0);

UPDATE IdolPotential SET PtTotal = PtVocal + PtDance + PtVisual + PtLife;

-- Intro1Idol1… are the idols this one introduces, InvIntro1Idol… those who introduce her. Every
-- name used has a profile row, every InvIntro name also a row here; unused slots are NULL.
INSERT INTO IdolIntroduce (IntroName, Intro1Theme, Intro1Text, Intro1Idol1, Intro1Idol2, Intro1Idol3, InvIntro1Idol, InvIntro2Idol) VALUES
    ('朝比奈こはる', 'お菓子パーティー', 'ももかちゃんとひまりちゃんを誘って、みんなでクッキーを焼きました！', '桜庭ももか', '夏目ひまり', NULL, '桜庭ももか', NULL),
    ('桜庭ももか', 'いちご狩り', 'こはるちゃんとななちゃんと、今度いちご狩りに行くんです。', '朝比奈こはる', '白石なな', NULL, '朝比奈こはる', NULL),
    ('氷室れいな', '夜の演奏会', 'しおりさん、みおさん、ひまりさんに、私のピアノを聴いてもらいました。', '青山しおり', '黒川みお', '夏目ひまり', '夏目ひまり', NULL),
    ('夏目ひまり', '朝のランニング', 'かえでさんとことねちゃんとれいなさんと、朝の川沿いを走ってます！', '赤城かえで', '橘ことね', '氷室れいな', '朝比奈こはる', '氷室れいな');

-- Birthdays are written "<month>月<day>日". Height has three digits and weight two, as the
-- profile search cuts them to that length.
INSERT INTO IdolProfile (ProfName, ProfKana, ProfType, ProfAge, ProfHeight, ProfWeight, ProfBust, ProfWaist, ProfHip, ProfCup, ProfBirthday, ProfSunSign, ProfBloodType, ProfDominantHand, ProfHobby, ProfCV, ProfBirthplace) VALUES
    ('朝比奈こはる', 'あさひなこはる', 'キュート', 16, 154, 43, 80, 56, 81, '-', '3月21日', '牡羊座', 'A', '右', 'お菓子作り', '-', '神奈川'),
    ('桜庭ももか', 'さくらばももか', 'キュート', 14, 148, 40, 74, 54, 77, '-', '5月5日', '牡牛座', 'O', '右', 'いちご狩り', '-', '静岡'),
    ('白石なな', 'しらいしなな', 'キュート', 17, 157, 45, 82, 57, 83, '-', '7月7日', '蟹座', 'AB', '左', 'お昼寝', '-', '長野'),
    ('氷室れいな', 'ひむろれいな', 'クール', 18, 163, 47, 83, 57, 84, '-', '1月15日', '山羊座', 'A', '右', 'ピアノ', '-', '北海道'),
    ('青山しおり', 'あおやましおり', 'クール', 17, 160, 45, 79, 56, 82, '-', '10月2日', '天秤座', 'O', '右', '天体観測', '-', '宮城'),
    ('黒川みお', 'くろかわみお', 'クール', 15, 152, 42, 76, 55, 79, '-', '12月24日', '山羊座', 'B', '左', '読書', '-', '京都'),
    ('夏目ひまり', 'なつめひまり', 'パッション', 16, 158, 44, 81, 57, 83, '-', '8月8日', '獅子座', 'O', '右', 'ランニング', '-', '高知'),
    ('赤城かえで', 'あかぎかえで', 'パッション', 19, 166, 49, 85, 58, 86, '-', '11月3日', '蠍座', 'B', '右', 'サイクリング', '-', '広島'),
    ('橘ことね', 'たちばなことね', 'パッション', 13, 146, 39, 72, 53, 75, '-', '6月18日', '双子座', 'AB', '右', 'カラオケ', '-', '福岡');

COMMIT;
