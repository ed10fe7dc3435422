-- Web app D (conference management): the schema of db_CMSEntities on SQLite, with the seed rows a first start needs.
CREATE TABLE tbladmin (
    id integer PRIMARY KEY AUTOINCREMENT,
    email nvarchar(100) NOT NULL UNIQUE,
    password nvarchar(100) NOT NULL
);

CREATE TABLE tbluser (
    id integer PRIMARY KEY AUTOINCREMENT,
    email nvarchar(100) NOT NULL UNIQUE,
    research_area nvarchar(255),
    country nvarchar(100),
    city nvarchar(100),
    biography nvarchar(1000),
    workplace nvarchar(255),
    name nvarchar(100),
    password nvarchar(100)
);

CREATE TABLE tblConference (
    id integer PRIMARY KEY AUTOINCREMENT,
    name nvarchar(255),
    Sdate datetime,
    Edate datetime,
    country nvarchar(100),
    city nvarchar(100),
    venue nvarchar(255),
    submission_link nvarchar(255),
    agenda nvarchar(1000),
    authenticated bit,
    discipline nvarchar(255),
    website nvarchar(255)
);

CREATE TABLE organizingBody (
    id integer PRIMARY KEY AUTOINCREMENT,
    Designation nvarchar(100),
    Ouser integer NOT NULL REFERENCES tbluser (id),
    conference integer NOT NULL REFERENCES tblConference (id),
    UNIQUE (Ouser, conference)
);

-- attending_as: 1 = invited speaker, 2 = participant.
CREATE TABLE attending (
    Auser integer NOT NULL REFERENCES tbluser (id),
    conference integer NOT NULL REFERENCES tblConference (id),
    attending_as integer NOT NULL,
    PRIMARY KEY (Auser, conference)
);

CREATE TABLE achievement (
    id integer PRIMARY KEY AUTOINCREMENT,
    Auser integer NOT NULL REFERENCES tbluser (id),
    title nvarchar(255)
);

-- subtype: 1 tutorial, 2 workshop, 3 PhD symposium, 4 extra event, 5 accepted paper.
CREATE TABLE submission (
    id integer PRIMARY KEY AUTOINCREMENT,
    title nvarchar(255),
    discription nvarchar(1000),
    conference integer NOT NULL REFERENCES tblConference (id),
    subtype integer NOT NULL
);

-- A submission's people: suser1 = the user and name = 'speaker' / 'organizer', or (accepted papers) suser1 NULL and name = an author.
CREATE TABLE suser (
    suser1 integer REFERENCES tbluser (id),
    submission integer NOT NULL REFERENCES submission (id),
    name nvarchar(255),
    UNIQUE (suser1, submission, name)
);

CREATE TABLE tblconversation (
    user1 integer NOT NULL REFERENCES tbluser (id),
    user2 integer NOT NULL REFERENCES tbluser (id),
    conver nvarchar(1000)
);

CREATE TABLE tblsession (
    id integer PRIMARY KEY AUTOINCREMENT,
    conference integer NOT NULL REFERENCES tblConference (id),
    Sday integer NOT NULL,
    Stime nvarchar(8) NOT NULL,
    Etime nvarchar(8) NOT NULL,
    title nvarchar(255),
    venue nvarchar(255)
);

CREATE VIEW organizing_body AS
    SELECT u.id AS user_id, u.name AS name, o.conference AS conference
    FROM organizingBody o JOIN tbluser u ON u.id = o.Ouser;

CREATE VIEW participants_list AS
    SELECT u.name AS user_name, c.name AS name, c.id AS id, u.id AS user_id, u.email AS email, u.research_area AS research_area
    FROM attending a JOIN tbluser u ON u.id = a.Auser JOIN tblConference c ON c.id = a.conference
    WHERE a.attending_as = 2;

CREATE VIEW suser1 AS
    SELECT u.name AS name, u.id AS id, s.submission AS submission, s.name AS dezig
    FROM suser s JOIN tbluser u ON u.id = s.suser1;

CREATE VIEW vw_accepted_papers AS
    SELECT s.name AS name, p.title AS title, p.discription AS discription, p.conference AS conference
    FROM submission p JOIN suser s ON s.submission = p.id
    WHERE p.subtype = 5 AND s.suser1 IS NULL;

CREATE VIEW vw_myOrganizingEvent AS
    SELECT c.name AS name, o.Ouser AS ouser, c.authenticated AS auth, c.id AS conference
    FROM organizingBody o JOIN tblConference c ON c.id = o.conference;

CREATE VIEW vw_myOrganizingEvents AS
    SELECT c.name AS name, o.Ouser AS ouser, c.id AS conference
    FROM organizingBody o JOIN tblConference c ON c.id = o.conference;

CREATE VIEW vw_myevents AS
    SELECT u.id AS userid, u.name AS user, c.id AS conferenceid, c.name AS conference, a.attending_as AS attending_as
    FROM attending a JOIN tbluser u ON u.id = a.Auser JOIN tblConference c ON c.id = a.conference;

CREATE VIEW vw_particapants AS
    SELECT c.id AS conference_id, c.name AS conference_name, u.id AS user_id, u.name AS user_name, a.attending_as AS attending_as,
        u.email AS email, u.research_area AS research_area
    FROM attending a JOIN tbluser u ON u.id = a.Auser JOIN tblConference c ON c.id = a.conference;

-- First start: the administrator who approves conferences.
INSERT INTO tbladmin (email, password) VALUES ('admin@cms.example', 'admin');
