-- The tables of MedicalRecords.sdf as dsMedicalRecords defines them. The start runs this when the file is missing.
CREATE TABLE tblDoctor (DoctorID INTEGER PRIMARY KEY, DoctorName nvarchar(50), DoctorTypeID int);
CREATE TABLE tblSurgery (SurgeryID INTEGER PRIMARY KEY, SurgeryName nvarchar(50), SurgeryPhone nvarchar(50), SurgeryAddress1 nvarchar(100), SurgeryAddress2 nvarchar(100), SurgeryTown nvarchar(100), SurgeryCounty nvarchar(100), SurgeryAltPhone nvarchar(100), SurgeryPostCode nvarchar(100));
CREATE TABLE tblDoctorPatient (DoctorPatientID INTEGER PRIMARY KEY, DoctorID int, PatientID int, AppointmentDate datetime, AppointmentTime datetime, SurgeryID int);
CREATE TABLE tblDoctorSurgery (DoctorSurgeryID INTEGER PRIMARY KEY, DoctorID int, SurgeryID int);
CREATE TABLE tblMedication (MedicationID INTEGER PRIMARY KEY, MedicationTitle nvarchar(50), MedicationStrength nvarchar(50));
CREATE TABLE tblPatient (PatientID INTEGER PRIMARY KEY, PatientFirstName nvarchar(50), PatientSurname nvarchar(50), PatientDoB datetime, PatientAddress1 nvarchar(100), PatientAddress2 nvarchar(100), PatientTown nvarchar(100), PatientCounty nvarchar(100), PatientPostCode nvarchar(100), PatientMobileNo nvarchar(100));
CREATE TABLE tblPatientMedication (PatientMedicationID INTEGER PRIMARY KEY, PatientID int NOT NULL, MedicationID int NOT NULL, Active bit NOT NULL, InitialStock int, DailyQuantity int, StartDate datetime);
CREATE TABLE tblPharmacy (PharmacyID INTEGER PRIMARY KEY, PharmacyName nvarchar(50), PharmacyNumber nvarchar(50), PharmacyAddress1 nvarchar(100), PharmacyAddress2 nvarchar(100), PharmacyTown nvarchar(100), PharmacyCounty nvarchar(100), PharmacyPostCode nvarchar(100));
CREATE TABLE tblPharmacyMedication (PharmacyMedicationID INTEGER PRIMARY KEY, PharmacyID int, MedicationID int);
CREATE TABLE tblReOrderMedication (ReorderID INTEGER PRIMARY KEY, PatientID int, SurgeryID int, PharmacyID int, DoctorID int, ReOrderDate datetime, RefillDate datetime, RefillQty int, MedicationID int)
