-- Part of the stand-in for SQL Server (stubs/sqlserver): sample data, T-SQL, run after
-- db/colavirtual.sql when the stand-in creates the database. Rows get ids 1, 2, ... in the order
-- written here. The waiting tickets are today's; the kiosk, another program, issues real ones.

-- Services, and the kiosk's buttons (3 is a group holding 4 and 5).
INSERT INTO servicios (id, descripcion, idpantalla, habilitado) VALUES
    (N'CAJA', N'Caja', 1, 1),
    (N'PLAT', N'Plataforma', 1, 1),
    (N'INFO', N'Informacion', 1, 1),
    (N'CRED', N'Creditos', 1, 0);

INSERT INTO botones (nombre, prefijo, texto, color, fondo, idpadre, habilitado, servicio, prioridad, tarjeta, orden, idpuesto, idpantalla) VALUES
    (N'Caja', N'A', N'Caja', 0, N'', 0, 1, N'CAJA', 0, 0, 1, 0, 1),
    (N'Caja preferencial', N'P', N'Caja preferencial', 0, N'', 0, 1, N'CAJA', 1, 0, 2, 0, 1),
    (N'Atencion al cliente', N'', N'Atencion al cliente', 0, N'', 0, 1, N'', 0, 0, 3, 0, 1),
    (N'Plataforma', N'B', N'Plataforma', 0, N'', 3, 1, N'PLAT', 0, 0, 4, 0, 1),
    (N'Informacion', N'C', N'Informacion', 0, N'', 3, 1, N'INFO', 0, 0, 5, 0, 1);

-- Counters: Caja 1 attends priority tickets; Caja 3 is disabled.
INSERT INTO puestos (nombre, habilitada, libre, atender_prioridad, conectado, idpersona) VALUES
    (N'Caja 1', 1, 1, 1, 0, 0),
    (N'Caja 2', 1, 1, 0, 0, 0),
    (N'Plataforma 1', 1, 1, 0, 0, 0),
    (N'Caja 3', 0, 1, 0, 0, 0);

-- Operators 1 (operador1) and 2 (operador2).
INSERT INTO personas (nombre, registro, habilitado, libre, usuario, password, idagencia, conectado, ultimocambio) VALUES
    (N'Operador Uno', GETDATE(), 1, 1, N'operador1', N'1234', 1, 0, GETDATE()),
    (N'Operador Dos', GETDATE(), 1, 1, N'operador2', N'1234', 1, 0, GETDATE());

-- Operations (5 is disabled) and who may record them.
INSERT INTO operaciones (operacion, habilitado, texto) VALUES
    (N'Deposito', 1, N'Deposito en cuenta'),
    (N'Retiro', 1, N'Retiro de efectivo'),
    (N'Pago de servicios', 1, N'Pago de servicios basicos'),
    (N'Consulta', 1, N'Consulta de saldo o movimientos'),
    (N'Apertura de cuenta', 0, N'Apertura de cuenta nueva');

INSERT INTO operacionesoperador (idoperacion, idoperador) VALUES
    (1, 1), (2, 1), (3, 1), (5, 1),
    (1, 2), (4, 2);

-- Today's waiting tickets, oldest first; P tickets have priority.
INSERT INTO tickets (nroticket, servicio, tarjeta, prioridad, emitido, derivado, preferencial, boton, textoticket, idpuesto, idpantalla, estado, numerocliente, textocliente) VALUES
    (N'A001', N'CAJA', 0, 0, DATEADD(minute, -25, GETDATE()), 0, 0, N'Caja', N'Caja', NULL, 1, N'EN ESPERA', N'0991234501', N'Ana Torres'),
    (N'A002', N'CAJA', 0, 0, DATEADD(minute, -18, GETDATE()), 0, 0, N'Caja', N'Caja', 0, 1, N'EN ESPERA', N'0991234502', N'Luis Vera'),
    (N'P001', N'CAJA', 0, 1, DATEADD(minute, -12, GETDATE()), 0, 1, N'Caja preferencial', N'Caja preferencial', NULL, 1, N'EN ESPERA', N'0991234503', N'Rosa Mena'),
    (N'B001', N'PLAT', 0, 0, DATEADD(minute, -9, GETDATE()), 0, 0, N'Plataforma', N'Plataforma', NULL, 1, N'EN ESPERA', N'0991234504', N'Jorge Ruiz'),
    (N'A003', N'CAJA', 0, 0, DATEADD(minute, -6, GETDATE()), 0, 0, N'Caja', N'Caja', 0, 1, N'EN ESPERA', N'0991234505', N'Marta Gil'),
    (N'P002', N'CAJA', 0, 1, DATEADD(minute, -3, GETDATE()), 0, 1, N'Caja preferencial', N'Caja preferencial', NULL, 1, N'EN ESPERA', N'0991234506', N'Pedro Paz'),
    (N'C001', N'INFO', 0, 0, DATEADD(minute, -1, GETDATE()), 0, 0, N'Informacion', N'Informacion', NULL, 1, N'EN ESPERA', N'0991234507', N'Elena Rios');
