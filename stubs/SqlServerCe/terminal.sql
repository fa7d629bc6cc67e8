-- STAND-IN for the handheld terminal's own database (an .sdf of SQL Server Compact on the device).
-- It creates, as SQLite SQL, the tables and columns that src/ModTerminal.vb reads and writes, empty,
-- the way the terminal's program would leave a new database. Make one with:
--   sqlite3 Terminal.sdf < terminal.sql
-- verificado is 1 once the terminal has finished a count, reception or shipment (0 while open).
CREATE TABLE t_articulos (Codigo nvarchar(50) NOT NULL, Descripcion nvarchar(255));
CREATE TABLE t_inv_detalle (ID int NOT NULL, usuario nvarchar(50), fecha nvarchar(50), verificado int NOT NULL DEFAULT 0);
CREATE TABLE t_inv_old (ID int NOT NULL, codigo nvarchar(50), descripcion nvarchar(255), usuario nvarchar(50), cantidad int NOT NULL DEFAULT 0, fecha nvarchar(50));
CREATE TABLE t_recDETAIL (ID int NOT NULL, Recibio nvarchar(50), Proveedor nvarchar(255), Fecha nvarchar(50), verificado int NOT NULL DEFAULT 0);
CREATE TABLE t_recepciones (ID int NOT NULL, Codigo nvarchar(50), Cantidad int NOT NULL DEFAULT 0);
CREATE TABLE t_embDETAIL (ID int NOT NULL, Embarco nvarchar(50), Cliente nvarchar(255), Fecha nvarchar(50), verificado int NOT NULL DEFAULT 0);
CREATE TABLE t_embarques (ID int NOT NULL, Codigo nvarchar(50), Cantidad int NOT NULL DEFAULT 0);
CREATE TABLE t_user (Nombre nvarchar(50), Pass nvarchar(50), Clase nvarchar(50));
CREATE TABLE t_proveedores (ID int NOT NULL, Nombre nvarchar(255));
CREATE TABLE t_clientes (N_Cliente int NOT NULL, Nombre nvarchar(255));
