-- The shop's database (SQLite in place of the original Access file Магазин.accdb).
-- The build makes Магазин.db beside the program from this file when none is there.
CREATE TABLE Магазин (
    Код INTEGER PRIMARY KEY AUTOINCREMENT,
    [Дата покупки] DATETIME,
    [Фамилия покупателя] TEXT,
    [Название товара] TEXT,
    Цена INTEGER
);
INSERT INTO Магазин ([Дата покупки], [Фамилия покупателя], [Название товара], Цена) VALUES
    ('2012-03-01 00:00:00', 'Иванов', 'Чайник', 1200),
    ('2012-03-02 00:00:00', 'Петров', 'Утюг', 900),
    ('2012-03-05 00:00:00', 'Сидорова', 'Миксер', 1500),
    ('2012-03-07 00:00:00', 'Кузнецов', 'Фен', 900),
    ('2012-03-09 00:00:00', 'Смирнова', 'Тостер', 1100);
