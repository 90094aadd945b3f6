-- The schema of CalraVan.accdb. The database stand-in (stubs/OleDb) builds the database from this
-- script where CalraVan.accdb is missing. MatchDate holds yyyymmdd numbers.
CREATE TABLE Competitions (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    CompetitionName TEXT,
    CompetitionType TEXT,
    Matches INTEGER DEFAULT 0,
    SortOrder INTEGER DEFAULT 0,
    SearchString TEXT,
    Flag TEXT,
    AutoPromo INTEGER DEFAULT 0,
    Playoffs INTEGER DEFAULT 0,
    AutoRelegated INTEGER DEFAULT 0,
    RelePlayoff INTEGER DEFAULT 0
);
CREATE TABLE Matches (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    MatchDate INTEGER DEFAULT 0,
    HomeTeam TEXT,
    AwayTeam TEXT,
    HomeRating REAL DEFAULT 0,
    AwayRating REAL DEFAULT 0,
    HomeGoals INTEGER DEFAULT 0,
    AwayGoals INTEGER DEFAULT 0,
    MatchType TEXT,
    Competition TEXT
);
CREATE TABLE Fixtures (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    HomeTeam TEXT,
    AwayTeam TEXT,
    MatchDate INTEGER DEFAULT 0,
    Checker TEXT,
    Competition TEXT
);
CREATE TABLE Teams (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    TeamName TEXT,
    Rating REAL DEFAULT 0,
    League TEXT,
    HomeWinStreak INTEGER DEFAULT 0,
    AwayWinStreak INTEGER DEFAULT 0,
    AllWinStreak INTEGER DEFAULT 0,
    HomeLossStreak INTEGER DEFAULT 0,
    AwayLossStreak INTEGER DEFAULT 0,
    AllLossStreak INTEGER DEFAULT 0,
    HomeStats TEXT,
    AwayStats TEXT
);
INSERT INTO Competitions (CompetitionName, CompetitionType, Matches, SortOrder, SearchString, Flag) VALUES
    ('English Premier League', 'L', 2, 0, 'E0', 'england'),
    ('English League Championship', 'L', 2, 1, 'E1', 'england'),
    ('English League One', 'L', 2, 2, 'E2', 'england'),
    ('English League Two', 'L', 2, 3, 'E3', 'england'),
    ('Conference Premier', 'L', 2, 4, 'EC', 'england'),
    ('Scottish Premier Division', 'L', 3, 5, 'SC0', 'scotland'),
    ('Scottish League Division One', 'L', 4, 6, 'SC1', 'scotland'),
    ('Scottish League Division Two', 'L', 4, 7, 'SC2', 'scotland'),
    ('Scottish League Division Three', 'L', 4, 8, 'SC3', 'scotland'),
    ('Conference North', 'L', 2, 9, 'ECN', 'england'),
    ('Conference South', 'L', 2, 10, 'ECS', 'england'),
    ('Spanish Primera Liga', 'L', 2, 11, 'SP1', 'es'),
    ('Italian Serie A', 'L', 2, 12, 'I1', 'it'),
    ('German Bundesliga', 'L', 2, 13, 'D1', 'de'),
    ('French Ligue 1', 'L', 2, 14, 'F1', 'fr'),
    ('Dutch Eredivisie', 'L', 2, 15, 'N1', 'nl'),
    ('Belgian Jupiler League', 'L', 2, 16, 'B1', 'be'),
    ('Portuguese Liga', 'L', 2, 17, 'P1', 'pt'),
    ('Greek Super League', 'L', 2, 18, 'G1', 'gr'),
    ('Austrian Bundesliga', 'L', 4, 19, 'A1', 'at'),
    ('Swiss Super League', 'L', 4, 20, 'SW1', 'su'),
    ('Danish Superligaen', 'L', 3, 21, 'DK1', 'dk');
