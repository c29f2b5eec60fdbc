-- 幼儿园管理系统 建库脚本：FrmCreatDb 逐段执行（以单独一行的 GO 分段）

-- 系统
CREATE TABLE 系统_用户 (ID int IDENTITY(1,1) PRIMARY KEY, 用户名 nvarchar(50) NOT NULL, 拼音 nvarchar(50), 密码 nvarchar(50))
GO
INSERT INTO 系统_用户 (用户名, 拼音, 密码) VALUES (N'admin', N'admin', N'admin')
GO
CREATE TABLE 系统_权限 (ID int IDENTITY(1,1) PRIMARY KEY, 用户ID int NOT NULL, 权限 nvarchar(50) NOT NULL)
GO

-- 学校与儿童
CREATE TABLE 幼_学校 (ID int IDENTITY(1,1) PRIMARY KEY, 名称 nvarchar(100) NOT NULL, 地址 nvarchar(200), 电话 nvarchar(30), 备注 nvarchar(500))
GO
CREATE TABLE 幼_班级 (ID int IDENTITY(1,1) PRIMARY KEY, NAME nvarchar(50) NOT NULL, 简称 nvarchar(50), XUENIAN nvarchar(20))
GO
CREATE TABLE 幼_儿童 (ID int IDENTITY(1,1) PRIMARY KEY, 学号 nvarchar(20), 姓名 nvarchar(50) NOT NULL, 性别 nvarchar(2), 出生日期 datetime, 班级ID int, 学年 nvarchar(20), 状态 nvarchar(20), 父亲电话 nvarchar(30), 母亲电话 nvarchar(30), 家庭住址 nvarchar(100), 入园日期 datetime)
GO

-- 财务
CREATE TABLE 幼_缴费登记 (ID int IDENTITY(1,1) PRIMARY KEY, 班级ID int, 儿童ID int, 班级 nvarchar(50), 学年 nvarchar(20), 日期 datetime)
GO
CREATE TABLE 幼_缴费登记_缴费内容 (ID int IDENTITY(1,1) PRIMARY KEY, 登记ID int NOT NULL, 年 int, 月 int, 合计 decimal(18,2))
GO

-- 系统：操作日志、数据字典、权限项（权限分配 FrmQXFP 列出的窗体名）
CREATE TABLE 系统_日志 (ID int IDENTITY(1,1) PRIMARY KEY, 日期 datetime, 用户 nvarchar(50), 模块 nvarchar(50), 内容 nvarchar(200))
GO
CREATE TABLE 系统_字典类别 (ID int IDENTITY(1,1) PRIMARY KEY, 名称 nvarchar(50) NOT NULL)
GO
CREATE TABLE 系统_字典 (ID int IDENTITY(1,1) PRIMARY KEY, 类别ID int NOT NULL, 名称 nvarchar(50) NOT NULL)
GO
CREATE TABLE 系统_权限项 (ID int IDENTITY(1,1) PRIMARY KEY, 名称 nvarchar(50) NOT NULL)
GO
INSERT INTO 系统_权限项 (名称) VALUES (N'FrmXGMM'), (N'FrmUser'), (N'FrmQXFP'), (N'FrmOption'), (N'FrmBakUp'), (N'FrmCSH'), (N'FrmSJZD'), (N'FrmCZRZ'), (N'FrmGNMK'), (N'FrmReg'), (N'FrmSwitch'),
 (N'FrmSchool'), (N'FrmNJSZ'), (N'FrmBJSZ'), (N'FrmBMSZ'), (N'FrmRJGL'), (N'FrmCMGL'), (N'FrmSPAP'), (N'FrmSPCX'), (N'FrmYECX'), (N'FrmSRCX'), (N'FrmYEKQ'),
 (N'FrmCJLR'), (N'FrmCJCX'), (N'FrmPJSZ'), (N'FrmPJLR'), (N'FrmPJCX'), (N'FrmJBDJ'), (N'FrmJBCX'), (N'FrmTJJL'), (N'FrmJZCX'),
 (N'FrmSFGL'), (N'FrmSFXM'), (N'FrmSFXMCX'), (N'FrmXMCX'), (N'FrmJFMX'), (N'FrmSFCX'), (N'FrmQFJL'), (N'FrmBQYS'), (N'FrmWJFCX'), (N'FrmSKTJ'), (N'FrmBQCX'), (N'FrmFYSZ'),
 (N'FrmQTSZ'), (N'FrmSZSZ'), (N'FrmSZCX'), (N'FrmJGGZ'), (N'FrmGZBZ'), (N'FrmGZCX'), (N'FrmJDDJ'), (N'FrmJSRYJ'), (N'FrmJSGL'), (N'FrmQZSH'), (N'FrmMsg'), (N'FrmCFGL'),
 (N'FrmKFSZ'), (N'FrmWZML'), (N'FrmGHDW'), (N'FrmLYDW'), (N'FrmWZCK'), (N'FrmPYPK'), (N'FrmRKCX'), (N'FrmCKCX'), (N'FrmWZKC'), (N'FrmSYCX'), (N'FrmWZMXZ')
GO

-- 儿童考勤、健康（体检、接种）、成绩、日记（FrmYEKQ、FrmTJJL、FrmJZCX、FrmCJCX、FrmRJGL）
CREATE TABLE 幼_考勤 (ID int IDENTITY(1,1) PRIMARY KEY, 儿童ID int NOT NULL, 年 int NOT NULL, 月 int NOT NULL, 出勤天数 int)
GO
CREATE TABLE 幼_体检 (ID int IDENTITY(1,1) PRIMARY KEY, 儿童ID int NOT NULL, 日期 datetime, 身高 decimal(18,2), 体重 decimal(18,2), 视力 nvarchar(20), 结论 nvarchar(100))
GO
CREATE TABLE 幼_接种 (ID int IDENTITY(1,1) PRIMARY KEY, 儿童ID int NOT NULL, 日期 datetime, 疫苗 nvarchar(50), 剂次 nvarchar(20), 备注 nvarchar(100))
GO
CREATE TABLE 幼_成绩 (ID int IDENTITY(1,1) PRIMARY KEY, 儿童ID int NOT NULL, 考试名称 nvarchar(50), 科目 nvarchar(50), 成绩 decimal(18,2), 日期 datetime)
GO
CREATE TABLE 幼_日记 (ID int IDENTITY(1,1) PRIMARY KEY, 类别 nvarchar(20) NOT NULL, 标题 nvarchar(100) NOT NULL, 内容 nvarchar(2000), 书写人 nvarchar(50), 日期 datetime)
GO

-- 物资
CREATE TABLE 物资_仓库 (ID int IDENTITY(1,1) PRIMARY KEY, 名称 nvarchar(50) NOT NULL, 拼音 nvarchar(50))
GO
CREATE TABLE 物资_供货单位 (ID int IDENTITY(1,1) PRIMARY KEY, 名称 nvarchar(50) NOT NULL, 拼音 nvarchar(50), 备注 nvarchar(100))
GO
CREATE TABLE 物资_领用单位 (ID int IDENTITY(1,1) PRIMARY KEY, 名称 nvarchar(50) NOT NULL, 拼音 nvarchar(50), 备注 nvarchar(100))
GO
CREATE TABLE 物资_目录 (ID int IDENTITY(1,1) PRIMARY KEY, 名称 nvarchar(50) NOT NULL, 拼音 nvarchar(50), 规格 nvarchar(50), 单位 nvarchar(20), 类别 nvarchar(20), 产地 nvarchar(50))
GO
CREATE TABLE 物资_入库 (ID int IDENTITY(1,1) PRIMARY KEY, 单号 nvarchar(20), 日期 datetime, 仓库ID int, 供货单位 nvarchar(50), 类别 nvarchar(20), 经手人 nvarchar(20), 备注 nvarchar(100))
GO
CREATE TABLE 物资_入库明细 (ID int IDENTITY(1,1) PRIMARY KEY, 入库ID int NOT NULL, 物资ID int NOT NULL, 批号 nvarchar(20), 数量 decimal(18,2), 单价 decimal(18,2), 金额 decimal(18,2))
GO
CREATE TABLE 物资_出库 (ID int IDENTITY(1,1) PRIMARY KEY, 单号 nvarchar(20), 日期 datetime, 仓库ID int, 领用单位 nvarchar(50), 类别 nvarchar(20), 经手人 nvarchar(20), 备注 nvarchar(100))
GO
CREATE TABLE 物资_出库明细 (ID int IDENTITY(1,1) PRIMARY KEY, 出库ID int NOT NULL, 物资ID int NOT NULL, 批号 nvarchar(20), 数量 decimal(18,2), 单价 decimal(18,2), 金额 decimal(18,2))
GO

-- 教工工资、收支项目、记账审核、消息（FrmJGGZ、FrmSZSZ、FrmQZSH、FrmCFGL、FrmMsg）
CREATE TABLE 幼_教工 (ID int IDENTITY(1,1) PRIMARY KEY, 工号 nvarchar(20), 姓名 nvarchar(50) NOT NULL, 部门 nvarchar(50), 电话 nvarchar(30))
GO
CREATE TABLE 幼_教工工资 (ID int IDENTITY(1,1) PRIMARY KEY, 教工ID int NOT NULL, 日期 datetime, 基本工资 decimal(18,2), 补贴 decimal(18,2), 奖金 decimal(18,2), 其他 decimal(18,2), 扣除 decimal(18,2), 合计 decimal(18,2), 备注 nvarchar(100))
GO
CREATE TABLE 幼_收支项目 (ID int IDENTITY(1,1) PRIMARY KEY, 名称 nvarchar(50) NOT NULL, 类别 nvarchar(10) NOT NULL, 备注 nvarchar(100))
GO
CREATE TABLE 幼_记账 (ID int IDENTITY(1,1) PRIMARY KEY, 流水号 nvarchar(30), 日期 datetime, 儿童ID int, 拼音 nvarchar(50), 支付方式 nvarchar(20), 金额 decimal(18,2), 状态 bit, 经手人 nvarchar(50))
GO
CREATE TABLE 幼_记账_明细 (ID int IDENTITY(1,1) PRIMARY KEY, 记账ID int NOT NULL, 项目 nvarchar(50), 金额 decimal(18,2))
GO
CREATE TABLE 幼_消息 (ID int IDENTITY(1,1) PRIMARY KEY, 手机 nvarchar(30), 姓名 nvarchar(50), 内容 nvarchar(500), 日期 datetime, 发送人 nvarchar(50))
GO
