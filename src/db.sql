CREATE TABLE db (bar_Len TEXT, bar_number TEXT, title TEXT, bar_dia TEXT, bar_repetion TEXT);
