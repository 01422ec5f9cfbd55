-- Entertainment Manager database: the tables and views that the code reads and writes, and the
-- settings a new installation starts with. No catalogue ships; one administrator account does
-- (user admin, its password in the README, stored encrypted as SLMain.Encryptor makes it).

CREATE TABLE SettingsMain (PKey int IDENTITY(1,1) PRIMARY KEY, Meta nvarchar(50), ID nvarchar(50), Value nvarchar(255), DefaultValue nvarchar(255), Sort int DEFAULT 0, Status nvarchar(1) DEFAULT 'a')
GO
CREATE TABLE UserMain (PKey int IDENTITY(1,1) PRIMARY KEY, UserName nvarchar(50), UserPassword nvarchar(255), SecQues nvarchar(255), SecAns nvarchar(255),
    ApprovalState nvarchar(20) DEFAULT 'Pending', Comments nvarchar(255), NeedsPswdChng int DEFAULT 0, LoginCount int DEFAULT 0, Status nvarchar(1) DEFAULT 'a')
GO
CREATE TABLE ErrorLogMain (PKey int IDENTITY(1,1) PRIMARY KEY, ErrInitiator nvarchar(max), ErrSource nvarchar(max), ErrMessage nvarchar(max), ErrTargetSite nvarchar(max),
    ErrDescription nvarchar(max), ErrStackTrace nvarchar(max), ErrComments nvarchar(max), LogTime datetime DEFAULT (GETDATE()))
GO
CREATE TABLE VolumeMain (PKey int IDENTITY(1,1) PRIMARY KEY, Volume nvarchar(100), Description nvarchar(255), Status nvarchar(1) DEFAULT 'a')
GO
CREATE TABLE CollectionMain (PKey int IDENTITY(1,1) PRIMARY KEY, Collection nvarchar(100), Description nvarchar(255), Status nvarchar(1) DEFAULT 'a')
GO
CREATE TABLE CondMain (PKey int IDENTITY(1,1) PRIMARY KEY, Condition nvarchar(100), Description nvarchar(255), Status nvarchar(1) DEFAULT 'a')
GO
CREATE TABLE MediumMain (PKey int IDENTITY(1,1) PRIMARY KEY, Medium nvarchar(100), Description nvarchar(255), Status nvarchar(1) DEFAULT 'a')
GO
CREATE TABLE RegionMain (PKey int IDENTITY(1,1) PRIMARY KEY, Region nvarchar(100), Description nvarchar(255), Status nvarchar(1) DEFAULT 'a')
GO
CREATE TABLE LayerMain (PKey int IDENTITY(1,1) PRIMARY KEY, Layer nvarchar(100), Description nvarchar(255), Status nvarchar(1) DEFAULT 'a')
GO
CREATE TABLE ColourMain (PKey int IDENTITY(1,1) PRIMARY KEY, Colour nvarchar(100), Description nvarchar(255), Status nvarchar(1) DEFAULT 'a')
GO
CREATE TABLE VCodecMain (PKey int IDENTITY(1,1) PRIMARY KEY, VCodec nvarchar(100), Description nvarchar(255), Status nvarchar(1) DEFAULT 'a')
GO
CREATE TABLE ACodecMain (PKey int IDENTITY(1,1) PRIMARY KEY, ACodec nvarchar(100), Description nvarchar(255), Status nvarchar(1) DEFAULT 'a')
GO
CREATE TABLE PeopleMain (PKey int IDENTITY(1,1) PRIMARY KEY, Name nvarchar(255), Status nvarchar(1) DEFAULT 'a')
GO
-- EntertainmentType: 0 movie, 1 TV series (UniversalLayer.eEntertainmentType).
CREATE TABLE EntertainmentMain (PKey int IDENTITY(1,1) PRIMARY KEY, EntertainmentType int DEFAULT 0, StagePKey int, SerialNo int, Title nvarchar(255), AlternateTitle nvarchar(255),
    IMDbCode nvarchar(20), IMDbRating float, CustomRating float, tmpSeen nvarchar(10), tmpLoaned bit DEFAULT 0, Seen bit DEFAULT 0, tmpDirector nvarchar(255), Director nvarchar(255),
    Genre nvarchar(255), Year int, Studio nvarchar(255), Cast nvarchar(max), Plot nvarchar(max), Notes nvarchar(max), Country nvarchar(100), Poster nvarchar(255), PosterLocation nvarchar(255),
    Classification nvarchar(50), nDiscs int, RunTime int, IMDbLink nvarchar(255), IMDbTrailerLink nvarchar(255), OfficialSite nvarchar(255), WikipediaLink nvarchar(255), MyReviews nvarchar(max),
    Status nvarchar(1) DEFAULT 'a', VolumeMainPKey int, CollectionMainPKey int, LayerMainPKey int, ColourMainPKey int, RegionMainPKey int, MediumMainPKey int, VCodecMainPKey int,
    ACodecMainPKey int, CondMainPKey int, RelDirectorPKey int, SeriesParentPKey int, SeriesID nvarchar(50), SeriesTitle nvarchar(255))
GO
CREATE TABLE WatchlistMain (PKey int IDENTITY(1,1) PRIMARY KEY, EntertainmentMainPKey int, DateAdded datetime, DateWatched datetime)
GO
CREATE VIEW UserDetailsView AS SELECT PKey, UserName, UserPassword, SecQues, SecAns, ApprovalState, Comments, NeedsPswdChng, LoginCount, Status FROM UserMain WHERE Status <> 'd'
GO
-- Every title with its details; the movie and series views and the search read it.
CREATE VIEW WatchlistDetailsView AS
SELECT E.PKey, E.EntertainmentType, E.StagePKey, E.SerialNo, E.tmpLoaned, E.Title, E.AlternateTitle, E.IMDbCode AS ID, E.tmpSeen, E.Seen, E.IMDbRating AS Rating,
    E.CustomRating AS MyRating, E.tmpDirector, E.Director, V.Volume, E.Genre, E.Year, E.Studio, C.Collection, E.Cast, E.Plot, E.Notes, E.Country, E.Poster, E.PosterLocation,
    E.Classification, E.nDiscs, E.RunTime, L.Layer, CL.Colour, R.Region, M.Medium, VC.VCodec, AC.ACodec, CD.Condition, E.IMDbLink, E.IMDbTrailerLink, E.OfficialSite,
    E.WikipediaLink, E.MyReviews, E.Status, E.VolumeMainPKey, E.CollectionMainPKey, E.LayerMainPKey, E.ColourMainPKey, E.RegionMainPKey, E.MediumMainPKey, E.VCodecMainPKey,
    E.ACodecMainPKey, E.CondMainPKey, E.RelDirectorPKey, E.SeriesParentPKey, E.SeriesID, E.SeriesTitle
FROM EntertainmentMain E
    LEFT JOIN VolumeMain V ON E.VolumeMainPKey = V.PKey LEFT JOIN CollectionMain C ON E.CollectionMainPKey = C.PKey
    LEFT JOIN LayerMain L ON E.LayerMainPKey = L.PKey LEFT JOIN ColourMain CL ON E.ColourMainPKey = CL.PKey
    LEFT JOIN RegionMain R ON E.RegionMainPKey = R.PKey LEFT JOIN MediumMain M ON E.MediumMainPKey = M.PKey
    LEFT JOIN VCodecMain VC ON E.VCodecMainPKey = VC.PKey LEFT JOIN ACodecMain AC ON E.ACodecMainPKey = AC.PKey
    LEFT JOIN CondMain CD ON E.CondMainPKey = CD.PKey
WHERE E.Status <> 'd'
GO
CREATE VIEW MuveeDetailsView AS SELECT * FROM WatchlistDetailsView WHERE EntertainmentType = 0
GO
CREATE VIEW SeriesDetailsView AS SELECT * FROM WatchlistDetailsView WHERE EntertainmentType = 1
GO
CREATE VIEW Volume AS SELECT PKey, Volume AS Title, Description FROM VolumeMain WHERE Status <> 'd'
GO
CREATE VIEW Collection AS SELECT PKey, Collection AS Title, Description FROM CollectionMain WHERE Status <> 'd'
GO
CREATE VIEW JunctionEntityVolume AS SELECT PKey AS EntertainmentPKey, VolumeMainPKey AS VolumePKey FROM EntertainmentMain
GO
CREATE VIEW JunctionEntityCollection AS SELECT PKey AS EntertainmentPKey, CollectionMainPKey AS CollectionPKey FROM EntertainmentMain
GO
-- Seen: 1 once watched, 2 while the entry is pending.
CREATE VIEW WatchlistView AS
SELECT W.PKey, W.EntertainmentMainPKey, CONCAT(E.Title, ' / ', E.Director) AS TitleDirector, E.RunTime, CONCAT(E.IMDbRating, '') AS Rating,
    CASE WHEN W.DateWatched IS NULL THEN 2 ELSE 1 END AS Seen, W.DateAdded, W.DateWatched
FROM WatchlistMain W INNER JOIN EntertainmentMain E ON W.EntertainmentMainPKey = E.PKey
GO
INSERT INTO SettingsMain (Meta, ID, Value, DefaultValue, Sort) VALUES
    ('Fields', 'All', 'Title,AlternateTitle,Director,Genre,Studio,Country,Classification,Cast,Plot,Notes,Year,RunTime,nDiscs,Rating,MyRating,SerialNo,Seen', 'Title', 0),
    ('Fields', 'String', 'Title,AlternateTitle,Director,Genre,Studio,Country,Classification', 'Title', 0),
    ('Fields', 'StringMax', 'Cast,Plot,Notes', 'Plot', 0),
    ('Fields', 'Numeric', 'Year,RunTime,nDiscs,Rating,MyRating,SerialNo', 'Year', 0),
    ('Fields', 'Binary', 'Seen', 'Seen', 0),
    ('ErrorLog', 'FileLog', 'True', 'True', 0),
    ('ErrorLog', 'DBLog', 'True', 'True', 0),
    ('ErrorLog', 'Display', 'True', 'True', 0),
    ('Cryptography', 'EncryptionKey', 'EntMgr#2026', 'EntMgr#2026', 0),
    ('PswdMgmt', 'EncryptionLevel', '2', '1', 0),
    ('PswdMgmt', 'PasswordLength', '8', '8', 0),
    ('UserMgmt', 'PasswordStrengthThreshold', '0.8', '0.8', 0),
    ('UserMgmt', 'DefaultPassword', 'Welcome#2026', 'Welcome#2026', 0),
    ('UserMgmt', 'AllowedChngDefSkips', '3', '3', 0),
    ('Poster', 'Path', 'img', 'img', 0),
    ('Poster', 'Extension', 'jpg', 'jpg', 0),
    ('Poster', 'Default', 'DefaultPoster', 'DefaultPoster', 0),
    ('Poster', 'DefaultGrid', 'DefaultPoster', 'DefaultPoster', 0),
    ('Splash', 'Default', 'Splash', 'Splash', 0),
    ('nDiscs', 'Minimum', '1', '1', 1), ('nDiscs', 'Default', '1', '1', 2), ('nDiscs', 'Maximum', '10', '10', 3),
    ('ReleaseYear', 'Minimum', '1900', '1900', 1), ('ReleaseYear', 'Default', '2000', '2000', 2), ('ReleaseYear', 'Maximum', '2100', '2100', 3),
    ('RunTime', 'Minimum', '1', '1', 1), ('RunTime', 'Default', '90', '90', 2), ('RunTime', 'Maximum', '500', '500', 3),
    ('TVSeason', 'Minimum', '1', '1', 1), ('TVSeason', 'Default', '1', '1', 2), ('TVSeason', 'Maximum', '30', '30', 3),
    ('TVEpisode', 'Minimum', '1', '1', 1), ('TVEpisode', 'Default', '1', '1', 2), ('TVEpisode', 'Maximum', '100', '100', 3),
    ('SecurityQuestions', 'Q1', 'What is the name of your first pet?', '', 1),
    ('SecurityQuestions', 'Q2', 'In which city were you born?', '', 2),
    ('SecurityQuestions', 'Q3', 'What was your first film at the cinema?', '', 3)
GO
INSERT INTO UserMain (UserName, UserPassword, SecQues, SecAns, ApprovalState, Comments) VALUES
    ('admin', 'DmVX0fSdcxnzV3jU9upMKMBNJIDQTBTZ+43vrhaccJA=', 'In which city were you born?', 'London', 'Admin', 'Administrator')
GO
