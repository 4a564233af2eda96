-- Security: the display options, the date-fix codes entered and the deactivation flag.
CREATE TABLE tblDisplayOptions (ZoomFactor TEXT, BackgroundColour TEXT, IsDefault BIT);
INSERT INTO tblDisplayOptions VALUES ('100', 'Color [Control]', FALSE);
CREATE TABLE tblFixDate (ResetCode TEXT, Accepted BIT);
CREATE TABLE tblDeactivated (Deactivated BIT);
INSERT INTO tblDeactivated VALUES (FALSE);
