-- Data of the CUCM stand-in (see Program.vb): tables named as in Unified CM's database, with only
-- the columns that ReportTool reads. Booleans are 't' / 'f' as Unified CM answers them.

-- The stand-in's one account (HTTP Basic authentication).
create table standin_account (username text, password text);
insert into standin_account values ('axladmin', 'axlpass');

create table componentversion (softwarecomponent text, version text);
insert into componentversion values ('master', '6.1.2.1000-13');

create table region (pkid text primary key, name text);
insert into region values ('r-hq', 'HQ');
insert into region values ('r-branch', 'Branch');

create table regionmatrix (pkid text primary key, fkregion_a text, fkregion_b text, bandwidth text, videobandwidth text);
insert into regionmatrix values ('rm-1', 'r-hq', 'r-hq', 'G.711', '384');
insert into regionmatrix values ('rm-2', 'r-hq', 'r-branch', 'G.729', '0');
insert into regionmatrix values ('rm-3', 'r-branch', 'r-branch', 'G.711', '384');
insert into regionmatrix values ('rm-4', 'r-branch', 'r-hq', 'G.729', '0');
