-- Stock database: the tables that the menus and screens read, with a few rows to show.

-- Menus
CREATE TABLE EMPRESA (IDCLIENTE INTEGER, IDTIENDA INTEGER, RUTAMENU TEXT);
CREATE TABLE ACCESOS_DIRECTOS (ID_CLIENTE INTEGER, TIENDA INTEGER, OPCION_MENU TEXT);
CREATE TABLE RESTRICCIONES (empleado TEXT NOT NULL, aplicacion TEXT NOT NULL DEFAULT '', formulario TEXT NOT NULL DEFAULT '', control TEXT NOT NULL DEFAULT '');
INSERT INTO EMPRESA VALUES (1, 1, NULL);

-- Stock screen (frmStockBase). A save updates the last columns of stock.
CREATE TABLE stock (codigo INTEGER, codigo_barras INTEGER, nombre TEXT, NombreProducto TEXT, codprov TEXT,
    nomprov TEXT, codseccion INTEGER, DTO REAL, Stock REAL, StockHIJO TEXT, coste REAL, precio REAL);
CREATE TABLE secciones (codsec INTEGER, nomsec TEXT);
CREATE TABLE proveedores (codprov TEXT, razon_social TEXT);
CREATE TABLE ubicaciones (codigo INTEGER, pos_num TEXT, primera_letra TEXT, segunda_letra TEXT, idcliente INTEGER, tienda INTEGER);
CREATE TABLE empresas (codempresa INTEGER);
CREATE TABLE historico_stock (codigo INTEGER, nombre TEXT, tipo INTEGER, unidades REAL, coste REAL, fecha TEXT, empleado TEXT, observaciones TEXT);
INSERT INTO empresas VALUES (1);
INSERT INTO proveedores VALUES ('P1', 'Suministros Norte'), ('P2', 'Jardinería Sur');
INSERT INTO secciones VALUES (2, 'Ferretería'), (3, 'Jardín');
INSERT INTO stock VALUES (101, 101, 'Tornillos 4mm', 'Tornillos 4mm', 'P1', 'Suministros Norte', 2, 0, 40, NULL, 0.5, 1.2),
    (102, 102, 'Martillo', 'Martillo', 'P1', 'Suministros Norte', 2, 1, 12, NULL, 3.75, 6.9),
    (103, 103, 'Manguera 15m', 'Manguera 15m', 'P2', 'Jardinería Sur', 3, 2, 5, NULL, 8, 14.5);
INSERT INTO ubicaciones VALUES (101, '12', 'A', 'B', 1, 1), (103, '3', 'C', NULL, 1, 1);

-- Movements screen (frmMovimientos) and product search (frmBuscar)
CREATE TABLE productos (id_producto INTEGER, nombre_producto TEXT, precio_medio DOUBLE, precio_ultimo_producto DOUBLE);
CREATE TABLE pa_maestro (codmaestro INTEGER, nombre TEXT);
CREATE TABLE pa_sector (codsec INTEGER, nombre TEXT);
CREATE TABLE st_stock (codart INTEGER, codgsec INTEGER, cantidad REAL, stockprevio INTEGER);
CREATE TABLE Pp_productos (codprod INTEGER, nomart TEXT);
CREATE TABLE pp_sector (codsec INTEGER, nombre TEXT, codprov TEXT);
CREATE TABLE au_saldoproveedor (codprov TEXT, monto REAL);
CREATE TABLE pp_proveedor (codprov TEXT, nomcom TEXT);
CREATE TABLE st_preciocliente (codprod INTEGER, codigo TEXT, codhijo TEXT);
INSERT INTO productos VALUES (101, 'Tornillos 4mm', 0.5, 1.2), (102, 'Martillo', 3.75, 6.9), (103, 'Manguera 15m', 8, 14.5);
INSERT INTO pa_maestro VALUES (1, 'General');
INSERT INTO pa_sector VALUES (2, 'Ferretería'), (3, 'Jardín');
INSERT INTO st_stock VALUES (101, 2, 40, 0), (102, 2, 12, 0), (103, 3, 5, 0);
INSERT INTO Pp_productos VALUES (101, 'Tornillos 4mm'), (102, 'Martillo'), (103, 'Manguera 15m');
INSERT INTO pp_sector VALUES (2, 'Ferretería', 'P1'), (3, 'Jardín', 'P2');
INSERT INTO au_saldoproveedor VALUES ('P1', 0.5), ('P2', 8);
INSERT INTO pp_proveedor VALUES ('P1', 'Suministros Norte'), ('P2', 'Jardinería Sur');
INSERT INTO st_preciocliente VALUES (101, 'T4', NULL);
