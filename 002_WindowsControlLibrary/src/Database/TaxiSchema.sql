-- Taxi database used by the managers in this folder (SQL Server).
-- One table per row class; columns are named after the row class's properties.

CREATE TABLE TaxiCompanyInfo (
    companyID NVARCHAR(50) NOT NULL PRIMARY KEY,
    companyName NVARCHAR(100),
    addr NVARCHAR(200),
    servicePhone NVARCHAR(50),
    isSendSms BIT
);

CREATE TABLE ZipCode (
    regionName NVARCHAR(50),
    cityName NVARCHAR(50)
);

CREATE TABLE TaxiCallUserinfo (
    phone NVARCHAR(50) NOT NULL PRIMARY KEY,
    companyID NVARCHAR(50),
    reviewStatus INT
);

CREATE TABLE TaxiCallMsg (
    sn INT NOT NULL PRIMARY KEY,
    callPhone NVARCHAR(50),
    depAddr NVARCHAR(200),
    destAddr NVARCHAR(200),
    depLng FLOAT,
    depLat FLOAT,
    destLng FLOAT,
    destLat FLOAT,
    callSrc INT,
    callType INT,
    callDate DATETIME,
    callContent NVARCHAR(500),
    oprState INT,
    isAcked INT,
    companyID NVARCHAR(50),
    personCount INT,
    yuYueDate DATETIME,
    xiaoFei INT,
    navDistance DECIMAL(18, 2),
    ackVno NVARCHAR(50),
    callID INT
);

CREATE TABLE VehicleInfo (
    Vsn INT NOT NULL PRIMARY KEY,
    VehicleNO NVARCHAR(50),
    TId NVARCHAR(50),
    OwnerMobileTelephone NVARCHAR(50)
);

CREATE TABLE TaxiDriverAckInfo (
    ackDriverPhone NVARCHAR(50),
    ackTid NVARCHAR(50),
    ackVno NVARCHAR(50),
    callId INT,
    companyID NVARCHAR(50),
    createDate DATETIME,
    callPhoneNum NVARCHAR(50),
    callSrc INT,
    ackLat DECIMAL(18, 6),
    ackLng DECIMAL(18, 6)
);

CREATE TABLE TaxiRunningInfo (
    beginDate DATETIME,
    endDate DATETIME,
    createDate DATETIME,
    startAddr NVARCHAR(200),
    endAddr NVARCHAR(200),
    vehicleNo NVARCHAR(50),
    terminalID NVARCHAR(50),
    yingYunZheng NVARCHAR(50),
    zhiGeZheng NVARCHAR(50),
    startLat DECIMAL(18, 6),
    startLng DECIMAL(18, 6),
    endLat DECIMAL(18, 6),
    endLng DECIMAL(18, 6),
    countDistance DECIMAL(18, 2),
    tradeFei DECIMAL(18, 2),
    currentCarNumber DECIMAL(18, 2),
    extendFei DECIMAL(18, 2),
    loadOffDistance DECIMAL(18, 2),
    tradeType INT,
    weiTimeSecond INT,
    dianZhaoID INT,
    yingYunID BIGINT,
    pingJia INT
);

CREATE TABLE TaxiFeeSet (
    TId NVARCHAR(50) NOT NULL PRIMARY KEY,
    nightStartTime NVARCHAR(4),
    nightEndTime NVARCHAR(4),
    nightPrice DECIMAL(18, 2),
    nightStartPrice DECIMAL(18, 2),
    dayPrice DECIMAL(18, 2),
    dayStartPrice DECIMAL(18, 2),
    startDistance DECIMAL(18, 2)
);

CREATE TABLE PlanetData (
    Vsn INT,
    MyTerminalID NVARCHAR(50),
    MyRecDate DATETIME,
    MyRecLongtitude FLOAT,
    MyRecLatitude FLOAT,
    MyRecSpeed INT,
    MyRecAngel INT,
    IsValideGpsInfo INT
);

CREATE TABLE HistoryRoadInfo (
    createDate DATETIME,
    startDate DATETIME,
    endDate DATETIME,
    departure NVARCHAR(200),
    destination NVARCHAR(200),
    distance FLOAT,
    duration INT,
    roadName NVARCHAR(50),
    roadPoints VARBINARY(8000),
    terminalid NVARCHAR(50),
    vehicleno NVARCHAR(50),
    details NVARCHAR(200),
    send_Company NVARCHAR(50)
);
