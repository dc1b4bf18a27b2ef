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

-- == Media Resources, Voice Mail, Devices, Device Settings ==

-- == Users, User Management, Bulk Administration ==

-- == Phone inventory ==

