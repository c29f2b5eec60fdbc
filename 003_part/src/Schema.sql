-- 幼儿园管理系统 建库脚本：FrmCreatDb 逐段执行（以单独一行的 GO 分段）

-- 系统
CREATE TABLE 系统_用户 (ID int IDENTITY(1,1) PRIMARY KEY, 用户名 nvarchar(50) NOT NULL, 拼音 nvarchar(50), 密码 nvarchar(50))
GO
INSERT INTO 系统_用户 (用户名, 拼音, 密码) VALUES (N'admin', N'admin', N'admin')
GO
CREATE TABLE 系统_权限 (ID int IDENTITY(1,1) PRIMARY KEY, 用户ID int NOT NULL, 权限 nvarchar(50) NOT NULL)
GO

-- 学校与儿童
CREATE TABLE 幼_班级 (ID int IDENTITY(1,1) PRIMARY KEY, NAME nvarchar(50) NOT NULL, 简称 nvarchar(50), XUENIAN nvarchar(20))
GO
CREATE TABLE 幼_儿童 (ID int IDENTITY(1,1) PRIMARY KEY, 学号 nvarchar(20), 姓名 nvarchar(50) NOT NULL, 性别 nvarchar(2), 出生日期 datetime, 班级ID int, 学年 nvarchar(20), 状态 nvarchar(20), 父亲电话 nvarchar(30), 母亲电话 nvarchar(30), 家庭住址 nvarchar(100), 入园日期 datetime)
GO

-- 财务
CREATE TABLE 幼_缴费登记 (ID int IDENTITY(1,1) PRIMARY KEY, 班级ID int, 儿童ID int, 班级 nvarchar(50), 学年 nvarchar(20), 日期 datetime)
GO
CREATE TABLE 幼_缴费登记_缴费内容 (ID int IDENTITY(1,1) PRIMARY KEY, 登记ID int NOT NULL, 年 int, 月 int, 合计 decimal(18,2))
GO
