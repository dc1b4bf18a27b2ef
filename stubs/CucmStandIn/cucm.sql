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
create table typedndoption (enum integer primary key, name text);
insert into typedndoption values (0, 'Ringer Off'), (1, 'Call Reject');
create table commonphoneconfig (pkid text primary key, name text, description text, tkdndoption integer);
insert into commonphoneconfig values ('us-cpc-1', 'Standard Common Phone Profile', 'Default', 0), ('us-cpc-2', 'CPP_Reception', 'Reception desks', 1);
insert into device (pkid, name, description, tkclass, tkmodel, fkdevicepool, fkcallingsearchspace) values
  ('us-rdp-1', 'RDP_Alice', 'Alice mobile', 20, 134, 'dp-1', 'css-2'), ('us-rdp-2', 'RDP_Bob', 'Bob mobile', 20, 134, 'dp-2', 'css-1'),
  ('us-cti-1', 'AC_Pilot_Main', 'Main attendant pilot', 10, 73, 'dp-1', 'css-1'), ('us-cti-2', 'AC_Pilot_Night', 'Night service pilot', 10, 73, 'dp-2', 'css-1');
create table recordingprofile (pkid text primary key, name text, fkcallingsearchspace text, recorderdestination text);
insert into recordingprofile values ('us-rec-1', 'Rec_Sales', 'css-1', '1900'), ('us-rec-2', 'Rec_Support', 'css-2', '1901');
create table pilotpoint (pkid text primary key, fkdevice text);
insert into pilotpoint values ('us-pp-1', 'us-cti-1'), ('us-pp-2', 'us-cti-2');
create table attendantconsoleuser (pkid text primary key, userid text);
insert into attendantconsoleuser values ('us-acu-1', 'operator1'), ('us-acu-2', 'operator2');
create table typecredential (enum integer primary key, name text);
insert into typecredential values (3, 'Password'), (4, 'PIN');
create table typecredentialuser (enum integer primary key, name text);
insert into typecredentialuser values (1, 'Application User'), (2, 'End User');
create table credentialpolicy (pkid text primary key, name text, failedlogon integer, resetfailedlogonminutes integer, lockoutduration integer,
  minimumlength integer, credexpiresafterdays integer);
insert into credentialpolicy values ('us-cp-1', 'Default Credential Policy', 3, 30, 30, 8, 180), ('us-cp-2', 'Relaxed PIN Policy', 0, 0, 0, 4, 0);
create table credentialpolicydefault (pkid text primary key, tkcredentialuser integer, tkcredential integer, fkcredentialpolicy text,
  credentials text, credmustchange text, credusercantchange text, creddoesnotexpire text);
insert into credentialpolicydefault values ('us-cpd-1', 1, 3, 'us-cp-1', 'AppDefault#Pw9', 'f', 'f', 't'),
  ('us-cpd-2', 2, 3, 'us-cp-1', 'UserDefault#Pw7', 't', 'f', 'f'), ('us-cpd-3', 2, 4, 'us-cp-2', '738291', 't', 'f', 'f');
create table applicationuser (pkid text primary key, name text, isstandard text, aclpresencesubscription text, acloodrefer text);
insert into applicationuser values ('us-au-1', 'CCMAdministrator', 't', 'f', 'f'), ('us-au-2', 'jtapi_acd', 'f', 't', 't');
create table enduser (pkid text primary key, userid text, firstname text, lastname text, department text, telephonenumber text, mailid text);
insert into enduser values ('us-eu-1', 'alice', 'Alice', 'Archer', 'Sales', '1001', 'alice@example.com'),
  ('us-eu-2', 'bob', 'Bob', 'Baker', 'Support', '1002', 'bob@example.com'), ('us-eu-3', 'carol', 'Carol', 'Cole', 'Sales', '1003', '');
create table functionrole (pkid text primary key, name text, description text, isstandard text);
insert into functionrole values ('us-fr-1', 'Standard CCM Admin Users', 'Log on to the administration pages', 't'),
  ('us-fr-2', 'Standard CCMUSER Administration', 'User options pages', 't'), ('us-fr-3', 'Helpdesk', 'Read-only device pages', 'f');
create table dirgroup (pkid text primary key, name text);
insert into dirgroup values ('us-dg-1', 'Standard CCM End Users'), ('us-dg-2', 'Standard CCM Super Users'), ('us-dg-3', 'Helpdesk Group');
create table functionroledirgroupmap (pkid text primary key, fkfunctionrole text, fkdirgroup text);
insert into functionroledirgroupmap values ('us-frm-1', 'us-fr-2', 'us-dg-1'), ('us-frm-2', 'us-fr-1', 'us-dg-2'), ('us-frm-3', 'us-fr-2', 'us-dg-2');
create table enduserdirgroupmap (pkid text primary key, fkenduser text, fkdirgroup text);
insert into enduserdirgroupmap values ('us-edm-1', 'us-eu-1', 'us-dg-1'), ('us-edm-2', 'us-eu-2', 'us-dg-1'), ('us-edm-3', 'us-eu-3', 'us-dg-1'),
  ('us-edm-4', 'us-eu-2', 'us-dg-2');
create table applicationuserdirgroupmap (pkid text primary key, fkapplicationuser text, fkdirgroup text);
insert into applicationuserdirgroupmap values ('us-adm-1', 'us-au-1', 'us-dg-2'), ('us-adm-2', 'us-au-2', 'us-dg-1');
create table typecertificateoperation (enum integer primary key, name text);
insert into typecertificateoperation values (1, 'No Pending Operation'), (2, 'Install/Upgrade'), (3, 'Delete'), (4, 'Troubleshoot');
create table typeauthenticationmode (enum integer primary key, name text);
insert into typeauthenticationmode values (1, 'By Authentication String'), (2, 'By Null String'), (3, 'By Existing Certificate (precedence to LSC)');
create table capfprofile (pkid text primary key, instanceid text, fkenduser text, fkapplicationuser text, tkcertificateoperation integer,
  tkauthenticationmode integer);
insert into capfprofile values ('us-capf-1', 'alice-capf', 'us-eu-1', null, 2, 1), ('us-capf-2', 'bob-capf', 'us-eu-2', null, 1, 2),
  ('us-capf-3', 'jtapi-capf', null, 'us-au-2', 2, 1), ('us-capf-4', 'admin-capf', null, 'us-au-1', 1, 3);
create table siprealm (pkid text primary key, realm text, userid text, digestcredentials text);
insert into siprealm values ('us-sr-1', 'ccmsipline', 'alice', 'Digest#Secret1'), ('us-sr-2', 'trunk.example.com', 'trunkuser', 'Digest#Secret2');

-- == Phone inventory ==

