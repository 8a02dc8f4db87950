-- The base schema of tortanix1.mdb: the tables the program uses that no setup routine
-- (updatesoftware) creates, and settingoption, companyinfo, salessetup, login and
-- staffattandance, which login reads before setup can run. Columns in the order the code
-- reads and inserts them; types in Jet's words, as the Jet stand-in (stubs/OleDb) declares them.
-- The build makes the empty data file from this file where none is there.

CREATE TABLE settingoption (
  runsetupauto DOUBLE,
  fastprint CHAR(1) COLLATE NOCASE,
  softwaretype TEXT(255) COLLATE NOCASE,
  reportdays DOUBLE,
  valideregdays DOUBLE,
  ipdnewreg TEXT(255) COLLATE NOCASE,
  testnamehositalrt1 DOUBLE,
  testnamehositalrt2 DOUBLE,
  testnamehositalrt3 DOUBLE,
  versionon TEXT(255) COLLATE NOCASE,
  drprescribeon TEXT(255) COLLATE NOCASE,
  advanceprint TEXT(255) COLLATE NOCASE,
  autoboldresult TEXT(255) COLLATE NOCASE,
  pathoautocal TEXT(255) COLLATE NOCASE,
  sampleentryautolabname TEXT(255) COLLATE NOCASE,
  pathoautoopentestreport TEXT(255) COLLATE NOCASE,
  pathotestreporttype TEXT(255) COLLATE NOCASE,
  groupreporttesthead TEXT(255) COLLATE NOCASE,
  todaypatientnostart DOUBLE,
  testname TEXT(255) COLLATE NOCASE,
  testid DOUBLE,
  onlinepaymentenebal TEXT(255) COLLATE NOCASE,
  searchlikeproduct TEXT(255) COLLATE NOCASE,
  receivedateshowhide TEXT(255) COLLATE NOCASE,
  fastprintautooff TEXT(255) COLLATE NOCASE,
  opdfastprint TEXT(255) COLLATE NOCASE,
  pathoremarksprint TEXT(255) COLLATE NOCASE,
  samplefastprint TEXT(255) COLLATE NOCASE,
  pathomarkprint TEXT(255) COLLATE NOCASE,
  pathofontsize DOUBLE,
  pathofontname TEXT(255) COLLATE NOCASE,
  pathofontcolour TEXT(255) COLLATE NOCASE,
  pathocoloursetup TEXT(255) COLLATE NOCASE,
  softwarefeature TEXT(255) COLLATE NOCASE,
  pathoautonewtest TEXT(255) COLLATE NOCASE,
  pathoautofullpage TEXT(255) COLLATE NOCASE,
  emailidshowhide TEXT(255) COLLATE NOCASE,
  dateofbirthshowhide TEXT(255) COLLATE NOCASE,
  collectionpersonshowhide TEXT(255) COLLATE NOCASE
);
CREATE TABLE companyinfo (
  companyname TEXT(255) COLLATE NOCASE,
  address1 TEXT(255) COLLATE NOCASE,
  address2 TEXT(255) COLLATE NOCASE,
  todate DATETIME,
  fromdate DATETIME,
  pcname CHAR(255) COLLATE NOCASE,
  ipinfo CHAR(255) COLLATE NOCASE,
  emailid CHAR(255) COLLATE NOCASE,
  website CHAR(255) COLLATE NOCASE,
  regno CHAR(255) COLLATE NOCASE,
  mobileno CHAR(255) COLLATE NOCASE,
  cityname CHAR(255) COLLATE NOCASE,
  statename CHAR(255) COLLATE NOCASE,
  personname CHAR(255) COLLATE NOCASE,
  totalactiveno DOUBLE,
  upiidno CHAR(255) COLLATE NOCASE,
  payername CHAR(255) COLLATE NOCASE,
  companygstno CHAR(255) COLLATE NOCASE,
  companydlno CHAR(255) COLLATE NOCASE,
  companyfssaino CHAR(255) COLLATE NOCASE
);
CREATE TABLE salessetup (
  salefastbill TEXT(255) COLLATE NOCASE,
  purfastbill TEXT(255) COLLATE NOCASE,
  negativeon TEXT(255) COLLATE NOCASE,
  decimalvalue TEXT(255) COLLATE NOCASE,
  barcodework TEXT(255) COLLATE NOCASE,
  qtyloosename TEXT(255) COLLATE NOCASE,
  qtyname TEXT(255) COLLATE NOCASE,
  loosename TEXT(255) COLLATE NOCASE,
  onpurandexpsale TEXT(255) COLLATE NOCASE,
  batchname TEXT(255) COLLATE NOCASE,
  hidemrprate TEXT(255) COLLATE NOCASE,
  hideloosefree TEXT(255) COLLATE NOCASE,
  hidedisamtsale TEXT(255) COLLATE NOCASE,
  hidetaxpersale TEXT(255) COLLATE NOCASE,
  saleratename TEXT(255) COLLATE NOCASE,
  traderatename TEXT(255) COLLATE NOCASE,
  saleautoopen TEXT(255) COLLATE NOCASE,
  autoincreaserow TEXT(255) COLLATE NOCASE,
  showinviceinfo TEXT(255) COLLATE NOCASE,
  showsaletype TEXT(255) COLLATE NOCASE,
  showbreakageexp TEXT(255) COLLATE NOCASE,
  expiryname TEXT(255) COLLATE NOCASE,
  salerateinclusive TEXT(255) COLLATE NOCASE,
  showstocktype TEXT(255) COLLATE NOCASE,
  posstockmaintain TEXT(255) COLLATE NOCASE,
  posdisandtaxon TEXT(255) COLLATE NOCASE,
  barcodebatchwise DOUBLE,
  barcodebatchmaxno DOUBLE,
  roundoffvalue DOUBLE,
  showregpatientsale DOUBLE,
  erpbillupdate DOUBLE,
  scrollexpiry DOUBLE,
  scrollexpirydays DOUBLE,
  retailstopadd1 DOUBLE,
  salewithest DOUBLE,
  wholentryandwhocnon DOUBLE,
  itemnotessale DOUBLE,
  fifobatchsale DOUBLE,
  boxshow DOUBLE,
  realtimestock DOUBLE,
  greenvegwork DOUBLE,
  boxentrypur DOUBLE,
  flexwork DOUBLE,
  realtimebalance DOUBLE,
  passwordenebal DOUBLE,
  salewhosaletxt TEXT(255) COLLATE NOCASE,
  saleretailtxt TEXT(255) COLLATE NOCASE,
  purchasetxt TEXT(255) COLLATE NOCASE,
  receipttxt TEXT(255) COLLATE NOCASE,
  vouchertxt TEXT(255) COLLATE NOCASE,
  ledgertxt TEXT(255) COLLATE NOCASE,
  showpurscheme DOUBLE,
  opticalwork DOUBLE,
  makemargin TEXT(255) COLLATE NOCASE,
  purextracalc DOUBLE,
  othertrade DOUBLE,
  stockclourshow TEXT(255) COLLATE NOCASE,
  autobatchcreated TEXT(255) COLLATE NOCASE,
  salemidschcode TEXT(255) COLLATE NOCASE,
  pointofsalehome DOUBLE,
  pointofsaleserialno DOUBLE,
  pointofsalemode DOUBLE,
  pointofsalestock DOUBLE,
  pointofsalefree DOUBLE,
  pointofsalecase DOUBLE,
  pointofsalebatch DOUBLE,
  negativeqtysale DOUBLE,
  pointofsaleautobarcode DOUBLE,
  pointofsaleinclusiverate DOUBLE,
  qrcodebillpayment DOUBLE,
  qrcodebilldetail DOUBLE,
  qrcodebilldownload DOUBLE,
  purmiddleextrahide DOUBLE,
  pointofsalecursor TEXT(255) COLLATE NOCASE,
  wholsalepossalecalc TEXT(255) COLLATE NOCASE,
  pointofstockouthome TEXT(255) COLLATE NOCASE,
  pointofpurchasecalc TEXT(255) COLLATE NOCASE,
  godownbranchnoyes TEXT(255) COLLATE NOCASE,
  salesmanshohide DOUBLE,
  salegstnoshowhide DOUBLE,
  printseries TEXT(255) COLLATE NOCASE,
  printdoswin TEXT(255) COLLATE NOCASE,
  salewithestbillwholsale DOUBLE,
  printdirectsale DOUBLE,
  productandaccountdetails DOUBLE,
  autopackqtyone DOUBLE,
  saleentryfrightname TEXT(255) COLLATE NOCASE,
  saleentryaddlessname TEXT(255) COLLATE NOCASE,
  seriesshowsale DOUBLE,
  salewholposretail DOUBLE
);
CREATE TABLE login (
  username TEXT(255) COLLATE NOCASE,
  "password" TEXT(255) COLLATE NOCASE,
  "type" CHAR(255) COLLATE NOCASE
);
CREATE TABLE staffattandance (
  staffname TEXT(255) COLLATE NOCASE,
  attandance TEXT(255) COLLATE NOCASE,
  attdate DATETIME,
  atttime TEXT(255) COLLATE NOCASE,
  daysno TEXT(25) COLLATE NOCASE,
  dateconvert TEXT(25) COLLATE NOCASE
);
CREATE TABLE registration (
  "group" TEXT(255) COLLATE NOCASE,
  regdate DATETIME,
  regid DOUBLE,
  refby TEXT(255) COLLATE NOCASE,
  typeofpatient TEXT(255) COLLATE NOCASE,
  namepatient TEXT(255) COLLATE NOCASE,
  selectgroup TEXT(255) COLLATE NOCASE,
  nameofgroup TEXT(255) COLLATE NOCASE,
  address1 TEXT(255) COLLATE NOCASE,
  address2 TEXT(255) COLLATE NOCASE,
  city TEXT(255) COLLATE NOCASE,
  state TEXT(255) COLLATE NOCASE,
  mob1 TEXT(255) COLLATE NOCASE,
  mob2 TEXT(255) COLLATE NOCASE,
  occupation TEXT(255) COLLATE NOCASE,
  dateofbirth DATETIME,
  age TEXT(255) COLLATE NOCASE,
  sex TEXT(255) COLLATE NOCASE,
  height DOUBLE,
  weight DOUBLE,
  remarks TEXT(255) COLLATE NOCASE,
  paidfee DOUBLE,
  refroomno TEXT(255) COLLATE NOCASE,
  diagnosis TEXT(255) COLLATE NOCASE,
  consltant TEXT(255) COLLATE NOCASE,
  patienttype TEXT(255) COLLATE NOCASE,
  barcodeno TEXT(255) COLLATE NOCASE,
  patientno DOUBLE,
  maritalstatus TEXT(255) COLLATE NOCASE,
  username TEXT(255) COLLATE NOCASE,
  entrytime TEXT(255) COLLATE NOCASE,
  spo2 TEXT(255) COLLATE NOCASE,
  prbpm TEXT(255) COLLATE NOCASE,
  viewfee DOUBLE,
  titlename TEXT(255) COLLATE NOCASE,
  countryname TEXT(255) COLLATE NOCASE,
  manualregno TEXT(255) COLLATE NOCASE,
  cashreceive DOUBLE,
  otherreceive DOUBLE,
  othertype TEXT(255) COLLATE NOCASE,
  chddno TEXT(255) COLLATE NOCASE,
  regbillno DOUBLE,
  balanceamt DOUBLE,
  agemonth DOUBLE,
  ageday DOUBLE,
  righteye TEXT(255) COLLATE NOCASE,
  lefteye TEXT(255) COLLATE NOCASE,
  disamt DOUBLE,
  disper DOUBLE
);
CREATE TABLE testname (
  testid DOUBLE,
  testname TEXT(255) COLLATE NOCASE,
  codeoftest TEXT(255) COLLATE NOCASE,
  testcharge DOUBLE,
  tex TEXT(255) COLLATE NOCASE,
  nettestcost DOUBLE,
  testgroup TEXT(255) COLLATE NOCASE,
  remarks TEXT(255) COLLATE NOCASE,
  nameofchech TEXT(255) COLLATE NOCASE,
  hindiname TEXT(255) COLLATE NOCASE,
  formatname TEXT(255) COLLATE NOCASE
);
CREATE TABLE sampleentry (
  idno DOUBLE,
  receivedate DATETIME,
  paitentname TEXT(255) COLLATE NOCASE,
  ageday DOUBLE,
  ageyeear TEXT(255) COLLATE NOCASE,
  geneder TEXT(255) COLLATE NOCASE,
  phone1 TEXT(255) COLLATE NOCASE,
  nic TEXT(255) COLLATE NOCASE,
  add1 TEXT(255) COLLATE NOCASE,
  selectdoctor TEXT(255) COLLATE NOCASE,
  person TEXT(255) COLLATE NOCASE,
  totalamt DOUBLE,
  disper DOUBLE,
  disamt DOUBLE,
  netamt DOUBLE,
  paidamt DOUBLE,
  dueamt DOUBLE,
  reportdate DATETIME,
  patientregno DOUBLE,
  username TEXT(255) COLLATE NOCASE,
  entrytime TEXT(255) COLLATE NOCASE,
  nextdateon TEXT(255) COLLATE NOCASE,
  nextdateshow DATETIME,
  dateofbirth DATETIME,
  tokenon DOUBLE,
  drconsltant TEXT(255) COLLATE NOCASE,
  manualregno TEXT(255) COLLATE NOCASE,
  cashpay DOUBLE,
  otherpay DOUBLE,
  otherpaytype TEXT(255) COLLATE NOCASE,
  drdiscountper DOUBLE,
  drdiscountamt DOUBLE,
  regbillno DOUBLE
);
CREATE TABLE ipdservice (
  servicename TEXT(255) COLLATE NOCASE,
  doctocrname TEXT(255) COLLATE NOCASE,
  chargername DOUBLE,
  qty DOUBLE,
  amount DOUBLE,
  col6 TEXT(255) COLLATE NOCASE,
  ipdno DOUBLE,
  servicedate DATETIME,
  ipddate DATETIME,
  patientname TEXT(255) COLLATE NOCASE,
  regnoipd DOUBLE,
  roomname TEXT(255) COLLATE NOCASE,
  dischargeyesno DOUBLE,
  receiveamt DOUBLE,
  username TEXT(255) COLLATE NOCASE,
  entrytime TEXT(255) COLLATE NOCASE,
  ayushmanopdno TEXT(255) COLLATE NOCASE,
  servicegroup TEXT(255) COLLATE NOCASE,
  regbillno DOUBLE,
  ascno DOUBLE,
  taxper DOUBLE,
  taxamt DOUBLE,
  col23 DOUBLE
);
CREATE TABLE dischargebill (
  servicedate DATETIME,
  servicename TEXT(255) COLLATE NOCASE,
  doctocrname TEXT(255) COLLATE NOCASE,
  chargername TEXT(255) COLLATE NOCASE,
  qty DOUBLE,
  amount DOUBLE,
  ipdno TEXT(255) COLLATE NOCASE,
  ipddate DATETIME,
  patientname TEXT(255) COLLATE NOCASE,
  regnoipd DOUBLE,
  dischargedate DATETIME,
  patientstatus TEXT(255) COLLATE NOCASE,
  cardamt DOUBLE,
  cashamt DOUBLE,
  disamt DOUBLE,
  dischargeyesno DOUBLE,
  roomname TEXT(255) COLLATE NOCASE,
  username TEXT(255) COLLATE NOCASE,
  entrytime TEXT(255) COLLATE NOCASE,
  dischargebillno DOUBLE,
  sponsarname TEXT(255) COLLATE NOCASE,
  servicegroup TEXT(255) COLLATE NOCASE,
  regbillno DOUBLE,
  intper TEXT(255) COLLATE NOCASE,
  intamt TEXT(255) COLLATE NOCASE,
  ascno DOUBLE
);
CREATE TABLE roombooking (
  ipdno DOUBLE,
  dateadmitt DATETIME,
  regnumber DOUBLE,
  typeofroom TEXT(255) COLLATE NOCASE,
  nameofroom TEXT(255) COLLATE NOCASE,
  roomcharge DOUBLE,
  col7 TEXT(255) COLLATE NOCASE,
  patientname TEXT(255) COLLATE NOCASE,
  "add" TEXT(255) COLLATE NOCASE,
  city TEXT(255) COLLATE NOCASE,
  state TEXT(255) COLLATE NOCASE,
  mob TEXT(255) COLLATE NOCASE,
  nameofrel TEXT(255) COLLATE NOCASE,
  dateofbirth DATETIME,
  height TEXT(255) COLLATE NOCASE,
  mail TEXT(255) COLLATE NOCASE,
  age TEXT(255) COLLATE NOCASE,
  sex TEXT(255) COLLATE NOCASE,
  weight TEXT(255) COLLATE NOCASE,
  roomno TEXT(255) COLLATE NOCASE,
  username TEXT(25) COLLATE NOCASE,
  entrytime TEXT(25) COLLATE NOCASE,
  manualregno TEXT(25) COLLATE NOCASE,
  regbillno DOUBLE
);
CREATE TABLE roomname (
  roomidno DOUBLE,
  roomname TEXT(255) COLLATE NOCASE,
  roomtype TEXT(255) COLLATE NOCASE,
  taxname TEXT(255) COLLATE NOCASE,
  rentamt DOUBLE,
  netame DOUBLE,
  roomremarks TEXT(255) COLLATE NOCASE,
  booked DOUBLE
);
CREATE TABLE testnamedetail (
  parameter TEXT(255) COLLATE NOCASE,
  normalvalue TEXT(255) COLLATE NOCASE,
  testid DOUBLE,
  lowervalue TEXT(255) COLLATE NOCASE,
  uppervalue TEXT(255) COLLATE NOCASE,
  unit TEXT(255) COLLATE NOCASE,
  ascno DOUBLE,
  parameter2print TEXT(255) COLLATE NOCASE,
  remarks TEXT(255) COLLATE NOCASE,
  remarks2 TEXT(255) COLLATE NOCASE,
  savepametertestname TEXT(255) COLLATE NOCASE,
  commant1 TEXT(255) COLLATE NOCASE,
  commant2 TEXT(255) COLLATE NOCASE,
  commant3 TEXT(255) COLLATE NOCASE,
  commant4 TEXT(255) COLLATE NOCASE,
  commant5 TEXT(255) COLLATE NOCASE,
  commant6 TEXT(255) COLLATE NOCASE,
  commant7 TEXT(255) COLLATE NOCASE,
  commant8 TEXT(255) COLLATE NOCASE,
  commant9 TEXT(255) COLLATE NOCASE,
  commant10 TEXT(255) COLLATE NOCASE,
  commant11 TEXT(255) COLLATE NOCASE
);
CREATE TABLE moneyreceiptamt (
  recno DOUBLE,
  recdate DATETIME,
  "type" TEXT(255) COLLATE NOCASE,
  pateintname TEXT(255) COLLATE NOCASE,
  dueamt DOUBLE,
  recamt DOUBLE,
  disamt DOUBLE,
  balanceamt DOUBLE,
  remarks TEXT(255) COLLATE NOCASE,
  typeof TEXT(255) COLLATE NOCASE,
  regno DOUBLE,
  bankname TEXT(255) COLLATE NOCASE,
  ddchcardno TEXT(255) COLLATE NOCASE,
  adjustno TEXT(255) COLLATE NOCASE,
  adjusttype TEXT(255) COLLATE NOCASE,
  username TEXT(255) COLLATE NOCASE,
  entrytime TEXT(255) COLLATE NOCASE,
  cashpay DOUBLE,
  otherpay DOUBLE,
  regbillno DOUBLE
);
CREATE TABLE doctornameentry (
  qualification TEXT(255) COLLATE NOCASE,
  doctorname TEXT(255) COLLATE NOCASE,
  roomno TEXT(255) COLLATE NOCASE,
  typeof TEXT(255) COLLATE NOCASE,
  doctorfee DECIMAL,
  mob2 TEXT(255) COLLATE NOCASE,
  pecrntage TEXT(255) COLLATE NOCASE,
  validedays DECIMAL
);
CREATE TABLE newtestdonedetail (
  parameter TEXT(255) COLLATE NOCASE,
  normalvalue TEXT(255) COLLATE NOCASE,
  result TEXT(255) COLLATE NOCASE,
  testdonreg TEXT(255) COLLATE NOCASE,
  testidno TEXT(255) COLLATE NOCASE,
  regno TEXT(255) COLLATE NOCASE,
  uppervalue TEXT(255) COLLATE NOCASE,
  lowervalue TEXT(255) COLLATE NOCASE,
  unitname TEXT(255) COLLATE NOCASE,
  ascno TEXT(255) COLLATE NOCASE,
  parameter2print TEXT(255) COLLATE NOCASE,
  remarks1 TEXT(255) COLLATE NOCASE,
  patientname TEXT(255) COLLATE NOCASE,
  printformatname TEXT(255) COLLATE NOCASE
);
CREATE TABLE newtestdonereportdetailprint (
  parameter TEXT(255) COLLATE NOCASE,
  normalvalue TEXT(255) COLLATE NOCASE,
  result TEXT(255) COLLATE NOCASE,
  testdonreg DOUBLE,
  testidno DOUBLE,
  unitname TEXT(255) COLLATE NOCASE,
  arrowmark TEXT(255) COLLATE NOCASE,
  testmethod TEXT(255) COLLATE NOCASE,
  testremarks1 TEXT(255) COLLATE NOCASE,
  testremarks2 TEXT(255) COLLATE NOCASE,
  testremarks3 TEXT(255) COLLATE NOCASE,
  testremarks4 TEXT(255) COLLATE NOCASE
);
CREATE TABLE diagnosticname (
  diagnosticid DOUBLE,
  diagnosticname TEXT(255) COLLATE NOCASE,
  diagnosticcode TEXT(255) COLLATE NOCASE,
  diagnosticcharge DOUBLE,
  tex TEXT(255) COLLATE NOCASE,
  netdiagnosticcost DOUBLE,
  diagnosticgroup TEXT(255) COLLATE NOCASE,
  remarks TEXT(255) COLLATE NOCASE,
  spldoctor TEXT(255) COLLATE NOCASE
);
CREATE TABLE newtestdonereport (
  reportregno DOUBLE,
  customerid DOUBLE,
  datereport DATETIME,
  reporttime TEXT(255) COLLATE NOCASE,
  doctorname TEXT(255) COLLATE NOCASE,
  remarks TEXT(255) COLLATE NOCASE,
  patientname TEXT(255) COLLATE NOCASE,
  address1 TEXT(255) COLLATE NOCASE,
  cityname TEXT(255) COLLATE NOCASE,
  statename TEXT(255) COLLATE NOCASE,
  mobno TEXT(255) COLLATE NOCASE,
  col12 TEXT(255) COLLATE NOCASE,
  col13 DATETIME,
  age TEXT(255) COLLATE NOCASE,
  sex TEXT(255) COLLATE NOCASE,
  col16 TEXT(255) COLLATE NOCASE,
  col17 TEXT(255) COLLATE NOCASE,
  col18 TEXT(255) COLLATE NOCASE,
  col19 TEXT(255) COLLATE NOCASE,
  col20 TEXT(255) COLLATE NOCASE,
  testname TEXT(255) COLLATE NOCASE,
  idno TEXT(255) COLLATE NOCASE,
  nameof TEXT(255) COLLATE NOCASE,
  col24 TEXT(255) COLLATE NOCASE,
  col25 TEXT(255) COLLATE NOCASE,
  col26 TEXT(255) COLLATE NOCASE,
  col27 TEXT(255) COLLATE NOCASE,
  col28 TEXT(255) COLLATE NOCASE,
  col29 TEXT(255) COLLATE NOCASE
);
CREATE TABLE newtestdonereportprint (
  customerid DOUBLE,
  reportregno DOUBLE,
  collectiondate DATETIME,
  col4 DATETIME,
  refby TEXT(255) COLLATE NOCASE,
  col6 TEXT(255) COLLATE NOCASE,
  patientname TEXT(255) COLLATE NOCASE,
  nameoftest TEXT(255) COLLATE NOCASE,
  col9 TEXT(255) COLLATE NOCASE,
  col10 TEXT(255) COLLATE NOCASE,
  col11 TEXT(255) COLLATE NOCASE,
  col12 TEXT(255) COLLATE NOCASE,
  reportdate DATETIME,
  age TEXT(255) COLLATE NOCASE,
  gender TEXT(255) COLLATE NOCASE,
  col16 TEXT(255) COLLATE NOCASE,
  col17 TEXT(255) COLLATE NOCASE,
  col18 TEXT(255) COLLATE NOCASE,
  col19 TEXT(255) COLLATE NOCASE,
  col20 TEXT(255) COLLATE NOCASE,
  col21 TEXT(255) COLLATE NOCASE,
  col22 TEXT(255) COLLATE NOCASE,
  col23 TEXT(255) COLLATE NOCASE,
  col24 TEXT(255) COLLATE NOCASE,
  col25 TEXT(255) COLLATE NOCASE,
  col26 TEXT(255) COLLATE NOCASE,
  col27 TEXT(255) COLLATE NOCASE,
  col28 TEXT(255) COLLATE NOCASE,
  col29 TEXT(255) COLLATE NOCASE
);
CREATE TABLE receipttype (
  servicename TEXT(255) COLLATE NOCASE,
  amount DOUBLE,
  entryno DOUBLE,
  regno DOUBLE,
  receiptdate DATETIME,
  patientname TEXT(255) COLLATE NOCASE,
  receipttype TEXT(255) COLLATE NOCASE,
  regbillno DOUBLE
);
CREATE TABLE registrationsetup (
  defulttitle TEXT(255) COLLATE NOCASE,
  meritalstatus TEXT(255) COLLATE NOCASE,
  opdprint TEXT(255) COLLATE NOCASE,
  add1 TEXT(255) COLLATE NOCASE,
  nameofrel TEXT(255) COLLATE NOCASE,
  citynameshowhide TEXT(255) COLLATE NOCASE,
  city TEXT(255) COLLATE NOCASE,
  state TEXT(255) COLLATE NOCASE,
  mob1 TEXT(255) COLLATE NOCASE,
  mob2 TEXT(255) COLLATE NOCASE,
  counsltant TEXT(255) COLLATE NOCASE,
  dateofbirth TEXT(255) COLLATE NOCASE,
  gender TEXT(255) COLLATE NOCASE,
  height TEXT(255) COLLATE NOCASE,
  weight TEXT(255) COLLATE NOCASE,
  viewfee DOUBLE,
  selectdia TEXT(255) COLLATE NOCASE,
  lename TEXT(255) COLLATE NOCASE,
  remarks TEXT(255) COLLATE NOCASE,
  barcode TEXT(255) COLLATE NOCASE,
  occuption TEXT(255) COLLATE NOCASE,
  add2 TEXT(255) COLLATE NOCASE,
  age CHAR(255) COLLATE NOCASE,
  patientnomanual TEXT(255) COLLATE NOCASE,
  manualregno TEXT(255) COLLATE NOCASE,
  patienttype TEXT(255) COLLATE NOCASE,
  receivefee DOUBLE,
  countryname TEXT(255) COLLATE NOCASE,
  spo2andprbpm TEXT(255) COLLATE NOCASE,
  autoregno TEXT(255) COLLATE NOCASE,
  spo2 TEXT(255) COLLATE NOCASE,
  prbpm TEXT(255) COLLATE NOCASE,
  refroomno TEXT(255) COLLATE NOCASE,
  autopatientnooff TEXT(255) COLLATE NOCASE,
  rename TEXT(255) COLLATE NOCASE,
  selectrelection TEXT(255) COLLATE NOCASE,
  statenameshowhide TEXT(255) COLLATE NOCASE,
  previesyearregno TEXT(255) COLLATE NOCASE,
  regfeereplacedr TEXT(255) COLLATE NOCASE,
  typeofpatient TEXT(255) COLLATE NOCASE,
  defultsaveprint TEXT(255) COLLATE NOCASE,
  regformopentype TEXT(255) COLLATE NOCASE
);
CREATE TABLE deathcer (
  col1 TEXT(255) COLLATE NOCASE,
  entryno DOUBLE,
  regno TEXT(255) COLLATE NOCASE,
  thisis TEXT(255) COLLATE NOCASE,
  gender TEXT(255) COLLATE NOCASE,
  col6 TEXT(255) COLLATE NOCASE,
  place TEXT(255) COLLATE NOCASE,
  father TEXT(255) COLLATE NOCASE,
  mother TEXT(255) COLLATE NOCASE,
  deasease TEXT(255) COLLATE NOCASE,
  couseofdeath TEXT(255) COLLATE NOCASE,
  nameofapplicant TEXT(255) COLLATE NOCASE,
  addressofapp TEXT(255) COLLATE NOCASE,
  mob TEXT(255) COLLATE NOCASE,
  col15 TEXT(255) COLLATE NOCASE,
  col16 TEXT(255) COLLATE NOCASE,
  distname TEXT(255) COLLATE NOCASE,
  statename TEXT(255) COLLATE NOCASE,
  countryname TEXT(255) COLLATE NOCASE,
  deathtime TEXT(255) COLLATE NOCASE,
  husbandname TEXT(255) COLLATE NOCASE,
  patienttype TEXT(255) COLLATE NOCASE,
  aadharno TEXT(255) COLLATE NOCASE,
  otheridno TEXT(255) COLLATE NOCASE,
  otheridnotype TEXT(255) COLLATE NOCASE,
  remarks TEXT(255) COLLATE NOCASE,
  patientdisgnosis TEXT(255) COLLATE NOCASE
);
CREATE TABLE testdonereport (
  reportregno DOUBLE,
  customerid DOUBLE,
  col3 DATETIME,
  col4 DATETIME,
  cityname TEXT(255) COLLATE NOCASE,
  idno TEXT(255) COLLATE NOCASE,
  mobno TEXT(255) COLLATE NOCASE,
  address1 TEXT(255) COLLATE NOCASE,
  patientname TEXT(255) COLLATE NOCASE,
  state TEXT(255) COLLATE NOCASE,
  mob1 TEXT(255) COLLATE NOCASE,
  nameofrelation TEXT(255) COLLATE NOCASE,
  dateofbirth DATETIME,
  age TEXT(255) COLLATE NOCASE,
  gender TEXT(255) COLLATE NOCASE,
  height TEXT(255) COLLATE NOCASE,
  weight TEXT(255) COLLATE NOCASE,
  mail TEXT(255) COLLATE NOCASE,
  paidfee DOUBLE,
  roomno TEXT(255) COLLATE NOCASE,
  testname TEXT(255) COLLATE NOCASE,
  testid TEXT(255) COLLATE NOCASE,
  "group" TEXT(255) COLLATE NOCASE,
  code TEXT(255) COLLATE NOCASE,
  testcharge DOUBLE,
  tax DOUBLE,
  netcost DOUBLE,
  nameof TEXT(255) COLLATE NOCASE,
  personname TEXT(255) COLLATE NOCASE
);
CREATE TABLE servicename (
  servicename TEXT(255) COLLATE NOCASE,
  charge DOUBLE
);
CREATE TABLE inv_type (
  invtype TEXT(255) COLLATE NOCASE,
  invname TEXT(255) COLLATE NOCASE
);
CREATE TABLE birthcer (
  col1 TEXT(255) COLLATE NOCASE,
  entryno DOUBLE,
  regno TEXT(255) COLLATE NOCASE,
  thisis TEXT(255) COLLATE NOCASE,
  gender TEXT(255) COLLATE NOCASE,
  place TEXT(255) COLLATE NOCASE,
  col7 TEXT(255) COLLATE NOCASE,
  col8 TEXT(255) COLLATE NOCASE,
  weight TEXT(255) COLLATE NOCASE,
  height TEXT(255) COLLATE NOCASE,
  colour TEXT(255) COLLATE NOCASE,
  bloodg TEXT(255) COLLATE NOCASE,
  mothern TEXT(255) COLLATE NOCASE,
  fathern TEXT(255) COLLATE NOCASE,
  cityname TEXT(255) COLLATE NOCASE,
  statename TEXT(255) COLLATE NOCASE,
  countryname TEXT(255) COLLATE NOCASE,
  weightkggrm TEXT(255) COLLATE NOCASE,
  heightcm TEXT(255) COLLATE NOCASE
);
CREATE TABLE reporsale (
  cashdisamt DOUBLE,
  cashdison TEXT(255) COLLATE NOCASE,
  cashdispercentage TEXT(255) COLLATE NOCASE,
  codemanual TEXT(255) COLLATE NOCASE,
  disper1 TEXT(255) COLLATE NOCASE,
  disper2 TEXT(255) COLLATE NOCASE,
  frieghttotal DOUBLE,
  head2 TEXT(255) COLLATE NOCASE,
  invnosale TEXT(255) COLLATE NOCASE,
  lrno TEXT(255) COLLATE NOCASE,
  msrname TEXT(255) COLLATE NOCASE,
  netamounttotal DOUBLE,
  netamt DOUBLE,
  netrate DOUBLE,
  noofitem TEXT(255) COLLATE NOCASE,
  partyadd1 TEXT(255) COLLATE NOCASE,
  partyadd2 TEXT(255) COLLATE NOCASE,
  partymob1 TEXT(255) COLLATE NOCASE,
  partyname TEXT(255) COLLATE NOCASE,
  productname TEXT(255) COLLATE NOCASE,
  qty DOUBLE,
  rateamt DOUBLE,
  remarks TEXT(255) COLLATE NOCASE,
  saledate DATETIME,
  serialno TEXT(255) COLLATE NOCASE,
  totalamount DOUBLE,
  totalamountmiddle DOUBLE,
  totaldiscount DOUBLE,
  tottaltax DOUBLE,
  transportname TEXT(255) COLLATE NOCASE,
  batchno TEXT(255) COLLATE NOCASE,
  expirydate TEXT(255) COLLATE NOCASE,
  mfgname TEXT(255) COLLATE NOCASE,
  mrpamt DOUBLE,
  packing1 TEXT(255) COLLATE NOCASE,
  partydlno TEXT(255) COLLATE NOCASE,
  partymob2 TEXT(255) COLLATE NOCASE,
  partyregno TEXT(255) COLLATE NOCASE,
  roundeoff TEXT(255) COLLATE NOCASE,
  taxpercentage DOUBLE,
  noofcase TEXT(255) COLLATE NOCASE,
  scheme TEXT(255) COLLATE NOCASE,
  challanno TEXT(255) COLLATE NOCASE,
  roadpermit TEXT(255) COLLATE NOCASE
);
CREATE TABLE productstock (
  procode DOUBLE,
  batch TEXT(255) COLLATE NOCASE,
  mrp DOUBLE,
  purrate DOUBLE,
  salerate DOUBLE,
  stock DOUBLE,
  exp TEXT(255) COLLATE NOCASE,
  col8 TEXT(255) COLLATE NOCASE,
  col9 TEXT(255) COLLATE NOCASE,
  col10 TEXT(255) COLLATE NOCASE,
  col11 TEXT(255) COLLATE NOCASE,
  bcodestock DOUBLE
);
CREATE TABLE testdeonedetail (
  normalvalue TEXT(255) COLLATE NOCASE,
  parameter TEXT(255) COLLATE NOCASE,
  result TEXT(255) COLLATE NOCASE,
  testdonreg DOUBLE,
  testid TEXT(255) COLLATE NOCASE
);
CREATE TABLE leavemaster (
  idno DOUBLE,
  col2 DATETIME,
  nameof TEXT(255) COLLATE NOCASE,
  des TEXT(255) COLLATE NOCASE,
  dep TEXT(255) COLLATE NOCASE,
  purposeofleave TEXT(255) COLLATE NOCASE,
  col7 DATETIME,
  col8 DATETIME,
  cl TEXT(255) COLLATE NOCASE,
  cpl TEXT(255) COLLATE NOCASE,
  blleave TEXT(255) COLLATE NOCASE,
  noofday DOUBLE,
  remarks TEXT(255) COLLATE NOCASE,
  empidno DOUBLE
);
CREATE TABLE generalexaname (
  nameid TEXT(255) COLLATE NOCASE,
  name TEXT(255) COLLATE NOCASE,
  remarks TEXT(255) COLLATE NOCASE
);
CREATE TABLE roomtype (
  roomtypeid TEXT(255) COLLATE NOCASE,
  roomtypename TEXT(255) COLLATE NOCASE,
  remarks TEXT(255) COLLATE NOCASE
);
CREATE TABLE loanmaster (
  idno DOUBLE,
  col2 DATETIME,
  name TEXT(255) COLLATE NOCASE,
  cardno TEXT(255) COLLATE NOCASE,
  fathername TEXT(255) COLLATE NOCASE,
  loanno TEXT(255) COLLATE NOCASE,
  col7 DATETIME,
  loanamt DOUBLE,
  noofmonth DOUBLE,
  intrest DOUBLE,
  col11 DATETIME,
  totalpaidamt DOUBLE,
  permonthpay DOUBLE
);
CREATE TABLE accmaster (
  accname TEXT(255) COLLATE NOCASE,
  dlno TEXT(255) COLLATE NOCASE,
  gstin TEXT(255) COLLATE NOCASE,
  address2 TEXT(255) COLLATE NOCASE,
  phone1 TEXT(255) COLLATE NOCASE,
  hqt TEXT(255) COLLATE NOCASE,
  persone TEXT(255) COLLATE NOCASE
);
CREATE TABLE product (
  hsncode TEXT(255) COLLATE NOCASE,
  pack1 DOUBLE,
  pack2 DOUBLE,
  product_name TEXT(255) COLLATE NOCASE,
  cases TEXT(255) COLLATE NOCASE,
  mfg TEXT(255) COLLATE NOCASE,
  codeno TEXT(255) COLLATE NOCASE,
  group_name TEXT(255) COLLATE NOCASE,
  procode TEXT(255) COLLATE NOCASE
);
CREATE TABLE employacdetails (
  employaccname TEXT(255) COLLATE NOCASE,
  employacno TEXT(255) COLLATE NOCASE,
  employother TEXT(255) COLLATE NOCASE,
  regid TEXT(255) COLLATE NOCASE
);
CREATE TABLE fetalstudy (
  entryno DOUBLE,
  entrydate DATETIME,
  regno DOUBLE,
  patientname TEXT(255) COLLATE NOCASE,
  age TEXT(255) COLLATE NOCASE,
  gender TEXT(255) COLLATE NOCASE,
  address TEXT(255) COLLATE NOCASE,
  col8 TEXT(255) COLLATE NOCASE,
  payment TEXT(255) COLLATE NOCASE,
  refby TEXT(255) COLLATE NOCASE,
  utertus TEXT(255) COLLATE NOCASE,
  ftheartrate TEXT(255) COLLATE NOCASE,
  placenta TEXT(255) COLLATE NOCASE,
  liquor TEXT(255) COLLATE NOCASE,
  presenttation TEXT(255) COLLATE NOCASE,
  lie TEXT(255) COLLATE NOCASE,
  bpd TEXT(255) COLLATE NOCASE,
  cm1 TEXT(255) COLLATE NOCASE,
  week1 TEXT(255) COLLATE NOCASE,
  days1 TEXT(255) COLLATE NOCASE,
  hc1 TEXT(255) COLLATE NOCASE,
  cm2 TEXT(255) COLLATE NOCASE,
  week2 TEXT(255) COLLATE NOCASE,
  days2 TEXT(255) COLLATE NOCASE,
  ac TEXT(255) COLLATE NOCASE,
  cm3 TEXT(255) COLLATE NOCASE,
  week3 TEXT(255) COLLATE NOCASE,
  days3 TEXT(255) COLLATE NOCASE,
  fl TEXT(255) COLLATE NOCASE,
  cm4 TEXT(255) COLLATE NOCASE,
  week4 TEXT(255) COLLATE NOCASE,
  days4 TEXT(255) COLLATE NOCASE,
  fetusmeturity1 TEXT(255) COLLATE NOCASE,
  fetusmeturity2 TEXT(255) COLLATE NOCASE,
  sonolgicaledd1 TEXT(255) COLLATE NOCASE,
  sonolgical2 TEXT(255) COLLATE NOCASE,
  ftweight TEXT(255) COLLATE NOCASE,
  ftweight2 TEXT(255) COLLATE NOCASE,
  imp TEXT(255) COLLATE NOCASE
);
CREATE TABLE lowerabdomen (
  entryno DOUBLE,
  entrydate DATETIME,
  regno TEXT(255) COLLATE NOCASE,
  patientname TEXT(255) COLLATE NOCASE,
  age TEXT(255) COLLATE NOCASE,
  gender TEXT(255) COLLATE NOCASE,
  address TEXT(255) COLLATE NOCASE,
  col8 TEXT(255) COLLATE NOCASE,
  payment TEXT(255) COLLATE NOCASE,
  refby TEXT(255) COLLATE NOCASE,
  kidneys1 TEXT(255) COLLATE NOCASE,
  kidneys2 TEXT(255) COLLATE NOCASE,
  kidneys3 TEXT(255) COLLATE NOCASE,
  kidneys4 TEXT(255) COLLATE NOCASE,
  ureters TEXT(255) COLLATE NOCASE,
  ub TEXT(255) COLLATE NOCASE,
  uterus1 TEXT(255) COLLATE NOCASE,
  uterus2 TEXT(255) COLLATE NOCASE,
  uterus3 TEXT(255) COLLATE NOCASE,
  imp1 TEXT(255) COLLATE NOCASE,
  imp2 TEXT(255) COLLATE NOCASE
);
CREATE TABLE wardname (
  idno DOUBLE,
  wardname TEXT(255) COLLATE NOCASE,
  building TEXT(255) COLLATE NOCASE,
  floor TEXT(255) COLLATE NOCASE,
  bedroom TEXT(255) COLLATE NOCASE,
  bedroomtype TEXT(255) COLLATE NOCASE
);
CREATE TABLE wholeabdomenpregnancy (
  entryno DOUBLE,
  entrydate DATETIME,
  regno TEXT(255) COLLATE NOCASE,
  patientname TEXT(255) COLLATE NOCASE,
  age TEXT(255) COLLATE NOCASE,
  gender TEXT(255) COLLATE NOCASE,
  address TEXT(255) COLLATE NOCASE,
  col8 TEXT(255) COLLATE NOCASE,
  payment TEXT(255) COLLATE NOCASE,
  refby TEXT(255) COLLATE NOCASE,
  liver1 TEXT(255) COLLATE NOCASE,
  liver2 TEXT(255) COLLATE NOCASE,
  gb TEXT(255) COLLATE NOCASE,
  cbd TEXT(255) COLLATE NOCASE,
  portalsys TEXT(255) COLLATE NOCASE,
  pancreas1 TEXT(255) COLLATE NOCASE,
  pancereas2 TEXT(255) COLLATE NOCASE,
  spleen TEXT(255) COLLATE NOCASE,
  kineys1 TEXT(255) COLLATE NOCASE,
  kineys2 TEXT(255) COLLATE NOCASE,
  ureters TEXT(255) COLLATE NOCASE,
  ub TEXT(255) COLLATE NOCASE,
  uterus1 TEXT(255) COLLATE NOCASE,
  uterus2 TEXT(255) COLLATE NOCASE,
  uterus3 TEXT(255) COLLATE NOCASE,
  uterus4 TEXT(255) COLLATE NOCASE,
  bloveries TEXT(255) COLLATE NOCASE,
  imp1 TEXT(255) COLLATE NOCASE,
  imp2 TEXT(255) COLLATE NOCASE
);
CREATE TABLE doctortype (
  typeid TEXT(255) COLLATE NOCASE,
  typename TEXT(255) COLLATE NOCASE
);
CREATE TABLE drivername (
  driverid DOUBLE,
  drivername TEXT(255) COLLATE NOCASE,
  address1 TEXT(255) COLLATE NOCASE,
  dlno TEXT(255) COLLATE NOCASE,
  issuedate DATETIME,
  expirydate DATETIME,
  remarks TEXT(255) COLLATE NOCASE,
  mob1 TEXT(255) COLLATE NOCASE,
  mob2 TEXT(255) COLLATE NOCASE,
  usevan TEXT(255) COLLATE NOCASE
);
CREATE TABLE appointmententry (
  serialno DOUBLE,
  dateentry DATETIME,
  accountname TEXT(255) COLLATE NOCASE,
  apptype TEXT(255) COLLATE NOCASE,
  accounttype TEXT(255) COLLATE NOCASE,
  mob1 TEXT(255) COLLATE NOCASE,
  doctorname TEXT(255) COLLATE NOCASE,
  meettime TEXT(255) COLLATE NOCASE,
  remarks TEXT(255) COLLATE NOCASE
);
CREATE TABLE employeducation (
  regid TEXT(255) COLLATE NOCASE,
  col2 TEXT(255) COLLATE NOCASE,
  col3 TEXT(255) COLLATE NOCASE,
  col4 TEXT(255) COLLATE NOCASE,
  col5 TEXT(255) COLLATE NOCASE
);
CREATE TABLE employdeductionmaster (
  col1 TEXT(255) COLLATE NOCASE,
  col2 TEXT(255) COLLATE NOCASE,
  regid TEXT(255) COLLATE NOCASE
);
CREATE TABLE employsalarymaster (
  col1 TEXT(255) COLLATE NOCASE,
  col2 TEXT(255) COLLATE NOCASE,
  regid TEXT(255) COLLATE NOCASE
);
CREATE TABLE loanmasterdetail (
  col1 TEXT(255) COLLATE NOCASE,
  col2 DOUBLE,
  col3 DOUBLE,
  empidno DOUBLE
);
CREATE TABLE departmententry (
  code DOUBLE,
  deprtmentname TEXT(255) COLLATE NOCASE,
  rednoedit TEXT(255) COLLATE NOCASE
);
CREATE TABLE tax (
  taxname TEXT(255) COLLATE NOCASE,
  col2 TEXT(255) COLLATE NOCASE,
  col3 TEXT(255) COLLATE NOCASE,
  col4 TEXT(255) COLLATE NOCASE,
  col5 TEXT(255) COLLATE NOCASE,
  col6 TEXT(255) COLLATE NOCASE,
  taxper DOUBLE,
  col8 TEXT(255) COLLATE NOCASE,
  col9 TEXT(255) COLLATE NOCASE,
  col10 TEXT(255) COLLATE NOCASE,
  col11 TEXT(255) COLLATE NOCASE
);
CREATE TABLE testdonereportshort (
  sno DOUBLE
);
CREATE TABLE testdonereportshortdetail (
  sno DOUBLE
);
CREATE TABLE salarymaster (
  col1 TEXT(255) COLLATE NOCASE
);
CREATE TABLE personname (
  col1 TEXT(255) COLLATE NOCASE,
  col2 TEXT(255) COLLATE NOCASE
);
CREATE TABLE testbooking (
  idnumber DOUBLE,
  netamt DOUBLE
);
CREATE TABLE daybook (
  sno DOUBLE
);
CREATE TABLE localexa (
  sno DOUBLE
);
CREATE TABLE otherinfo (
  sno DOUBLE
);
CREATE TABLE rescetionentry (
  sno DOUBLE
);
CREATE TABLE testbookdetails (
  sno DOUBLE
);
CREATE TABLE saleposqtn (
  productname TEXT(255) COLLATE NOCASE,
  salerate DOUBLE,
  qty DOUBLE,
  amountsale DOUBLE,
  saledate DATETIME,
  invno DOUBLE,
  procode DOUBLE,
  disper DOUBLE,
  disamt DOUBLE,
  totaldisamt DOUBLE,
  netamt DOUBLE,
  details TEXT(255) COLLATE NOCASE,
  bcode TEXT(255) COLLATE NOCASE,
  taxper DOUBLE,
  taxamt DOUBLE,
  hsncode TEXT(255) COLLATE NOCASE,
  ascno DOUBLE,
  maxno DOUBLE
);
-- saleposdetails whole, in the column order of setup's steps (updatesoftware.45.vb), which then
-- leave it as it is: their last step adds deliverydate as date/time, no Jet type, and fails.
CREATE TABLE saleposdetails (
  saledate DATETIME,
  invno DOUBLE,
  partyname TEXT(255) COLLATE NOCASE,
  partyid DOUBLE,
  salebillamt DOUBLE,
  mode TEXT(255) COLLATE NOCASE,
  paymentdetails TEXT(255) COLLATE NOCASE,
  recamt DOUBLE,
  person TEXT(255) COLLATE NOCASE,
  transport TEXT(255) COLLATE NOCASE,
  lrno TEXT(255) COLLATE NOCASE,
  remarks TEXT(255) COLLATE NOCASE,
  onamt DOUBLE,
  per DOUBLE,
  cashdis DOUBLE,
  frieght DOUBLE,
  add1 TEXT(255) COLLATE NOCASE,
  mob1 TEXT(255) COLLATE NOCASE,
  roundedoff DOUBLE,
  challanno TEXT(255) COLLATE NOCASE,
  roadpermitno TEXT(255) COLLATE NOCASE,
  totalbillfrieght DECIMAL,
  adjno DECIMAL,
  deliverydate DATETIME
);
CREATE TABLE staffattandancechkout (
  col1 TEXT(255) COLLATE NOCASE,
  col2 TEXT(255) COLLATE NOCASE,
  col3 TEXT(255) COLLATE NOCASE,
  col4 TEXT(255) COLLATE NOCASE
);
CREATE TABLE shiftmaster (
  col1 TEXT(255) COLLATE NOCASE
);
CREATE TABLE deducationmaster (
  col1 TEXT(255) COLLATE NOCASE,
  col2 TEXT(255) COLLATE NOCASE
);
CREATE TABLE attanedance (
  dateatt DATETIME,
  col2 TEXT(255) COLLATE NOCASE,
  col3 TEXT(255) COLLATE NOCASE,
  col4 TEXT(255) COLLATE NOCASE,
  col5 TEXT(255) COLLATE NOCASE,
  col6 TEXT(255) COLLATE NOCASE,
  col7 TEXT(255) COLLATE NOCASE
);
CREATE TABLE compositionproduct (
  procode DOUBLE,
  compositionname TEXT(255) COLLATE NOCASE,
  batch TEXT(255) COLLATE NOCASE,
  dprate DOUBLE,
  mrp DOUBLE,
  otherinfo TEXT(255) COLLATE NOCASE,
  pur DOUBLE,
  sale DOUBLE
);
CREATE TABLE generalexa (
  sno DOUBLE
);
CREATE TABLE holidaymaster (
  sno DOUBLE
);
CREATE TABLE username (
  sno DOUBLE
);
CREATE TABLE purpopshort (
  popdate DATETIME,
  accname TEXT(255) COLLATE NOCASE,
  netamt DOUBLE,
  serialno TEXT(255) COLLATE NOCASE
);
CREATE TABLE purchasesdetails (
  suppliername TEXT(255) COLLATE NOCASE,
  entryno TEXT(255) COLLATE NOCASE
);
CREATE TABLE purchasesentry (
  suppliername TEXT(255) COLLATE NOCASE,
  entryno TEXT(255) COLLATE NOCASE
);
CREATE TABLE billwiseentry (
  accountname TEXT(255) COLLATE NOCASE,
  entryno TEXT(255) COLLATE NOCASE
);
CREATE TABLE itemtakedetails (
  customername TEXT(255) COLLATE NOCASE,
  invno TEXT(255) COLLATE NOCASE
);
CREATE TABLE orderentry (
  customername TEXT(255) COLLATE NOCASE,
  orderno TEXT(255) COLLATE NOCASE
);
CREATE TABLE orderdetails (
  customername TEXT(255) COLLATE NOCASE,
  orderno TEXT(255) COLLATE NOCASE
);
CREATE TABLE compositionentry (
  col1 TEXT(255) COLLATE NOCASE,
  col2 TEXT(255) COLLATE NOCASE
);
CREATE TABLE purchasesentrydetail (
  billno TEXT(255) COLLATE NOCASE,
  companysupplier TEXT(255) COLLATE NOCASE,
  disamt1 DOUBLE,
  disper1 TEXT(255) COLLATE NOCASE,
  free TEXT(255) COLLATE NOCASE,
  mrp DOUBLE,
  procode TEXT(255) COLLATE NOCASE,
  purdate TEXT(255) COLLATE NOCASE,
  qty DOUBLE,
  salerate DOUBLE
);
CREATE TABLE itemnamefinish (
  itemname TEXT(255) COLLATE NOCASE,
  saleratefull DOUBLE
);
CREATE TABLE wholeabdomen (
  entrydate DATETIME,
  entryno TEXT(255) COLLATE NOCASE,
  patientname TEXT(255) COLLATE NOCASE,
  refby TEXT(255) COLLATE NOCASE,
  regno TEXT(255) COLLATE NOCASE
);
CREATE TABLE estimateoutentrydetail (
  maxno DOUBLE
);

CREATE TABLE employname (
  empolynameid DOUBLE,
  applieddate DATETIME,
  primerpost TEXT(255) COLLATE NOCASE,
  secondypost TEXT(255) COLLATE NOCASE,
  fullname TEXT(255) COLLATE NOCASE,
  fathername TEXT(255) COLLATE NOCASE,
  placeofbirth TEXT(255) COLLATE NOCASE,
  passport TEXT(255) COLLATE NOCASE,
  placeofissue TEXT(255) COLLATE NOCASE,
  dateofbirth DATETIME,
  address1 TEXT(255) COLLATE NOCASE,
  cityname TEXT(255) COLLATE NOCASE,
  pincode TEXT(255) COLLATE NOCASE,
  mob1 TEXT(255) COLLATE NOCASE,
  mob2 TEXT(255) COLLATE NOCASE,
  email TEXT(255) COLLATE NOCASE,
  dateofjo DATETIME,
  dateofexp DATETIME,
  SEX TEXT(255) COLLATE NOCASE,
  ofday TEXT(255) COLLATE NOCASE,
  fullhelf TEXT(255) COLLATE NOCASE,
  overtime TEXT(255) COLLATE NOCASE,
  exphis TEXT(255) COLLATE NOCASE,
  companyid TEXT(255) COLLATE NOCASE,
  depid TEXT(255) COLLATE NOCASE,
  desid TEXT(255) COLLATE NOCASE,
  categoryid TEXT(255) COLLATE NOCASE,
  userid TEXT(255) COLLATE NOCASE,
  swipecard TEXT(255) COLLATE NOCASE,
  basicsalary DOUBLE,
  shifttype TEXT(255) COLLATE NOCASE,
  leaveallwono TEXT(255) COLLATE NOCASE,
  remarkstiming TEXT(255) COLLATE NOCASE
);

-- The first rows: the settings row that login reads, and the first user.
INSERT INTO settingoption VALUES(0,'0','0',0,0,'0',0,0,0,'0','1','0','0','0','0','0','0','0',0,'0',0,'0','0','0','0','0','0','0','0',0,'0','0','0','0','0','0','0','0','0');
INSERT INTO login VALUES('Admin','Admin','');
-- The sales settings row that setup's updates expect, with the values they write (updatesoftware.3.vb).
INSERT INTO salessetup VALUES('0','0','0','2','2','Qty-Loose','Qty','Loose','0','Batch No','0','0','0','0','Rate Rt','Trade Rt','0','0','0','R','SHOW','Expiry Dt','1','0','0','0',0,1,2,1,1,0,0,0,0,0,0,0,0,0,0,0,0,0,0,'Sale Who','Sale Retail','Purchase Entry','New Receipt','New Voucher','Ledger',0,0,'NO',0,0,'N','0','S',0,0,0,0,0,0,0,1,0,0,0,0,0,0,'SALE','A','0','0','N',0,0,'R','WIN',0,1,0,1,'Frieght.','Add/less.',0,0);
-- The financial year (1 April to 31 March) in which the file is made; setup's own steps for this
-- table (updatesoftware.7.vb) then leave it as it is.
CREATE TABLE financialyeardate (
  startdate DATETIME,
  enddate DATETIME
);
INSERT INTO financialyeardate VALUES(strftime('%Y', 'now', 'localtime', 'start of month', '-3 months') || '-04-01 00:00:00', strftime('%Y', 'now', 'localtime', 'start of month', '-3 months', '+1 year') || '-03-31 00:00:00');
