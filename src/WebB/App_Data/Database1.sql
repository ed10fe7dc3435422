-- Schema of web app B (Database1Entities6) on SQLite. Table and column names are those Code First gives the
-- cms.Models classes. A first start needs no rows: the admin's pages add the students and teachers.
CREATE TABLE attendances (
    Id integer PRIMARY KEY AUTOINCREMENT,
    name nvarchar(50),
    status nvarchar(10),
    date nvarchar(50)
);
CREATE TABLE quizes (
    quizId integer PRIMARY KEY AUTOINCREMENT,
    name nvarchar(50),
    totalMarks int NOT NULL,
    marksObtained int NOT NULL
);
CREATE TABLE Students (
    roll_no nvarchar(50) NOT NULL PRIMARY KEY,
    name nvarchar(50),
    password nvarchar(50)
);
CREATE TABLE Teachers (
    name nvarchar(50) NOT NULL PRIMARY KEY,
    password nvarchar(50)
);
