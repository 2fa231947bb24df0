CREATE TABLE phonebook (ID INTEGER PRIMARY KEY AUTOINCREMENT, firstname TEXT, lastname TEXT, phone TEXT, mailid TEXT, birthday TEXT, address TEXT, picture BLOB);
CREATE TABLE Dictionary (ID INTEGER PRIMARY KEY AUTOINCREMENT, DicWord TEXT, DicMeaning TEXT, DicPicture BLOB);
