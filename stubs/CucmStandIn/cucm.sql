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
create table typephonentpmode (enum integer primary key, name text);
insert into typephonentpmode values (0, 'Directed Broadcast'), (1, 'Unicast'), (2, 'Multicast'), (3, 'Anycast');
create table phonentp (pkid text primary key, ipaddress text, description text, tkphonentpmode integer);
insert into phonentp values ('sys-ntp-1', '192.0.2.123', 'Main time server', 1), ('sys-ntp-2', '192.0.2.124', '', 2);
create table presencegroup (pkid text primary key, name text, description text);
insert into presencegroup values ('sys-pg-1', 'Standard Presence group', 'Default presence group'), ('sys-pg-2', 'PG_Managers', 'Managers and assistants');
create table devicemobilitygroup (pkid text primary key, name text, description text);
insert into devicemobilitygroup values ('sys-dmg-1', 'DMG_Europe', 'European sites'), ('sys-dmg-2', 'DMG_America', '');
create table devicemobility (pkid text primary key, name text, subnet text, subnetmasksz integer);
insert into devicemobility values ('sys-dm-1', 'DMI_HQ', '10.1.0.0', 16), ('sys-dm-2', 'DMI_Branch', '10.2.0.0', 24);
create table devicepooldevicemobilitymap (pkid text primary key, fkdevicemobility text, fkdevicepool text);
insert into devicepooldevicemobilitymap values ('sys-dpm-1', 'sys-dm-1', 'dp-1'), ('sys-dpm-2', 'sys-dm-2', 'dp-2'), ('sys-dpm-3', 'sys-dm-2', 'dp-1');
create table dhcpserver (pkid text primary key, fkprocessnode text, primarydnsipaddress text, domainname text, primarytftpserveripaddress text);
insert into dhcpserver values ('sys-dhs-1', 'pn-1', '192.0.2.53', 'example.com', '127.0.0.1'), ('sys-dhs-2', 'pn-2', '', '', '127.0.0.2');
create table dhcpsubnet (pkid text primary key, fkdhcpserver text, subnetipaddress text, subnetmask text, primarystartipaddress text, primaryendipaddress text, primaryrouteripaddress text);
insert into dhcpsubnet values ('sys-dsn-1', 'sys-dhs-1', '10.1.10.0', '255.255.255.0', '10.1.10.10', '10.1.10.200', '10.1.10.1'),
  ('sys-dsn-2', 'sys-dhs-2', '10.2.10.0', '255.255.255.0', '10.2.10.10', '10.2.10.100', '');
create table typeldapserver (enum integer primary key, name text);
insert into typeldapserver values (1, 'Microsoft Active Directory'), (2, 'Netscape or Sun ONE LDAP Server');
-- One row, as in Unified CM: synchronization is off.
create table ldapsystemconfig (pkid text primary key, syncenabled text, tkldapserver integer);
insert into ldapsystemconfig values ('sys-ldsys-1', 'f', 1);
create table directorypluginconfig (pkid text primary key, name text, ldapdn text, usersearchbase text);
insert into directorypluginconfig values ('sys-ldd-1', 'LDAP_Corp', 'cn=sync,ou=service,dc=example,dc=com', 'ou=users,dc=example,dc=com'),
  ('sys-ldd-2', 'LDAP_Lab', 'cn=admin,dc=lab,dc=example,dc=com', 'dc=lab,dc=example,dc=com');
create table directorypluginhost (pkid text primary key, fkdirectorypluginconfig text, hostname text, portnumber integer, sslenabled text, priority integer);
insert into directorypluginhost values ('sys-ldh-1', 'sys-ldd-1', 'dc1.example.com', 389, 'f', 1), ('sys-ldh-2', 'sys-ldd-1', 'dc2.example.com', 636, 't', 2),
  ('sys-ldh-3', 'sys-ldd-2', 'ldap.lab.example.com', 389, 'f', 1);
-- One row, as in Unified CM.
create table ldapauthentication (pkid text primary key, ldapdn text, usersearchbase text);
insert into ldapauthentication values ('sys-lda-1', 'cn=auth,ou=service,dc=example,dc=com', 'ou=users,dc=example,dc=com');
create table ldapauthenticationhost (pkid text primary key, fkldapauthentication text, hostname text, portnumber integer, sslenabled text, priority integer);
insert into ldapauthenticationhost values ('sys-ldah-1', 'sys-lda-1', 'dc1.example.com', 636, 't', 1), ('sys-ldah-2', 'sys-lda-1', 'dc2.example.com', 636, 't', 2);
create table physicallocation (pkid text primary key, name text, description text);
insert into physicallocation values ('sys-phl-1', 'Zurich HQ', 'Head office'), ('sys-phl-2', 'Boston', '');
create table srst (pkid text primary key, name text, ipaddress text, port integer, sipnetworkipaddress text, sipport integer);
insert into srst values ('sys-srst-1', 'SRST_Branch', '10.2.0.1', 2000, '10.2.0.1', 5060), ('sys-srst-2', 'SRST_Lab', '10.3.0.1', 2000, '', 5060);
create table mlppdomain (pkid text primary key, name text, domainid text);
insert into mlppdomain values ('sys-mlpp-1', 'MLPP_Default', '000000'), ('sys-mlpp-2', 'MLPP_Ops', '0000FF');
create table typeservice (enum integer primary key, name text);
insert into typeservice values (0, 'Cisco CallManager'), (1, 'Cisco Tftp'), (11, 'Enterprise Wide');
create table processconfig (pkid text primary key, fkprocessnode text, tkservice integer, paramname text, paramvalue text);
insert into processconfig values ('sys-pc-1', 'pn-0', 11, 'ClusterID', 'StandAloneCluster'), ('sys-pc-2', 'pn-0', 11, 'URLDirectories', 'http://127.0.0.1:8080/ccmcip/xmldirectory.jsp'),
  ('sys-pc-3', 'pn-1', 0, 'T302Timer', '10000'), ('sys-pc-4', 'pn-2', 1, 'MaxServingCount', '500');
create table typedevicesecuritymode (enum integer primary key, name text);
insert into typedevicesecuritymode values (1, 'Non Secure'), (2, 'Authenticated'), (3, 'Encrypted');
create table securityprofile (pkid text primary key, name text, description text, tkmodel integer, tkdeviceprotocol integer, tkdevicesecuritymode integer, incomingport integer, enabledigestauthentication text);
insert into securityprofile values ('sys-sp-1', 'Cisco 7960 - Standard SCCP Non-Secure Profile', 'Non secure profile', 7, 0, 1, null, null),
  ('sys-sp-2', 'Cisco 7970 - Standard SIP Secure Profile', 'Encrypted SIP', 30006, 11, 3, null, null),
  ('sys-sp-3', 'Non Secure SIP Trunk Profile', 'Default trunk profile', 131, 11, 1, 5060, 'f'),
  ('sys-sp-4', 'SIP Trunk Digest Profile', '', 131, 11, 2, 5061, 't');
create table typeappserver (enum integer primary key, name text);
insert into typeappserver values (1, 'Cisco Unity'), (2, 'Cisco Unity Connection');
create table appserver (pkid text primary key, name text, tkappserver integer, ipaddress text);
insert into appserver values ('sys-as-1', 'Unity_HQ', 1, '192.0.2.20'), ('sys-as-2', 'CUC_Branch', 2, '192.0.2.21');
create table typelicensefeature (enum integer primary key, name text);
insert into typelicensefeature values (1, 'Phone Unit License'), (2, 'Node License');
create table licensedistributionused (pkid text primary key, tklicensefeature integer, unitsauthorized integer, unitsused integer);
insert into licensedistributionused values ('sys-lic-1', 1, 100, 37), ('sys-lic-2', 2, 2, 2);
create table aargroup (pkid text primary key, name text);
insert into aargroup values ('sys-aar-1', 'AAR_HQ'), ('sys-aar-2', 'AAR_Branch');
create table aargroupmatrix (pkid text primary key, fkaargroup_from text, fkaargroup_to text, prefixdigits text);
insert into aargroupmatrix values ('sys-aarm-1', 'sys-aar-1', 'sys-aar-2', '0041445'), ('sys-aarm-2', 'sys-aar-2', 'sys-aar-1', '0041446');
create table typedialpattern (enum integer primary key, name text);
insert into typedialpattern values (0, 'Application'), (1, 'Directory Lookup'), (2, 'SIP');
create table typedialparameter (enum integer primary key, name text);
insert into typedialparameter values (1, 'Number Begins With'), (2, 'Number of Digits'), (3, 'Total Digits to be Removed'), (4, 'Prefix With Pattern'), (5, 'Pattern');
create table dialrules (pkid text primary key, name text, description text, tkdialpattern integer);
insert into dialrules values ('sys-dr-1', 'AppRule_National', 'Add the outside line', 0), ('sys-dr-2', 'AppRule_Intl', '', 0),
  ('sys-dr-3', 'DirRule_Internal', 'Keep the extension', 1), ('sys-dr-4', 'DirRule_Zurich', '', 1),
  ('sys-dr-5', 'SIP_7960', '7940 and 7960 rules', 2), ('sys-dr-6', 'SIP_Emergency', '', 2);
create table dialrulespatterns (pkid text primary key, fkdialrules text, selectionorder integer, tkdialparameter integer, value text);
insert into dialrulespatterns values ('sys-drp-1', 'sys-dr-1', 1, 1, '044'), ('sys-drp-2', 'sys-dr-1', 2, 4, '0'),
  ('sys-drp-3', 'sys-dr-2', 1, 1, '+'), ('sys-drp-4', 'sys-dr-3', 1, 2, '10'), ('sys-drp-5', 'sys-dr-3', 2, 3, '6'),
  ('sys-drp-6', 'sys-dr-4', 1, 1, '4144'), ('sys-drp-7', 'sys-dr-5', 1, 5, '1...'), ('sys-drp-8', 'sys-dr-6', 1, 5, '112');

-- == Route Plan ==
alter table routepartition add column tkpatternusage integer default 2;
alter table routepartition add column fktimeschedule text;
alter table callingsearchspace add column tkpatternusage integer default 2;
alter table numplan add column blockenable text default 'f';
alter table numplan add column fkroutefilter text;
alter table numplan add column fkcallingsearchspace_translation text;
alter table numplan add column calledpartytransformationmask text;
alter table numplan add column callingpartytransformationmask text;
alter table numplan add column prefixdigitsout text;
insert or ignore into typeclass (enum, name) values (9, 'Hunt List'), (13, 'Route List');
create table typedistributealgorithm (enum integer primary key, name text);
insert into typedistributealgorithm values (1, 'Top Down'), (2, 'Circular'), (3, 'Longest Idle Time'), (4, 'Broadcast');
create table typedayofweek (enum integer primary key, name text);
insert into typedayofweek values (1, 'Sunday'), (2, 'Monday'), (3, 'Tuesday'), (4, 'Wednesday'), (5, 'Thursday'), (6, 'Friday'), (7, 'Saturday');
create table dialplan (pkid text primary key, name text);
insert into dialplan values ('rp-dp-1', 'NANP'), ('rp-dp-2', 'Generic');
create table routefilter (pkid text primary key, name text, fkdialplan text, clause text);
insert into routefilter values ('rp-rf-1', 'RF_National', 'rp-dp-1', '(AREA-CODE EXISTS)'), ('rp-rf-2', 'RF_Local', 'rp-dp-1', '(AREA-CODE DOES-NOT-EXIST)');
create table timeschedule (pkid text primary key, name text, description text);
insert into timeschedule values ('rp-ts-1', 'TS_OfficeHours', 'Opening hours'), ('rp-ts-2', 'TS_Weekend', 'Weekend');
create table timeperiod (pkid text primary key, name text, tkdayofweek_start integer, tkdayofweek_end integer);
insert into timeperiod values ('rp-tp-1', 'TP_Weekdays', 2, 6), ('rp-tp-2', 'TP_Saturday', 7, 7), ('rp-tp-3', 'TP_Sunday', 1, 1);
create table timescheduletimeperiodmap (pkid text primary key, fktimeschedule text, fktimeperiod text);
insert into timescheduletimeperiodmap values ('rp-tsm-1', 'rp-ts-1', 'rp-tp-1'), ('rp-tsm-2', 'rp-ts-1', 'rp-tp-2'),
  ('rp-tsm-3', 'rp-ts-2', 'rp-tp-2'), ('rp-tsm-4', 'rp-ts-2', 'rp-tp-3');
insert into routepartition (pkid, name, description, tkpatternusage, fktimeschedule) values ('rp-pt-1', 'PT_OfficeHours', 'Routed in office hours', 2, 'rp-ts-1'),
  ('rp-pt-ic1', 'PT_Intercom', 'Intercom lines', 13, null), ('rp-pt-ic2', 'PT_Intercom_Branch', 'Branch intercom lines', 13, null);
insert into callingsearchspace (pkid, name, description, tkpatternusage) values ('rp-css-ic1', 'CSS_Intercom', 'Intercom calls', 13),
  ('rp-css-ic2', 'CSS_Intercom_All', 'Every intercom line', 13);
insert into callingsearchspacemember (pkid, fkcallingsearchspace, fkroutepartition, sortorder) values ('rp-cssm-1', 'rp-css-ic1', 'rp-pt-ic1', 1),
  ('rp-cssm-2', 'rp-css-ic2', 'rp-pt-ic1', 2), ('rp-cssm-3', 'rp-css-ic2', 'rp-pt-ic2', 1);
-- Gateways, SIP trunks, route lists (tkclass 13) and hunt lists (tkclass 9).
insert into device (pkid, name, description, tkclass, tkmodel, tkdeviceprotocol, fkdevicepool) values
  ('rp-dev-gw1', 'GW_HQ', 'HQ gateway', 2, 121, 6, 'dp-1'), ('rp-dev-gw2', 'GW_Branch', 'Branch gateway', 2, 120, 6, 'dp-2'),
  ('rp-dev-sip1', 'SIP_Provider', 'SIP provider', 18, 131, 11, 'dp-1'), ('rp-dev-sip2', 'SIP_Partner', 'Partner company', 18, 131, 11, 'dp-1'),
  ('rp-dev-rl1', 'RL_PSTN', 'Outside calls', 13, null, null, null), ('rp-dev-rl2', 'RL_International', 'International calls', 13, null, null, null),
  ('rp-dev-hl1', 'HL_Sales', 'Sales hunting', 9, null, null, null), ('rp-dev-hl2', 'HL_Support', 'Support hunting', 9, null, null, null);
create table routegroup (pkid text primary key, name text, tkdistributealgorithm integer);
insert into routegroup values ('rp-rg-1', 'RG_HQ', 1), ('rp-rg-2', 'RG_Branch', 2);
create table routegroupdevicemap (pkid text primary key, fkroutegroup text, fkdevice text, deviceselectionorder integer, port integer);
insert into routegroupdevicemap values ('rp-rgm-1', 'rp-rg-1', 'rp-dev-sip1', 2, 0), ('rp-rgm-2', 'rp-rg-1', 'rp-dev-gw1', 1, 0),
  ('rp-rgm-3', 'rp-rg-2', 'rp-dev-gw2', 1, 1);
create table linegroup (pkid text primary key, name text, tkdistributealgorithm integer);
insert into linegroup values ('rp-lg-1', 'LG_Sales', 1), ('rp-lg-2', 'LG_Overflow', 4), ('rp-lg-3', 'LG_Support', 2);
create table linegroupnumplanmap (pkid text primary key, fklinegroup text, fknumplan text, lineselectionorder integer);
insert into linegroupnumplanmap values ('rp-lgm-1', 'rp-lg-1', 'np-2', 2), ('rp-lgm-2', 'rp-lg-1', 'np-1', 1), ('rp-lgm-3', 'rp-lg-2', 'np-3', 1),
  ('rp-lgm-4', 'rp-lg-3', 'np-4', 1), ('rp-lgm-5', 'rp-lg-3', 'np-5', 2);
-- A route list's route groups (fkroutegroup) and a hunt list's line groups (fklinegroup), in selection order.
create table routelist (pkid text primary key, fkdevice text, fkroutegroup text, fklinegroup text, selectionorder integer);
insert into routelist values ('rp-rl-1', 'rp-dev-rl1', 'rp-rg-2', null, 2), ('rp-rl-2', 'rp-dev-rl1', 'rp-rg-1', null, 1),
  ('rp-rl-3', 'rp-dev-rl2', 'rp-rg-1', null, 1), ('rp-rl-4', 'rp-dev-hl1', null, 'rp-lg-2', 2), ('rp-rl-5', 'rp-dev-hl1', null, 'rp-lg-1', 1),
  ('rp-rl-6', 'rp-dev-hl2', null, 'rp-lg-3', 1);
insert into numplan (pkid, dnorpattern, fkroutepartition, tkpatternusage, description, alertingname, blockenable, fkroutefilter,
  fkcallingsearchspace_translation, calledpartytransformationmask, callingpartytransformationmask, prefixdigitsout) values
  ('rp-np-1', '9.@', 'pt-2', 5, 'National calls', '', 'f', 'rp-rf-1', null, null, null, null),
  ('rp-np-2', '9.00!', 'pt-2', 5, 'International calls', '', 'f', null, null, null, null, '00'),
  ('rp-np-3', '9.0900XXXXXX', 'pt-2', 5, 'Premium numbers', '', 't', null, null, null, null, null),
  ('rp-np-4', '2000', 'pt-1', 7, 'Sales', 'Sales', 'f', null, null, null, null, null),
  ('rp-np-5', '2100', 'pt-1', 7, 'Support', 'Support', 'f', null, null, null, null, null),
  ('rp-np-6', 'provider.example.com', 'pt-2', 9, 'SIP provider', '', 'f', null, null, null, null, null),
  ('rp-np-7', 'partner.example.net', 'pt-1', 9, 'Partner company', '', 'f', null, null, null, null, null),
  ('rp-np-8', '0', 'pt-1', 3, 'Operator', '', 'f', null, 'css-1', '1001', null, null),
  ('rp-np-9', '4144668XXXX', 'pt-2', 3, 'Incoming DID', '', 'f', null, 'css-1', 'XXXX', null, '1'),
  ('rp-np-10', '8001', 'rp-pt-ic1', 13, 'Alice intercom', 'Alice', 'f', null, null, null, null, null),
  ('rp-np-11', '8002', 'rp-pt-ic1', 13, 'Bob intercom', 'Bob', 'f', null, null, null, null, null),
  ('rp-np-12', '88XX', 'rp-pt-ic1', 14, 'Intercom to branch', '', 'f', null, 'rp-css-ic2', '80XX', null, null),
  ('rp-np-13', '89XX', 'rp-pt-ic2', 14, 'Branch to HQ', '', 'f', null, 'rp-css-ic1', '80XX', null, null),
  ('rp-np-14', '7001', 'pt-1', 0, 'Park slot 1', '', 'f', null, null, null, null, null),
  ('rp-np-15', '7002', 'pt-1', 0, 'Park slot 2', '', 'f', null, null, null, null, null),
  ('rp-np-16', '7100', 'pt-1', 12, 'Directed park 1', '', 'f', null, null, null, null, null),
  ('rp-np-17', '7101', 'pt-1', 12, 'Directed park 2', '', 'f', null, null, null, null, null),
  ('rp-np-18', '6001', 'pt-1', 4, 'Pickup sales', '', 'f', null, null, null, null, null),
  ('rp-np-19', '6002', 'pt-1', 4, 'Pickup support', '', 'f', null, null, null, null, null),
  ('rp-np-20', '5000', 'pt-1', 1, 'Meet-me 1', '', 'f', null, null, null, null, null),
  ('rp-np-21', '5001', 'pt-1', 1, 'Meet-me 2', '', 'f', null, null, null, null, null),
  ('rp-np-22', '1XXX', 'pt-2', 15, 'Outgoing caller id', '', 'f', null, null, null, '+4144668XXXX', null),
  ('rp-np-23', '0!', 'pt-2', 20, 'Strip the access code', '', 'f', null, null, '!', null, null);
insert into devicenumplanmap (pkid, fkdevice, fknumplan, numplanindex, label, display) values
  ('rp-dnm-1', 'rp-dev-rl1', 'rp-np-1', 1, '', ''), ('rp-dnm-2', 'rp-dev-rl2', 'rp-np-2', 1, '', ''), ('rp-dnm-3', 'rp-dev-gw1', 'rp-np-3', 1, '', ''),
  ('rp-dnm-4', 'rp-dev-hl1', 'rp-np-4', 1, '', ''), ('rp-dnm-5', 'rp-dev-hl2', 'rp-np-5', 1, '', ''),
  ('rp-dnm-6', 'rp-dev-sip1', 'rp-np-6', 1, '', ''), ('rp-dnm-7', 'rp-dev-sip2', 'rp-np-7', 1, '', ''),
  ('rp-dnm-8', 'dev-1', 'rp-np-10', 2, 'Intercom', 'Alice'), ('rp-dnm-9', 'dev-2', 'rp-np-11', 2, 'Intercom', 'Bob');
create table pickupgroup (pkid text primary key, name text, fknumplan_pickup text);
insert into pickupgroup values ('rp-pg-1', 'PG_Sales', 'rp-np-18'), ('rp-pg-2', 'PG_Support', 'rp-np-19');
create table pickupgrouplinemap (pkid text primary key, fkpickupgroup text, fknumplan_line text);
insert into pickupgrouplinemap values ('rp-pgm-1', 'rp-pg-1', 'np-2'), ('rp-pgm-2', 'rp-pg-1', 'np-1'), ('rp-pgm-3', 'rp-pg-2', 'np-4');
create table cmcinfo (pkid text primary key, code text, description text);
insert into cmcinfo values ('rp-cmc-1', '1001', 'Project Alpha'), ('rp-cmc-2', '1002', 'Project Beta');
create table facinfo (pkid text primary key, name text, code text, authorizationlevel integer);
insert into facinfo values ('rp-fac-1', 'FAC_Manager', '4711', 50), ('rp-fac-2', 'FAC_Staff', '1234', 10);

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
