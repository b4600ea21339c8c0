-- IdolDB.accdb in its plainest working form. Away from Windows the build runs this through sqlite3
-- and the OleDb stand-in (stubs/OleDb) opens the result as a SQLite database.
-- Four tables: IdolList (cards), MusicList (songs), MusicGeneral (per song level) and NotesList
-- (note times per chart). Every name, title and number below is made up.
-- Decimal columns of the DataSet are NUMERIC, so that the adapters' Numeric parameters compare
-- equal in the WHERE clauses of Update and Delete.

BEGIN TRANSACTION;

CREATE TABLE IdolList (
    Dummy1      TEXT,
    Dummy2      TEXT,
    SearchName  TEXT NOT NULL PRIMARY KEY,
    Rarity      TEXT,
    NickName    TEXT,
    IdolName    TEXT,
    IdolType    TEXT,
    IdolNum     NUMERIC,
    AblLv       NUMERIC,
    RevTotalApl NUMERIC,
    RevVo       NUMERIC,
    RevDa       NUMERIC,
    RevVi       NUMERIC,
    RevLife     NUMERIC,
    SklType     TEXT,
    SklTgt      TEXT,
    SklEff      NUMERIC,
    AblInt      NUMERIC,
    AblRate     TEXT,
    AblDur      TEXT,
    AblTgt      TEXT,
    AblEff      NUMERIC,
    TotalApl    NUMERIC,
    Vo          NUMERIC,
    Da          NUMERIC,
    Vi          NUMERIC,
    Life        NUMERIC,
    Voice       TEXT,
    SoloVer     TEXT,
    Special     TEXT,
    SupTotalApl NUMERIC,
    SupVo       NUMERIC,
    SupDa       NUMERIC,
    SupVi       NUMERIC,
    SupTotalGr  NUMERIC,
    SupVoGr     NUMERIC,
    SupDaGr     NUMERIC,
    SupViGr     NUMERIC,
    Backup1     TEXT,
    Backup2     TEXT,
    Backup3     TEXT
);

CREATE TABLE MusicList (
    MusicType      TEXT,
    MusicTitle     TEXT NOT NULL PRIMARY KEY,
    DebutLv        NUMERIC,
    DebutNote      NUMERIC,
    RegularLv      NUMERIC,
    RegularNote    NUMERIC,
    ProLv          NUMERIC,
    ProNote        NUMERIC,
    MasterLv       NUMERIC,
    MasterNote     NUMERIC,
    MasterPlusLv   NUMERIC,
    MasterPlusNote NUMERIC,
    PlayTime       NUMERIC
);

CREATE TABLE MusicGeneral (
    MusicLv     NUMERIC NOT NULL PRIMARY KEY,
    UseStamina  NUMERIC,
    Experience  NUMERIC,
    Affection   NUMERIC,
    Coefficient NUMERIC
);

CREATE TABLE NotesList (
    Title TEXT NOT NULL PRIMARY KEY,
    Notes TEXT
);

-- Cards. SearchName is rarity, card title and idol name; Backup3 is the name in hiragana.
-- Centre skill: SklType (type it applies to), SklTgt (what it raises), SklEff (percent).
-- Skill: AblLv (level), AblInt (interval in seconds), AblRate, AblDur, AblTgt (kind), AblEff
-- (percent, or life for ライフ回復) and Backup1 (the second figure: combo bonus of a focus skill,
-- life cost of オーバーロード, life of オールラウンド; 0 for the others).
-- N cards have neither: empty texts and zeros, so no column the program reads is NULL.
INSERT INTO IdolList (SearchName, Rarity, NickName, IdolName, Backup3, IdolType, IdolNum, Vo, Da, Vi, Life, SklType, SklTgt, SklEff, AblLv, AblInt, AblRate, AblDur, AblTgt, AblEff, Backup1, Special) VALUES
    ('SSR[春風のステップ]朝比奈こはる', 'SSR', '[春風のステップ]', '朝比奈こはる', 'あさひなこはる', 'キュート', 1, 6540, 5320, 5780, 42, 'キュート', 'ボーカル', 90, 10, 7, '高確率', 'しばらくの間', 'スコアアップ', 17, '0', '-'),
    ('SSR[まどろみの庭]白石なな', 'SSR', '[まどろみの庭]', '白石なな', 'しらいしなな', 'キュート', 1, 5410, 6120, 6010, 41, 'Cuプリンセス', '全アピール', 50, 8, 11, '高確率', 'かなりの間', 'コンボボーナス', 18, '0', '限定'),
    ('SR[いちごタルト]桜庭ももか', 'SR', '[いちごタルト]', '桜庭ももか', 'さくらばももか', 'キュート', 2, 4510, 3820, 4120, 36, 'キュート', '全アピール', 30, 7, 9, '中確率', 'しばらくの間', 'スコアアップ', 15, '0', '-'),
    ('SR[雨上がりの虹]朝比奈こはる', 'SR', '[雨上がりの虹]', '朝比奈こはる', 'あさひなこはる', 'キュート', 1, 3950, 4380, 3870, 37, 'キュート', '特技発動率', 15, 5, 11, '高確率', 'かなりの間', 'ライフ回復', 3, '0', 'イベント'),
    ('R[ひだまりの窓辺]白石なな', 'R', '[ひだまりの窓辺]', '白石なな', 'しらいしなな', 'キュート', 2, 2890, 2540, 3010, 30, 'キュート', 'ボーカル', 30, 10, 13, '低確率', 'しばらくの間', 'コンボ継続', 0, '0', '-'),
    ('R[木漏れ日の約束]桜庭ももか', 'R', '[木漏れ日の約束]', '桜庭ももか', 'さくらばももか', 'キュート', 1, 2610, 3120, 2750, 29, 'キュート', 'ライフ', 10, 1, 13, '超低確率', '一瞬の間', 'キュートフォーカス', 12, '10', '-'),
    ('N朝比奈こはる', 'N', '', '朝比奈こはる', 'あさひなこはる', 'キュート', 3, 1520, 1380, 1610, 21, '', '', 0, 0, 0, '', '', '', 0, '0', '-'),
    ('SSR[月影のソナタ]氷室れいな', 'SSR', '[月影のソナタ]', '氷室れいな', 'ひむろれいな', 'クール', 2, 5620, 5980, 6210, 40, 'クール', '特技発動率', 40, 10, 9, '中確率', 'しばらくの間', 'オーバーロード', 18, '15', '-'),
    ('SSR[星降る回廊]青山しおり', 'SSR', '[星降る回廊]', '青山しおり', 'あおやましおり', 'クール', 1, 6330, 5560, 5720, 43, 'トリコロール', 'ダンス', 100, 6, 13, '高確率', 'かなりの間', 'クールフォーカス', 16, '14', '限定'),
    ('SR[静寂の図書館]黒川みお', 'SR', '[静寂の図書館]', '黒川みお', 'くろかわみお', 'クール', 1, 3910, 4620, 3980, 35, 'クール', 'ダンス', 48, 4, 9, '中確率', 'しばらくの間', '判定強化', 0, '0', '-'),
    ('SR[蒼い灯台]青山しおり', 'SR', '[蒼い灯台]', '青山しおり', 'あおやましおり', 'クール', 1, 4250, 3890, 4470, 36, 'クール', '全アピール', 30, 10, 7, '高確率', '少しの間', 'スキルブースト', 20, '0', 'イベント'),
    ('R[放課後の音楽室]氷室れいな', 'R', '[放課後の音楽室]', '氷室れいな', 'ひむろれいな', 'クール', 1, 2730, 2980, 2650, 29, 'クール', 'ビジュアル', 30, 3, 11, '中確率', '少しの間', 'スコアアップ', 10, '0', '-'),
    ('N黒川みお', 'N', '', '黒川みお', 'くろかわみお', 'クール', 2, 1440, 1590, 1480, 20, '', '', 0, 0, 0, '', '', '', 0, '0', '-'),
    ('N氷室れいな', 'N', '', '氷室れいな', 'ひむろれいな', 'クール', 0, 1380, 1520, 1610, 20, '', '', 0, 0, 0, '', '', '', 0, '0', '-'),
    ('SSR[向日葵マーチ]夏目ひまり', 'SSR', '[向日葵マーチ]', '夏目ひまり', 'なつめひまり', 'パッション', 1, 5870, 6010, 5690, 41, 'パッション', 'ビジュアル', 90, 10, 7, '中確率', '少しの間', 'コンセントレーション', 22, '0', '-'),
    ('SSR[紅葉のリズム]赤城かえで', 'SSR', '[紅葉のリズム]', '赤城かえで', 'あかぎかえで', 'パッション', 0, 6080, 5740, 5900, 42, '全タイプ', '全アピール', 30, 5, 9, '高確率', 'しばらくの間', 'オールラウンド', 13, '1', '限定'),
    ('SR[夕焼けダッシュ]橘ことね', 'SR', '[夕焼けダッシュ]', '橘ことね', 'たちばなことね', 'パッション', 3, 4380, 4120, 4050, 35, 'パッション', 'ボーカル', 48, 10, 11, '中確率', 'かなりの間', 'コンボボーナス', 15, '0', '限定'),
    ('SR[水しぶきの午後]赤城かえで', 'SR', '[水しぶきの午後]', '赤城かえで', 'あかぎかえで', 'パッション', 1, 3990, 4410, 4200, 37, 'パッション', 'ライフ', 20, 2, 13, '高確率', 'しばらくの間', 'ダメージガード', 0, '0', '-'),
    ('R[はじまりの一歩]夏目ひまり', 'R', '[はじまりの一歩]', '夏目ひまり', 'なつめひまり', 'パッション', 0, 2980, 2660, 2870, 30, 'パッション', '全アピール', 10, 1, 9, '低確率', 'わずかな間', 'パッションフォーカス', 12, '10', '-'),
    ('R[小さな冒険]橘ことね', 'R', '[小さな冒険]', '橘ことね', 'たちばなことね', 'パッション', 1, 2540, 2910, 2780, 28, 'パッション', 'ダンス', 30, 2, 9, '超高確率', 'わずかな間', '判定強化', 0, '0', '-'),
    ('N赤城かえで', 'N', '', '赤城かえで', 'あかぎかえで', 'パッション', 1, 1610, 1470, 1530, 22, '', '', 0, 0, 0, '', '', '', 0, '0', '-');

-- The columns the program computes (Rev*, Sup*, Backup2) start from zero and the base life;
-- Dummy1 and Dummy2 stay NULL, as nothing reads them.
UPDATE IdolList SET
    TotalApl = Vo + Da + Vi,
    RevTotalApl = 0, RevVo = 0, RevDa = 0, RevVi = 0, RevLife = 0,
    SupTotalApl = 0, SupVo = 0, SupDa = 0, SupVi = 0,
    SupTotalGr = 0, SupVoGr = 0, SupDaGr = 0, SupViGr = 0,
    Voice = '-', SoloVer = '-',
    Backup2 = CAST(Life AS TEXT);

-- Two songs of each type; the five difficulties are Debut, Regular, Pro, Master and Master+.
-- PlayTime is in seconds.
INSERT INTO MusicList (MusicType, MusicTitle, DebutLv, DebutNote, RegularLv, RegularNote, ProLv, ProNote, MasterLv, MasterNote, MasterPlusLv, MasterPlusNote, PlayTime) VALUES
    ('全タイプ', 'きらめきポストカード', 7, 120, 12, 235, 17, 452, 26, 688, 29, 812, 124),
    ('全タイプ', 'ななつ星ランタン', 6, 108, 11, 221, 16, 430, 28, 735, 30, 901, 131),
    ('キュート', 'ひだまりベーカリー', 5, 96, 10, 198, 15, 402, 24, 612, 28, 764, 118),
    ('キュート', 'こもれびワルツ', 8, 133, 13, 262, 18, 470, 27, 702, 29, 845, 127),
    ('クール', '星屑トランジット', 7, 127, 13, 258, 18, 488, 28, 741, 30, 912, 129),
    ('クール', '夜明けのコンパス', 6, 112, 12, 240, 16, 436, 25, 655, 28, 790, 122),
    ('パッション', 'サンライズ・パレード', 8, 140, 14, 288, 19, 497, 29, 769, 30, 934, 134),
    ('パッション', 'ソーダ色ファンファーレ', 5, 101, 11, 214, 15, 415, 26, 680, 29, 830, 120);

-- One row for every level the songs use, its figures rising with the level.
INSERT INTO MusicGeneral (MusicLv, UseStamina, Experience, Affection, Coefficient)
SELECT Lv, 10 + Lv / 3, 20 + Lv * 5, 5 + Lv, ROUND(1 + (Lv - 5) * 0.025, 3)
FROM (SELECT DebutLv AS Lv FROM MusicList
      UNION SELECT RegularLv FROM MusicList
      UNION SELECT ProLv FROM MusicList
      UNION SELECT MasterLv FROM MusicList
      UNION SELECT MasterPlusLv FROM MusicList);

-- One row per chart, titled "<MusicTitle>_<Difficulty>". Notes holds the time in seconds of each
-- note, evenly spaced from 3 s to PlayTime - 5 s, and then the end time PlayTime - 3 s: one value
-- more than the chart has notes.
WITH RECURSIVE
    Chart (Title, NoteCount, PlayTime) AS (
        SELECT MusicTitle || '_Debut', DebutNote, PlayTime FROM MusicList
        UNION ALL SELECT MusicTitle || '_Regular', RegularNote, PlayTime FROM MusicList
        UNION ALL SELECT MusicTitle || '_Pro', ProNote, PlayTime FROM MusicList
        UNION ALL SELECT MusicTitle || '_Master', MasterNote, PlayTime FROM MusicList
        UNION ALL SELECT MusicTitle || '_Master+', MasterPlusNote, PlayTime FROM MusicList),
    Note (Title, NoteCount, PlayTime, Number, Times) AS (
        SELECT Title, NoteCount, PlayTime, 1, '3.00' FROM Chart
        UNION ALL
        SELECT Title, NoteCount, PlayTime, Number + 1,
               Times || ',' || PRINTF('%.2f', 3 + Number * (PlayTime - 8.0) / (NoteCount - 1))
        FROM Note WHERE Number < NoteCount)
INSERT INTO NotesList (Title, Notes)
SELECT Title, Times || ',' || PRINTF('%.2f', PlayTime - 3.0) FROM Note WHERE Number = NoteCount;

COMMIT;
