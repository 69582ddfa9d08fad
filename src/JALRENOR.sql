-- Schema of the JALRENOR database, run by crearbd when the database does not exist yet.
-- Columns hold non-NULL defaults: the program reads them straight into text.
CREATE DATABASE IF NOT EXISTS JALRENOR;
USE JALRENOR;

CREATE TABLE usuarios (
  id int NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nombre varchar(60) NOT NULL DEFAULT '',
  apellidos varchar(100) NOT NULL DEFAULT '',
  direccion varchar(160) NOT NULL DEFAULT '',
  nif varchar(30) NOT NULL DEFAULT '',
  telefono varchar(30) NOT NULL DEFAULT '',
  fechaalta varchar(20) NOT NULL DEFAULT '',
  email varchar(100) NOT NULL DEFAULT '',
  anacimiento varchar(10) NOT NULL DEFAULT '',
  tabla_vehiculos varchar(20) NOT NULL DEFAULT '',
  puntos double NOT NULL DEFAULT 0,
  saldo double NOT NULL DEFAULT 0,
  nlavados int NOT NULL DEFAULT 0,
  activo int NOT NULL DEFAULT 1,
  dto double NOT NULL DEFAULT 0,
  local varchar(60) NOT NULL DEFAULT '',
  comentarios varchar(255) NOT NULL DEFAULT ''
) ENGINE=InnoDB;

CREATE TABLE empleados (
  id int NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nombre varchar(60) NOT NULL DEFAULT '',
  apellidos varchar(100) NOT NULL DEFAULT '',
  telefono varchar(30) NOT NULL DEFAULT '',
  fechaalta varchar(20) NOT NULL DEFAULT '',
  email varchar(100) NOT NULL DEFAULT '',
  anacimiento varchar(10) NOT NULL DEFAULT '',
  puntos double NOT NULL DEFAULT 0,
  saldo double NOT NULL DEFAULT 0,
  nlavados int NOT NULL DEFAULT 0,
  activo int NOT NULL DEFAULT 1,
  nivel int NOT NULL DEFAULT 0
) ENGINE=InnoDB;

CREATE TABLE articulos (
  id int NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nombre varchar(60) NOT NULL DEFAULT '',
  precio double NOT NULL DEFAULT 0,
  puntos_que_otorga double NOT NULL DEFAULT 0,
  puntos_que_resta double NOT NULL DEFAULT 0,
  t_cobro varchar(20) NOT NULL DEFAULT 'Metalico'
) ENGINE=InnoDB;

CREATE TABLE ventas (
  id int NOT NULL AUTO_INCREMENT PRIMARY KEY,
  n_serie varchar(10) NOT NULL DEFAULT '',
  n_ticket varchar(10) NOT NULL DEFAULT '',
  fecha date NOT NULL DEFAULT '2000-01-01',
  hora varchar(8) NOT NULL DEFAULT '00:00:00',
  vendedor varchar(10) NOT NULL DEFAULT '',
  cliente varchar(10) NOT NULL DEFAULT '',
  n_articulos int NOT NULL DEFAULT 0,
  articulo varchar(10) NOT NULL DEFAULT '',
  vehiculo varchar(130) NOT NULL DEFAULT '',
  t_cobro varchar(20) NOT NULL DEFAULT '',
  importe double NOT NULL DEFAULT 0,
  p_restados double NOT NULL DEFAULT 0,
  p_sumados double NOT NULL DEFAULT 0,
  t_operacion varchar(30) NOT NULL DEFAULT '',
  numero_tarjeta varchar(20) NOT NULL DEFAULT '',
  local varchar(60) NOT NULL DEFAULT '',
  descuento double NOT NULL DEFAULT 0,
  cerrado int NOT NULL DEFAULT 0
) ENGINE=InnoDB;

CREATE TABLE servicios (
  id int NOT NULL AUTO_INCREMENT PRIMARY KEY,
  n_serie varchar(10) NOT NULL DEFAULT '',
  n_servicio varchar(10) NOT NULL DEFAULT '',
  fecha date NOT NULL DEFAULT '2000-01-01',
  hora varchar(8) NOT NULL DEFAULT '00:00:00',
  vendedor varchar(10) NOT NULL DEFAULT '',
  cliente varchar(10) NOT NULL DEFAULT '',
  nombre_cliente varchar(60) NOT NULL DEFAULT '',
  n_articulos int NOT NULL DEFAULT 0,
  articulo varchar(10) NOT NULL DEFAULT '',
  nombre_articulo varchar(60) NOT NULL DEFAULT '',
  vehiculo varchar(130) NOT NULL DEFAULT '',
  t_cobro varchar(20) NOT NULL DEFAULT '',
  importe double NOT NULL DEFAULT 0,
  p_restados double NOT NULL DEFAULT 0,
  p_sumados double NOT NULL DEFAULT 0,
  direccion varchar(160) NOT NULL DEFAULT '',
  observaciones varchar(255) NOT NULL DEFAULT '',
  telefono varchar(30) NOT NULL DEFAULT '',
  empleado varchar(60) NOT NULL DEFAULT '',
  t_retraso int NOT NULL DEFAULT 0,
  incidencia varchar(255) NOT NULL DEFAULT '',
  cerrado int NOT NULL DEFAULT 0
) ENGINE=InnoDB;

CREATE TABLE tarjetas_utilizadas (
  id int NOT NULL AUTO_INCREMENT PRIMARY KEY,
  numero varchar(20) NOT NULL DEFAULT '',
  tipo varchar(20) NOT NULL DEFAULT '',
  descuento double NOT NULL DEFAULT 0,
  cliente varchar(60) NOT NULL DEFAULT '',
  vendedor varchar(60) NOT NULL DEFAULT '',
  fecha date NOT NULL DEFAULT '2000-01-01',
  hora varchar(8) NOT NULL DEFAULT '00:00:00',
  ticket varchar(10) NOT NULL DEFAULT '',
  sesion varchar(10) NOT NULL DEFAULT ''
) ENGINE=InnoDB;

CREATE TABLE tipos_tarjeta (
  id int NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nombre varchar(60) NOT NULL DEFAULT '',
  descuento double NOT NULL DEFAULT 0,
  numero int NOT NULL DEFAULT 0
) ENGINE=InnoDB;

CREATE TABLE asociacion_local (
  id int NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nombre varchar(60) NOT NULL DEFAULT '',
  numero int NOT NULL DEFAULT 0
) ENGINE=InnoDB;

CREATE TABLE arqueos (
  id int NOT NULL AUTO_INCREMENT PRIMARY KEY,
  ventas_metalico double NOT NULL DEFAULT 0,
  ventas_tarjeta double NOT NULL DEFAULT 0,
  ventas_puntos double NOT NULL DEFAULT 0,
  puntos_regalado double NOT NULL DEFAULT 0,
  puntos_restados double NOT NULL DEFAULT 0,
  fecha date NOT NULL DEFAULT '2000-01-01',
  hora varchar(8) NOT NULL DEFAULT '00:00:00',
  tarjetas_promocion_utilizadas int NOT NULL DEFAULT 0,
  numero_de_ventas int NOT NULL DEFAULT 0,
  total_venta_efectivo double NOT NULL DEFAULT 0
) ENGINE=InnoDB;

-- 2 session, 3 session closed, 4 ticket, 5 ticket closed, 6 identify at start, 7 restrict menus,
-- 8 service, 9 service closed, 10 access option, 11 schema version, 12/13 code buttons.
CREATE TABLE configuracion (
  id int NOT NULL PRIMARY KEY,
  valor varchar(20) NOT NULL DEFAULT ''
) ENGINE=InnoDB;
INSERT INTO configuracion (id, valor) VALUES (1, '0'), (2, '0'), (3, '1'), (4, '0'), (5, '1'), (6, '0'),
  (7, '0'), (8, '0'), (9, '1'), (10, '0'), (11, '1.03'), (12, '1'), (13, '1');

CREATE TABLE accesos (
  id int NOT NULL PRIMARY KEY,
  clientes varchar(5) NOT NULL DEFAULT '0',
  alta_clientes varchar(5) NOT NULL DEFAULT '0',
  listado_clientes varchar(5) NOT NULL DEFAULT '0',
  empleados varchar(5) NOT NULL DEFAULT '0',
  alta_empleados varchar(5) NOT NULL DEFAULT '0',
  listado_empleados varchar(5) NOT NULL DEFAULT '0',
  comprobacion_huellas varchar(5) NOT NULL DEFAULT '0',
  comprobacion_clientes varchar(5) NOT NULL DEFAULT '0',
  comprobacion_empleados varchar(5) NOT NULL DEFAULT '0',
  tipos_tarjeta varchar(5) NOT NULL DEFAULT '0',
  listado_articulos varchar(5) NOT NULL DEFAULT '0',
  ventas varchar(5) NOT NULL DEFAULT '0',
  ventas_del_dia varchar(5) NOT NULL DEFAULT '0',
  busqueda_de_ventas varchar(5) NOT NULL DEFAULT '0',
  arqueos varchar(5) NOT NULL DEFAULT '0',
  accesos varchar(5) NOT NULL DEFAULT '0',
  opciones varchar(5) NOT NULL DEFAULT '0'
) ENGINE=InnoDB;
INSERT INTO accesos (id) VALUES (1);

CREATE TABLE empresa (
  id int NOT NULL PRIMARY KEY,
  empresa varchar(100) NOT NULL DEFAULT '',
  nif varchar(30) NOT NULL DEFAULT '',
  direccion varchar(160) NOT NULL DEFAULT '',
  telefono varchar(30) NOT NULL DEFAULT ''
) ENGINE=InnoDB;
INSERT INTO empresa (id) VALUES (1);
