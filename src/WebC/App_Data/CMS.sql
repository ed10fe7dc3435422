-- Web app C (course system): schema of CMSEntities on SQLite, and the rows a first start needs
-- (two teachers, two students, their users, courses, who teaches and who takes what).
CREATE TABLE Users (Id integer PRIMARY KEY AUTOINCREMENT, UserName nvarchar(50) NOT NULL UNIQUE, Password nvarchar(50) NOT NULL, Type nvarchar(10) NOT NULL);
CREATE TABLE Admins (Id integer PRIMARY KEY AUTOINCREMENT, UID integer NOT NULL REFERENCES Users(Id), Name nvarchar(50));
CREATE TABLE Students (Id integer PRIMARY KEY AUTOINCREMENT, UID integer NOT NULL REFERENCES Users(Id), Name nvarchar(50), RollNo nvarchar(20), CreditHour integer, CGPA real, Address nvarchar(100), Contact nvarchar(20));
CREATE TABLE Teachers (Id integer PRIMARY KEY AUTOINCREMENT, UID integer NOT NULL REFERENCES Users(Id), Name nvarchar(50), Scale integer, Type nvarchar(20));
CREATE TABLE Courses (Id integer PRIMARY KEY AUTOINCREMENT, Title nvarchar(50), Code nvarchar(10), CrdeitHour integer);
CREATE TABLE Teaches (Id integer PRIMARY KEY AUTOINCREMENT, TeacherId integer NOT NULL REFERENCES Teachers(Id), CourseId integer NOT NULL REFERENCES Courses(Id));
CREATE TABLE Takes (Id integer PRIMARY KEY AUTOINCREMENT, StudentId integer NOT NULL REFERENCES Students(Id), TeacherId integer NOT NULL REFERENCES Teachers(Id), CourseId integer NOT NULL REFERENCES Courses(Id));
CREATE TABLE Attendances (Id integer PRIMARY KEY AUTOINCREMENT, StudentId integer NOT NULL REFERENCES Students(Id), CourseId integer NOT NULL REFERENCES Courses(Id), TeacherId integer NOT NULL REFERENCES Teachers(Id), Date datetime NOT NULL, Status bit NOT NULL);
CREATE TABLE Announcements (Id integer PRIMARY KEY AUTOINCREMENT, Title nvarchar(100), Description nvarchar(1000), CourseId integer NOT NULL REFERENCES Courses(Id), TeacherId integer NOT NULL REFERENCES Teachers(Id));
CREATE TABLE Files (Id integer PRIMARY KEY AUTOINCREMENT, Title nvarchar(100), Name nvarchar(200), CourseId integer NOT NULL REFERENCES Courses(Id), TeacherId integer NOT NULL REFERENCES Teachers(Id));
CREATE TABLE Sessionals (Id integer PRIMARY KEY AUTOINCREMENT, Title nvarchar(50), Weightage integer, TotalMarks integer, CourseId integer NOT NULL REFERENCES Courses(Id), TeacherId integer NOT NULL REFERENCES Teachers(Id));
CREATE TABLE Marks (Id integer PRIMARY KEY AUTOINCREMENT, SessionalId integer NOT NULL REFERENCES Sessionals(Id), ObtainedMarks real, StudentId integer NOT NULL REFERENCES Students(Id));
CREATE TABLE AddSubjects (Id integer PRIMARY KEY AUTOINCREMENT, StudentId integer NOT NULL REFERENCES Students(Id), CourseId integer NOT NULL REFERENCES Courses(Id), TeacherId integer NOT NULL REFERENCES Teachers(Id));
CREATE TABLE DropSubjects (Id integer PRIMARY KEY AUTOINCREMENT, StudentId integer NOT NULL REFERENCES Students(Id), CourseId integer NOT NULL REFERENCES Courses(Id), TeacherId integer NOT NULL REFERENCES Teachers(Id));

INSERT INTO Users (Id, UserName, Password, Type) VALUES (1, 'teacher', 'teacher', 'Teacher'), (2, 'teacher2', 'teacher2', 'Teacher'), (3, 'student', 'student', 'Student'), (4, 'student2', 'student2', 'Student');
INSERT INTO Teachers (Id, UID, Name, Scale, Type) VALUES (1, 1, 'Ahmed Khan', 18, 'Lecturer'), (2, 2, 'Bilal Raza', 19, 'Assistant Professor');
INSERT INTO Students (Id, UID, Name, RollNo, CreditHour, CGPA, Address, Contact) VALUES (1, 3, 'Sara Ali', 'BCS-001', 3, 3.5, 'House 1, Street 2', '0300-0000001'), (2, 4, 'Omar Farooq', 'BCS-002', 3, 3.1, 'House 3, Street 4', '0300-0000002');
INSERT INTO Courses (Id, Title, Code, CrdeitHour) VALUES (1, 'Programming Fundamentals', 'CS101', 3), (2, 'Data Structures', 'CS201', 3), (3, 'Databases', 'CS301', 3);
INSERT INTO Teaches (TeacherId, CourseId) VALUES (1, 1), (1, 2), (2, 2), (2, 3);
INSERT INTO Takes (StudentId, TeacherId, CourseId) VALUES (1, 1, 1), (2, 1, 1);
