-- Inventario.mdb: the shop's database. The build makes Inventario.mdb from this file when it is missing.
CREATE TABLE t_user (Usuario TEXT NOT NULL UNIQUE, Contra TEXT, c1 TEXT, c2 TEXT, c3 TEXT, c4 TEXT, c5 TEXT, c6 TEXT, c7 TEXT, Impresora TEXT);
CREATE TABLE t_ids (ID INTEGER PRIMARY KEY, Num INTEGER NOT NULL DEFAULT 0);
CREATE TABLE t_categorias (ID INTEGER PRIMARY KEY, Categoria TEXT UNIQUE);
CREATE TABLE t_medidas (ID INTEGER PRIMARY KEY, Medida TEXT UNIQUE);
CREATE TABLE t_proveedores (N_Proveedor INTEGER PRIMARY KEY, Nombre TEXT, Direccion TEXT, Contacto TEXT, Telefono TEXT, Cuenta_Bancaria TEXT, Email TEXT);
CREATE TABLE t_clientes (N_Cliente INTEGER PRIMARY KEY, Nombre TEXT, Direccion TEXT, RFC TEXT, Contacto TEXT, Telefono TEXT, Email TEXT, Fecha TEXT);
CREATE TABLE t_productos (Codigo TEXT PRIMARY KEY, Categoria INTEGER, Descripcion TEXT, Proveedor INTEGER, Medida INTEGER,
  Costo DECIMAL(18,2), Precio_Venta DECIMAL(18,2), Inventario_Minimo INTEGER NOT NULL DEFAULT 0, Cantidad INTEGER NOT NULL DEFAULT 0);
CREATE TABLE t_empresa (ID INTEGER PRIMARY KEY, Nombre TEXT, Direccion TEXT, Colonia TEXT, Ciudad TEXT, Estado TEXT, CP TEXT, RFC TEXT,
  Email TEXT, Tel TEXT, terminal INTEGER NOT NULL DEFAULT 0, IMAGEN BLOB);
CREATE TABLE t_maquinas (ID INTEGER PRIMARY KEY, Codigo TEXT UNIQUE, Nombre TEXT UNIQUE);
CREATE TABLE t_inv_detalle (Inv_Numero INTEGER NOT NULL UNIQUE, Usuario TEXT, Fecha TEXT, Verificado INTEGER NOT NULL DEFAULT 0, Actualizado INTEGER NOT NULL DEFAULT 0);
CREATE TABLE t_inventario (Inv_Numero INTEGER NOT NULL, Codigo TEXT, Usuario TEXT, Fecha TEXT, Conteo INTEGER NOT NULL DEFAULT 0);
CREATE TABLE t_inv_old (Inv_Numero INTEGER NOT NULL, Codigo TEXT, Usuario TEXT, Fecha TEXT, Conteo INTEGER NOT NULL DEFAULT 0);
CREATE TABLE t_emb_detalle (ID INTEGER NOT NULL, Embarco TEXT, Cliente TEXT, Fecha TEXT, Verificado INTEGER NOT NULL DEFAULT 0, Maquina TEXT);
CREATE TABLE t_embarquesTEMP (ID INTEGER NOT NULL, Codigo TEXT, Cantidad_Embarcada INTEGER NOT NULL DEFAULT 0);
CREATE TABLE t_embarques (ID INTEGER NOT NULL, Codigo TEXT, Cantidad_Embarcada INTEGER NOT NULL DEFAULT 0);
CREATE TABLE t_rec_detalle (ID INTEGER NOT NULL, Recibio TEXT, Proveedor TEXT, Fecha TEXT, Verificado INTEGER NOT NULL DEFAULT 0, Maquina TEXT);
CREATE TABLE t_recepcionesTEMP (ID INTEGER NOT NULL, Codigo TEXT, Cantidad_Recibida INTEGER NOT NULL DEFAULT 0);
CREATE TABLE t_recepciones (ID INTEGER NOT NULL, Codigo TEXT, Cantidad_Recibida INTEGER NOT NULL DEFAULT 0);
CREATE TABLE t_userter (ID INTEGER NOT NULL, Usuario TEXT, Pass TEXT);

CREATE VIEW q_productos AS SELECT p.Codigo AS Codigo, c.Categoria AS Categoria, p.Descripcion AS Descripcion, v.Nombre AS Nombre,
  m.Medida AS Medida, p.Costo AS Costo, p.Precio_Venta AS Precio_Venta, p.Inventario_Minimo AS Inventario_Minimo, p.Cantidad AS Cantidad
  FROM t_productos p LEFT JOIN t_categorias c ON p.Categoria = c.ID LEFT JOIN t_proveedores v ON p.Proveedor = v.N_Proveedor
  LEFT JOIN t_medidas m ON p.Medida = m.ID;
CREATE VIEW c_productos AS SELECT Codigo, Categoria, Descripcion, Nombre, Medida, Inventario_Minimo, Cantidad FROM q_productos;
CREATE VIEW q_inv AS SELECT i.Inv_Numero AS Inv_Numero, i.Codigo AS Codigo, p.Descripcion AS Descripcion, i.Conteo AS Conteo, m.Medida AS Medida
  FROM t_inventario i LEFT JOIN t_productos p ON i.Codigo = p.Codigo LEFT JOIN t_medidas m ON p.Medida = m.ID;
CREATE VIEW c_invold AS SELECT o.Inv_Numero AS Inv_Numero, o.Codigo AS Codigo, p.Descripcion AS Descripcion, o.Conteo AS Conteo,
  p.Cantidad AS Cantidad, m.Medida AS Medida
  FROM t_inv_old o JOIN t_productos p ON o.Codigo = p.Codigo LEFT JOIN t_medidas m ON p.Medida = m.ID;
CREATE VIEW c_embarques AS SELECT e.ID AS ID, e.Codigo AS Codigo, p.Descripcion AS Descripcion, m.Medida AS Medida, e.Cantidad_Embarcada AS Cantidad_Embarcada
  FROM t_embarquesTEMP e LEFT JOIN t_productos p ON e.Codigo = p.Codigo LEFT JOIN t_medidas m ON p.Medida = m.ID;
CREATE VIEW c_embredimir AS SELECT e.ID AS ID, e.Codigo AS Codigo, e.Cantidad_Embarcada AS Cantidad_Embarcada, p.Cantidad AS Cantidad
  FROM t_embarquesTEMP e JOIN t_productos p ON e.Codigo = p.Codigo;
CREATE VIEW c_embdetail AS SELECT e.ID AS ID, e.Codigo AS Codigo, e.Cantidad_Embarcada AS Cantidad_Embarcada, p.Descripcion AS Descripcion
  FROM t_embarques e LEFT JOIN t_productos p ON e.Codigo = p.Codigo;
CREATE VIEW c_recepciones AS SELECT r.ID AS ID, r.Codigo AS Codigo, p.Descripcion AS Descripcion, m.Medida AS Medida, r.Cantidad_Recibida AS Cantidad_Recibida
  FROM t_recepcionesTEMP r LEFT JOIN t_productos p ON r.Codigo = p.Codigo LEFT JOIN t_medidas m ON p.Medida = m.ID;
CREATE VIEW c_recupdate AS SELECT r.ID AS ID, r.Codigo AS Codigo, r.Cantidad_Recibida AS Cantidad_Recibida, p.Cantidad AS Cantidad
  FROM t_recepcionesTEMP r JOIN t_productos p ON r.Codigo = p.Codigo;
CREATE VIEW c_recdetail AS SELECT r.ID AS ID, r.Codigo AS Codigo, r.Cantidad_Recibida AS Cantidad_Recibida, p.Descripcion AS Descripcion
  FROM t_recepciones r LEFT JOIN t_productos p ON r.Codigo = p.Codigo;

-- Counters (Num is the last number issued) and the fixed rows the program expects.
INSERT INTO t_ids (ID, Num) VALUES (1, 0), (2, 1), (3, 0), (4, 0), (6, 1), (7, 1), (8, 0);
INSERT INTO t_categorias (ID, Categoria) VALUES (1, 'General');
INSERT INTO t_medidas (ID, Medida) VALUES (1, 'Pieza');
INSERT INTO t_proveedores (N_Proveedor, Nombre, Direccion, Contacto, Telefono, Cuenta_Bancaria, Email)
  VALUES (1, 'Proveedor de Sistema', '', '', '', '', '');
INSERT INTO t_empresa (ID, Nombre, Direccion, Colonia, Ciudad, Estado, CP, RFC, Email, Tel, terminal)
  VALUES (1, 'Mi Empresa', '', '', '', '', '', 'XAXX010101000', 'empresa@example.com', '', 0);
INSERT INTO t_user (Usuario, Contra, c1, c2, c3, c4, c5, c6, c7) VALUES ('admin', 'admin', '1', '1', '1', '1', '1', '1', '1');
