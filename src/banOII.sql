-- The schema of banOII.accdb: the database file is made from it when missing.
CREATE TABLE Owner (owner_id INTEGER PRIMARY KEY AUTOINCREMENT, owner_user TEXT, owner_pass TEXT, owner_f_name TEXT, owner_l_name TEXT);
CREATE TABLE staff (staff_id INTEGER PRIMARY KEY AUTOINCREMENT, id_staff TEXT, staf_user TEXT, staff_pass TEXT, staff_f_name TEXT, staff_l_name TEXT, staff_gender TEXT, staff_address TEXT, staff_tel TEXT);
CREATE TABLE member (mem_id INTEGER PRIMARY KEY AUTOINCREMENT, mem_id2 TEXT, mem_f_name TEXT, mem_l_name TEXT, mem_weight TEXT, mem_height TEXT, mem_id_card TEXT, mem_bday TEXT, mem_gender TEXT, mem_address TEXT, mem_tel TEXT, mem_email TEXT, mem_start TEXT);
CREATE TABLE Exercisemachine (ex_id INTEGER PRIMARY KEY AUTOINCREMENT, exre_id TEXT, ex_name TEXT, ex_status TEXT, ex_imdate TEXT);
CREATE TABLE Fix_Exercise_machine (fe_id INTEGER PRIMARY KEY AUTOINCREMENT, ex_id INTEGER, fe_name TEXT, fe_fix TEXT, fe_data TEXT, fe_sname TEXT, fe_pay INTEGER);
CREATE TABLE count_member (co_id INTEGER PRIMARY KEY AUTOINCREMENT, ser_id TEXT, mem_name TEXT, mem_lname TEXT, tye_mem TEXT, stdate1 TEXT, enddate1 TEXT, dayil_date TEXT, time_mem TEXT, mem_id TEXT);
CREATE TABLE Service (ser_id INTEGER PRIMARY KEY AUTOINCREMENT, staff_name TEXT, mem_id TEXT, mem_name TEXT, mem_lname TEXT, ser_tye TEXT, ser_price TEXT, ser_sdate TEXT, ser_edate TEXT, pay_date TEXT, price INTEGER);
CREATE TABLE Pay_of_fitness (pay_id INTEGER PRIMARY KEY AUTOINCREMENT, staff_mane TEXT, mem_mane TEXT, pay_date TEXT, pay_price INTEGER);
CREATE TABLE bin_pay (bin_id INTEGER PRIMARY KEY AUTOINCREMENT, memname TEXT, memlname TEXT, memlsname TEXT, tyeserviec TEXT, datastr TEXT, pice INTEGER, datebin TEXT, staffname TEXT, pay INTEGER);
INSERT INTO Owner (owner_user, owner_pass, owner_f_name, owner_l_name) VALUES ('admin', 'PBKDF2$EbDVXT3iuO8iOQDSVc1tNw==$f4+3p+r1O9+cuAts+rE7Ha2eiDj+2Ae5ZT7VMRwUXTo=', 'Owner', 'Admin');
