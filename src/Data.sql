-- Schema of Data.dat, the program's database (SQLite, reached through the ADODB and OleDb
-- replacements in stubs/). Yes/No columns are BOOLEAN, currency CURRENCY, and text compares
-- without case as Jet's does.
CREATE TABLE tblSubjectName (
    lngAutoID INTEGER PRIMARY KEY AUTOINCREMENT,
    txtSubjectName TEXT COLLATE NOCASE,
    chkTwoPart BOOLEAN DEFAULT 0
);

-- lngAutoID is not unique: every subject numbers its rows 1-31 (part a) and 32-62 (part b).
CREATE TABLE tblCatagories (
    lngAutoID INTEGER,
    lngFamKey INTEGER,
    txtTwoPartId TEXT COLLATE NOCASE,
    bytSubSort TINYINT,
    txtCatID TEXT COLLATE NOCASE,
    txtCatagory TEXT COLLATE NOCASE,
    curQuestValue CURRENCY,
    memQuestion TEXT COLLATE NOCASE,
    txtQuestOle TEXT COLLATE NOCASE,
    memAnswer TEXT COLLATE NOCASE,
    txtAnsOle TEXT COLLATE NOCASE,
    chkDouble BOOLEAN DEFAULT 0
);

CREATE TABLE tblMatch (
    lngAutoIdent INTEGER PRIMARY KEY AUTOINCREMENT,
    dtmDate DATETIME,
    txtTeam01 TEXT COLLATE NOCASE,
    txtTeam02 TEXT COLLATE NOCASE,
    txtTeam03 TEXT COLLATE NOCASE,
    txtTeam04 TEXT COLLATE NOCASE,
    curTeam01 CURRENCY,
    curTeam02 CURRENCY,
    curTeam03 CURRENCY,
    curTeam04 CURRENCY,
    bytTeamCount TINYINT,
    txtCatagory TEXT COLLATE NOCASE
);

CREATE TABLE tblTeamWinnings (
    lngAutoIdent INTEGER PRIMARY KEY AUTOINCREMENT,
    txtTeam TEXT COLLATE NOCASE,
    curTotal CURRENCY,
    dtmDate DATETIME,
    bolWon BOOLEAN DEFAULT 0
);

-- One wide row per value row of the answer sheet's subject, filled by Load_Report.
CREATE TABLE tblTEMP (
    intSort INTEGER,
    txtSubjectName TEXT COLLATE NOCASE,
    lngSubjIdent INTEGER,
    qselCat1_txtTwoPartId TEXT COLLATE NOCASE,
    qselCat1_txtCatId TEXT COLLATE NOCASE,
    qselCat1_txtCatagory TEXT COLLATE NOCASE,
    qselCat1_curQuestValue CURRENCY,
    qselCat1_memQuestion TEXT COLLATE NOCASE,
    qselCat1_memAnswer TEXT COLLATE NOCASE,
    qselCat1_chkDouble TEXT COLLATE NOCASE,
    qselCat2_txtTwoPartId TEXT COLLATE NOCASE,
    qselCat2_txtCatId TEXT COLLATE NOCASE,
    qselCat2_txtCatagory TEXT COLLATE NOCASE,
    qselCat2_curQuestValue CURRENCY,
    qselCat2_memQuestion TEXT COLLATE NOCASE,
    qselCat2_memAnswer TEXT COLLATE NOCASE,
    qselCat2_chkDouble TEXT COLLATE NOCASE,
    qselCat3_txtTwoPartId TEXT COLLATE NOCASE,
    qselCat3_txtCatId TEXT COLLATE NOCASE,
    qselCat3_txtCatagory TEXT COLLATE NOCASE,
    qselCat3_curQuestValue CURRENCY,
    qselCat3_memQuestion TEXT COLLATE NOCASE,
    qselCat3_memAnswer TEXT COLLATE NOCASE,
    qselCat3_chkDouble TEXT COLLATE NOCASE,
    qselCat4_txtTwoPartId TEXT COLLATE NOCASE,
    qselCat4_txtCatId TEXT COLLATE NOCASE,
    qselCat4_txtCatagory TEXT COLLATE NOCASE,
    qselCat4_curQuestValue CURRENCY,
    qselCat4_memQuestion TEXT COLLATE NOCASE,
    qselCat4_memAnswer TEXT COLLATE NOCASE,
    qselCat4_chkDouble TEXT COLLATE NOCASE,
    qselCat5_txtTwoPartId TEXT COLLATE NOCASE,
    qselCat5_txtCatId TEXT COLLATE NOCASE,
    qselCat5_txtCatagory TEXT COLLATE NOCASE,
    qselCat5_curQuestValue CURRENCY,
    qselCat5_memQuestion TEXT COLLATE NOCASE,
    qselCat5_memAnswer TEXT COLLATE NOCASE,
    qselCat5_chkDouble TEXT COLLATE NOCASE,
    qselCat6_txtTwoPartId TEXT COLLATE NOCASE,
    qselCat6_txtCatId TEXT COLLATE NOCASE,
    qselCat6_txtCatagory TEXT COLLATE NOCASE,
    qselCat6_curQuestValue CURRENCY,
    qselCat6_memQuestion TEXT COLLATE NOCASE,
    qselCat6_memAnswer TEXT COLLATE NOCASE,
    qselCat6_chkDouble TEXT COLLATE NOCASE,
    qselCat7_txtCatId TEXT COLLATE NOCASE,
    qselCat7_txtCatagory TEXT COLLATE NOCASE,
    qselCat7_memQuestion TEXT COLLATE NOCASE,
    qselCat7_memAnswer TEXT COLLATE NOCASE
);
