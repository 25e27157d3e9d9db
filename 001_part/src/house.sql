-- Tables of the database house (SQL Server). The text columns default to '' so that the keyword
-- searches, which join them with +, never meet a NULL.

CREATE TABLE house (
    id int IDENTITY(1,1) PRIMARY KEY,
    房源编号 nvarchar(50) NOT NULL DEFAULT '',
    物业名称 nvarchar(100) NOT NULL DEFAULT '',
    房源类型 nvarchar(10) NOT NULL DEFAULT '',
    所在城区 nvarchar(50) NOT NULL DEFAULT '',
    房屋面积 nvarchar(50) NOT NULL DEFAULT '',
    房屋价格 nvarchar(50) NOT NULL DEFAULT '',
    房屋类型 nvarchar(50) NOT NULL DEFAULT '',
    所在楼层 nvarchar(50) NOT NULL DEFAULT '',
    楼层总数 nvarchar(50) NOT NULL DEFAULT '',
    建房年代 nvarchar(50) NOT NULL DEFAULT '',
    装修标准 nvarchar(50) NOT NULL DEFAULT '',
    房 nvarchar(10) NOT NULL DEFAULT '',
    厅 nvarchar(10) NOT NULL DEFAULT '',
    卫 nvarchar(10) NOT NULL DEFAULT '',
    房型结构 nvarchar(50) NOT NULL DEFAULT '',
    户型 nvarchar(50) NOT NULL DEFAULT '',
    具体地址 nvarchar(200) NOT NULL DEFAULT '',
    配备设施 nvarchar(max) NOT NULL DEFAULT '',
    房源详情 nvarchar(max) NOT NULL DEFAULT '',
    产权 nvarchar(50) NOT NULL DEFAULT '',
    房屋状态 nvarchar(50) NOT NULL DEFAULT '',
    房屋来源 nvarchar(50) NOT NULL DEFAULT '',
    添加人员 nvarchar(50) NOT NULL DEFAULT '',
    添加分店 nvarchar(50) NOT NULL DEFAULT '',
    业主姓名 nvarchar(50) NOT NULL DEFAULT '',
    业主电话 nvarchar(50) NOT NULL DEFAULT '',
    业主手机 nvarchar(50) NOT NULL DEFAULT '',
    业主说明 nvarchar(max) NOT NULL DEFAULT '',
    租单价 nvarchar(50) NOT NULL DEFAULT '',
    租总价 nvarchar(50) NOT NULL DEFAULT '',
    租底价 nvarchar(50) NOT NULL DEFAULT '',
    售单价 nvarchar(50) NOT NULL DEFAULT '',
    售总价 nvarchar(50) NOT NULL DEFAULT '',
    售底价 nvarchar(50) NOT NULL DEFAULT '',
    成交时间 datetime NULL,
    成交对应合同号 nvarchar(50) NOT NULL DEFAULT '',
    客户名称 nvarchar(50) NOT NULL DEFAULT '',
    客户编号 nvarchar(50) NOT NULL DEFAULT ''
);

CREATE TABLE house_kehu (
    id int IDENTITY(1,1) PRIMARY KEY,
    客户编号 nvarchar(50) NOT NULL DEFAULT '',
    来源 nvarchar(50) NOT NULL DEFAULT '',
    状态 nvarchar(50) NOT NULL DEFAULT '',
    物业名称 nvarchar(100) NOT NULL DEFAULT '',
    物业用途 nvarchar(50) NOT NULL DEFAULT '',
    物业类别 nvarchar(50) NOT NULL DEFAULT '',
    装修程度 nvarchar(50) NOT NULL DEFAULT '',
    具体地址 nvarchar(200) NOT NULL DEFAULT '',
    所在区域 nvarchar(50) NOT NULL DEFAULT '',
    房屋类型 nvarchar(50) NOT NULL DEFAULT '',
    房间数量 nvarchar(50) NOT NULL DEFAULT '',
    建筑面积 nvarchar(50) NOT NULL DEFAULT '',
    建成年份 nvarchar(50) NOT NULL DEFAULT '',
    需求状态 nvarchar(50) NOT NULL DEFAULT '',
    求租价 nvarchar(50) NOT NULL DEFAULT '',
    求租说明 nvarchar(max) NOT NULL DEFAULT '',
    求购价 nvarchar(50) NOT NULL DEFAULT '',
    求购说明 nvarchar(max) NOT NULL DEFAULT '',
    详细信息 nvarchar(max) NOT NULL DEFAULT '',
    客户姓名 nvarchar(50) NOT NULL DEFAULT '',
    联系电话 nvarchar(50) NOT NULL DEFAULT '',
    联系手机 nvarchar(50) NOT NULL DEFAULT '',
    联系地址 nvarchar(200) NOT NULL DEFAULT '',
    备注说明 nvarchar(max) NOT NULL DEFAULT '',
    其他需求 nvarchar(max) NOT NULL DEFAULT '',
    添加人员 nvarchar(50) NOT NULL DEFAULT ''
);

CREATE TABLE house_khgj (
    id int IDENTITY(1,1) PRIMARY KEY,
    对应客户编号 nvarchar(50) NOT NULL DEFAULT '',
    跟进时间 nvarchar(50) NOT NULL DEFAULT '',
    跟进人员 nvarchar(50) NOT NULL DEFAULT '',
    跟进方式 nvarchar(50) NOT NULL DEFAULT '',
    跟进内容 nvarchar(max) NOT NULL DEFAULT '',
    跟进状态 nvarchar(10) NOT NULL DEFAULT '',
    是否提醒 bit NULL,
    提醒类型 nvarchar(50) NOT NULL DEFAULT '',
    提醒时间 datetime NULL
);

CREATE TABLE house_cj (
    id int IDENTITY(1,1) PRIMARY KEY,
    成交类型 nvarchar(10) NOT NULL DEFAULT '',
    房源编号 nvarchar(50) NOT NULL DEFAULT '',
    物业名称 nvarchar(100) NOT NULL DEFAULT '',
    业主名称 nvarchar(50) NOT NULL DEFAULT '',
    客户编号 nvarchar(50) NOT NULL DEFAULT '',
    客户姓名 nvarchar(50) NOT NULL DEFAULT '',
    联系手机 nvarchar(50) NOT NULL DEFAULT '',
    联系电话 nvarchar(50) NOT NULL DEFAULT '',
    联系地址 nvarchar(200) NOT NULL DEFAULT '',
    合同编号 nvarchar(50) NOT NULL DEFAULT '',
    交易价格 nvarchar(50) NOT NULL DEFAULT '',
    付款方式 nvarchar(50) NOT NULL DEFAULT '',
    客户佣金 nvarchar(50) NOT NULL DEFAULT '',
    业主佣金 nvarchar(50) NOT NULL DEFAULT '',
    佣金总额 nvarchar(50) NOT NULL DEFAULT '',
    提成比例 nvarchar(50) NOT NULL DEFAULT '',
    提成总额 nvarchar(50) NOT NULL DEFAULT '',
    到期日期 datetime NULL,
    备注 nvarchar(max) NOT NULL DEFAULT '',
    成交员工 nvarchar(50) NOT NULL DEFAULT '',
    成交时间 datetime NULL
);

CREATE TABLE users (
    id int IDENTITY(1,1) PRIMARY KEY,
    login_name nvarchar(50) NOT NULL DEFAULT '',
    login_password nvarchar(100) NOT NULL DEFAULT '',
    login_username nvarchar(50) NOT NULL DEFAULT '',
    login_quanxian nvarchar(50) NOT NULL DEFAULT ''
);

CREATE TABLE HOUSE_FROM (FORMID int IDENTITY(1,1) PRIMARY KEY, FORMTITEL nvarchar(50) NOT NULL DEFAULT '');
CREATE TABLE house_zt (zt_id int IDENTITY(1,1) PRIMARY KEY, zt_title nvarchar(50) NOT NULL DEFAULT '');
CREATE TABLE house_qy (qy_id int IDENTITY(1,1) PRIMARY KEY, qy_title nvarchar(50) NOT NULL DEFAULT '');
CREATE TABLE house_lx (house_id int IDENTITY(1,1) PRIMARY KEY, house_lxt nvarchar(50) NOT NULL DEFAULT '');
CREATE TABLE house_zx (zx_id int IDENTITY(1,1) PRIMARY KEY, zx_title nvarchar(50) NOT NULL DEFAULT '');
CREATE TABLE house_hx (hx_id int IDENTITY(1,1) PRIMARY KEY, hx_title nvarchar(50) NOT NULL DEFAULT '');
CREATE TABLE house_cq (id int IDENTITY(1,1) PRIMARY KEY, cq_title nvarchar(50) NOT NULL DEFAULT '');
CREATE TABLE house_kh_zt (id int IDENTITY(1,1) PRIMARY KEY, zt_title nvarchar(50) NOT NULL DEFAULT '');
CREATE TABLE house_class (classid int IDENTITY(1,1) PRIMARY KEY, class_name nvarchar(50) NOT NULL DEFAULT '');
CREATE TABLE house_purpose (id int IDENTITY(1,1) PRIMARY KEY, purpose_title nvarchar(50) NOT NULL DEFAULT '');

INSERT INTO house_zt (zt_title) VALUES (N'委托中');
INSERT INTO house_zt (zt_title) VALUES (N'出售中');
INSERT INTO house_zt (zt_title) VALUES (N'出租中');
