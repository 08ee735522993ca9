-- colavirtual: the database of the virtual queue's operator console (SQL Server, T-SQL).
-- Tables, the view puestosOperadoresConectados, the stored procedures that the program calls,
-- and the rows a new site starts with. Run it on an empty database named colavirtual.
--
-- Ticket states (tickets.estado): 'EN ESPERA' (issued by the kiosk) -> 'ATENDIENDO' (aceptarTicket)
-- -> 'FINALIZADO' (finalizarTicket) or 'DESCARTADO' (descartarTicket); transferirTicket puts a
-- ticket back to 'EN ESPERA' for another service or counter. idpuesto / idpersona NULL or 0: none.

CREATE TABLE dbo.personas (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    nombre nvarchar(50) NULL,
    registro datetime NULL DEFAULT (GETDATE()),
    habilitado bit NULL DEFAULT ((1)),
    libre bit NULL DEFAULT ((1)),
    usuario nvarchar(50) NULL,
    password nvarchar(50) NULL,
    idagencia int NULL,
    conectado bit NULL DEFAULT ((0)),
    ultimocambio datetime NULL,
    ultimaConexion datetime NULL
);

CREATE TABLE dbo.puestos (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    nombre nvarchar(50) NULL,
    habilitada bit NULL DEFAULT ((1)),
    libre bit NULL DEFAULT ((1)),
    atender_prioridad bit NULL DEFAULT ((0)),
    conectado bit NULL DEFAULT ((0)),
    idpersona int NULL DEFAULT ((0)),
    ultimaConexion datetime NULL
);

-- A service is named by its code (tickets.servicio, botones.servicio, ticketoperaciones.idservicio).
CREATE TABLE dbo.servicios (
    id nvarchar(50) NOT NULL PRIMARY KEY,
    descripcion nvarchar(100) NULL,
    idpantalla smallint NULL DEFAULT ((1)),
    habilitado bit NULL DEFAULT ((1))
);

-- The kiosk's buttons; a button that is some other button's idpadre is a group of buttons.
CREATE TABLE dbo.botones (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    nombre nvarchar(50) NULL,
    prefijo nvarchar(50) NULL,
    texto nvarchar(50) NULL,
    color int NULL,
    fondo nvarchar(250) NULL,
    idpadre int NOT NULL DEFAULT ((0)),
    habilitado bit NULL DEFAULT ((1)),
    servicio nvarchar(50) NULL,
    prioridad bit NULL DEFAULT ((0)),
    tarjeta bit NULL DEFAULT ((0)),
    orden smallint NULL,
    idpuesto int NULL DEFAULT ((0)),
    idpantalla int NULL DEFAULT ((1))
);

CREATE TABLE dbo.tickets (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idpuesto int NULL,
    idpersona int NULL,
    nroticket nvarchar(10) NULL,
    servicio nvarchar(50) NULL,
    tarjeta bit NULL DEFAULT ((0)),
    prioridad bit NULL DEFAULT ((0)),
    emitido datetime NULL DEFAULT (GETDATE()),
    atendido datetime NULL,
    finalizado datetime NULL,
    derivado bit NULL DEFAULT ((0)),
    descartado datetime NULL,
    operacion nvarchar(50) NULL,
    preferencial bit NULL DEFAULT ((0)),
    boton nvarchar(50) NULL,
    textoticket nvarchar(50) NULL,
    textopuesto nvarchar(50) NULL,
    idcliente nvarchar(50) NULL,
    idpantalla int NULL DEFAULT ((1)),
    datocliente nvarchar(250) NULL,
    estado nvarchar(250) NULL DEFAULT ('EN ESPERA'),
    totalespera time NULL,
    totalatencion time NULL,
    totaltiempo time NULL,
    nombreOperador nvarchar(250) NULL,
    usuario nvarchar(50) NULL,
    numerocliente nvarchar(20) NULL,
    textocliente nvarchar(250) NULL,
    comentario nvarchar(500) NULL
);

-- Tickets called to a counter, for the display program.
CREATE TABLE dbo.temp_tickets_atendidos (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idticket int NULL,
    servicio nvarchar(50) NULL,
    nroticket nvarchar(50) NULL,
    puesto nvarchar(50) NULL,
    prioridad bit NULL DEFAULT ((0)),
    idpantalla int NULL,
    fechahora datetime NULL DEFAULT (GETDATE())
);

-- Lists of values: the operator's pause reasons are modulo 'OPERADOR', tabla 'ATENCION', campo 'PAUSAS'.
CREATE TABLE dbo.parametros (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    modulo nvarchar(50) NULL,
    tabla nvarchar(250) NULL,
    campo nvarchar(250) NULL,
    descripcion nvarchar(250) NULL,
    valor nvarchar(250) NULL
);

CREATE TABLE dbo.pausasoperador (
    idpausa int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    sucursal nvarchar(50) NULL,
    idoperador int NULL,
    idpuesto int NULL,
    usuario nvarchar(50) NULL,
    motivo nvarchar(50) NULL,
    iniciado datetime NULL DEFAULT (GETDATE()),
    finalizado datetime NULL,
    totaltiempo time NULL,
    idusuario int NULL
);

CREATE TABLE dbo.ticketaudios (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idticket int NULL,
    archivo nvarchar(250) NULL,
    creado datetime NULL DEFAULT (GETDATE()),
    cargado datetime NULL,
    idoperador int NULL,
    textoerror nvarchar(500) NULL
);

CREATE TABLE dbo.operaciones (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    operacion nvarchar(50) NULL,
    habilitado bit NULL DEFAULT ((1)),
    texto nvarchar(250) NULL
);

-- The operations each operator may record.
CREATE TABLE dbo.operacionesoperador (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idoperacion int NULL,
    idoperador int NULL
);

-- Operations recorded on a ticket.
CREATE TABLE dbo.ticketoperaciones (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idticket int NULL,
    idoperador int NULL,
    idservicio nvarchar(50) NULL,
    idoperacion int NULL,
    textoOperacion nvarchar(50) NULL,
    horainicio datetime NULL,
    horafinal datetime NULL
);

CREATE TABLE dbo.configuracion (
    id int NOT NULL PRIMARY KEY,
    empresa nvarchar(100) NULL,
    sucursal nvarchar(100) NULL,
    licencia nvarchar(250) NULL,
    urlAdmin nvarchar(250) NULL,
    urlReportes nvarchar(250) NULL,
    urlUpload nvarchar(250) NULL,
    habilitarprioridad bit NULL,
    relacionprioridad int NULL,
    operador_autenticacion_windows bit NULL,
    operador_emergente_tiempo int NULL,
    operador_grabar_audio bit NULL,
    operador_grabarAudioCarpeta nvarchar(250) NULL,
    operador_llamadoAutomaticoHabilitar bit NULL,
    operador_llamadoAutomaticoTimer int NULL,
    operador_logs nvarchar(250) NULL,
    operador_mostrarTabConfiguracion bit NULL,
    operador_mostrar_amarillo int NULL,
    operador_mostrar_rojo int NULL,
    operador_mostrarnombre bit NULL,
    operador_mostrartelefono bit NULL,
    operador_solicitarInfoCliente bit NULL,
    operador_solicitar_rol bit NULL,
    operador_textopuesto nvarchar(50) NULL,
    operador_timerActualizarConectados int NULL,
    operador_timerTicketsLimite int NULL
);

CREATE TABLE dbo.timbre (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idpuesto int NULL,
    sonar bit NULL DEFAULT ((0))
);

-- What happened to each ticket (written by the stored procedures below).
CREATE TABLE dbo.historico (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    servicio nvarchar(50) NULL,
    idpuesto int NULL,
    idticket int NULL,
    evento nvarchar(50) NULL,
    fechahora datetime NULL DEFAULT (GETDATE()),
    idcajero int NULL,
    tipo nvarchar(50) NULL
);

CREATE TABLE dbo.llamada (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    puestoid int NULL,
    nombre nvarchar(50) NULL,
    ticket int NULL,
    estado bit NULL DEFAULT ((0)),
    servicio nvarchar(50) NULL
);

-- Sessions started by the operators (registrarIniciodeSesion).
CREATE TABLE dbo.sesionesoperador (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idsucursal int NULL,
    idusuario int NULL,
    usuario nvarchar(50) NULL,
    iniciado datetime NULL DEFAULT (GETDATE())
);
GO

-- Counters connected now, with the operator connected at each.
CREATE VIEW dbo.puestosOperadoresConectados AS
SELECT puestos.id AS idpuesto, puestos.nombre AS puesto, personas.nombre AS operador, personas.id AS idoperador
FROM puestos INNER JOIN personas ON personas.id = puestos.idpersona
WHERE puestos.conectado = 1 AND personas.conectado = 1;
GO

-- The counter @idpuesto and its operator @idpersona take ticket @idticket.
CREATE PROCEDURE dbo.aceptarTicket
    @idpuesto int,
    @idpersona int,
    @idticket int
AS
BEGIN
    UPDATE tickets
       SET estado = 'ATENDIENDO', atendido = GETDATE(), idpuesto = @idpuesto, idpersona = @idpersona,
           totalespera = CAST(GETDATE() - emitido AS time),
           nombreOperador = (SELECT nombre FROM personas WHERE id = @idpersona),
           usuario = (SELECT usuario FROM personas WHERE id = @idpersona)
     WHERE id = @idticket;
    INSERT INTO historico (servicio, idpuesto, idticket, evento, fechahora, idcajero, tipo)
    SELECT servicio, @idpuesto, id, 'ATENDIDO', GETDATE(), @idpersona, 'OPERADOR' FROM tickets WHERE id = @idticket;
END
GO

-- Ticket @idticket goes back to the queue of service @nuevoservicio; for a counter, @nuevoidpuesto and
-- @nuevoidusuario name it and its operator (0: any counter of the service).
CREATE PROCEDURE dbo.transferirTicket
    @idticket int,
    @nuevoservicio nvarchar(50),
    @nuevoidpuesto int,
    @nuevoidusuario int,
    @textopuesto nvarchar(250),
    @idpantalla int,
    @nroticket nvarchar(10),
    @tipoderivacion nvarchar(20)
AS
BEGIN
    UPDATE tickets
       SET estado = 'EN ESPERA', derivado = 1, servicio = @nuevoservicio, idpuesto = @nuevoidpuesto,
           idpersona = @nuevoidusuario, textopuesto = LEFT(@textopuesto, 50), idpantalla = @idpantalla,
           atendido = NULL
     WHERE id = @idticket;
    INSERT INTO historico (servicio, idpuesto, idticket, evento, fechahora, idcajero, tipo)
    SELECT @nuevoservicio, @nuevoidpuesto, id, 'DERIVADO ' + nroticket, GETDATE(), @nuevoidusuario, @tipoderivacion
      FROM tickets WHERE id = @idticket;
END
GO

CREATE PROCEDURE dbo.descartarTicket
    @idpuesto int,
    @idpersona int,
    @id int
AS
BEGIN
    UPDATE tickets
       SET estado = 'DESCARTADO', descartado = GETDATE(), idpuesto = @idpuesto, idpersona = @idpersona
     WHERE id = @id;
    INSERT INTO historico (servicio, idpuesto, idticket, evento, fechahora, idcajero, tipo)
    SELECT servicio, @idpuesto, id, 'DESCARTADO', GETDATE(), @idpersona, 'OPERADOR' FROM tickets WHERE id = @id;
END
GO

CREATE PROCEDURE dbo.finalizarTicket
    @idpuesto int,
    @idpersona int,
    @operacion nchar(500),
    @datocliente nchar(250),
    @id int
AS
BEGIN
    UPDATE tickets
       SET estado = 'FINALIZADO', finalizado = GETDATE(), idpuesto = @idpuesto, idpersona = @idpersona,
           operacion = LEFT(RTRIM(@operacion), 50), datocliente = LEFT(RTRIM(@datocliente), 250),
           totalatencion = CAST(GETDATE() - atendido AS time), totaltiempo = CAST(GETDATE() - emitido AS time)
     WHERE id = @id;
    INSERT INTO historico (servicio, idpuesto, idticket, evento, fechahora, idcajero, tipo)
    SELECT servicio, @idpuesto, id, 'FINALIZADO', GETDATE(), @idpersona, 'OPERADOR' FROM tickets WHERE id = @id;
END
GO

CREATE PROCEDURE dbo.registrarIniciodeSesion
    @idsucursal int,
    @idusuario int,
    @usuario nvarchar(50)
AS
BEGIN
    INSERT INTO sesionesoperador (idsucursal, idusuario, usuario, iniciado)
    VALUES (@idsucursal, @idusuario, @usuario, GETDATE());
END
GO

CREATE PROCEDURE dbo.actualizarUsuarioConectado
    @idusuario int
AS
BEGIN
    UPDATE personas SET conectado = 1, ultimaConexion = GETDATE() WHERE id = @idusuario;
END
GO

CREATE PROCEDURE dbo.actualizarUsuarioDesConectado
    @idusuario int
AS
BEGIN
    UPDATE personas SET conectado = 0 WHERE id = @idusuario;
END
GO

-- Ends every pause the operator left open.
CREATE PROCEDURE dbo.finalizarPausaOperadores
    @idusuario int
AS
BEGIN
    UPDATE pausasoperador
       SET finalizado = GETDATE(), totaltiempo = CAST(GETDATE() - iniciado AS time)
     WHERE idusuario = @idusuario AND finalizado IS NULL;
END
GO

-- The rows a new site starts with.
INSERT INTO configuracion (id, empresa, sucursal, licencia, urlAdmin, urlReportes, urlUpload,
    habilitarprioridad, relacionprioridad, operador_autenticacion_windows, operador_emergente_tiempo,
    operador_grabar_audio, operador_grabarAudioCarpeta, operador_llamadoAutomaticoHabilitar,
    operador_llamadoAutomaticoTimer, operador_logs, operador_mostrarTabConfiguracion,
    operador_mostrar_amarillo, operador_mostrar_rojo, operador_mostrarnombre, operador_mostrartelefono,
    operador_solicitarInfoCliente, operador_solicitar_rol, operador_textopuesto,
    operador_timerActualizarConectados, operador_timerTicketsLimite)
VALUES (1, N'Empresa', N'Matriz', N'', N'http://localhost/admin', N'http://localhost/reportes',
    N'http://localhost/audios/upload.php', 1, 3, 0, 3, 0, N'audios', 0, 3, N'FilaVirtual_Operador', 1,
    25, 30, 1, 1, 0, 0, N'Puesto:', 15000, 5);

INSERT INTO parametros (modulo, tabla, campo, descripcion, valor) VALUES
    (N'OPERADOR', N'ATENCION', N'PAUSAS', N'Almuerzo', N'ALMUERZO'),
    (N'OPERADOR', N'ATENCION', N'PAUSAS', N'Descanso', N'DESCANSO'),
    (N'OPERADOR', N'ATENCION', N'PAUSAS', N'Reunion', N'REUNION'),
    (N'OPERADOR', N'ATENCION', N'PAUSAS', N'Tramite interno', N'TRAMITE INTERNO');
GO
