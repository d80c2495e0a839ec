-- Schema of the blog database (SQLite). The start command makes blog.db from this file when it
-- is absent. No edit password ships: the README says how the site's owner sets it.
CREATE TABLE BlogPosts (Id INTEGER PRIMARY KEY AUTOINCREMENT, BlogId TEXT, BlogDate TEXT,
    Heading TEXT, SubHeading TEXT, Body TEXT, Image TEXT, Footer TEXT);
CREATE TABLE BlogPassword (PassWord TEXT);
