-- The application's database (SQLite). The start creates it from this file when it is absent.

CREATE TABLE ColourSettings (
    BaseColor       TEXT NOT NULL,
    BackgroundColor TEXT NOT NULL
);
INSERT INTO ColourSettings (BaseColor, BackgroundColor) VALUES ('#2B579A', '#FFFFFF');

CREATE TABLE SecurityAdminRoles (
    UserID TEXT NOT NULL,
    Role   TEXT NOT NULL,
    PRIMARY KEY (UserID, Role)
);

CREATE TABLE PasswordListTemplates (
    PasswordListTemplateID INTEGER PRIMARY KEY,
    PasswordList           TEXT NOT NULL,
    Description            TEXT NOT NULL DEFAULT '',
    ImageFileName          TEXT NOT NULL DEFAULT ''
);

CREATE TABLE UserAccountPolicies (
    PolicyID                               INTEGER PRIMARY KEY,
    PolicyName                             TEXT NOT NULL,
    Description                            TEXT NOT NULL,
    PasswordVisibility                     TEXT,
    AutoGeneratePasswords                  TEXT,
    EnableSearchStickiness                 TEXT,
    ShowActionsToolbar                     TEXT,
    Locale                                 TEXT,
    AuthenticationOption                   TEXT,
    P_ShowHeader                           TEXT,
    P_ShowFilters                          TEXT,
    RA_ShowHeader                          TEXT,
    RA_Visible                             TEXT,
    PagerStyle                             TEXT,
    Charts_Visible                         TEXT,
    SortPasswordListGrids                  TEXT,
    DockSettings                           TEXT,
    Statistics_Visible                     TEXT,
    StatisticsGraphType                    TEXT,
    StatisticsGraphStacked                 TEXT,
    StatisticsGraphTheme                   TEXT,
    SortHomeFolderGrids                    TEXT,
    MobileHomePage                         TEXT,
    MobileMaxRecords                       TEXT,
    Enabled                                INTEGER,
    BaseColor                              TEXT,
    BackgroundColor                        TEXT,
    PieChartTheme                          TEXT,
    DefaultPasswordListTemplate            TEXT,
    DefaultPasswordListTemplatePermissions TEXT,
    LinkToTemplate                         TEXT,
    DefaultPrivatePasswordListTemplate     TEXT,
    LinkPrivateToTemplate                  TEXT,
    CollapseTree                           TEXT,
    HideNodes                              TEXT,
    NavTreeNodeLimit                       TEXT,
    PasswordsLoadOnDemand                  TEXT,
    HostsNavTreeNodeLimit                  TEXT,
    HostsLoadOnDemand                      TEXT
);
