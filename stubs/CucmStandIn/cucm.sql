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

-- Type tables (enum, name) shared by every chapter.
create table typeclass (enum integer primary key, name text);
insert into typeclass values (1, 'Phone'), (2, 'Gateway'), (4, 'Conference Bridge'), (5, 'Media Termination Point'),
  (8, 'Voice Mail'), (10, 'CTI Route Point'), (12, 'Music On Hold'), (15, 'Gatekeeper'), (18, 'Trunk'),
  (19, 'Annunciator'), (20, 'Remote Destination Profile'), (22, 'Transcoder'), (254, 'Device Profile');
create table typemodel (enum integer primary key, name text, tkclass integer);
insert into typemodel values (7, 'Cisco 7960', 1), (8, 'Cisco 7940', 1), (30006, 'Cisco 7970', 1), (30002, 'Cisco 7920', 1),
  (431, 'Cisco 7937', 1), (30018, 'Cisco 7961', 1), (30027, 'Analog Phone', 1), (20000, 'Cisco IP Communicator', 1),
  (120, 'Cisco VG224', 2), (121, 'Cisco 2811', 2), (122, 'Cisco H.323 Gateway', 2), (125, 'H.225 Trunk (Gatekeeper Controlled)', 18),
  (131, 'SIP Trunk', 18), (50, 'Conference Bridge', 4), (110, 'Media Termination Point', 5), (73, 'CTI Route Point', 10),
  (70, 'Music On Hold', 12), (122001, 'Gatekeeper', 15), (90, 'Annunciator', 19), (134, 'Remote Destination Profile', 20),
  (51, 'Transcoder', 22), (9, 'Cisco Voice Mail Port', 8);
create table typedeviceprotocol (enum integer primary key, name text);
insert into typedeviceprotocol values (0, 'SCCP'), (1, 'Digital Access PRI'), (2, 'H.225'), (6, 'MGCP'), (11, 'SIP'), (99, 'Analog Access');
create table typepatternusage (enum integer primary key, name text);
insert into typepatternusage values (0, 'Call Park'), (1, 'Conference'), (2, 'Device'), (3, 'Translation'), (4, 'Call Pick Up Group'),
  (5, 'Route'), (6, 'Message Waiting'), (7, 'Hunt Pilot'), (8, 'Voice Mail Port'), (9, 'Domain Routing'), (12, 'Directed Call Park'),
  (13, 'Device Intercom'), (14, 'Translation Intercom'), (15, 'Translation Calling Party Number'), (16, 'Mobility Handoff'),
  (17, 'Mobility DTMF'), (18, 'Mobility IVR'), (20, 'Called Party Number Transformation');

-- The cluster.
create table processnode (pkid text primary key, name text, description text, systemnode text);
insert into processnode values ('pn-0', 'EnterpriseWideData', '', 't'), ('pn-1', '127.0.0.1', 'Publisher', 'f'), ('pn-2', '127.0.0.2', 'Subscriber', 'f');
create table callmanager (pkid text primary key, name text, description text, fkprocessnode text);
insert into callmanager values ('cm-1', 'CM_pub', 'Publisher', 'pn-1'), ('cm-2', 'CM_sub', 'Subscriber', 'pn-2');
create table callmanagergroup (pkid text primary key, name text, tftpdefault text);
insert into callmanagergroup values ('cmg-1', 'Default', 't'), ('cmg-2', 'Branch', 'f');
create table callmanagergroupmember (pkid text primary key, fkcallmanagergroup text, fkcallmanager text, priority integer);
insert into callmanagergroupmember values ('cmgm-1', 'cmg-1', 'cm-1', 0), ('cmgm-2', 'cmg-1', 'cm-2', 1), ('cmgm-3', 'cmg-2', 'cm-2', 0), ('cmgm-4', 'cmg-2', 'cm-1', 1);
create table datetimesetting (pkid text primary key, name text, dateformat text, timezone text);
insert into datetimesetting values ('dt-1', 'CMLocal', 'D/M/Y', 'Europe/Zurich'), ('dt-2', 'US-East', 'M/D/Y', 'America/New_York');
create table location (pkid text primary key, name text, kbits integer, videokbits integer);
insert into location values ('loc-1', 'Hub_None', 0, 0), ('loc-2', 'Branch', 256, 384);
create table devicepool (pkid text primary key, name text, fkcallmanagergroup text, fkdatetimesetting text, fkregion text, fklocation text);
insert into devicepool values ('dp-1', 'DP_HQ', 'cmg-1', 'dt-1', 'r-hq', 'loc-1'), ('dp-2', 'DP_Branch', 'cmg-2', 'dt-2', 'r-branch', 'loc-2');

-- Dial plan.
create table routepartition (pkid text primary key, name text, description text);
insert into routepartition values ('pt-1', 'PT_Internal', 'Internal numbers'), ('pt-2', 'PT_PSTN', 'Outside lines');
create table callingsearchspace (pkid text primary key, name text, description text);
insert into callingsearchspace values ('css-1', 'CSS_Internal', 'Internal calls'), ('css-2', 'CSS_National', 'Internal and national calls');
create table callingsearchspacemember (pkid text primary key, fkcallingsearchspace text, fkroutepartition text, sortorder integer);
insert into callingsearchspacemember values ('cssm-1', 'css-1', 'pt-1', 1), ('cssm-2', 'css-2', 'pt-2', 2), ('cssm-3', 'css-2', 'pt-1', 1);
create table numplan (pkid text primary key, dnorpattern text, fkroutepartition text, tkpatternusage integer, description text, alertingname text);
insert into numplan values ('np-1', '1001', 'pt-1', 2, 'Alice', 'Alice A'), ('np-2', '1002', 'pt-1', 2, 'Bob', 'Bob B'),
  ('np-3', '1003', 'pt-1', 2, 'Carol', 'Carol C'), ('np-4', '1004', 'pt-1', 2, 'Dave', 'Dave D'),
  ('np-5', '1005', 'pt-1', 2, 'Erin', 'Erin E'), ('np-6', '1006', 'pt-1', 2, 'Frank', 'Frank F'),
  ('np-7', '1007', 'pt-1', 2, 'Grace', 'Grace G'), ('np-8', '1008', 'pt-1', 2, 'Heidi', 'Heidi H'),
  ('np-9', '1009', 'pt-1', 2, 'Ivan', 'Ivan I'), ('np-10', '1010', 'pt-1', 2, 'Judy', 'Judy J'),
  ('np-11', '1011', 'pt-1', 2, 'Mallory', 'Mallory M'), ('np-12', '1012', '', 2, 'Lobby', 'Lobby');

-- Devices (tkclass, tkmodel and tkdeviceprotocol name the type tables above).
create table device (pkid text primary key, name text, description text, tkclass integer, tkmodel integer, tkdeviceprotocol integer,
  fkdevicepool text, fkcallingsearchspace text, fklocation text);
insert into device values ('dev-1', 'SEP001122334401', 'Alice phone', 1, 7, 0, 'dp-1', 'css-2', 'loc-1'),
  ('dev-2', 'SEP001122334402', 'Bob phone', 1, 7, 0, 'dp-1', 'css-1', 'loc-1'),
  ('dev-3', 'SEP001122334403', 'Carol phone', 1, 30006, 11, 'dp-1', 'css-2', 'loc-1'),
  ('dev-4', 'SEP001122334404', 'Dave phone', 1, 8, 0, 'dp-2', 'css-1', 'loc-2'),
  ('dev-5', 'SEP001122334405', 'Erin wireless', 1, 30002, 0, 'dp-2', 'css-1', 'loc-2'),
  ('dev-6', 'SEP001122334406', 'Conference room', 1, 431, 0, 'dp-1', 'css-1', 'loc-1'),
  ('dev-7', 'SEP001122334407', 'Grace phone', 1, 7, 0, 'dp-1', 'css-1', 'loc-1'),
  ('dev-8', 'SEP001122334408', 'Heidi phone', 1, 30018, 11, 'dp-2', 'css-1', 'loc-2'),
  ('dev-9', 'SEP001122334409', 'Ivan phone', 1, 7, 0, 'dp-1', 'css-1', 'loc-1'),
  ('dev-10', 'SEP00112233440A', 'Judy phone', 1, 8, 0, 'dp-1', 'css-1', 'loc-1'),
  ('dev-11', 'SEP00112233440B', 'Mallory phone', 1, 7, 0, 'dp-2', 'css-1', 'loc-2'),
  ('dev-12', 'SEP00112233440C', 'Lobby phone', 1, 30006, 0, 'dp-1', 'css-1', 'loc-1');
create table devicenumplanmap (pkid text primary key, fkdevice text, fknumplan text, numplanindex integer, label text, display text);
insert into devicenumplanmap values ('dnm-1', 'dev-1', 'np-1', 1, 'Alice', 'Alice A'), ('dnm-2', 'dev-2', 'np-2', 1, 'Bob', 'Bob B'),
  ('dnm-3', 'dev-3', 'np-3', 1, 'Carol', 'Carol C'), ('dnm-4', 'dev-4', 'np-4', 1, 'Dave', 'Dave D'),
  ('dnm-5', 'dev-5', 'np-5', 1, 'Erin', 'Erin E'), ('dnm-6', 'dev-6', 'np-6', 1, 'Conference', 'Conference'),
  ('dnm-7', 'dev-7', 'np-7', 1, 'Grace', 'Grace G'), ('dnm-8', 'dev-8', 'np-8', 1, 'Heidi', 'Heidi H'),
  ('dnm-9', 'dev-9', 'np-9', 1, 'Ivan', 'Ivan I'), ('dnm-10', 'dev-10', 'np-10', 1, 'Judy', 'Judy J'),
  ('dnm-11', 'dev-11', 'np-11', 1, 'Mallory', 'Mallory M'), ('dnm-12', 'dev-12', 'np-12', 1, 'Lobby', 'Lobby'),
  ('dnm-13', 'dev-1', 'np-2', 2, 'Bob (shared)', 'Bob B');

-- == System, Security, Service, Class of Control ==

-- == Route Plan ==

-- == Media Resources, Voice Mail, Devices, Device Settings ==

-- == Users, User Management, Bulk Administration ==

-- == Phone inventory ==

-- The stand-in's own data, not Unified CM's: each phone's registration as RIS answers it (node,
-- address in 127.0.0.0/8, status, time stamp) and what its device-information page on port 80
-- of that address shows; httpd 'f': the page can't be reached.
create table standin_phone (fkdevice text primary key, fkprocessnode text, ipaddress text, status text, timestamp integer,
  httpd text, serialnumber text, modelnumber text, hardwarerevision text, version text, loadimage text,
  cdpdeviceid text, cdpipaddress text, cdpport text);
insert into standin_phone values
  ('dev-1', 'pn-1', '127.0.0.11', 'Registered', 1215000000, 't', 'INM10011001', 'CP-7960G', '11', '8.1(2.0)', 'P00308010200', 'SW-HQ-1', '127.0.0.201', 'FastEthernet0/1'),
  ('dev-2', 'pn-1', '127.0.0.12', 'Registered', 1215000060, 't', 'INM10011002', 'CP-7960G', '11', '8.1(2.0)', 'P00308010200', 'SW-HQ-1', '127.0.0.201', 'FastEthernet0/2'),
  ('dev-3', 'pn-2', '127.0.0.13', 'Registered', 1215000120, 't', 'FCH10011003', 'CP-7970G', '2', '8.3(4)', 'SIP70.8-3-4S', 'SW-HQ-2', '127.0.0.202', 'FastEthernet0/3'),
  ('dev-4', 'pn-2', '127.0.0.14', 'Registered', 1215000180, 'f', 'INM10011004', 'CP-7940G', '11', '8.1(2.0)', 'P00308010200', 'SW-BR-1', '127.0.0.203', 'FastEthernet0/4'),
  ('dev-5', 'pn-2', '127.0.0.15', 'Registered', 1215000240, 't', 'WAB10011005', 'CP-7920', '4', '3.0.2', 'cmterm_7920.3.0-02-06', 'AP-BR-1', '127.0.0.204', 'Dot11Radio0'),
  ('dev-6', 'pn-1', '127.0.0.16', 'Registered', 1215000300, 't', 'PVT10011006', 'CP-7937G', '1', '1.1(1)', 'apollo-1-1-1', 'SW-HQ-1', '127.0.0.201', 'FastEthernet0/6'),
  ('dev-7', 'pn-1', '127.0.0.17', 'Registered', 1215000360, 't', 'INM10011007', 'CP-7960G', '11', '8.1(2.0)', 'P00308010200', 'SW-HQ-2', '127.0.0.202', 'FastEthernet0/7'),
  ('dev-8', 'pn-2', '127.0.0.18', 'Registered', 1215000420, 't', 'FCH10011008', 'CP-7961G', '3', '8.3(5)', 'SIP41.8-3-5S', 'SW-BR-1', '127.0.0.203', 'FastEthernet0/8'),
  ('dev-9', 'pn-1', '127.0.0.19', 'UnRegistered', 1214900000, 't', 'INM10011009', 'CP-7960G', '11', '8.1(2.0)', 'P00308010200', 'SW-HQ-1', '127.0.0.201', 'FastEthernet0/9'),
  ('dev-10', 'pn-1', '127.0.0.20', 'Registered', 1215000540, 't', 'INM10011010', 'CP-7940G', '11', '8.1(2.0)', 'P00308010200', 'SW-HQ-2', '127.0.0.202', 'FastEthernet0/10'),
  ('dev-11', 'pn-2', '127.0.0.21', 'Registered', 1215000600, 't', 'INM10011011', 'CP-7960G', '11', '8.1(2.0)', 'P00308010200', 'SW-BR-1', '127.0.0.203', 'FastEthernet0/11'),
  ('dev-12', 'pn-1', '127.0.0.22', 'UnRegistered', 1214800000, 't', 'FCH10011012', 'CP-7970G', '2', '8.3(4)', 'SCCP70.8-3-4S', 'SW-HQ-1', '127.0.0.201', 'FastEthernet0/12');
