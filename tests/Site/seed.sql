-- Test data that the site loads at its start.
INSERT INTO sys_Messages (ClassName, MessageName, MessageNumber, MessageText) VALUES
    ('LCApplication', 'Saved', NULL, 'The application is saved.'),
    ('LCApplication', 'Saved', 2, 'The amendment is saved.'),
    ('Global', 'Timeout', NULL, 'The bank did not answer in time.');
