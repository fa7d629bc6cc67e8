-- DB.mdb: the connection settings (row ID '1'). The build makes DB.mdb from this file when it is missing.
CREATE TABLE t_path (ID TEXT PRIMARY KEY, conexion TEXT, Direccion TEXT, Maquina TEXT, Fecha TEXT,
  ip TEXT, port TEXT, base TEXT, use1 TEXT, pass TEXT, MC TEXT);
INSERT INTO t_path (ID, conexion, Direccion, Maquina, Fecha, ip, port, base, use1, pass, MC)
  VALUES ('1', '1', '', '', '', '', '', '', '', '', '');
