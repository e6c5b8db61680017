-- SOLDERIO database schema (SQLite; the Access-engine stand-in creates garraria.accdb from it).
-- No rows ship for usuario, empresa, licencia or activaciones: the licence check stays in force.

CREATE TABLE activaciones (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    nit TEXT,
    empresa TEXT,
    equipo TEXT,
    version TEXT
);

CREATE TABLE actualizacion (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    version TEXT
);

CREATE TABLE Appointments (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    [Type] INTEGER,
    StartDate DATETIME,
    EndDate DATETIME,
    AllDay BOOLEAN,
    Subject TEXT,
    Location TEXT,
    Description TEXT,
    Status INTEGER,
    [Label] INTEGER,
    ResourceIDs INTEGER,
    RecurrenceInfo TEXT,
    ReminderInfo TEXT,
    TimeZoneId TEXT
);

CREATE TABLE ciudad (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    nombre TEXT
);

CREATE TABLE cmayor (
    "compresion" TEXT,
    "0,3" TEXT,
    "0,31" TEXT,
    "0,32" TEXT,
    "0,33" TEXT,
    "0,34" TEXT,
    "0,35" TEXT,
    "0,36" TEXT,
    "0,37" TEXT,
    "0,38" TEXT,
    "0,39" TEXT,
    "0,4" TEXT,
    "0,41" TEXT,
    "0,42" TEXT,
    "0,43" TEXT,
    "0,44" TEXT,
    "0,45" TEXT,
    "0,46" TEXT,
    "0,47" TEXT,
    "0,48" TEXT,
    "0,49" TEXT,
    "0,5" TEXT,
    "0,51" TEXT,
    "0,52" TEXT,
    "0,53" TEXT,
    "0,54" TEXT,
    "0,55" TEXT,
    "0,56" TEXT,
    "0,57" TEXT,
    "0,58" TEXT,
    "0,59" TEXT,
    "0,6" TEXT,
    "0,61" TEXT,
    "0,62" TEXT,
    "0,63" TEXT,
    "0,64" TEXT,
    "0,65" TEXT,
    "0,66" TEXT,
    "0,67" TEXT,
    "0,68" TEXT,
    "0,69" TEXT,
    "0,7" TEXT,
    "0,71" TEXT,
    "0,72" TEXT,
    "0,73" TEXT,
    "0,74" TEXT,
    "0,75" TEXT,
    "0,76" TEXT,
    "0,77" TEXT,
    "0,78" TEXT,
    "0,79" TEXT,
    "0,8" TEXT
);

CREATE TABLE cmenor (
    "compresion" TEXT,
    "0,3" TEXT,
    "0,31" TEXT,
    "0,32" TEXT,
    "0,33" TEXT,
    "0,34" TEXT,
    "0,35" TEXT,
    "0,36" TEXT,
    "0,37" TEXT,
    "0,38" TEXT,
    "0,39" TEXT,
    "0,4" TEXT,
    "0,41" TEXT,
    "0,42" TEXT,
    "0,43" TEXT,
    "0,44" TEXT,
    "0,45" TEXT,
    "0,46" TEXT,
    "0,47" TEXT,
    "0,48" TEXT,
    "0,49" TEXT,
    "0,5" TEXT,
    "0,51" TEXT,
    "0,52" TEXT,
    "0,53" TEXT,
    "0,54" TEXT,
    "0,55" TEXT,
    "0,56" TEXT,
    "0,57" TEXT,
    "0,58" TEXT,
    "0,59" TEXT,
    "0,6" TEXT,
    "0,61" TEXT,
    "0,62" TEXT,
    "0,63" TEXT,
    "0,64" TEXT,
    "0,65" TEXT,
    "0,66" TEXT,
    "0,67" TEXT,
    "0,68" TEXT,
    "0,69" TEXT,
    "0,7" TEXT,
    "0,71" TEXT,
    "0,72" TEXT,
    "0,73" TEXT,
    "0,74" TEXT,
    "0,75" TEXT,
    "0,76" TEXT,
    "0,77" TEXT,
    "0,78" TEXT,
    "0,79" TEXT,
    "0,8" TEXT
);

CREATE TABLE codigos_cups (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    codigo TEXT,
    descripcion TEXT,
    observaciones TEXT
);

CREATE TABLE correo (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    empresa TEXT,
    smtp TEXT,
    puerto TEXT,
    usuario TEXT,
    [contraseña] TEXT
);

CREATE TABLE cups_equipos (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    equipo TEXT,
    cod_cup TEXT,
    desc_cup TEXT,
    codigo TEXT
);

CREATE TABLE documento (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    nombre TEXT
);

CREATE TABLE empresa (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    nombre TEXT,
    nit TEXT
);

CREATE TABLE equipo (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    nombre TEXT,
    serial TEXT,
    ubicacion TEXT,
    modelo TEXT,
    marca TEXT,
    tipo_equipo TEXT,
    sede TEXT,
    observaciones TEXT,
    empresa TEXT
);

CREATE TABLE g (
    "compresion" TEXT,
    "0,3" TEXT,
    "0,31" TEXT,
    "0,32" TEXT,
    "0,33" TEXT,
    "0,34" TEXT,
    "0,35" TEXT,
    "0,36" TEXT,
    "0,37" TEXT,
    "0,38" TEXT,
    "0,39" TEXT,
    "0,4" TEXT,
    "0,41" TEXT,
    "0,42" TEXT,
    "0,43" TEXT,
    "0,44" TEXT,
    "0,45" TEXT,
    "0,46" TEXT,
    "0,47" TEXT,
    "0,48" TEXT,
    "0,49" TEXT,
    "0,5" TEXT,
    "0,51" TEXT,
    "0,52" TEXT,
    "0,53" TEXT,
    "0,54" TEXT,
    "0,55" TEXT,
    "0,56" TEXT,
    "0,57" TEXT,
    "0,58" TEXT,
    "0,59" TEXT,
    "0,6" TEXT,
    "0,61" TEXT,
    "0,62" TEXT,
    "0,63" TEXT,
    "0,64" TEXT,
    "0,65" TEXT,
    "0,66" TEXT,
    "0,67" TEXT,
    "0,68" TEXT,
    "0,69" TEXT,
    "0,7" TEXT,
    "0,71" TEXT,
    "0,72" TEXT,
    "0,73" TEXT,
    "0,74" TEXT,
    "0,75" TEXT,
    "0,76" TEXT,
    "0,77" TEXT,
    "0,78" TEXT,
    "0,79" TEXT,
    "0,8" TEXT
);

CREATE TABLE licencia (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    tipo TEXT,
    estado TEXT,
    fecha_inicio TEXT,
    fecha_fin TEXT,
    empresa TEXT,
    nit TEXT,
    cantidad INTEGER,
    disponible INTEGER
);

CREATE TABLE marca (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    nombre TEXT
);

CREATE TABLE notificacion (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    documento TEXT,
    nombre TEXT,
    fecha_emision DATETIME,
    fecha_caducidad DATETIME,
    fecha_alerta DATETIME,
    empresa TEXT,
    sede TEXT,
    tubo TEXT,
    ruta TEXT,
    estado TEXT
);

CREATE TABLE paciente (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    tipo_doc TEXT,
    documento TEXT,
    nombre TEXT,
    fecha_nacimiento DATETIME,
    genero TEXT
);

CREATE TABLE procedimiento (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    paciente TEXT,
    edad INTEGER,
    tubo TEXT,
    tecnica TEXT,
    fecha TEXT,
    hora TEXT,
    dosis DOUBLE,
    compresion TEXT,
    ctdivol TEXT,
    hvl TEXT,
    kv TEXT,
    mas TEXT,
    ma TEXT,
    fsd TEXT,
    fdd TEXT,
    dpfc TEXT,
    empresa TEXT,
    sede TEXT,
    cups TEXT,
    unidades TEXT,
    magnitud TEXT,
    estado TEXT,
    motivo TEXT,
    documento_pac TEXT,
    tipo_equipo TEXT,
    equipo TEXT,
    tecnologo TEXT,
    genero TEXT,
    dia TEXT,
    mes TEXT,
    [año] TEXT
);

CREATE TABLE referencia (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    doc_paciente TEXT,
    paciente TEXT,
    empresa TEXT,
    sede TEXT,
    tipo_equipo TEXT,
    equipo TEXT,
    tubo TEXT,
    mes TEXT,
    [año] TEXT,
    dosis DOUBLE,
    magnitud TEXT,
    unidad TEXT,
    tecnica TEXT,
    cups TEXT
);

CREATE TABLE Resources (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    ResourceID INTEGER,
    ResourceName TEXT,
    Color INTEGER,
    Picture BLOB
);

CREATE TABLE sede (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    nombre TEXT,
    nit TEXT
);

CREATE TABLE soporte (
    Id INTEGER PRIMARY KEY AUTOINCREMENT
);

CREATE TABLE tecnica (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    nombre TEXT,
    equipo TEXT
);

CREATE TABLE tipo_doc (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    nombre TEXT
);

CREATE TABLE tipo_equipo (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    nombre TEXT
);

CREATE TABLE tubo (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    serial TEXT,
    modelo TEXT,
    var_a REAL,
    var_b REAL,
    var_c REAL,
    kv REAL,
    mas REAL,
    ma REAL,
    bsf REAL,
    dpfc REAL,
    marca TEXT,
    equipo TEXT,
    fdd REAL,
    sid REAL,
    nombre TEXT,
    vara1 REAL,
    vara2 REAL,
    vara3 REAL,
    vara4 REAL,
    vara5 REAL,
    vara6 REAL,
    varb1 REAL,
    varb2 REAL,
    varb3 REAL,
    varb4 REAL,
    varb5 REAL,
    varb6 REAL,
    varc1 REAL,
    varc2 REAL,
    varc3 REAL,
    varc4 REAL,
    varc5 REAL,
    varc6 REAL,
    vard1 REAL,
    vard2 REAL,
    vard3 REAL,
    vard4 REAL,
    vard5 REAL,
    vard6 REAL,
    vare1 REAL,
    vare2 REAL,
    vare3 REAL,
    vare4 REAL,
    vare5 REAL,
    vare6 REAL
);

CREATE TABLE turno (
    Id INTEGER PRIMARY KEY AUTOINCREMENT,
    fecha TEXT,
    hora_inicio TEXT,
    hora_fin TEXT,
    tecnico TEXT,
    equipo TEXT,
    sede TEXT
);

CREATE TABLE usuario (
    id INTEGER PRIMARY KEY AUTOINCREMENT,
    usuario TEXT,
    [password] TEXT,
    rol TEXT,
    empresa TEXT,
    sede TEXT,
    nombre TEXT,
    apellido TEXT,
    telefono TEXT,
    correo TEXT
);

-- conversion factors follow
-- Mean-glandular-dose conversion factors from Dance DR et al. 2000, 'Additional factors for the estimation of mean glandular breast dose using the UK mammography dosimetry protocol', Phys. Med. Biol. 45:3225-3240.
-- Tabulated HVLs 0,30-0,60 mm Al in steps of 0,05; the 0,01 columns between them are linear interpolations; columns above 0,60 are outside the tabulated range (NULL).
-- Factor g (mGy/mGy) by compressed breast thickness (cm) and HVL (mm Al): Dance DR, Skinner CL, Young KC, Beckett JR, Kotre CJ, Phys. Med. Biol. 45 (2000) 3225-3240.
INSERT INTO g ("compresion", "0,3", "0,31", "0,32", "0,33", "0,34", "0,35", "0,36", "0,37", "0,38", "0,39", "0,4", "0,41", "0,42", "0,43", "0,44", "0,45", "0,46", "0,47", "0,48", "0,49", "0,5", "0,51", "0,52", "0,53", "0,54", "0,55", "0,56", "0,57", "0,58", "0,59", "0,6", "0,61", "0,62", "0,63", "0,64", "0,65", "0,66", "0,67", "0,68", "0,69", "0,7", "0,71", "0,72", "0,73", "0,74", "0,75", "0,76", "0,77", "0,78", "0,79", "0,8") VALUES
('2', '0,390', '0,399', '0,407', '0,416', '0,424', '0,433', '0,441', '0,449', '0,457', '0,465', '0,473', '0,480', '0,487', '0,495', '0,502', '0,509', '0,516', '0,523', '0,529', '0,536', '0,543', '0,549', '0,555', '0,561', '0,567', '0,573', '0,576', '0,579', '0,581', '0,584', '0,587', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('3', '0,274', '0,281', '0,288', '0,295', '0,302', '0,309', '0,316', '0,322', '0,329', '0,335', '0,342', '0,348', '0,355', '0,361', '0,368', '0,374', '0,380', '0,387', '0,393', '0,400', '0,406', '0,412', '0,418', '0,425', '0,431', '0,437', '0,443', '0,449', '0,454', '0,460', '0,466', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('4', '0,207', '0,213', '0,218', '0,224', '0,229', '0,235', '0,240', '0,245', '0,251', '0,256', '0,261', '0,267', '0,272', '0,278', '0,283', '0,289', '0,295', '0,301', '0,306', '0,312', '0,318', '0,324', '0,329', '0,335', '0,340', '0,346', '0,352', '0,357', '0,363', '0,368', '0,374', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('5', '0,164', '0,169', '0,173', '0,178', '0,182', '0,187', '0,191', '0,196', '0,200', '0,205', '0,209', '0,214', '0,218', '0,223', '0,227', '0,232', '0,237', '0,242', '0,248', '0,253', '0,258', '0,264', '0,270', '0,275', '0,281', '0,287', '0,292', '0,296', '0,301', '0,305', '0,310', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('6', '0,135', '0,139', '0,143', '0,146', '0,150', '0,154', '0,158', '0,161', '0,165', '0,168', '0,172', '0,176', '0,180', '0,184', '0,188', '0,192', '0,196', '0,201', '0,205', '0,210', '0,214', '0,218', '0,223', '0,227', '0,232', '0,236', '0,241', '0,246', '0,251', '0,256', '0,261', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('7', '0,114', '0,117', '0,120', '0,124', '0,127', '0,130', '0,133', '0,136', '0,139', '0,142', '0,145', '0,149', '0,152', '0,156', '0,159', '0,163', '0,166', '0,169', '0,171', '0,174', '0,177', '0,182', '0,187', '0,192', '0,197', '0,202', '0,206', '0,211', '0,215', '0,220', '0,224', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('8', '0,098', '0,101', '0,104', '0,106', '0,109', '0,112', '0,115', '0,118', '0,120', '0,123', '0,126', '0,129', '0,132', '0,134', '0,137', '0,140', '0,143', '0,146', '0,148', '0,151', '0,154', '0,158', '0,162', '0,167', '0,171', '0,175', '0,179', '0,183', '0,187', '0,191', '0,195', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('9', '0,086', '0,088', '0,091', '0,093', '0,096', '0,098', '0,101', '0,103', '0,106', '0,108', '0,111', '0,113', '0,116', '0,118', '0,121', '0,123', '0,126', '0,128', '0,131', '0,133', '0,136', '0,140', '0,143', '0,147', '0,150', '0,154', '0,158', '0,161', '0,165', '0,168', '0,172', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('10', '0,076', '0,078', '0,080', '0,083', '0,085', '0,087', '0,089', '0,092', '0,094', '0,097', '0,099', '0,101', '0,103', '0,106', '0,108', '0,110', '0,112', '0,114', '0,117', '0,119', '0,121', '0,124', '0,128', '0,131', '0,135', '0,138', '0,141', '0,144', '0,148', '0,151', '0,154', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('11', '0,069', '0,071', '0,073', '0,075', '0,077', '0,079', '0,081', '0,083', '0,085', '0,087', '0,089', '0,091', '0,093', '0,095', '0,097', '0,099', '0,101', '0,103', '0,105', '0,107', '0,109', '0,112', '0,115', '0,118', '0,121', '0,124', '0,127', '0,130', '0,133', '0,136', '0,139', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL);
-- Factor c, typical breasts of women aged 40-49, by compressed breast thickness (cm) and HVL (mm Al): Dance et al., Phys. Med. Biol. 45 (2000) 3225-3240.
INSERT INTO cmenor ("compresion", "0,3", "0,31", "0,32", "0,33", "0,34", "0,35", "0,36", "0,37", "0,38", "0,39", "0,4", "0,41", "0,42", "0,43", "0,44", "0,45", "0,46", "0,47", "0,48", "0,49", "0,5", "0,51", "0,52", "0,53", "0,54", "0,55", "0,56", "0,57", "0,58", "0,59", "0,6", "0,61", "0,62", "0,63", "0,64", "0,65", "0,66", "0,67", "0,68", "0,69", "0,7", "0,71", "0,72", "0,73", "0,74", "0,75", "0,76", "0,77", "0,78", "0,79", "0,8") VALUES
('2', '0,885', '0,886', '0,887', '0,889', '0,890', '0,891', '0,893', '0,895', '0,896', '0,898', '0,900', '0,901', '0,902', '0,903', '0,904', '0,905', '0,906', '0,907', '0,908', '0,909', '0,910', '0,911', '0,912', '0,912', '0,913', '0,914', '0,915', '0,916', '0,917', '0,918', '0,919', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('3', '0,894', '0,895', '0,896', '0,896', '0,897', '0,898', '0,899', '0,900', '0,901', '0,902', '0,903', '0,904', '0,904', '0,905', '0,905', '0,906', '0,907', '0,908', '0,909', '0,910', '0,911', '0,912', '0,913', '0,913', '0,914', '0,915', '0,916', '0,918', '0,919', '0,921', '0,922', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('4', '0,940', '0,941', '0,941', '0,942', '0,942', '0,943', '0,943', '0,944', '0,944', '0,945', '0,945', '0,945', '0,946', '0,946', '0,947', '0,947', '0,947', '0,947', '0,948', '0,948', '0,948', '0,949', '0,950', '0,950', '0,951', '0,952', '0,953', '0,954', '0,954', '0,955', '0,956', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('5', '1,005', '1,005', '1,005', '1,005', '1,005', '1,005', '1,005', '1,005', '1,005', '1,005', '1,005', '1,005', '1,005', '1,004', '1,004', '1,004', '1,004', '1,004', '1,004', '1,004', '1,004', '1,004', '1,004', '1,004', '1,004', '1,004', '1,004', '1,004', '1,004', '1,004', '1,004', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('6', '1,080', '1,080', '1,079', '1,079', '1,078', '1,078', '1,077', '1,076', '1,076', '1,075', '1,074', '1,074', '1,074', '1,074', '1,074', '1,074', '1,073', '1,073', '1,072', '1,072', '1,071', '1,070', '1,070', '1,069', '1,069', '1,068', '1,067', '1,067', '1,066', '1,066', '1,065', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('7', '1,152', '1,151', '1,150', '1,149', '1,148', '1,147', '1,146', '1,145', '1,143', '1,142', '1,141', '1,140', '1,139', '1,138', '1,137', '1,136', '1,135', '1,134', '1,133', '1,132', '1,131', '1,130', '1,129', '1,127', '1,126', '1,125', '1,124', '1,123', '1,123', '1,122', '1,121', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('8', '1,220', '1,219', '1,217', '1,216', '1,214', '1,213', '1,212', '1,210', '1,209', '1,207', '1,206', '1,205', '1,203', '1,202', '1,200', '1,199', '1,197', '1,195', '1,194', '1,192', '1,190', '1,189', '1,187', '1,186', '1,184', '1,183', '1,182', '1,180', '1,179', '1,177', '1,176', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('9', '1,270', '1,269', '1,268', '1,266', '1,265', '1,264', '1,262', '1,260', '1,258', '1,256', '1,254', '1,252', '1,250', '1,249', '1,247', '1,245', '1,243', '1,241', '1,240', '1,238', '1,236', '1,234', '1,232', '1,229', '1,227', '1,225', '1,223', '1,222', '1,220', '1,219', '1,217', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('10', '1,295', '1,293', '1,292', '1,290', '1,289', '1,287', '1,285', '1,284', '1,282', '1,281', '1,279', '1,276', '1,274', '1,271', '1,269', '1,266', '1,264', '1,262', '1,260', '1,258', '1,256', '1,255', '1,253', '1,252', '1,250', '1,249', '1,247', '1,245', '1,242', '1,240', '1,238', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('11', '1,294', '1,293', '1,292', '1,292', '1,291', '1,290', '1,289', '1,287', '1,286', '1,284', '1,283', '1,281', '1,278', '1,276', '1,273', '1,271', '1,270', '1,268', '1,267', '1,265', '1,264', '1,262', '1,261', '1,259', '1,258', '1,256', '1,254', '1,252', '1,249', '1,247', '1,245', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL);
-- Factor c, typical breasts of women aged 50-64, by compressed breast thickness (cm) and HVL (mm Al): Dance et al., Phys. Med. Biol. 45 (2000) 3225-3240.
INSERT INTO cmayor ("compresion", "0,3", "0,31", "0,32", "0,33", "0,34", "0,35", "0,36", "0,37", "0,38", "0,39", "0,4", "0,41", "0,42", "0,43", "0,44", "0,45", "0,46", "0,47", "0,48", "0,49", "0,5", "0,51", "0,52", "0,53", "0,54", "0,55", "0,56", "0,57", "0,58", "0,59", "0,6", "0,61", "0,62", "0,63", "0,64", "0,65", "0,66", "0,67", "0,68", "0,69", "0,7", "0,71", "0,72", "0,73", "0,74", "0,75", "0,76", "0,77", "0,78", "0,79", "0,8") VALUES
('2', '0,885', '0,886', '0,887', '0,889', '0,890', '0,891', '0,893', '0,895', '0,896', '0,898', '0,900', '0,901', '0,902', '0,903', '0,904', '0,905', '0,906', '0,907', '0,908', '0,909', '0,910', '0,911', '0,912', '0,912', '0,913', '0,914', '0,915', '0,916', '0,917', '0,918', '0,919', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('3', '0,925', '0,926', '0,927', '0,927', '0,928', '0,929', '0,929', '0,930', '0,930', '0,931', '0,931', '0,931', '0,932', '0,932', '0,933', '0,933', '0,934', '0,935', '0,935', '0,936', '0,937', '0,938', '0,938', '0,939', '0,939', '0,940', '0,941', '0,943', '0,944', '0,946', '0,947', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('4', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', '1,000', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('5', '1,086', '1,085', '1,084', '1,084', '1,083', '1,082', '1,082', '1,082', '1,081', '1,081', '1,081', '1,080', '1,080', '1,079', '1,079', '1,078', '1,077', '1,077', '1,076', '1,076', '1,075', '1,074', '1,073', '1,071', '1,070', '1,069', '1,068', '1,067', '1,067', '1,066', '1,065', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('6', '1,164', '1,163', '1,162', '1,162', '1,161', '1,160', '1,158', '1,156', '1,155', '1,153', '1,151', '1,151', '1,151', '1,150', '1,150', '1,150', '1,149', '1,148', '1,146', '1,145', '1,144', '1,143', '1,142', '1,141', '1,140', '1,139', '1,138', '1,137', '1,136', '1,135', '1,134', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('7', '1,232', '1,231', '1,229', '1,228', '1,226', '1,225', '1,223', '1,221', '1,218', '1,216', '1,214', '1,213', '1,212', '1,210', '1,209', '1,208', '1,207', '1,206', '1,206', '1,205', '1,204', '1,202', '1,201', '1,199', '1,198', '1,196', '1,194', '1,193', '1,191', '1,190', '1,188', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('8', '1,275', '1,273', '1,271', '1,269', '1,267', '1,265', '1,263', '1,262', '1,260', '1,259', '1,257', '1,256', '1,254', '1,253', '1,251', '1,250', '1,249', '1,248', '1,247', '1,246', '1,245', '1,243', '1,242', '1,240', '1,239', '1,237', '1,235', '1,233', '1,231', '1,229', '1,227', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('9', '1,299', '1,298', '1,296', '1,295', '1,293', '1,292', '1,290', '1,288', '1,286', '1,284', '1,282', '1,281', '1,279', '1,278', '1,276', '1,275', '1,274', '1,273', '1,272', '1,271', '1,270', '1,268', '1,266', '1,264', '1,262', '1,260', '1,258', '1,256', '1,253', '1,251', '1,249', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('10', '1,307', '1,305', '1,303', '1,302', '1,300', '1,298', '1,296', '1,295', '1,293', '1,292', '1,290', '1,289', '1,288', '1,288', '1,287', '1,286', '1,285', '1,285', '1,284', '1,284', '1,283', '1,281', '1,279', '1,276', '1,274', '1,272', '1,270', '1,268', '1,265', '1,263', '1,261', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL),
('11', '1,306', '1,305', '1,304', '1,303', '1,302', '1,301', '1,300', '1,298', '1,297', '1,295', '1,294', '1,293', '1,293', '1,292', '1,292', '1,291', '1,290', '1,289', '1,288', '1,287', '1,286', '1,284', '1,282', '1,280', '1,278', '1,276', '1,274', '1,272', '1,271', '1,269', '1,267', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL);
