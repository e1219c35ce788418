' Both functions choose a connection string from wn_registro, run their writes under one
' SqlTransaction on a single connection, and report the outcome in a one-row DataTable with the
' columns chave, sucesso and mensagem. The first function moves a store order to status 4 while it
' is still at status 1 or 2. The second records a cancelled or voided NFC-e in repositoriosat, and
' its XML in repositoriosatxml, unless a matching row already exists. When a statement fails, the
' work is rolled back and the error text is written to log_velmerex through a second connection,
' so the log row is not undone by that rollback.
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.IO.Stream
Imports System.Xml
Imports System.Net 'para webrequest
Imports Newtonsoft.Json
Imports RestSharp
Imports System.ServiceModel
Imports System.ComponentModel


Namespace DalreNix
Partial Module WebServiceLocal

#Region "atualiza status do pedido da VT (venda temporaria) para emitido"
    ''' <summary>
    ''' Only rows that match the store, the order code and the date, and that are at status 1 or 2,
    ''' are updated. The affected row count is never checked, so sucesso is True even when no row
    ''' matched.
    ''' </summary>
    Public Function venda_fila_statuspedidovtemitido(ByVal wn_registro As Integer, _
                                    ByVal wn_codigoloja As Integer, _
                                    ByVal wn_codigopedloja As Integer, _
                                    ByVal wd_datapedido As Date) As DataTable
        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        ' The log uses its own connection with the same string, so its insert stays out of the
        ' transaction on cn and survives the Rollback.
        Dim cn_log As New SqlConnection
        cn_log.ConnectionString = cn.ConnectionString

        Dim dtRetorno As New DataTable("retorno")
        dtRetorno.Columns.Add("chave", GetType(Integer))
        dtRetorno.Columns.Add("sucesso", GetType(Boolean))
        dtRetorno.Columns.Add("mensagem", GetType(String))

        ' The single result row starts out as a failure, and each exit path overwrites only the
        ' fields it needs.
        dtRetorno.Rows.Add()
        dtRetorno.Rows(0)("chave") = 0
        dtRetorno.Rows(0)("sucesso") = False
        dtRetorno.Rows(0)("mensagem") = ""

        Dim cmd As New SqlCommand

        cmd.Connection = cn
        ' Because of the status filter, a repeated call for an order that is already at 4 changes
        ' nothing and still reports success.
        cmd.CommandText = "update pedido_cabec set cod_status=4 where cod_loja=@pcod_loja and codigopedloja=@pcodigopedloja and data=@pdata and (cod_status=1 or cod_status=2)"
        cmd.Parameters.Add("pcod_loja", SqlDbType.Int)
        cmd.Parameters.Add("pcodigopedloja", SqlDbType.Int)
        ' SmallDateTime only keeps precision to the minute, and the match against
        ' pedido_cabec.data uses the value at that precision.
        cmd.Parameters.Add("pdata", SqlDbType.SmallDateTime)
        cmd.Parameters("pcod_loja").Value = wn_codigoloja
        cmd.Parameters("pcodigopedloja").Value = wn_codigopedloja
        cmd.Parameters("pdata").Value = wd_datapedido
        '------------------------------------------------------
        Dim cmdLog As New SqlCommand
        cmdLog.Connection = cn_log
        cmdLog.CommandText = "insert into log_velmerex (descricao) values (@pdescricao)"
        cmdLog.Parameters.Add("pdescricao", SqlDbType.VarChar)
        '-----------------------------------------------------------------------
        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction()
            cmd.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            Return dtRetorno
        End Try
        Try
            cmd.ExecuteNonQuery()
            trans.Commit()
            fechar_cn(cn)
            dtRetorno.Rows(0)("sucesso") = True
        Catch ex As Exception
            trans.Rollback()
            fechar_cn(cn)
            dtRetorno.Rows(0)("sucesso") = False
            dtRetorno.Rows(0)("chave") = 0
            ' In VB the Catch fills the Err object, so Err.Description holds the text of the
            ' exception just caught.
            dtRetorno.Rows(0)("mensagem") = Err.Description & ""
            'gravar LOG
            Try
                cn_log.Open()
                cmdLog.Parameters("pdescricao").Value = "venda_fila_statuspedidovtemitido - Pedido: " & wn_codigopedloja.ToString & " - " & Err.Description
                cmdLog.ExecuteNonQuery()
                cn_log.Close()
            Catch exLog As Exception
                'nao fazer nada aqui
            End Try
        End Try
        Return dtRetorno
    End Function

#End Region

#Region "envia NFC-e para REPOSITORIO SAT "

    ''' <summary>
    ''' The dataset must contain a table named nfce_canceladainutilizada with at least one row, and
    ''' only Rows(0) is read. The parameters are filled before any Try, so a missing table or row
    ''' raises straight to the caller.
    ''' </summary>
    Public Function venda_fila_sobe_nfce_canceladainulitilizada(ByVal wn_registro As Integer,
                                                                ByVal wn_codigoloja As Integer,
                                                                ByVal dsNFCe As DataSet) As DataTable


        Dim cn As New SqlConnection
        cn.ConnectionString = string_conexao(wn_registro)
        Dim cn_log As New SqlConnection
        cn_log.ConnectionString = cn.ConnectionString

        Dim dtRetorno As New DataTable("retorno")
        dtRetorno.Columns.Add("chave", GetType(Integer))
        dtRetorno.Columns.Add("sucesso", GetType(Boolean))
        dtRetorno.Columns.Add("mensagem", GetType(String))

        dtRetorno.Rows.Add()
        dtRetorno.Rows(0)("chave") = 0
        dtRetorno.Rows(0)("sucesso") = False
        dtRetorno.Rows(0)("mensagem") = ""

        '---------------------------------------------------------
        ' SCRIPT PARA DETERMINAR SE A NOTA JA EXISTE (nao executa nada)
        '---------------------------------------------------------
        Dim cmdNotaExiste As New SqlCommand
        cmdNotaExiste.Connection = cn
        ' A note counts as existing only when the issuer CNPJ, the number, the series and the tipo
        ' all match. A row with the same number but a different series or tipo does not block the
        ' insert.
        cmdNotaExiste.CommandText = "select top 1 codigo from repositoriosat where cnpjemissor=@pcnpjemissor and nfcenumero=@pnfcenumero and nfceserie=@pnfceserie and tipo=@ptipo"
        cmdNotaExiste.Parameters.Add("pcnpjemissor", SqlDbType.VarChar)
        cmdNotaExiste.Parameters.Add("pnfcenumero", SqlDbType.Int)
        cmdNotaExiste.Parameters.Add("pnfceserie", SqlDbType.Int)
        cmdNotaExiste.Parameters.Add("ptipo", SqlDbType.VarChar)
        With dsNFCe.Tables("nfce_canceladainutilizada").Rows(0)
            cmdNotaExiste.Parameters("pcnpjemissor").Value = .Item("cnpjemissor")
            cmdNotaExiste.Parameters("pnfcenumero").Value = .Item("nfcenumero")
            cmdNotaExiste.Parameters("pnfceserie").Value = .Item("nfceserie")
            cmdNotaExiste.Parameters("ptipo").Value = .Item("tipo")
        End With
        '---------------------------------------------------------
        ' SCRIPT PARA insercao da nota SAT
        '---------------------------------------------------------
        Dim cmdNFCE As New SqlCommand
        cmdNFCE.Connection = cn
        ' cod_venda and valorcupomsat are written as the literal 0, and sat_chaveacesso takes the
        ' row's chaveacesso column.
        cmdNFCE.CommandText = "insert into repositoriosat (cod_loja,cod_venda,dtemissao,tipo,cnpjemissor,nfcenumero,nfceserie,valortotal,valorcupomsat,sat_chaveacesso) values (@pcodloja,0,@pdtemissao,@ptipo,@pcnpjemissor,@pnfcenumero,@pnfceserie,@pvalor,0,@psat_chaveacesso)"
        cmdNFCE.Parameters.Add("pcodloja", SqlDbType.Int)
        cmdNFCE.Parameters.Add("pcnpjemissor", SqlDbType.VarChar)
        cmdNFCE.Parameters.Add("pnfcenumero", SqlDbType.Int)
        cmdNFCE.Parameters.Add("pnfceserie", SqlDbType.Int)
        cmdNFCE.Parameters.Add("pdtemissao", SqlDbType.SmallDateTime)
        cmdNFCE.Parameters.Add("ptipo", SqlDbType.VarChar)
        cmdNFCE.Parameters.Add("psat_chaveacesso", SqlDbType.VarChar)
        cmdNFCE.Parameters.Add("pvalor", SqlDbType.Decimal)
        With dsNFCe.Tables("nfce_canceladainutilizada").Rows(0)
            cmdNFCE.Parameters("pcodloja").Value = wn_codigoloja
            cmdNFCE.Parameters("pcnpjemissor").Value = .Item("cnpjemissor")
            cmdNFCE.Parameters("pnfcenumero").Value = .Item("nfcenumero")
            cmdNFCE.Parameters("pnfceserie").Value = .Item("nfceserie")
            cmdNFCE.Parameters("pdtemissao").Value = .Item("dtemissao")
            cmdNFCE.Parameters("ptipo").Value = .Item("tipo")
            cmdNFCE.Parameters("psat_chaveacesso").Value = .Item("chaveacesso")
            cmdNFCE.Parameters("pvalor").Value = .Item("valor")
        End With
        '---------------------------------------------------------
        ' SCRIPT para pegar o codigo da NFC-e que ACABOU de inserir
        '---------------------------------------------------------
        Dim cmdGetCod As New SqlCommand
        cmdGetCod.Connection = cn
        ' This lookup filters only on CNPJ and number and takes the highest codigo. Because it
        ' runs in the same transaction, it can see the row that was just inserted but not yet
        ' committed.
        cmdGetCod.CommandText = "select top 1 codigo from repositoriosat where cnpjemissor=@pcnpjemissor and nfcenumero=@pnfcenumero order by codigo desc"
        cmdGetCod.Parameters.Add("pcnpjemissor", SqlDbType.VarChar)
        cmdGetCod.Parameters.Add("pnfcenumero", SqlDbType.Int)
        With dsNFCe.Tables("nfce_canceladainutilizada").Rows(0)
            cmdGetCod.Parameters("pcnpjemissor").Value = .Item("cnpjemissor")
            cmdGetCod.Parameters("pnfcenumero").Value = .Item("nfcenumero")
        End With
        '---------------------------------------------------------
        ' ROTINA DE INSERCAO DO ARQUIVO XML da NFC-e
        '---------------------------------------------------------
        Dim cmdNFCEXML As New SqlCommand
        cmdNFCEXML.Connection = cn
        cmdNFCEXML.CommandText = "insert into repositoriosatxml (cod_cabec,xmlsat) values (@pcod_cabec,@pxmlsat)"
        cmdNFCEXML.Parameters.Add("pcod_cabec", SqlDbType.Int)
        ' The parameter is declared without a size, so the length of the XML string that is
        ' assigned sets it.
        cmdNFCEXML.Parameters.Add("pxmlsat", SqlDbType.VarChar)
        '---------------------------------------------------------
        'LOG
        Dim cmdLog As New SqlCommand
        cmdLog.Connection = cn_log
        cmdLog.CommandText = "insert into log_velmerex (descricao) values (@pdescricao)"
        cmdLog.Parameters.Add("pdescricao", SqlDbType.VarChar)
        '---------------------------------------------------------
        'Define trans para as operações
        Dim trans As SqlTransaction
        Try
            abrir_cnSQL(cn)
            trans = cn.BeginTransaction()
            ' SqlClient rejects commands on a connection with a pending local transaction unless
            ' their Transaction is set, so all four commands on cn are enlisted. cmdLog is on
            ' cn_log and is not enlisted.
            cmdNotaExiste.Transaction = trans
            cmdGetCod.Transaction = trans
            cmdNFCEXML.Transaction = trans
            cmdNFCE.Transaction = trans
        Catch ex As Exception
            fechar_cn(cn)
            Return dtRetorno
        End Try
        Try
            '---------------------------------------------------------
            'TESTAR SE A NOTA EXISTE
            '---------------------------------------------------------
            Dim swInsereNota As Boolean = False
            Dim dr As SqlDataReader = cmdNotaExiste.ExecuteReader
            ' When a row is found, swInsereNota becomes True, and that value skips both the header
            ' insert and the XML insert.
            If dr.Read Then
                'ja existe a nota e nao vai fazer nada
                swInsereNota = True
            End If
            ' The reader has to be closed first, because without MARS a connection allows only one
            ' open reader while the next commands run.
            dr.Close()
            If swInsereNota = False Then
                cmdNFCE.ExecuteNonQuery()
                ' The XML is stored only when xmlsatcancela is non-empty. A DBNull value also
                ' gives "" from ToString, so a null skips the insert too.
                If (dsNFCe.Tables("nfce_canceladainutilizada").Rows(0)("xmlsatcancela").ToString() <> "") Then
                    ' ExecuteScalar returns an Object, and assigning it to Integer relies on VB's
                    ' implicit conversion.
                    Dim codCabec As Integer = cmdGetCod.ExecuteScalar
                    cmdNFCEXML.Parameters("pcod_cabec").Value = codCabec
                    cmdNFCEXML.Parameters("pxmlsat").Value = dsNFCe.Tables("nfce_canceladainutilizada").Rows(0)("xmlsatcancela")
                    cmdNFCEXML.ExecuteNonQuery()
                End If
            End If
            ' The commit also runs when the note already existed, so a resend of the same note
            ' reports sucesso True without writing anything.
            trans.Commit()
            fechar_cn(cn)
            dtRetorno.Rows(0)("sucesso") = True
        Catch ex As Exception
            trans.Rollback()
            fechar_cn(cn)
            dtRetorno.Rows(0)("sucesso") = False
            dtRetorno.Rows(0)("chave") = 0
            dtRetorno.Rows(0)("mensagem") = Err.Description & ""
            'gravar LOG
            Try
                cn_log.Open()
                ' The log text names the NFC-e number, so a failed note can be traced back from
                ' log_velmerex.
                cmdLog.Parameters("pdescricao").Value = "venda_fila_sobe_nfce_canceladainulitilizada - NFC-e: " & dsNFCe.Tables("nfce_canceladainutilizada").Rows(0).Item("nfcenumero").ToString & " - " & Err.Description
                cmdLog.ExecuteNonQuery()
                cn_log.Close()
            Catch exLog As Exception
                'nao fazer nada aqui
            End Try
        End Try
        Return dtRetorno

    End Function

#End Region

End Module
End Namespace
