-- Sample data for trying the program (SQLite, the stand-in's engine): dates are kept relative to
-- today, some revisions already overdue and some ahead.
INSERT INTO equipos (codigoequipo, denominacion) VALUES (1, 'Motor principal');
INSERT INTO equipos (codigoequipo, denominacion) VALUES (2, 'Grupo electrógeno');
INSERT INTO equipos (codigoequipo, denominacion) VALUES (3, 'Bomba de achique');

INSERT INTO componentes (codigocomponente, codigoequipo, nombre, actuacion, frecuencia) VALUES (1, 1, 'Aceite', 'Cambio de aceite', 90);
INSERT INTO componentes (codigocomponente, codigoequipo, nombre, actuacion, frecuencia) VALUES (2, 1, 'Filtro de combustible', 'Sustituir filtro de combustible', 180);
INSERT INTO componentes (codigocomponente, codigoequipo, nombre, actuacion, frecuencia) VALUES (3, 2, 'Correas', 'Revisar tensión de correas', 30);
INSERT INTO componentes (codigocomponente, codigoequipo, nombre, actuacion, frecuencia) VALUES (4, 2, 'Baterías', 'Comprobar nivel de baterías', 15);
INSERT INTO componentes (codigocomponente, codigoequipo, nombre, actuacion, frecuencia) VALUES (5, 3, 'Impulsor', 'Inspeccionar impulsor', 60);

INSERT INTO revisiones (codigo, codigoequipo, codigocomponente, proximarevision) VALUES (1, 1, 1, date('now', '-12 days') || ' 00:00:00');
INSERT INTO revisiones (codigo, codigoequipo, codigocomponente, proximarevision) VALUES (2, 1, 2, date('now', '+40 days') || ' 00:00:00');
INSERT INTO revisiones (codigo, codigoequipo, codigocomponente, proximarevision) VALUES (3, 2, 3, date('now', '-3 days') || ' 00:00:00');
INSERT INTO revisiones (codigo, codigoequipo, codigocomponente, proximarevision) VALUES (4, 2, 4, date('now', '+7 days') || ' 00:00:00');
INSERT INTO revisiones (codigo, codigoequipo, codigocomponente, proximarevision) VALUES (5, 3, 5, date('now', '+21 days') || ' 00:00:00');
