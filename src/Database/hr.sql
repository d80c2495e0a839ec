-- Schema and seed rows of the HR database (SQLite). The start command makes hr.db from this file
-- when hr.db is absent. Columns stand in the order the screens' inserts bind them.
-- Employee and institution IDs are keys: their screens answer a repeated ID ("already exists").
CREATE TABLE RunDoc (DocNo TEXT PRIMARY KEY, RunNo INTEGER);
INSERT INTO RunDoc VALUES ('EMP', 0), ('INS', 0), ('PLA', 0), ('FOO', 0), ('NAR', 0), ('LEA', 0), ('HRF', 0);

CREATE TABLE Type_Employee (TypeEm_ID TEXT PRIMARY KEY, TypeEm_name TEXT);
INSERT INTO Type_Employee VALUES ('1', 'พนักงานประจำ'), ('2', 'พนักงานชั่วคราว'), ('3', 'พนักงานทดลองงาน');
CREATE TABLE Type_education (TypeEd_ID TEXT PRIMARY KEY, TypeEd_name TEXT);
INSERT INTO Type_education VALUES ('1', 'มัธยมศึกษา'), ('2', 'ปริญญาตรี'), ('3', 'ปริญญาโท');
CREATE TABLE Type_Salary (TypeSalary_ID TEXT PRIMARY KEY, TypeSalary_name TEXT);
INSERT INTO Type_Salary VALUES ('1', 'รายเดือน'), ('2', 'รายวัน');
CREATE TABLE Type_soider (TypeSd_ID TEXT PRIMARY KEY, TypeSd_name TEXT);
INSERT INTO Type_soider VALUES ('1', 'ผ่านการเกณฑ์ทหารแล้ว'), ('2', 'ได้รับการยกเว้น'), ('3', 'ยังไม่ผ่านการเกณฑ์ทหาร');
CREATE TABLE Type_foods (TypeF_ID TEXT PRIMARY KEY, TypeF_name TEXT);
INSERT INTO Type_foods VALUES ('1', 'อาหารไทย'), ('2', 'อาหารจีน'), ('3', 'อาหารญี่ปุ่น');
CREATE TABLE Type_res (TypeR_ID TEXT PRIMARY KEY, Type_name TEXT);
INSERT INTO Type_res VALUES ('1', 'ร้านอาหาร'), ('2', 'จัดเลี้ยง');
CREATE TABLE Type_leave (TypeLe_ID TEXT PRIMARY KEY, TypeLe_name TEXT);
INSERT INTO Type_leave VALUES ('1', 'ลาป่วย'), ('2', 'ลากิจ'), ('3', 'ลาพักร้อน');

CREATE TABLE Employeee (Employee_ID TEXT PRIMARY KEY, Employee_name TEXT, Employee_cardNo TEXT,
    Employee_BD TEXT, Employee_age TEXT, Employee_race TEXT, Employee_nationality TEXT,
    Employee_tel TEXT, Employee_address TEXT, Employee_facebook TEXT, Employee_line TEXT,
    Employee_email TEXT, Employee_weight TEXT, Employee_height TEXT, Employee_pic TEXT,
    TypeEm_ID TEXT, TypeSalary_ID TEXT, Employee_salary TEXT, Employee_Datework TEXT,
    Employee_Soi TEXT, Employee_statas TEXT, Employee_family TEXT, Employee_FatherN TEXT,
    Employee_MotherN TEXT, Employee_EdGrade TEXT, TypeEd_ID TEXT, Employee_genius TEXT,
    Employee_workN TEXT, Employee_disease TEXT, TypeSd_ID TEXT);
CREATE TABLE Institution_Train (Ins_ID TEXT PRIMARY KEY, Ins_name TEXT, Ins_country TEXT,
    Ins_tel TEXT, Ins_email TEXT, Ins_address TEXT, Ins_contact TEXT, Ins_CTstatus TEXT,
    Ins_price TEXT DEFAULT '0');
CREATE TABLE Place_Train (Place_ID TEXT, Place_name TEXT, Place_price TEXT,
    Place__qtyP TEXT, Place__qtyN TEXT, Place_country TEXT, Place_email TEXT, Place_tel TEXT,
    Place_address TEXT, Place_contact TEXT, Place_CTstatus TEXT);
CREATE TABLE Foods_Train (Food_ID TEXT, Food_name TEXT, TypeR_ID TEXT, TypeF_ID TEXT,
    Food_price TEXT, Food_country TEXT, Food_amper TEXT, Food_address TEXT, Food_tel TEXT,
    Food_email TEXT, Food_contact TEXT, Food_CTstatus TEXT);
CREATE TABLE Narretor_Train (Nar_ID TEXT, Nar_name TEXT, Nar_genius TEXT,
    Nar_Status TEXT, Nar_price TEXT, Nar_address TEXT, Nar_tel TEXT, Nar_email TEXT);
CREATE TABLE Leave (Leave_Id TEXT, Employee_ID TEXT, Employee_name TEXT,
    Leave_Date TEXT, TypeLe_ID TEXT);
CREATE TABLE health (No TEXT, Employee_ID TEXT, Employee_name TEXT, H_date TEXT,
    Ins_ID TEXT, Files TEXT);
