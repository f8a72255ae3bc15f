-- Schema of MZSF.mdb for the SQLite-backed Jet replacement.
CREATE TABLE tb_system (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    [项目] TEXT,
    [内容] TEXT
);
CREATE TABLE tb_user (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    [用户名] TEXT,
    [密码] TEXT
);
CREATE TABLE tb_xmzl (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    zl TEXT
);
CREATE TABLE tb_yplx (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    lx TEXT
);
CREATE TABLE tb_doctor (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    [姓名] TEXT,
    [拼音码] TEXT,
    [性别] TEXT,
    [科室] TEXT
);
CREATE TABLE tb_brzl (
    [编码] TEXT,
    [姓名] TEXT,
    [拼音码] TEXT,
    [年龄] TEXT,
    [性别] TEXT,
    [电话] TEXT,
    [地址] TEXT
);
CREATE TABLE tb_kc (
    [药品编码] TEXT,
    [项目种类] INTEGER DEFAULT 1,
    [项目类型] INTEGER,
    [药品名称] TEXT,
    [助记码] TEXT,
    [条形码] TEXT,
    [规格] TEXT,
    [单位] TEXT,
    [产地] TEXT,
    [批号] TEXT,
    [有效期] DATETIME,
    [进价] DOUBLE,
    [售价] DOUBLE,
    [库存数量] DOUBLE,
    [进价金额] DOUBLE,
    [售价金额] DOUBLE
);
CREATE TABLE tb_yp (
    [编号] TEXT,
    [项目种类] INTEGER,
    [项目类型] INTEGER,
    [项目名称] TEXT,
    [拼音码] TEXT,
    [规格] TEXT,
    [药品产地] TEXT,
    [单位] TEXT,
    [售价] DOUBLE,
    [库存下限] DOUBLE
);
CREATE TABLE tb_rk (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    [药品编码] TEXT,
    [药品名称] TEXT,
    [规格] TEXT,
    [单位] TEXT,
    [批号] TEXT,
    [进价] DOUBLE,
    [入库数量] DOUBLE,
    [金额] DOUBLE,
    [有效期] DATETIME,
    [入库日期] DATETIME,
    [操作员] TEXT,
    [供药单位] TEXT
);
CREATE TABLE tb_temp (
    [NO] INTEGER PRIMARY KEY AUTOINCREMENT,
    [id] TEXT,
    [项目种类] INTEGER,
    [项目类型] INTEGER,
    [项目名称] TEXT,
    [规格] TEXT,
    [单位] TEXT,
    [批号] TEXT,
    [进价] DOUBLE,
    [销价] DOUBLE,
    [数量] DOUBLE,
    [单项累计] DOUBLE
);
CREATE TABLE tb_sf (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    [票据号] INTEGER,
    [病人id] TEXT,
    [病人姓名] TEXT,
    [医生姓名] TEXT,
    [项目种类] INTEGER,
    [项目类型] INTEGER,
    [项目ID] TEXT,
    [项目名称] TEXT,
    [项目规格] TEXT,
    [单位] TEXT,
    [批号] TEXT,
    [数量] DOUBLE,
    [进价] DOUBLE,
    [销价] DOUBLE,
    [进价金额] DOUBLE,
    [单项累计] DOUBLE,
    [总金额] DOUBLE,
    [实收金额] DOUBLE,
    [收费类型] TEXT,
    [收费日期] DATETIME,
    [收费员] TEXT,
    [统计标致] INTEGER
);
INSERT INTO tb_system ([项目], [内容]) VALUES ('单位名称', '示例诊所');
INSERT INTO tb_system ([项目], [内容]) VALUES ('打印标题', '示例诊所收费单');
INSERT INTO tb_system ([项目], [内容]) VALUES ('打印结尾', '谢谢惠顾');
INSERT INTO tb_system ([项目], [内容]) VALUES ('有效期预警', '0');
INSERT INTO tb_system ([项目], [内容]) VALUES ('录入单价', '0');
INSERT INTO tb_system ([项目], [内容]) VALUES ('语音播报', '0');
INSERT INTO tb_system ([项目], [内容]) VALUES ('处方导入', '0');
INSERT INTO tb_system ([项目], [内容]) VALUES ('打印明细', '0');
INSERT INTO tb_user ([用户名], [密码]) VALUES ('admin', '123');
