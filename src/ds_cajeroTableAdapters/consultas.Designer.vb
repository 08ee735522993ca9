Option Strict Off
Option Explicit On

Namespace ds_cajeroTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class consultas
        Inherits System.ComponentModel.Component
        
        Private _commandCollection() As System.Data.IDbCommand
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As System.Data.IDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.IDbCommand(20) {}
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.colavirtualConnectionString)
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).CommandText = "SELECT        COUNT(*) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            tickets"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                "       (idpersona = @idpersona) AND (finalizado IS NULL) AND (estado = 'ATENDIENDO') AN"& _ 
                "D (CONVERT(char, emitido, 103) = CONVERT(char, GETDATE(), 103))"
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.Text
            CType(Me._commandCollection(0),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@idpersona", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 0, 0, "idpersona", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.colavirtualConnectionString)
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).CommandText = "SELECT     TOP (1) id"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         tickets"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (idpersona = @idp"& _ 
                "ersona) AND (finalizado IS NULL) AND (atendido IS NOT NULL) AND (descartado IS N"& _ 
                "ULL) AND (CONVERT(char, emitido, 103) = CONVERT(char, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      GETDATE(), 103))"& _ 
                ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY id DESC"
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.Text
            CType(Me._commandCollection(1),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@idpersona", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 0, 0, "idpersona", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.colavirtualConnectionString)
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).CommandText = "SELECT     COUNT(*) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         temp_tickets_atendidos"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (servicio = @"& _ 
                "servicio)"
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.Text
            CType(Me._commandCollection(2),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@servicio", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, 0, 0, "servicio", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(3),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.colavirtualConnectionString)
            CType(Me._commandCollection(3),System.Data.SqlClient.SqlCommand).CommandText = "DELETE from temp_tickets_atendidos"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where idticket= @idticket"
            CType(Me._commandCollection(3),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.Text
            CType(Me._commandCollection(3),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@idticket", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 0, 0, "idticket", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.colavirtualConnectionString)
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).CommandText = "INSERT into temp_tickets_atendidos(idticket,servicio,nroticket,puesto,prioridad,i"& _ 
                "dpantalla) values (@idticket,@servicio,@nroticket,@puesto,@prioridad,@idpantalla"& _ 
                ")"
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.Text
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@idticket", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 0, 0, "idticket", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@servicio", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, 0, 0, "servicio", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@nroticket", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, 0, 0, "nroticket", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@puesto", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, 0, 0, "puesto", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@prioridad", System.Data.SqlDbType.Bit, 1, System.Data.ParameterDirection.Input, 0, 0, "prioridad", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(4),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@idpantalla", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 0, 0, "idpantalla", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(5),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.colavirtualConnectionString)
            CType(Me._commandCollection(5),System.Data.SqlClient.SqlCommand).CommandText = "DELETE from temp_tickets_atendidos"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where servicio= @servicio"
            CType(Me._commandCollection(5),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.Text
            CType(Me._commandCollection(5),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@servicio", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, 0, 0, "servicio", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(6),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.colavirtualConnectionString)
            CType(Me._commandCollection(6),System.Data.SqlClient.SqlCommand).CommandText = "SELECT        nombre"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            puestos"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (id = @idpuesto)"
            CType(Me._commandCollection(6),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.Text
            CType(Me._commandCollection(6),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@idpuesto", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 0, 0, "id", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(7),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.colavirtualConnectionString)
            CType(Me._commandCollection(7),System.Data.SqlClient.SqlCommand).CommandText = "SELECT        valor"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            parametros"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (modulo = 'OPERADOR') AN"& _ 
                "D (campo = @campo)"
            CType(Me._commandCollection(7),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.Text
            CType(Me._commandCollection(7),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@campo", System.Data.SqlDbType.NVarChar, 250, System.Data.ParameterDirection.Input, 0, 0, "campo", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(8),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.colavirtualConnectionString)
            CType(Me._commandCollection(8),System.Data.SqlClient.SqlCommand).CommandText = "SELECT        empresa"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            configuracion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (id = 1)"
            CType(Me._commandCollection(8),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.Text
            Me._commandCollection(9) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(9),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.colavirtualConnectionString)
            CType(Me._commandCollection(9),System.Data.SqlClient.SqlCommand).CommandText = "SELECT        sucursal"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            configuracion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (id = 1)"
            CType(Me._commandCollection(9),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.Text
            Me._commandCollection(10) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(10),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.colavirtualConnectionString)
            CType(Me._commandCollection(10),System.Data.SqlClient.SqlCommand).CommandText = "SELECT        urlAdmin"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            configuracion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  "& _ 
                "      (id = 1)"
            CType(Me._commandCollection(10),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.Text
            Me._commandCollection(11) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(11),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.colavirtualConnectionString)
            CType(Me._commandCollection(11),System.Data.SqlClient.SqlCommand).CommandText = "SELECT        urlReportes"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            configuracion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        "& _ 
                "(id = 1)"
            CType(Me._commandCollection(11),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.Text
            Me._commandCollection(12) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(12),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.colavirtualConnectionString)
            CType(Me._commandCollection(12),System.Data.SqlClient.SqlCommand).CommandText = "SELECT        descripcion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            servicios"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (id"& _ 
                " = @idservicio)"
            CType(Me._commandCollection(12),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.Text
            CType(Me._commandCollection(12),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@idservicio", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, 0, 0, "id", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(13) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(13),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.colavirtualConnectionString)
            CType(Me._commandCollection(13),System.Data.SqlClient.SqlCommand).CommandText = "dbo.aceptarTicket"
            CType(Me._commandCollection(13),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
            CType(Me._commandCollection(13),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(13),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@idpuesto", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(13),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@idpersona", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(13),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@idticket", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(14),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.colavirtualConnectionString)
            CType(Me._commandCollection(14),System.Data.SqlClient.SqlCommand).CommandText = "dbo.transferirTicket"
            CType(Me._commandCollection(14),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
            CType(Me._commandCollection(14),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(14),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@idticket", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(14),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@nuevoservicio", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(14),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@nuevoidpuesto", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(14),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@nuevoidusuario", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(14),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@textopuesto", System.Data.SqlDbType.NVarChar, 250, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(14),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@idpantalla", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(14),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@nroticket", System.Data.SqlDbType.NVarChar, 10, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(14),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@tipoderivacion", System.Data.SqlDbType.NVarChar, 20, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(15),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.colavirtualConnectionString)
            CType(Me._commandCollection(15),System.Data.SqlClient.SqlCommand).CommandText = "dbo.descartarTicket"
            CType(Me._commandCollection(15),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
            CType(Me._commandCollection(15),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(15),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@idpuesto", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(15),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@idpersona", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(15),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@id", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(16),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.colavirtualConnectionString)
            CType(Me._commandCollection(16),System.Data.SqlClient.SqlCommand).CommandText = "dbo.finalizarTicket"
            CType(Me._commandCollection(16),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
            CType(Me._commandCollection(16),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(16),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@idpuesto", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(16),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@idpersona", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(16),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@operacion", System.Data.SqlDbType.NChar, 500, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(16),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@datocliente", System.Data.SqlDbType.NChar, 250, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(16),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@id", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(17),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.colavirtualConnectionString)
            CType(Me._commandCollection(17),System.Data.SqlClient.SqlCommand).CommandText = "select count(*) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"from pausasoperador "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where idusuario = @idusuario "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and cast("& _ 
                "iniciado as date)=cast(getdate() as date)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and finalizado is null"
            CType(Me._commandCollection(17),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.Text
            CType(Me._commandCollection(17),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@idusuario", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 0, 0, "idusuario", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(18),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.colavirtualConnectionString)
            CType(Me._commandCollection(18),System.Data.SqlClient.SqlCommand).CommandText = "SELECT       GETDATE() AS fechahora"
            CType(Me._commandCollection(18),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.Text
            Me._commandCollection(19) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(19),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.colavirtualConnectionString)
            CType(Me._commandCollection(19),System.Data.SqlClient.SqlCommand).CommandText = "SELECT  puesto + ' - ' + operador as texto"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            puestosOperadoresConectados"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where idoperador = @id"& _ 
                "operador"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY puesto"
            CType(Me._commandCollection(19),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.Text
            CType(Me._commandCollection(19),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@idoperador", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 0, 0, "idoperador", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20) = New System.Data.SqlClient.SqlCommand()
            CType(Me._commandCollection(20),System.Data.SqlClient.SqlCommand).Connection = New System.Data.SqlClient.SqlConnection(My.MySettings.Default.colavirtualConnectionString)
            CType(Me._commandCollection(20),System.Data.SqlClient.SqlCommand).CommandText = "dbo.registrarIniciodeSesion"
            CType(Me._commandCollection(20),System.Data.SqlClient.SqlCommand).CommandType = System.Data.CommandType.StoredProcedure
            CType(Me._commandCollection(20),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(20),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@idsucursal", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(20),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@idusuario", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 10, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(20),System.Data.SqlClient.SqlCommand).Parameters.Add(New System.Data.SqlClient.SqlParameter("@usuario", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function contarTicketsSinFinalizar(ByVal idpersona As System.Nullable(Of Integer)) As Object
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(0),System.Data.SqlClient.SqlCommand)
            If (idpersona.HasValue = true) Then
                command.Parameters(0).Value = CType(idpersona.Value,Integer)
            Else
                command.Parameters(0).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function traerUltimoTicketSinFinalizar(ByVal idpersona As System.Nullable(Of Integer)) As System.Nullable(Of Integer)
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(1),System.Data.SqlClient.SqlCommand)
            If (idpersona.HasValue = true) Then
                command.Parameters(0).Value = CType(idpersona.Value,Integer)
            Else
                command.Parameters(0).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return New System.Nullable(Of Integer)()
            Else
                Return New System.Nullable(Of Integer)(CType(returnValue,Integer))
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function contarAtendidos(ByVal servicio As String) As System.Nullable(Of Integer)
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(2),System.Data.SqlClient.SqlCommand)
            If (servicio Is Nothing) Then
                command.Parameters(0).Value = System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(servicio,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return New System.Nullable(Of Integer)()
            Else
                Return New System.Nullable(Of Integer)(CType(returnValue,Integer))
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function eliminarAtendido(ByVal idticket As System.Nullable(Of Integer)) As Integer
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(3),System.Data.SqlClient.SqlCommand)
            If (idticket.HasValue = true) Then
                command.Parameters(0).Value = CType(idticket.Value,Integer)
            Else
                command.Parameters(0).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function insertarTemp_tickets_Atendidos(ByVal idticket As System.Nullable(Of Integer), ByVal servicio As String, ByVal nroticket As String, ByVal puesto As String, ByVal prioridad As System.Nullable(Of Boolean), ByVal idpantalla As System.Nullable(Of Integer)) As Integer
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(4),System.Data.SqlClient.SqlCommand)
            If (idticket.HasValue = true) Then
                command.Parameters(0).Value = CType(idticket.Value,Integer)
            Else
                command.Parameters(0).Value = System.DBNull.Value
            End If
            If (servicio Is Nothing) Then
                command.Parameters(1).Value = System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(servicio,String)
            End If
            If (nroticket Is Nothing) Then
                command.Parameters(2).Value = System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(nroticket,String)
            End If
            If (puesto Is Nothing) Then
                command.Parameters(3).Value = System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(puesto,String)
            End If
            If (prioridad.HasValue = true) Then
                command.Parameters(4).Value = CType(prioridad.Value,Boolean)
            Else
                command.Parameters(4).Value = System.DBNull.Value
            End If
            If (idpantalla.HasValue = true) Then
                command.Parameters(5).Value = CType(idpantalla.Value,Integer)
            Else
                command.Parameters(5).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function EliminarAtendidos(ByVal servicio As String) As Integer
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(5),System.Data.SqlClient.SqlCommand)
            If (servicio Is Nothing) Then
                command.Parameters(0).Value = System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(servicio,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function TraerNombrePuesto(ByVal idpuesto As Integer) As String
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(6),System.Data.SqlClient.SqlCommand)
            command.Parameters(0).Value = CType(idpuesto,Integer)
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,String)
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function TraerValorConfig(ByVal campo As String) As Object
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(7),System.Data.SqlClient.SqlCommand)
            If (campo Is Nothing) Then
                command.Parameters(0).Value = System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(campo,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function NombreEmpresa() As Object
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(8),System.Data.SqlClient.SqlCommand)
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function nombreSucursal() As Object
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(9),System.Data.SqlClient.SqlCommand)
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function urladmin() As Object
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(10),System.Data.SqlClient.SqlCommand)
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function urlReportes() As String
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(11),System.Data.SqlClient.SqlCommand)
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,String)
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function TraerNombreServicio(ByVal idservicio As String) As Object
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(12),System.Data.SqlClient.SqlCommand)
            If (idservicio Is Nothing) Then
                Throw New System.ArgumentNullException("idservicio")
            Else
                command.Parameters(0).Value = CType(idservicio,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function aceptarTicket(ByVal idpuesto As System.Nullable(Of Integer), ByVal idpersona As System.Nullable(Of Integer), ByVal idticket As System.Nullable(Of Integer)) As Integer
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(13),System.Data.SqlClient.SqlCommand)
            If (idpuesto.HasValue = true) Then
                command.Parameters(1).Value = CType(idpuesto.Value,Integer)
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            If (idpersona.HasValue = true) Then
                command.Parameters(2).Value = CType(idpersona.Value,Integer)
            Else
                command.Parameters(2).Value = System.DBNull.Value
            End If
            If (idticket.HasValue = true) Then
                command.Parameters(3).Value = CType(idticket.Value,Integer)
            Else
                command.Parameters(3).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function transferirTicket(ByVal idticket As System.Nullable(Of Integer), ByVal nuevoservicio As String, ByVal nuevoidpuesto As System.Nullable(Of Integer), ByVal nuevoidusuario As System.Nullable(Of Integer), ByVal textopuesto As String, ByVal idpantalla As System.Nullable(Of Integer), ByVal nroticket As String, ByVal tipoderivacion As String) As Integer
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(14),System.Data.SqlClient.SqlCommand)
            If (idticket.HasValue = true) Then
                command.Parameters(1).Value = CType(idticket.Value,Integer)
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            If (nuevoservicio Is Nothing) Then
                command.Parameters(2).Value = System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(nuevoservicio,String)
            End If
            If (nuevoidpuesto.HasValue = true) Then
                command.Parameters(3).Value = CType(nuevoidpuesto.Value,Integer)
            Else
                command.Parameters(3).Value = System.DBNull.Value
            End If
            If (nuevoidusuario.HasValue = true) Then
                command.Parameters(4).Value = CType(nuevoidusuario.Value,Integer)
            Else
                command.Parameters(4).Value = System.DBNull.Value
            End If
            If (textopuesto Is Nothing) Then
                command.Parameters(5).Value = System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(textopuesto,String)
            End If
            If (idpantalla.HasValue = true) Then
                command.Parameters(6).Value = CType(idpantalla.Value,Integer)
            Else
                command.Parameters(6).Value = System.DBNull.Value
            End If
            If (nroticket Is Nothing) Then
                command.Parameters(7).Value = System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(nroticket,String)
            End If
            If (tipoderivacion Is Nothing) Then
                command.Parameters(8).Value = System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(tipoderivacion,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function descartarTicket(ByVal idpuesto As System.Nullable(Of Integer), ByVal idpersona As System.Nullable(Of Integer), ByVal id As System.Nullable(Of Integer)) As Integer
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(15),System.Data.SqlClient.SqlCommand)
            If (idpuesto.HasValue = true) Then
                command.Parameters(1).Value = CType(idpuesto.Value,Integer)
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            If (idpersona.HasValue = true) Then
                command.Parameters(2).Value = CType(idpersona.Value,Integer)
            Else
                command.Parameters(2).Value = System.DBNull.Value
            End If
            If (id.HasValue = true) Then
                command.Parameters(3).Value = CType(id.Value,Integer)
            Else
                command.Parameters(3).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function finalizarTicket(ByVal idpuesto As System.Nullable(Of Integer), ByVal idpersona As System.Nullable(Of Integer), ByVal operacion As String, ByVal datocliente As String, ByVal id As System.Nullable(Of Integer)) As Integer
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(16),System.Data.SqlClient.SqlCommand)
            If (idpuesto.HasValue = true) Then
                command.Parameters(1).Value = CType(idpuesto.Value,Integer)
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            If (idpersona.HasValue = true) Then
                command.Parameters(2).Value = CType(idpersona.Value,Integer)
            Else
                command.Parameters(2).Value = System.DBNull.Value
            End If
            If (operacion Is Nothing) Then
                command.Parameters(3).Value = System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(operacion,String)
            End If
            If (datocliente Is Nothing) Then
                command.Parameters(4).Value = System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(datocliente,String)
            End If
            If (id.HasValue = true) Then
                command.Parameters(5).Value = CType(id.Value,Integer)
            Else
                command.Parameters(5).Value = System.DBNull.Value
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function traerPausaOperadorPendienteHoy(ByVal idusuario As Integer) As System.Nullable(Of Integer)
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(17),System.Data.SqlClient.SqlCommand)
            command.Parameters(0).Value = CType(idusuario,Integer)
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return New System.Nullable(Of Integer)()
            Else
                Return New System.Nullable(Of Integer)(CType(returnValue,Integer))
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function traerFechaHora() As System.Nullable(Of Date)
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(18),System.Data.SqlClient.SqlCommand)
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return New System.Nullable(Of Date)()
            Else
                Return New System.Nullable(Of Date)(CType(returnValue,Date))
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function TraerNombrePuestoyOperador(ByVal idoperador As Integer) As Object
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(19),System.Data.SqlClient.SqlCommand)
            command.Parameters(0).Value = CType(idoperador,Integer)
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function registrarIniciodeSesion(ByVal idsucursal As System.Nullable(Of Integer), ByVal idusuario As System.Nullable(Of Integer), ByVal usuario As String) As Integer
            Dim command As System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(20),System.Data.SqlClient.SqlCommand)
            If (idsucursal.HasValue = true) Then
                command.Parameters(1).Value = CType(idsucursal.Value,Integer)
            Else
                command.Parameters(1).Value = System.DBNull.Value
            End If
            If (idusuario.HasValue = true) Then
                command.Parameters(2).Value = CType(idusuario.Value,Integer)
            Else
                command.Parameters(2).Value = System.DBNull.Value
            End If
            If (usuario Is Nothing) Then
                command.Parameters(3).Value = System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(usuario,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
