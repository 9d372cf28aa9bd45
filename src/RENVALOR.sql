-- RENVALOR database: the tables, procedures and first settings the program reads.
-- Columns are read by position, so their order matters.
create table employee (id int identity(1,1) not null, name nvarchar(50), pos nvarchar(50), sex nvarchar(10), iage int, phone nvarchar(50), buse nvarchar(10))
go
create table record (employee nvarchar(50), iRecordType nvarchar(10), RecordDateTime datetime, Users nvarchar(50), phone nvarchar(50), memo nvarchar(200))
go
create table settings (id int, settingname nvarchar(50), settingvalue nvarchar(200), memo nvarchar(50))
go
create procedure ClearAll as delete from record; delete from employee
go
create procedure ClearRecord as delete from record
go
create procedure ClearEmployee as delete from employee
go
insert into settings (id, settingname, settingvalue, memo) values (1, N'strPicPath', N'.\Photo', N'照片目录');
insert into settings (id, settingname, settingvalue, memo) values (2, N'strTitle', N'示例市交警大队服务评价系统', N'单位');
insert into settings (id, settingname, settingvalue, memo) values (3, N'SafeCode', N'123456', N'安全码');
insert into settings (id, settingname, settingvalue, memo) values (4, N'phone', N'0000-12345678', N'电话');
insert into settings (id, settingname, settingvalue, memo) values (5, N'txphone', N'0000-12345679', N'投诉电话');
insert into settings (id, settingname, settingvalue, memo) values (6, N'picshowtype', N'1', N'照片显示');
insert into settings (id, settingname, settingvalue, memo) values (7, N'delay', N'10', N'评价间隔');
go
