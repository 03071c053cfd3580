-- Schema of the office's database (project1), run once by the OleDb stand-in when the data file
-- does not exist yet. Column order follows the program's SQL: inserts without a column list and
-- the grids' headers go by position.
CREATE TABLE mPersonal (ID_Per TEXT PRIMARY KEY, F_name TEXT, L_name TEXT, sex TEXT, Day_born TEXT, Year_old TEXT, Status_Per TEXT, Tele_Num TEXT, H_Num TEXT, H_swine TEXT, H_alley TEXT, H_road TEXT, H_district TEXT, H_county TEXT, H_provine TEXT, H_Post TEXT);
CREATE TABLE mOfficer (ID_off TEXT PRIMARY KEY, F_name TEXT, L_name TEXT, sex TEXT, Day_born TEXT, Year_old TEXT, Status_Per TEXT, Tele_Num TEXT, H_Num TEXT, H_swine TEXT, H_alley TEXT, H_road TEXT, H_district TEXT, H_county TEXT, H_provine TEXT, H_Post TEXT);
CREATE TABLE mRestaurant (ID_Res TEXT PRIMARY KEY, Name_Per TEXT, Lname_Per TEXT, Name_Res TEXT, R_Telenumber TEXT, R_Num TEXT, R_swine TEXT, R_alley TEXT, R_road TEXT, R_distric TEXT, R_county TEXT, R_provice TEXT, R_post TEXT);
CREATE TABLE Type_Dv (D_Type_No TEXT PRIMARY KEY, Type_name TEXT);
CREATE TABLE mDevice (ID_Device TEXT PRIMARY KEY, D_Name TEXT, D_Type_No TEXT, Qty INTEGER);
CREATE TABLE mHealt (H_ID TEXT PRIMARY KEY, H_date TEXT, ID_Per TEXT, Per_weight TEXT, Per_height TEXT, Blood_type TEXT, Per_pressure NUMERIC, Per_pressure_dia NUMERIC, Per_sugar NUMERIC, Per_disease TEXT, Per_reaction TEXT);
CREATE TABLE RunEx_Device (Ex_No TEXT PRIMARY KEY, Run_No INTEGER);
CREATE TABLE tb_import (offi_name TEXT, IM_ID TEXT PRIMARY KEY, Date_Im TEXT);
CREATE TABLE Detail_Import (IM_ID TEXT, no_list INTEGER, D_name TEXT, Qty TEXT);
CREATE TABLE import_device (IM_ID TEXT PRIMARY KEY, ID_Off TEXT, Qty_all INTEGER, Ex_Date TEXT);
CREATE TABLE export_device (Export_ID TEXT PRIMARY KEY, ID_Off TEXT, Detail_Ex TEXT, Qty_all INTEGER, Ex_Date TEXT);
CREATE TABLE Detail_Export (Export_No INTEGER, Export_ID TEXT, ID_Device TEXT, D_name TEXT, D_Type_No TEXT, Qty INTEGER);
CREATE TABLE off_res (resH_id TEXT PRIMARY KEY, off_id TEXT, dateH TEXT);
CREATE TABLE Res_Healt (H_Res_ID TEXT PRIMARY KEY, ID_Res TEXT, S_Date TEXT);
CREATE TABLE H_Res_Detail (H_Res_ID TEXT, No_Res INTEGER, Degree_Type TEXT, Degree TEXT);
CREATE TABLE user_login (Username TEXT PRIMARY KEY, Password TEXT);
CREATE TABLE Login_History (No_Login INTEGER PRIMARY KEY, Username TEXT, Date_Time TEXT);
CREATE TABLE Logout_History (No_Logout INTEGER PRIMARY KEY, Username TEXT, Date_Time TEXT);

INSERT INTO RunEx_Device VALUES ('IMP', 0);
INSERT INTO RunEx_Device VALUES ('RHR', 0);
INSERT INTO RunEx_Device VALUES ('HLT', 0);
INSERT INTO Type_Dv VALUES ('1', 'เครื่องมือปฐมพยาบาล');
INSERT INTO Type_Dv VALUES ('2', 'เครื่องมือตรวจ');
INSERT INTO Type_Dv VALUES ('3', 'ยารักษา');
