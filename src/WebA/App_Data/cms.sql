-- Schema of web app A (cmsEntities38) on SQLite, with the seed rows a first start needs.
-- Table and column names are those Code First gives the cms.Models classes.
CREATE TABLE Logins (
    name nvarchar(50) NOT NULL PRIMARY KEY,
    password nvarchar(50),
    status nchar(10)
);
-- status was nchar(10): SQL Server pads it to ten characters, and the code compares it padded ("admin     ").
CREATE TRIGGER Logins_pad_status AFTER INSERT ON Logins
BEGIN
    UPDATE Logins SET status = substr(NEW.status || '          ', 1, 10) WHERE name = NEW.name;
END;
CREATE TABLE Students (
    Id nvarchar(50) NOT NULL PRIMARY KEY,
    name nvarchar(40),
    fname nvarchar(50),
    cnic nvarchar(50),
    address nvarchar(50),
    phoneNo nvarchar(50),
    email nvarchar(50)
);
CREATE TABLE Teachers (
    Id nvarchar(50) NOT NULL PRIMARY KEY,
    name nvarchar(40),
    fname nvarchar(40),
    cnic nvarchar(50),
    address nvarchar(40),
    phoneNo nvarchar(20),
    email nvarchar(50)
);
CREATE TABLE Addsubjectteachers (
    Id integer PRIMARY KEY AUTOINCREMENT,
    TeacherName nvarchar(50),
    subject nvarchar(50),
    claass nvarchar(50)
);
CREATE TABLE AddSubjectToStudents (
    Id integer PRIMARY KEY AUTOINCREMENT,
    StudentId nvarchar(50),
    subject nvarchar(50),
    claass nvarchar(50),
    TeacherName nvarchar(50)
);
CREATE TABLE Attendances (
    Id integer PRIMARY KEY AUTOINCREMENT,
    ids nvarchar(50),
    subject nvarchar(50),
    claass nvarchar(50),
    datee nvarchar(50),
    attendancee nvarchar(10)
);
CREATE TABLE CompleteMarks (
    ID integer PRIMARY KEY AUTOINCREMENT,
    rolNo nvarchar(50),
    subject nvarchar(50),
    claass nvarchar(50),
    marks nvarchar(50),
    activity nvarchar(50)
);
CREATE TABLE Marks (
    ID integer PRIMARY KEY AUTOINCREMENT,
    rolNo nvarchar(50),
    subject nvarchar(50),
    claass nvarchar(50),
    marks nvarchar(50),
    activity nvarchar(50),
    totalmarks nvarchar(50),
    grade nvarchar(10)
);
CREATE TABLE Notices (
    Id integer PRIMARY KEY AUTOINCREMENT,
    TeacherName nvarchar(50),
    subject nvarchar(50),
    claass nvarchar(50),
    filePath nvarchar(200),
    fileName nvarchar(100),
    fieType nvarchar(100)
);

-- The administrator's login (change the password after the first start).
INSERT INTO Logins (name, password, status) VALUES ('admin', 'admin', 'admin');
