-- slots.mdb: the program's database, made into an SQLite file beside the exe at build time.
CREATE TABLE settings (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    admin_password TEXT,
    reel1_number_of_0 INTEGER, reel1_number_of_1 INTEGER, reel1_number_of_2 INTEGER, reel1_number_of_3 INTEGER, reel1_number_of_4 INTEGER,
    reel1_number_of_5 INTEGER, reel1_number_of_6 INTEGER, reel1_number_of_7 INTEGER, reel1_number_of_8 INTEGER, reel1_number_of_9 INTEGER,
    reel2_number_of_0 INTEGER, reel2_number_of_1 INTEGER, reel2_number_of_2 INTEGER, reel2_number_of_3 INTEGER, reel2_number_of_4 INTEGER,
    reel2_number_of_5 INTEGER, reel2_number_of_6 INTEGER, reel2_number_of_7 INTEGER, reel2_number_of_8 INTEGER, reel2_number_of_9 INTEGER,
    reel3_number_of_0 INTEGER, reel3_number_of_1 INTEGER, reel3_number_of_2 INTEGER, reel3_number_of_3 INTEGER, reel3_number_of_4 INTEGER,
    reel3_number_of_5 INTEGER, reel3_number_of_6 INTEGER, reel3_number_of_7 INTEGER, reel3_number_of_8 INTEGER, reel3_number_of_9 INTEGER,
    spins INTEGER,
    total_kitty INTEGER,
    credits INTEGER,
    event_logging BOOLEAN,
    threshold_low INTEGER,
    threshold_high INTEGER,
    spin_factor INTEGER,
    spin_speed INTEGER,
    immediate_pay BOOLEAN,
    use_nag BOOLEAN,
    mode TEXT,
    enable_keyboard BOOLEAN,
    enable_buttons BOOLEAN,
    monitor_hopper BOOLEAN,
    use_com_port BOOLEAN,
    com_port TEXT,
    heartbeat_char TEXT,
    heartbeat_interval INTEGER,
    coin_inserted_char TEXT,
    coin_ejected_char TEXT,
    hopper_error_char TEXT,
    total_hopper INTEGER,
    com_log BOOLEAN,
    item1_audio TEXT, item2_audio TEXT, item3_audio TEXT, item4_audio TEXT, item5_audio TEXT,
    item6_audio TEXT, item7_audio TEXT, item8_audio TEXT, item9_audio TEXT
);

CREATE TABLE pay_chart (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    position INTEGER,
    item1 INTEGER,
    item2 INTEGER,
    item3 INTEGER,
    bet1 INTEGER,
    bet2 INTEGER,
    bet3 INTEGER,
    percent_of_kitty INTEGER,
    times_hit INTEGER,
    last_date_hit DATETIME,
    special_text TEXT,
    special_audio TEXT,
    stop_play BOOLEAN
);

CREATE TABLE kitty_log (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    kitty_date DATETIME,
    total_kitty INTEGER
);

-- each reel: 20 stops, item 0 the blank
INSERT INTO settings VALUES (1, '12345',
    5, 3, 3, 2, 2, 1, 1, 1, 1, 1,
    5, 3, 3, 2, 2, 1, 1, 1, 1, 1,
    5, 3, 3, 2, 2, 1, 1, 1, 1, 1,
    0, 0, 0, TRUE, 50, 500, 65, 1, FALSE, FALSE, 'N', TRUE, TRUE, FALSE, FALSE, 'COM1',
    'H', 5, 'C', 'E', 'X', 300, FALSE,
    '', '', '', '', '', '', '', '', '');

-- items: -1 any, 0 the blank ("-"), 1 to 9; lines are checked by position, the first that matches pays
INSERT INTO pay_chart (position, item1, item2, item3, bet1, bet2, bet3, percent_of_kitty, times_hit, special_audio, stop_play) VALUES
    (1, 9, 9, 9, 100, 200, 300, 50, 0, 'jackpot.wav', TRUE),
    (2, 8, 8, 8, 50, 100, 150, 0, 0, 'bigwin.wav', FALSE),
    (3, 7, 7, 7, 40, 80, 120, 0, 0, 'bigwin.wav', FALSE),
    (4, 6, 6, 6, 30, 60, 90, 0, 0, '', FALSE),
    (5, 5, 5, 5, 25, 50, 75, 0, 0, '', FALSE),
    (6, 4, 4, 4, 20, 40, 60, 0, 0, '', FALSE),
    (7, 3, 3, 3, 15, 30, 45, 0, 0, '', FALSE),
    (8, 2, 2, 2, 10, 20, 30, 0, 0, '', FALSE),
    (9, 1, 1, 1, 5, 10, 15, 0, 0, '', FALSE),
    (10, 9, 9, -1, 10, 20, 30, 0, 0, '', FALSE),
    (11, 9, -1, -1, 2, 4, 6, 0, 0, '', FALSE),
    (12, 1, 1, -1, 2, 4, 6, 0, 0, '', FALSE),
    (13, 1, -1, -1, 1, 2, 3, 0, 0, '', FALSE),
    (14, 2, 2, -1, 3, 6, 9, 0, 0, '', FALSE),
    (15, 3, 3, -1, 4, 8, 12, 0, 0, '', FALSE),
    (16, 0, 0, 0, 1, 2, 3, 0, 0, '', FALSE);
