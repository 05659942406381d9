CREATE TABLE IF NOT EXISTS SecurityAdministrators (
    UserID varchar(100) NOT NULL,
    Role varchar(100) NOT NULL,
    PRIMARY KEY (UserID, Role)
);

CREATE TABLE IF NOT EXISTS NotificationGroups (
    NotificationGroupID serial PRIMARY KEY,
    NotificationGroup varchar(50) NOT NULL,
    Description varchar(250) NOT NULL
);
