-- Mantenimiento's tables, with sample rows.
-- restricciones: the windows an employee may not open, keyed as each menu's code keys them.
CREATE TABLE restricciones (
    empleado   INTEGER NOT NULL,
    area       TEXT NOT NULL,
    formulario TEXT NOT NULL,
    modulo     TEXT NOT NULL DEFAULT ''
);
-- colores: each workstation's bar colour (an HTML colour), keyed by its disk and processor.
CREATE TABLE colores (
    disco      TEXT NOT NULL,
    procesador TEXT NOT NULL,
    color      TEXT NOT NULL,
    PRIMARY KEY (disco, procesador)
);
-- Employee 1 has no restriction; employee 2 is refused in both menus.
INSERT INTO restricciones (empleado, area, formulario, modulo) VALUES (2, 'Mantenimiento', 'frmPrincipal', '');
INSERT INTO restricciones (empleado, area, formulario, modulo) VALUES (2, 'Mantenimiento', 'Clientes', '');
