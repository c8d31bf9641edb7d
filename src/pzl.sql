-- pzl.db, the database of WordSplitter: the saved puzzles, the three dictionaries and the help topics.
-- The build runs this script with sqlite3 when the database file is missing.

CREATE TABLE tblPuzzles (
    PuzzleID INTEGER PRIMARY KEY AUTOINCREMENT,
    WordPhrase TEXT,
    FourLtrWords TEXT,
    FiveLtrWords TEXT,
    SixLtrWords TEXT,
    FourFound TEXT,
    FiveFound TEXT,
    SixFound TEXT
);

CREATE TABLE tblDictionary_4 (Word TEXT PRIMARY KEY);
CREATE TABLE tblDictionary_5 (Word TEXT PRIMARY KEY);
CREATE TABLE tblDictionary_6 (Word TEXT PRIMARY KEY);

-- The words of Debian's wamerican-small list that are 4, 5 or 6 lowercase letters a to z.
CREATE TABLE tmpWordList (Word TEXT);
.import /usr/share/dict/american-english-small tmpWordList
INSERT INTO tblDictionary_4 SELECT DISTINCT Word FROM tmpWordList WHERE length(Word) = 4 AND Word NOT GLOB '*[^a-z]*';
INSERT INTO tblDictionary_5 SELECT DISTINCT Word FROM tmpWordList WHERE length(Word) = 5 AND Word NOT GLOB '*[^a-z]*';
INSERT INTO tblDictionary_6 SELECT DISTINCT Word FROM tmpWordList WHERE length(Word) = 6 AND Word NOT GLOB '*[^a-z]*';
DROP TABLE tmpWordList;

CREATE TABLE tblHelp (
    HelpID INTEGER PRIMARY KEY AUTOINCREMENT,
    Topic TEXT,
    Detail TEXT
);

INSERT INTO tblHelp (Topic, Detail) VALUES
('Creating a Puzzle', 'Click Create Puzzle, or the picture on the main window. Type a word or phrase and press Enter or click Calculate: WordSplitter finds every 4, 5 and 6 letter dictionary word hidden in its letters. Cancel stops a long search; Clear starts again. Save keeps the puzzle; Save & Play keeps it and starts playing it at once.'),
('Opening a Puzzle', 'Click Open Puzzle to see your saved puzzles with how many words of each length you have found. Pick one and click Open, or double-click it. Delete removes the chosen puzzle for good.'),
('Playing', 'Type a word made from the letters of the phrase into the box under it and press Enter. A word of 4, 5 or 6 letters that the puzzle holds goes into its list, and the counts show how many you have found. Your words are saved as you find them. Find them all to complete the puzzle.'),
('Hints', 'Stuck? Click Hint: it types the first letter of a word you have not found yet. Click Hint again for the next letter, until the whole word is there.'),
('Printing a Puzzle', 'With a puzzle open, click Print Puzzle. The preview shows the phrase, how many words of each length there are, how many begin with each letter, and the answers. Click Print Puzzle to print the sheet, or Close Preview to go back to the game.'),
('The Dictionary', 'Click Dictionary to see the words that puzzles are made from, 4, 5 and 6 letters long. Add a word in the empty row at the bottom of its list, change a word by typing over it, or select a row and press Delete to remove it. Click Save to keep the changes; new puzzles use them.');

-- The puzzles with how many of their words are found, as "<found> of <total> found". The lists are
-- ", "-separated words; an empty or missing list counts 0.
CREATE VIEW qryOpenView AS
SELECT PuzzleID, WordPhrase, FourLtrWords, FiveLtrWords, SixLtrWords, FourFound, FiveFound, SixFound,
    (CASE WHEN ifnull(FourFound, '') = '' THEN 0 ELSE length(FourFound) - length(replace(FourFound, ',', '')) + 1 END) || ' of ' ||
    (CASE WHEN ifnull(FourLtrWords, '') = '' THEN 0 ELSE length(FourLtrWords) - length(replace(FourLtrWords, ',', '')) + 1 END) || ' found' AS FourCount,
    (CASE WHEN ifnull(FiveFound, '') = '' THEN 0 ELSE length(FiveFound) - length(replace(FiveFound, ',', '')) + 1 END) || ' of ' ||
    (CASE WHEN ifnull(FiveLtrWords, '') = '' THEN 0 ELSE length(FiveLtrWords) - length(replace(FiveLtrWords, ',', '')) + 1 END) || ' found' AS FiveCount,
    (CASE WHEN ifnull(SixFound, '') = '' THEN 0 ELSE length(SixFound) - length(replace(SixFound, ',', '')) + 1 END) || ' of ' ||
    (CASE WHEN ifnull(SixLtrWords, '') = '' THEN 0 ELSE length(SixLtrWords) - length(replace(SixLtrWords, ',', '')) + 1 END) || ' found' AS SixCount
FROM tblPuzzles;
