CREATE TABLE SmsConfig (
    UserName nvarchar(100) NULL,
    Password nvarchar(100) NULL,
    ApiKey nvarchar(200) NULL,
    Number nvarchar(50) NULL,
    SendFlag nvarchar(10) NULL,
    PanelCo nvarchar(10) NULL
);
CREATE TABLE SmsLog (
    Id int IDENTITY(1,1) PRIMARY KEY,
    Mobile nvarchar(50) NULL,
    Message nvarchar(4000) NULL,
    SendDate nvarchar(50) NULL,
    Status nvarchar(10) NULL,
    ResultId nvarchar(100) NULL,
    ResultMessage nvarchar(4000) NULL
);
