-- telrovex_exe: the database that every TELROVEX! window reads.
-- Loading this file again gives the same database.

CREATE DATABASE IF NOT EXISTS telrovex_exe;
USE telrovex_exe;

DROP TABLE IF EXISTS exe_config;
CREATE TABLE exe_config (
  id INT NOT NULL PRIMARY KEY,
  stabile_version VARCHAR(255) NOT NULL DEFAULT '',
  beta_version VARCHAR(255) NOT NULL DEFAULT '',
  info_welcome VARCHAR(255) NOT NULL DEFAULT '',
  x01 VARCHAR(255) NOT NULL DEFAULT '',
  x02 VARCHAR(255) NOT NULL DEFAULT '',
  x03 VARCHAR(255) NOT NULL DEFAULT '',
  x04 VARCHAR(255) NOT NULL DEFAULT '',
  x05 VARCHAR(255) NOT NULL DEFAULT '',
  x06 VARCHAR(255) NOT NULL DEFAULT '',
  x07 VARCHAR(255) NOT NULL DEFAULT '',
  x08 VARCHAR(255) NOT NULL DEFAULT '',
  x09 VARCHAR(255) NOT NULL DEFAULT '',
  x10 VARCHAR(255) NOT NULL DEFAULT '',
  x11 VARCHAR(255) NOT NULL DEFAULT '',
  x12 VARCHAR(255) NOT NULL DEFAULT '',
  x13 VARCHAR(255) NOT NULL DEFAULT '',
  x14 VARCHAR(255) NOT NULL DEFAULT '',
  x15 VARCHAR(255) NOT NULL DEFAULT '',
  x16 VARCHAR(255) NOT NULL DEFAULT ''
);

DROP TABLE IF EXISTS db_radio;
CREATE TABLE db_radio (
  channel VARCHAR(255) NOT NULL DEFAULT '',
  station_name VARCHAR(255) NOT NULL DEFAULT '',
  genre VARCHAR(255) NOT NULL DEFAULT '',
  location VARCHAR(255) NOT NULL DEFAULT '',
  speed VARCHAR(255) NOT NULL DEFAULT '',
  stream_format VARCHAR(255) NOT NULL DEFAULT '',
  url_stream VARCHAR(255) NOT NULL DEFAULT '',
  url_www VARCHAR(255) NOT NULL DEFAULT ''
);

DROP TABLE IF EXISTS db_television;
CREATE TABLE db_television LIKE db_radio;

DROP TABLE IF EXISTS db_webcam;
CREATE TABLE db_webcam LIKE db_radio;

DROP TABLE IF EXISTS xnet_menu;
CREATE TABLE xnet_menu (
  id INT NOT NULL PRIMARY KEY,
  visible_menu_01 VARCHAR(255) NOT NULL DEFAULT '',
  name_menu_01 VARCHAR(255) NOT NULL DEFAULT '',
  url_menu_01 VARCHAR(255) NOT NULL DEFAULT '',
  scrollbar_01 VARCHAR(255) NOT NULL DEFAULT '',
  visible_menu_02 VARCHAR(255) NOT NULL DEFAULT '',
  name_menu_02 VARCHAR(255) NOT NULL DEFAULT '',
  url_menu_02 VARCHAR(255) NOT NULL DEFAULT '',
  scrollbar_02 VARCHAR(255) NOT NULL DEFAULT '',
  visible_menu_03 VARCHAR(255) NOT NULL DEFAULT '',
  name_menu_03 VARCHAR(255) NOT NULL DEFAULT '',
  url_menu_03 VARCHAR(255) NOT NULL DEFAULT '',
  scrollbar_03 VARCHAR(255) NOT NULL DEFAULT '',
  visible_menu_04 VARCHAR(255) NOT NULL DEFAULT '',
  name_menu_04 VARCHAR(255) NOT NULL DEFAULT '',
  url_menu_04 VARCHAR(255) NOT NULL DEFAULT '',
  scrollbar_04 VARCHAR(255) NOT NULL DEFAULT '',
  visible_menu_05 VARCHAR(255) NOT NULL DEFAULT '',
  name_menu_05 VARCHAR(255) NOT NULL DEFAULT '',
  url_menu_05 VARCHAR(255) NOT NULL DEFAULT '',
  scrollbar_05 VARCHAR(255) NOT NULL DEFAULT '',
  visible_menu_06 VARCHAR(255) NOT NULL DEFAULT '',
  name_menu_06 VARCHAR(255) NOT NULL DEFAULT '',
  url_menu_06 VARCHAR(255) NOT NULL DEFAULT '',
  scrollbar_06 VARCHAR(255) NOT NULL DEFAULT '',
  visible_menu_07 VARCHAR(255) NOT NULL DEFAULT '',
  name_menu_07 VARCHAR(255) NOT NULL DEFAULT '',
  url_menu_07 VARCHAR(255) NOT NULL DEFAULT '',
  scrollbar_07 VARCHAR(255) NOT NULL DEFAULT '',
  visible_menu_08 VARCHAR(255) NOT NULL DEFAULT '',
  name_menu_08 VARCHAR(255) NOT NULL DEFAULT '',
  url_menu_08 VARCHAR(255) NOT NULL DEFAULT '',
  scrollbar_08 VARCHAR(255) NOT NULL DEFAULT '',
  visible_menu_09 VARCHAR(255) NOT NULL DEFAULT '',
  name_menu_09 VARCHAR(255) NOT NULL DEFAULT '',
  url_menu_09 VARCHAR(255) NOT NULL DEFAULT '',
  scrollbar_09 VARCHAR(255) NOT NULL DEFAULT '',
  visible_menu_10 VARCHAR(255) NOT NULL DEFAULT '',
  name_menu_10 VARCHAR(255) NOT NULL DEFAULT '',
  url_menu_10 VARCHAR(255) NOT NULL DEFAULT '',
  scrollbar_10 VARCHAR(255) NOT NULL DEFAULT ''
);

INSERT INTO exe_config (id, stabile_version, beta_version, info_welcome, x01)
VALUES (1, '1.0.0.0', '1.0.0.0', 'YES', 'http://stream.radio.example/start.mp3');

INSERT INTO db_radio VALUES
('01', 'Radio Jazz One', 'Jazz', 'Warsaw', '128 kbps', 'MP3', 'http://stream.radio.example/jazz.mp3', 'http://jazz.radio.example'),
('02', 'Rock Wave', 'Rock', 'Krakow', '64 kbps', 'WMA', 'http://stream.radio.example/rock.wma', 'http://rock.radio.example'),
('03', 'Classic Hall', 'Classical', 'Gdansk', '96 kbps', 'MP3', 'http://stream.radio.example/classic.mp3', 'http://classic.radio.example');

INSERT INTO db_television VALUES
('01', 'News TV', 'News', 'Berlin', '300 kbps', 'WMV', 'http://stream.tv.example/news.wmv', 'http://news.tv.example'),
('02', 'Sport Live', 'Sport', 'Paris', '500 kbps', 'WMV', 'http://stream.tv.example/sport.wmv', 'http://sport.tv.example');

INSERT INTO db_webcam VALUES
('01', 'Harbour Cam', 'City', 'Gdynia', '100 kbps', 'ASF', 'http://stream.cam.example/harbour.asf', 'http://harbour.cam.example'),
('02', 'Mountain Cam', 'Nature', 'Zakopane', '100 kbps', 'ASF', 'http://stream.cam.example/mountain.asf', 'http://mountain.cam.example');

INSERT INTO xnet_menu (id,
  visible_menu_01, name_menu_01, url_menu_01, scrollbar_01,
  visible_menu_02, name_menu_02, url_menu_02, scrollbar_02,
  visible_menu_03, name_menu_03, url_menu_03, scrollbar_03,
  visible_menu_04, name_menu_04, url_menu_04, scrollbar_04)
VALUES (1,
  'YES', 'WEATHER', 'http://go.portal.example/weather.html', 'NO',
  'YES', 'NEWS', 'http://go.portal.example/news.html', 'YES',
  'NO', 'GAMES', 'http://go.portal.example/games.html', 'NO',
  'YES', 'TV GUIDE', 'http://go.portal.example/tv_guide.html', 'YES');

CREATE USER IF NOT EXISTS '<db_user>'@'%' IDENTIFIED BY '<db_password>';
CREATE USER IF NOT EXISTS 'DB_USER'@'%' IDENTIFIED BY 'DB_PASSWORD';
CREATE USER IF NOT EXISTS 'telrovex_user'@'%' IDENTIFIED BY '<password>';
GRANT SELECT ON telrovex_exe.* TO '<db_user>'@'%';
GRANT SELECT ON telrovex_exe.* TO 'DB_USER'@'%';
GRANT SELECT ON telrovex_exe.* TO 'telrovex_user'@'%';
