' Database routines for user records and cash register sessions, each taking a registry number
' that string_conexao turns into the connection string. Each routine builds its own SqlConnection
' and parameterized commands, opens it with abrir_cnSQL and closes it with fechar_cn. Errors
' raised while the statements run are caught and returned as False or as a failure row. The two
' register routines return a one-row DataTable (chave, sucesso, mensagem) and run their writes in
' a single transaction. Both also stamp the store's dtvenda with the database server clock, and on
' failure roll back and record the error in log_velmerex over a second connection.
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.Reflection
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Security.Cryptography
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports System.Data.Sql
Imports System.ServiceProcess
Imports RestSharp
Imports Newtonsoft.Json
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports DevExpress.LookAndFeel
Imports System.Net.Mail
Imports System.Net.Mime
Imports System.Xml.Serialization
Imports System.Security
Imports System.Security.Permissions
Imports Microsoft.Win32

Namespace DalreNix
Partial Module WebServiceLocal

    ' FUNÇÕES ESTAÇÃO

    Public Function verificar_usuario_existe(ByVal wn_registro As Integer, ByVal wn_codigo As Integer) As Boolean
        ' Returns True only when the query yields a row for the code. Any exception, including a
        ' failed connection, also yields False, so the caller cannot tell "no such user" from
        ' "database unreachable".
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim bOK As Boolean = False
        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "select codigo from usuario where codigo=@pcodigo"
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd.Parameters("pcodigo").Value = wn_codigo
        Try
            abrir_cnSQL(cn)
            Dim RD As SqlClient.SqlDataReader = cmd.ExecuteReader
            ' Only the presence of a row matters; the codigo value itself is never read.
            If RD.Read Then
                bOK = True
            End If
            RD.Close()
            fechar_cn(cn)
        Catch ex As Exception
            fechar_cn(cn)
            bOK = False
        End Try
        Return bOK
    End Function

    ''' <summary>
    ''' Writes wc_senhacripto to the senha column exactly as received, with no transformation here.
    ''' True means the update ran without error, not that a row matched, because the affected-row
    ''' count is ignored.
    ''' </summary>
    Public Function alterar_senha_usuario(ByVal wn_registro As Integer, ByVal wc_senhacripto As String, ByVal wn_codigo As Integer) As Boolean
        Dim cn As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim bOK As Boolean = False
        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = cn
        cmd.CommandText = "update usuario set senha=@psenha where codigo=@pcodigo"
        cmd.Parameters.Add("psenha", SqlDbType.VarChar)
        cmd.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd.Parameters("psenha").Value = wc_senhacripto
        cmd.Parameters("pcodigo").Value = wn_codigo
        Try
            abrir_cnSQL(cn)
            cmd.ExecuteNonQuery()
            fechar_cn(cn)
            bOK = True
        Catch ex As Exception
            fechar_cn(cn)
            bOK = False
        End Try
        Return bOK
    End Function

    ' FUNÇÕES CAIXA

    Public Function venda_fila_abrecaixa(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigousuario As Integer, ByVal wc_estacao As String, ByVal wd_dtabre As Date, ByVal wc_hrabre As String, ByVal wc_datastring As String) As DataTable
        ' Both connections share one connection string, but cn_DLL is kept apart from the
        ' transaction on cn, so a log insert made after a rollback is not undone with it.
        Dim cn As New SqlClient.SqlConnection, cn_DLL As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        cn_DLL.ConnectionString = cn.ConnectionString
        ' The stored open date is parsed from wc_datastring in day/month/year form. A string in
        ' any other form throws here, before any Try block, so the exception reaches the caller
        ' instead of coming back as a failure row.
        Dim d_dtabre As Date = Date.ParseExact(wc_datastring, "dd/MM/yyyy", Nothing)

        ' The row starts as a failure (chave 0, sucesso False, empty mensagem). An early return
        ' after a failed open therefore reports failure with no message.
        Dim dt_retorno As New DataTable("retorno")
        dt_retorno.Columns.Add("chave", GetType(Integer)) 'Chave (Codigo) do caixa
        dt_retorno.Columns.Add("sucesso", GetType(Boolean)) 'True si OK - False si Error
        dt_retorno.Columns.Add("mensagem", GetType(String)) 'Descripcion del error (si existe)
        dt_retorno.Rows.Add()
        dt_retorno.Rows(0)("chave") = 0
        dt_retorno.Rows(0)("sucesso") = False
        dt_retorno.Rows(0)("mensagem") = ""
        'Comando para incluir o caixa
        Dim cmd_caixa As New SqlClient.SqlCommand
        cmd_caixa.Connection = cn
        cmd_caixa.CommandText = "insert into venda_caixa (cod_loja,cod_usuario,cod_status,estacao,dtabre,hrabre) " +
                                "values (@pcod_loja,@pcod_usuario,@pcod_status,@pestacao,@pdtabre,@phrabre)"
        cmd_caixa.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd_caixa.Parameters.Add("pcod_usuario", SqlDbType.Int)
        cmd_caixa.Parameters.Add("pcod_status", SqlDbType.Int)
        cmd_caixa.Parameters.Add("pestacao", SqlDbType.VarChar)
        cmd_caixa.Parameters.Add("pdtabre", SqlDbType.Date)
        cmd_caixa.Parameters.Add("phrabre", SqlDbType.VarChar)
        cmd_caixa.Parameters("pcod_loja").Value = wn_codigoloja
        cmd_caixa.Parameters("pcod_usuario").Value = wn_codigousuario
        ' Status 0 marks an open register; venda_fila_fechacaixa sets it to 1.
        cmd_caixa.Parameters("pcod_status").Value = 0 'Abierto
        cmd_caixa.Parameters("pestacao").Value = wc_estacao
        cmd_caixa.Parameters("pdtabre").Value = d_dtabre
        cmd_caixa.Parameters("phrabre").Value = wc_hrabre
        'Comando para recuperar o numero do caixa gerado
        Dim cmd_getcaixa As New SqlClient.SqlCommand
        cmd_getcaixa.Connection = cn
        ' Finds the new register's code by taking the highest codigo for this store and station,
        ' read inside the same transaction right after the insert. This relies on codigo growing
        ' with each insert.
        cmd_getcaixa.CommandText = "select top 1 codigo from venda_caixa where cod_loja=@pcod_loja and estacao=@pestacao order by codigo desc"
        cmd_getcaixa.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd_getcaixa.Parameters.Add("pestacao", SqlDbType.VarChar)
        cmd_getcaixa.Parameters("pcod_loja").Value = wn_codigoloja
        cmd_getcaixa.Parameters("pestacao").Value = wc_estacao
        'Comando para traer a data de venda
        Dim cmd_getdtvenda As New SqlClient.SqlCommand
        cmd_getdtvenda.Connection = cn
        ' dtvenda comes from the database server clock, not the station's. The Now assigned to
        ' datavenda below is only an initial value and is overwritten before use.
        cmd_getdtvenda.CommandText = "select getdate()"
        'Comando para actualizar el dtvenda de la tienda lanzadora
        Dim cmd_dtvenda As New SqlClient.SqlCommand
        cmd_dtvenda.Connection = cn
        cmd_dtvenda.CommandText = "update loja set dtvenda=@pdtvenda where codigo=@pcodigo"
        ' SmallDateTime keeps minute precision, so the seconds of getdate() are rounded off when
        ' dtvenda is stored.
        cmd_dtvenda.Parameters.Add("pdtvenda", SqlDbType.SmallDateTime)
        cmd_dtvenda.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_dtvenda.Parameters("pcodigo").Value = wn_codigoloja
        'Comando para grabar error en el log de la DLL
        Dim cmd_log As New SqlClient.SqlCommand
        cmd_log.Connection = cn_DLL
        cmd_log.CommandText = "insert into log_velmerex (descricao) values (@pdescricao)"
        cmd_log.Parameters.Add("pdescricao", SqlDbType.VarChar)
        Dim tr As SqlClient.SqlTransaction
        Dim datavenda As Date = Now
        Dim n_codcaixa As Integer
        Try
            abrir_cnSQL(cn)
            ' Every command on cn gets the transaction before it runs, because SqlClient refuses
            ' to execute a command on a connection with a pending transaction unless its
            ' Transaction property is set.
            tr = cn.BeginTransaction
            cmd_caixa.Transaction = tr
            cmd_getcaixa.Transaction = tr
            cmd_getdtvenda.Transaction = tr
            cmd_dtvenda.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            Return dt_retorno
        End Try
        Try
            'Inserta el caixa
            cmd_caixa.ExecuteNonQuery()
            'Obtiene el numero del caixa generado
            n_codcaixa = CInt(cmd_getcaixa.ExecuteScalar)
            'Obtiene la data de venda
            datavenda = CDate(cmd_getdtvenda.ExecuteScalar)
            'Actualizar dtvenda
            cmd_dtvenda.Parameters("pdtvenda").Value = datavenda
            ' The insert, the code lookup and the dtvenda update must all succeed before the
            ' commit. Any failure among them undoes the new register and the store date together.
            cmd_dtvenda.ExecuteNonQuery()
            'Confirma tudo
            tr.Commit()
            fechar_cn(cn)
            ' chave is filled only after the commit, so a caller never receives a code for a
            ' register that was rolled back.
            dt_retorno.Rows(0)("chave") = n_codcaixa
            dt_retorno.Rows(0)("sucesso") = True
        Catch ex As Exception
            tr.Rollback()
            fechar_cn(cn)
            dt_retorno.Rows(0)("chave") = 0
            dt_retorno.Rows(0)("sucesso") = False
            ' Err.Description holds the caught exception's message, so the caller sees the same
            ' text that is written to the log.
            dt_retorno.Rows(0)("mensagem") = Err.Description
            Try
                ' The log insert runs after the rollback on its own connection so that the entry
                ' persists. A failure while logging is swallowed, so the caller still gets the
                ' failure row.
                cn_DLL.Open()
                cmd_log.Parameters("pdescricao").Value = "venda_fila_abrecaixa - " + Err.Description
                cmd_log.ExecuteNonQuery()
                cn_DLL.Close()
            Catch ex_log As Exception
                cn_DLL.Close()
            End Try
        End Try
        Return dt_retorno
    End Function

    ''' <summary>
    ''' Closes the register identified by wn_codigocaixa. wn_codigoloja is used only to choose which
    ''' store's dtvenda is refreshed.
    ''' </summary>
    Public Function venda_fila_fechacaixa(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codigocaixa As Integer,
                                          ByVal wd_dtfecha As Date, ByVal wc_hrfecha As String, ByVal wc_datastring As String) As DataTable
        Dim cn As New SqlClient.SqlConnection, cn_DLL As New SqlClient.SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        cn_DLL.ConnectionString = cn.ConnectionString
        ' Same day/month/year parsing as in venda_fila_abrecaixa, also outside the Try blocks, so
        ' a malformed string throws to the caller.
        Dim d_dtfecha As Date = Date.ParseExact(wc_datastring, "dd/MM/yyyy", Nothing)

        Dim dt_retorno As New DataTable("retorno")
        dt_retorno.Columns.Add("chave", GetType(Integer)) 'Chave (Codigo) do caixa
        dt_retorno.Columns.Add("sucesso", GetType(Boolean)) 'True si OK - False si Error
        dt_retorno.Columns.Add("mensagem", GetType(String)) 'Descripcion del error (si existe)
        dt_retorno.Rows.Add()
        dt_retorno.Rows(0)("chave") = 0
        dt_retorno.Rows(0)("sucesso") = False
        dt_retorno.Rows(0)("mensagem") = ""
        'Comando para fechar o caixa
        Dim cmd_caixa As New SqlClient.SqlCommand
        cmd_caixa.Connection = cn
        ' Status 1 marks the register as closed. A register code that matches no row still ends
        ' with sucesso True, since the affected-row count is not checked.
        cmd_caixa.CommandText = "update venda_caixa set cod_status=1,dtfecha=@pdtfecha,hrfecha=@phrfecha where codigo=@pcodigo"
        cmd_caixa.Parameters.Add("pdtfecha", SqlDbType.Date)
        cmd_caixa.Parameters.Add("phrfecha", SqlDbType.VarChar)
        cmd_caixa.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_caixa.Parameters("pdtfecha").Value = d_dtfecha
        cmd_caixa.Parameters("phrfecha").Value = wc_hrfecha
        cmd_caixa.Parameters("pcodigo").Value = wn_codigocaixa
        'Comando para traer a data de venda
        Dim cmd_getdtvenda As New SqlClient.SqlCommand
        cmd_getdtvenda.Connection = cn
        cmd_getdtvenda.CommandText = "select getdate()"
        'Comando para actualizar el dtvenda de la tienda lanzadora
        Dim cmd_dtvenda As New SqlClient.SqlCommand
        cmd_dtvenda.Connection = cn
        cmd_dtvenda.CommandText = "update loja set dtvenda=@pdtvenda where codigo=@pcodigo"
        cmd_dtvenda.Parameters.Add("pdtvenda", SqlDbType.SmallDateTime)
        cmd_dtvenda.Parameters.Add("pcodigo", SqlDbType.Int)
        cmd_dtvenda.Parameters("pcodigo").Value = wn_codigoloja
        'Comando para grabar error en el log de la DLL
        Dim cmd_log As New SqlClient.SqlCommand
        cmd_log.Connection = cn_DLL
        cmd_log.CommandText = "insert into log_velmerex (descricao) values (@pdescricao)"
        cmd_log.Parameters.Add("pdescricao", SqlDbType.VarChar)
        'Comandos para excluir o financeiro órfão - que nao tem pai venda_cabec
        Dim cmd_financ1 As New SqlClient.SqlCommand
        cmd_financ1.Connection = cn
        cmd_financ1.CommandText = "delete from venda_financeiro where cod_tipo<=3 and cod_origem not in (select codigo from venda_cabec)"
        Dim cmd_financ2 As New SqlClient.SqlCommand
        cmd_financ2.Connection = cn
        cmd_financ2.CommandText = "delete From venda_financeiro Where cod_tipo > 3 And cod_origem Not in (select codigo from caixa_operacoes)"
        Dim tr As SqlClient.SqlTransaction
        Dim datavenda As Date = Now
        ' Opening the connection and enlisting the commands is guarded separately, so a failure
        ' here returns the preset failure row without attempting a rollback.
        Try
            abrir_cnSQL(cn)
            tr = cn.BeginTransaction
            cmd_caixa.Transaction = tr
            cmd_getdtvenda.Transaction = tr
            cmd_dtvenda.Transaction = tr
            cmd_financ1.Transaction = tr
            cmd_financ2.Transaction = tr
        Catch ex As Exception
            fechar_cn(cn)
            Return dt_retorno
        End Try
        Try
            cmd_caixa.ExecuteNonQuery()
            'Obtiene la data de venda
            datavenda = CDate(cmd_getdtvenda.ExecuteScalar)
            'Actualizar dtvenda
            cmd_dtvenda.Parameters("pdtvenda").Value = datavenda
            ' The close and the dtvenda refresh commit together, so a failed store update leaves
            ' the register open.
            cmd_dtvenda.ExecuteNonQuery()
            'Confirma tudo
            tr.Commit()
            fechar_cn(cn)
            ' On success chave stays 0, so callers of the close routine must rely on sucesso, not
            ' on chave.
            dt_retorno.Rows(0)("chave") = 0
            dt_retorno.Rows(0)("sucesso") = True
        Catch ex As Exception
            tr.Rollback()
            fechar_cn(cn)
            dt_retorno.Rows(0)("chave") = 0
            dt_retorno.Rows(0)("sucesso") = False
            dt_retorno.Rows(0)("mensagem") = Err.Description
            Try
                cn_DLL.Open()
                ' The routine name is prefixed to the logged message so that entries from opening
                ' and closing can be told apart in log_velmerex.
                cmd_log.Parameters("pdescricao").Value = "venda_fila_fechacaixa - " + Err.Description
                cmd_log.ExecuteNonQuery()
                cn_DLL.Close()
            Catch ex_log As Exception
                cn_DLL.Close()
            End Try
        End Try
        Return dt_retorno
    End Function


End Module
End Namespace
