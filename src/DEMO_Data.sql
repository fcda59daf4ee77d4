-- DEMO_Data.mdb: the tables and columns of BIM_DataDataSet, keyed as its constraints. IDs are
-- numbered by the database. Deleting a student deletes its behaviors, and deleting a student's
-- behavior deletes its goals, objectives and interventions. The tables start empty.
CREATE TABLE Behavior (
    BehaviorID INTEGER PRIMARY KEY AUTOINCREMENT,
    BehaviorNumber SMALLINT,
    Custom VARCHAR(1),
    Description MEMO
);

CREATE TABLE Goal (
    GoalID INTEGER PRIMARY KEY AUTOINCREMENT,
    BehaviorID INT REFERENCES Behavior (BehaviorID),
    GoalNumber SMALLINT,
    Custom VARCHAR(1),
    Description MEMO
);

CREATE TABLE Objective (
    ObjectiveID INTEGER PRIMARY KEY AUTOINCREMENT,
    BehaviorID INT REFERENCES Behavior (BehaviorID),
    ObjectiveNumber SMALLINT,
    Custom VARCHAR(1),
    Description MEMO
);

CREATE TABLE Intervention (
    InterventionID INTEGER PRIMARY KEY AUTOINCREMENT,
    BehaviorID INT REFERENCES Behavior (BehaviorID),
    InterventionNumber SMALLINT,
    Custom VARCHAR(1),
    Description MEMO
);

CREATE TABLE Student (
    StudentID INTEGER PRIMARY KEY AUTOINCREMENT,
    StudentFirstName VARCHAR(150),
    StudentLastName VARCHAR(150),
    StudentNumber VARCHAR(25),
    Gender VARCHAR(6),
    School VARCHAR(100),
    Class VARCHAR(20),
    Grade VARCHAR(25),
    City VARCHAR(50),
    State VARCHAR(50),
    Parents VARCHAR(255),
    TeamMembers VARCHAR(255),
    DateOfBirth DATETIME,
    ObservationDate DATETIME,
    AgeAtObservationYears TINYINT,
    AgeAtObservationMonths TINYINT,
    AgeAtObservationDays TINYINT,
    Notes MEMO,
    HistoryConcern BIT,
    RepeatedGrade BIT,
    WhenRepeated VARCHAR(50),
    PreviousTesting MEMO,
    HearingScreening MEMO,
    VisionScreening MEMO,
    Assessor VARCHAR(50),
    InformationSource VARCHAR(20)
);

CREATE TABLE StudentBehavior (
    StudentID INT NOT NULL REFERENCES Student (StudentID) ON DELETE CASCADE,
    BehaviorID INT NOT NULL REFERENCES Behavior (BehaviorID),
    TimeOfDay VARCHAR(20),
    Setting INT,
    Antecedent INT,
    Duration VARCHAR(20),
    Intensity VARCHAR(50),
    Frequency VARCHAR(50),
    Outcome INT,
    [Function] INT,
    EducationalImpact MEMO,
    EvaluationResults MEMO,
    SettingText MEMO,
    AntecedentText MEMO,
    OutcomeText MEMO,
    FunctionText MEMO,
    PRIMARY KEY (StudentID, BehaviorID)
);

CREATE TABLE StudentGoal (
    StudentID INT NOT NULL,
    BehaviorID INT NOT NULL,
    GoalID INT NOT NULL REFERENCES Goal (GoalID),
    PRIMARY KEY (StudentID, BehaviorID, GoalID),
    FOREIGN KEY (StudentID, BehaviorID) REFERENCES StudentBehavior (StudentID, BehaviorID) ON DELETE CASCADE
);

CREATE TABLE StudentObjective (
    StudentID INT NOT NULL,
    BehaviorID INT NOT NULL,
    ObjectiveID INT NOT NULL REFERENCES Objective (ObjectiveID),
    PRIMARY KEY (StudentID, BehaviorID, ObjectiveID),
    FOREIGN KEY (StudentID, BehaviorID) REFERENCES StudentBehavior (StudentID, BehaviorID) ON DELETE CASCADE
);

CREATE TABLE StudentIntervention (
    StudentID INT NOT NULL,
    BehaviorID INT NOT NULL,
    InterventionID INT NOT NULL REFERENCES Intervention (InterventionID),
    InterventionDate DATETIME,
    InterventionOutcome BIT,
    InterventionDecision MEMO,
    PRIMARY KEY (StudentID, BehaviorID, InterventionID),
    FOREIGN KEY (StudentID, BehaviorID) REFERENCES StudentBehavior (StudentID, BehaviorID) ON DELETE CASCADE
);

CREATE TABLE Version (
    Version REAL PRIMARY KEY NOT NULL,
    Initial VARCHAR(3),
    VersionDate DATETIME,
    Notes MEMO
);
