-- RentaRen schema, run once by MainMod.dbExeDDLxIni when the database lacks its tables.
-- Dates are text 'yyyy-MM-dd HH:mm'; rule ids are text, as the combos hold them.
create table erule (rid text primary key, rname text, rtype text, rfor integer, rmulti integer, r4db text, r4vb text);
-- rfor 1: the fixed event types; rfor 0: the units of "Every N".
-- An occurrence steps by DateAdd(r4vb, edoin * rmulti); r4db is SQLite's word for the unit.
insert into erule values ('10', 'Birthday', 'year', 1, 1, 'years', 'yyyy');
insert into erule values ('11', 'Anniversary', 'year', 1, 1, 'years', 'yyyy');
insert into erule values ('12', 'Festival', 'year', 1, 1, 'years', 'yyyy');
insert into erule values ('13', 'Holiday', 'year', 1, 1, 'years', 'yyyy');
insert into erule values ('14', 'Yearly', 'year', 1, 1, 'years', 'yyyy');
insert into erule values ('15', 'Quarterly', 'month', 1, 3, 'months', 'm');
insert into erule values ('16', 'Monthly', 'month', 1, 1, 'months', 'm');
insert into erule values ('17', 'Fortnightly', 'day', 1, 14, 'days', 'd');
insert into erule values ('18', 'Weekly', 'day', 1, 7, 'days', 'd');
insert into erule values ('19', 'Every', 'day', 0, 1, 'days', 'd');
insert into erule values ('20', 'Every', 'hour', 0, 1, 'hours', 'h');
insert into erule values ('21', 'Every', 'minute', 0, 1, 'minutes', 'n');
create table event (rid integer primary key, edate text, ndate text, ename text, erule text, edoin integer);
-- A new alert is unread: rsts 1; a click on its row sets 0.
create table alert (rid integer primary key, aname text, adate text, rsts integer default 1);
create view dual as select 'X' dummy;
