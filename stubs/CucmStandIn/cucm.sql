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
-- Devices of the media resource, voice mail, gateway, trunk and profile classes; device profiles
-- are devices of class 254 with tkdeviceprofile 1 (user) or 3 (default), every other device has 0.
alter table device add column tkdeviceprofile integer default 0;
insert into device (pkid, name, description, tkclass, tkmodel, tkdeviceprotocol, fkdevicepool, fkcallingsearchspace, fklocation) values
  ('dv-1', 'ANN_pub', 'Annunciator publisher', 19, 90, 0, 'dp-1', null, 'loc-1'), ('dv-2', 'ANN_sub', 'Annunciator subscriber', 19, 90, 0, 'dp-2', null, 'loc-2'),
  ('dv-3', 'CFB_pub', 'Software conference', 4, 50, 0, 'dp-1', null, 'loc-1'), ('dv-4', 'CFB_Branch', 'DSP conference', 4, 50, 0, 'dp-2', null, 'loc-2'),
  ('dv-5', 'MTP_pub', 'Software MTP', 5, 110, 0, 'dp-1', null, 'loc-1'), ('dv-6', 'MTP_sub', 'Software MTP', 5, 110, 0, 'dp-2', null, 'loc-2'),
  ('dv-7', 'MOH_pub', 'Music on hold publisher', 12, 70, 0, 'dp-1', null, 'loc-1'), ('dv-8', 'MOH_sub', 'Music on hold subscriber', 12, 70, 0, 'dp-2', null, 'loc-2'),
  ('dv-9', 'XCODE_HQ', 'HQ transcoder', 22, 51, 0, 'dp-1', null, 'loc-1'), ('dv-10', 'XCODE_Branch', 'Branch transcoder', 22, 51, 0, 'dp-2', null, 'loc-2'),
  ('dv-11', 'CiscoUM-VI1', 'Voice mail port 1', 8, 9, 0, 'dp-1', 'css-1', 'loc-1'), ('dv-12', 'CiscoUM-VI2', 'Voice mail port 2', 8, 9, 0, 'dp-1', 'css-1', 'loc-1'),
  ('dv-13', 'CTIRP_IVR', 'IVR entry', 10, 73, 0, 'dp-1', 'css-2', 'loc-1'), ('dv-14', 'CTIRP_Queue', 'Call queue', 10, 73, 0, 'dp-2', 'css-1', 'loc-2'),
  ('dv-15', 'GK_HQ', 'HQ gatekeeper', 15, 122001, 2, null, null, null), ('dv-16', 'GK_Backup', 'Backup gatekeeper', 15, 122001, 2, null, null, null),
  ('dv-17', 'S0/SU0/DS1-0@HQ-2811', 'PSTN E1', 2, null, 1, 'dp-1', 'css-2', 'loc-1'), ('dv-18', 'AALN/S1/SU0/0@HQ-2811', 'Fax', 2, null, 6, 'dp-1', 'css-1', 'loc-1'),
  ('dv-19', 'AALN/S1/SU0/1@HQ-2811', 'Door phone', 2, null, 6, 'dp-1', 'css-1', 'loc-1'), ('dv-20', 'AAAAN/S0/SU0/0@BR-2811', 'Branch line', 2, null, 6, 'dp-2', 'css-2', 'loc-2'),
  ('dv-21', 'H323-HQ', 'HQ voice gateway', 2, 122, 2, 'dp-1', 'css-2', 'loc-1'), ('dv-22', 'H323-BR', 'Branch voice gateway', 2, 122, 2, 'dp-2', 'css-2', 'loc-2'),
  ('dv-23', 'VG224_HQ', 'HQ analog ports', 2, 120, 99, 'dp-1', 'css-1', 'loc-1'), ('dv-24', 'VG224_BR', 'Branch analog ports', 2, 120, 99, 'dp-2', 'css-1', 'loc-2'),
  ('dv-25', 'TRK_GK_HQ', 'Gatekeeper trunk', 18, 125, 2, 'dp-1', 'css-2', 'loc-1'), ('dv-26', 'TRK_SIP_ITSP', 'SIP provider', 18, 131, 11, 'dp-1', 'css-2', 'loc-1'),
  ('dv-27', 'RDP_Alice', 'Alice mobile', 20, 134, 11, 'dp-1', 'css-1', 'loc-1'), ('dv-28', 'RDP_Bob', 'Bob mobile', 20, 134, 11, 'dp-1', 'css-1', 'loc-1');
insert into device (pkid, name, description, tkclass, tkmodel, tkdeviceprotocol, fkcallingsearchspace, tkdeviceprofile) values
  ('dv-29', 'UDP_Alice', 'Alice mobility profile', 254, 7, 0, 'css-2', 1), ('dv-30', 'UDP_Carol', 'Carol mobility profile', 254, 7, 0, 'css-1', 1),
  ('dv-31', 'UDP_Bob', 'Bob mobility profile', 254, 30006, 11, 'css-1', 1),
  ('dv-32', 'DDP_7960', 'Default 7960 profile', 254, 7, 0, null, 3), ('dv-33', 'DDP_7970', 'Default 7970 profile', 254, 30006, 11, null, 3);
insert into numplan (pkid, dnorpattern, fkroutepartition, tkpatternusage, description, alertingname) values
  ('dv-np-1', '2001', 'pt-1', 2, 'IVR', 'IVR'), ('dv-np-2', '2002', 'pt-1', 2, 'Queue', 'Queue'), ('dv-np-3', '2003', 'pt-1', 2, 'Queue overflow', 'Queue'),
  ('dv-np-4', '8001', 'pt-1', 8, 'Voice mail port 1', ''), ('dv-np-5', '8002', 'pt-1', 8, 'Voice mail port 2', ''),
  ('dv-np-6', '3001', 'pt-1', 2, 'Fax', ''), ('dv-np-7', '3002', 'pt-1', 2, 'Door', ''), ('dv-np-8', '3101', 'pt-1', 2, 'Branch fax', ''),
  ('dv-np-9', '*99', 'pt-1', 6, 'Message waiting on', ''), ('dv-np-10', '*98', 'pt-1', 6, 'Message waiting off', ''),
  ('dv-np-11', '+41445551000', 'pt-2', 16, 'Handoff number', ''), ('dv-np-12', '*81', 'pt-1', 17, 'Enterprise feature access', ''),
  ('dv-np-13', '+41445551999', 'pt-2', 18, 'Mobile voice access', ''), ('dv-np-14', '7999', 'pt-1', 18, 'Internal mobile voice access', '');
insert into devicenumplanmap (pkid, fkdevice, fknumplan, numplanindex, label, display) values
  ('dv-dnm-1', 'dv-13', 'dv-np-1', 1, 'IVR', 'IVR'), ('dv-dnm-2', 'dv-14', 'dv-np-2', 1, 'Queue', 'Queue'), ('dv-dnm-3', 'dv-14', 'dv-np-3', 2, 'Overflow', 'Queue'),
  ('dv-dnm-4', 'dv-11', 'dv-np-4', 1, '', ''), ('dv-dnm-5', 'dv-12', 'dv-np-5', 1, '', ''),
  ('dv-dnm-6', 'dv-23', 'dv-np-6', 1, '', ''), ('dv-dnm-7', 'dv-23', 'dv-np-7', 2, '', ''), ('dv-dnm-8', 'dv-24', 'dv-np-8', 1, '', ''),
  ('dv-dnm-9', 'dv-29', 'np-1', 1, 'Alice', 'Alice A'), ('dv-dnm-10', 'dv-29', 'np-2', 2, 'Bob (shared)', 'Bob B'), ('dv-dnm-11', 'dv-31', 'np-2', 1, 'Bob', 'Bob B'),
  ('dv-dnm-12', 'dv-30', 'np-3', 1, 'Carol', 'Carol C');

-- Media resources.
create table mohaudiosource (pkid text primary key, sourceid integer, name text, sourcefile text);
insert into mohaudiosource values ('dv-ms-1', 1, 'SampleAudioSource', 'SampleAudioSource.wav'), ('dv-ms-2', 2, 'Company news', 'news.wav');
create table mohserver (pkid text primary key, fkdevice text, maxunicastconnections integer, maxmulticastconnections integer);
insert into mohserver values ('dv-mh-1', 'dv-7', 250, 100), ('dv-mh-2', 'dv-8', 100, 0);
create table mediaresourcegroup (pkid text primary key, name text, description text, multicast text);
insert into mediaresourcegroup values ('dv-mrg-1', 'MRG_HQ', 'HQ resources', 'f'), ('dv-mrg-2', 'MRG_Branch', 'Branch resources', 't');
create table mediaresourcegroupmember (pkid text primary key, fkmediaresourcegroup text, fkdevice text);
insert into mediaresourcegroupmember values ('dv-mrgm-1', 'dv-mrg-1', 'dv-1'), ('dv-mrgm-2', 'dv-mrg-1', 'dv-3'), ('dv-mrgm-3', 'dv-mrg-1', 'dv-7'),
  ('dv-mrgm-4', 'dv-mrg-2', 'dv-4'), ('dv-mrgm-5', 'dv-mrg-2', 'dv-10');
create table mediaresourcelist (pkid text primary key, name text);
insert into mediaresourcelist values ('dv-mrl-1', 'MRGL_HQ'), ('dv-mrl-2', 'MRGL_Branch');
create table mediaresourcelistmember (pkid text primary key, fkmediaresourcelist text, fkmediaresourcegroup text, sortorder integer);
insert into mediaresourcelistmember values ('dv-mrlm-1', 'dv-mrl-1', 'dv-mrg-1', 0), ('dv-mrlm-2', 'dv-mrl-2', 'dv-mrg-1', 0), ('dv-mrlm-3', 'dv-mrl-2', 'dv-mrg-2', 1);

-- Voice mail.
create table voicemessagingpilot (pkid text primary key, directorynumber text, description text, fkcallingsearchspace text, isdefault text);
insert into voicemessagingpilot values ('dv-vmp-1', '8000', 'Unity Connection', 'css-1', 't'), ('dv-vmp-2', '8500', 'Branch voice mail', 'css-2', 'f');
create table voicemessagingprofile (pkid text primary key, name text, description text, fkvoicemessagingpilot text, voicemailboxmask text, isdefault text);
insert into voicemessagingprofile values ('dv-vmpr-1', 'VM_Default', 'Default profile', 'dv-vmp-1', '', 't'), ('dv-vmpr-2', 'VM_Branch', 'Branch profile', 'dv-vmp-2', '+4144555XXXX', 'f');

-- Gateways.
create table gatekeeper (pkid text primary key, fkdevice text, rrqtimetolive integer, retrytimeout integer, enabledevice text);
insert into gatekeeper values ('dv-gk-1', 'dv-15', 60, 300, 't'), ('dv-gk-2', 'dv-16', 60, 300, 'f');
create table typemgcpslotmodule (enum integer primary key, name text);
insert into typemgcpslotmodule values (1, 'NM-4VWIC-MBRD'), (2, 'NM-HDV2');
create table typemgcpvic (enum integer primary key, name text);
insert into typemgcpvic values (1, 'VWIC-1MFT-E1'), (2, 'VIC2-2FXS'), (3, 'VIC2-4FXO');
create table mgcp (pkid text primary key, domainname text, description text, fkcallmanagergroup text);
insert into mgcp values ('dv-mg-1', 'HQ-2811', 'HQ router', 'cmg-1'), ('dv-mg-2', 'BR-2811', 'Branch router', 'cmg-2');
create table mgcpslotconfig (pkid text primary key, fkmgcp text, slot integer, subunit integer, tkmgcpslotmodule integer, tkmgcpvic integer);
insert into mgcpslotconfig values ('dv-sc-1', 'dv-mg-1', 0, 0, 1, 1), ('dv-sc-2', 'dv-mg-1', 1, 0, 2, 2), ('dv-sc-3', 'dv-mg-2', 0, 0, 1, 3);
create table mgcpdevicemember (pkid text primary key, fkmgcp text, fkdevice text, slot integer, subunit integer, port integer);
insert into mgcpdevicemember values ('dv-mm-1', 'dv-mg-1', 'dv-17', 0, 0, 0), ('dv-mm-2', 'dv-mg-1', 'dv-19', 1, 0, 1), ('dv-mm-3', 'dv-mg-1', 'dv-18', 1, 0, 0),
  ('dv-mm-4', 'dv-mg-2', 'dv-20', 0, 0, 0);

-- Remote destinations (of the remote destination profiles above).
create table remotedestination (pkid text primary key, name text, destination text, fkdevice text, ismobilephone text, enablemobileconnect text);
insert into remotedestination values ('dv-rd-1', 'Alice mobile', '+41791234567', 'dv-27', 't', 't'), ('dv-rd-2', 'Bob home', '+41445559876', 'dv-28', 'f', 'f');

-- Device settings.
create table phonetemplate (pkid text primary key, name text, tkmodel integer, numofbuttons integer);
insert into phonetemplate values ('dv-pt-1', 'Standard 7960 SCCP', 7, 6), ('dv-pt-2', 'Standard 7970 SIP', 30006, 8);
create table defaults (pkid text primary key, tkmodel integer, tkdeviceprotocol integer, loadinformation text, fkdevicepool text, fkphonetemplate text);
insert into defaults values ('dv-df-1', 7, 0, 'P00308010200', 'dp-1', 'dv-pt-1'), ('dv-df-2', 30006, 11, 'SIP70.8-4-2S', 'dp-1', 'dv-pt-2'),
  ('dv-df-3', 8, 0, 'P00308010200', 'dp-2', null);
create table softkeytemplate (pkid text primary key, name text, description text);
insert into softkeytemplate values ('dv-sk-1', 'Standard User', 'Standard User'), ('dv-sk-2', 'Standard Feature', 'Standard Feature');
create table telecasterservice (pkid text primary key, name text, description text, urltemplate text);
insert into telecasterservice values ('dv-ts-1', 'Extension Mobility', 'Log in and out', 'http://cucm-pub:8080/emapp/EMAppServlet?device=#DEVICENAME#'),
  ('dv-ts-2', 'Corporate Directory', 'Company phone book', 'http://intranet/directory.xml');
create table sipprofile (pkid text primary key, name text, description text, timerinvite integer, timerregister integer);
insert into sipprofile values ('dv-sp-1', 'Standard SIP Profile', 'Default SIP Profile', 180, 3600), ('dv-sp-2', 'SIP Trunk Profile', 'For the provider', 90, 120);
create table commondeviceconfig (pkid text primary key, name text, userholdmohaudiosourceid integer, networkholdmohaudiosourceid integer);
insert into commondeviceconfig values ('dv-cdc-1', 'CDC_HQ', 1, 1), ('dv-cdc-2', 'CDC_Branch', 2, 1);
create table accesslist (pkid text primary key, name text, description text, isallowedtype text);
insert into accesslist values ('dv-al-1', 'AL_Family', 'Family numbers', 't'), ('dv-al-2', 'AL_Blocked', 'Blocked callers', 'f');
create table accesslistmember (pkid text primary key, fkaccesslist text, dnmask text);
insert into accesslistmember values ('dv-alm-1', 'dv-al-1', '+41791111111'), ('dv-alm-2', 'dv-al-1', '+41792222222'), ('dv-alm-3', 'dv-al-2', '+41900XXXXXX');

-- == Users, User Management, Bulk Administration ==

-- == Phone inventory ==

