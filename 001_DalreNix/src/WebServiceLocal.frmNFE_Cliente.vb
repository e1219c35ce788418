' Saves one customer row and one note in a single SQL Server transaction: a header in nfe_cabec,
' its items in nfe_itens and its references in nfe_ref. frmNFE_Cliente first builds every command
' and copies the caller's values into their parameters. It then opens the connection, inserts or
' updates the customer, picks the next note number under a lock, inserts the header, reads back
' the header's key and writes each item and reference row under that key. Once the database work
' has started, success or failure is reported in the one-row retorno table rather than thrown to
' the caller.
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports RestSharp
Imports System.Runtime.Serialization.Json
Imports DevExpress.XtraPrinting
Imports System.Xml.Serialization
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraCharts

Namespace DalreNix
Partial Module WebServiceLocal
    ''' <summary>
    ''' Needs row 0 of tbCliente and dsNota tables named nfe_cabec (row 0 used), nfe_itens and
    ''' nfe_ref. Failures while building commands, such as a missing table, row or column, happen
    ''' before the Try and reach the caller as exceptions. Returns a table whose single row holds
    ''' the message, the new customer code, the new header key and vf, a success flag.
    ''' </summary>
    Function frmNFE_Cliente(ByVal wn_registro As Integer, ByVal wn_codigoloja As Integer, ByVal wn_codusuario As Integer, ByVal tbCliente As DataTable, ByVal dsNota As DataSet) As DataTable
        Dim cn As New SqlClient.SqlConnection
        ' The connection string is chosen by wn_registro, so the same routine can write to
        ' whichever database that registration maps to.
        cn.ConnectionString = string_conexao(wn_registro)

        ' The single row starts in the failure state: empty message, zero codes and vf False. Only
        ' the commit path at the end sets vf to True.
        Dim tbRetorno As New DataTable("retorno")
        With tbRetorno
            .Columns.Add("mensagem", GetType(String))
            .Columns.Add("codigo", GetType(Integer))
            .Columns.Add("codigonota", GetType(Integer))
            .Columns.Add("vf", GetType(Boolean))

            .Rows.Add()
            .Rows(0)("mensagem") = ""
            .Rows(0)("codigo") = 0
            .Rows(0)("codigonota") = 0
            .Rows(0)("vf") = False
        End With

        ' A customer code of 0 means a new customer, giving "I" (insert); any other code updates
        ' the existing row with that code, giving "A". For example, codigo 57 updates customer 57.
        Dim ws_operacao As String = IIf(tbCliente.Rows(0)("codigo") = 0, "I", "A")

        Dim comando As New SqlClient.SqlCommand
        comando.Connection = cn
        If ws_operacao = "I" Then
            ' The insert and the SELECT run as one batch, so ExecuteScalar receives the identity
            ' value this insert generated. SCOPE_IDENTITY is limited to the current scope, so
            ' identities generated by triggers on clientes do not leak into it.
            comando.CommandText = "insert into clientes (nome,codpessoa,cpf,cnpj,cep,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado," &
                "datacadastro,cod_lojacadastro,cod_usuariocadastro) values (@pnome,@pcodpessoa,@pcpf,@pcnpj,@pcep,@ptipologradouro,@plogradouro,@pnumero," &
                "@pcomplemento,@pbairro,@pcidade,@pestado,@pdatacadastro,@pcod_lojacadastro,@pcod_usuariocadastro); select cast(scope_identity() as int)"
        Else
            ' The update leaves cod_lojacadastro and cod_usuariocadastro untouched, so the store
            ' and user recorded at creation are kept. datacadastro, however, is overwritten with
            ' the current time on every update.
            comando.CommandText = "update clientes set nome=@pnome,codpessoa=@pcodpessoa,cpf=@pcpf,cnpj=@pcnpj,cep=@pcep,tipologradouro=@ptipologradouro," &
                "logradouro=@plogradouro,numero=@pnumero,complemento=@pcomplemento,bairro=@pbairro,cidade=@pcidade,estado=@pestado,datacadastro=@pdatacadastro " &
                "where codigo=@pcodigo"
        End If
        comando.Parameters.Add("pnome", SqlDbType.VarChar)
        comando.Parameters.Add("pcodpessoa", SqlDbType.Int)
        comando.Parameters.Add("pcpf", SqlDbType.VarChar)
        comando.Parameters.Add("pcnpj", SqlDbType.VarChar)
        comando.Parameters.Add("pcep", SqlDbType.VarChar)
        comando.Parameters.Add("ptipologradouro", SqlDbType.VarChar)
        comando.Parameters.Add("plogradouro", SqlDbType.VarChar)
        comando.Parameters.Add("pnumero", SqlDbType.VarChar)
        comando.Parameters.Add("pcomplemento", SqlDbType.VarChar)
        comando.Parameters.Add("pbairro", SqlDbType.VarChar)
        comando.Parameters.Add("pcidade", SqlDbType.VarChar)
        comando.Parameters.Add("pestado", SqlDbType.VarChar)
        comando.Parameters.Add("pdatacadastro", SqlDbType.SmallDateTime)
        ' Each branch adds only the parameters its SQL text refers to: pcodigo for the WHERE of
        ' the update, and the store and user codes for the insert.
        If ws_operacao = "A" Then
            comando.Parameters.Add("pcodigo", SqlDbType.Int)
        Else
            comando.Parameters.Add("pcod_lojacadastro", SqlDbType.Int)
            comando.Parameters.Add("pcod_usuariocadastro", SqlDbType.Int)
        End If
        With tbCliente.Rows(0)
            comando.Parameters("pnome").Value = .Item("nome")
            comando.Parameters("pcodpessoa").Value = .Item("codpessoa")
            comando.Parameters("pcpf").Value = .Item("cpf")
            comando.Parameters("pcnpj").Value = .Item("cnpj")
            comando.Parameters("pcep").Value = .Item("cep")
            comando.Parameters("ptipologradouro").Value = .Item("tipologradouro")
            comando.Parameters("plogradouro").Value = .Item("logradouro")
            comando.Parameters("pnumero").Value = .Item("numero")
            comando.Parameters("pcomplemento").Value = .Item("complemento")
            comando.Parameters("pbairro").Value = .Item("bairro")
            comando.Parameters("pcidade").Value = .Item("cidade")
            comando.Parameters("pestado").Value = .Item("estado")
            ' The value is the server process's clock at call time. A SmallDateTime column stores
            ' it rounded to the minute.
            comando.Parameters("pdatacadastro").Value = Now
            If ws_operacao = "A" Then
                comando.Parameters("pcodigo").Value = .Item("codigo")
            Else
                comando.Parameters("pcod_lojacadastro").Value = wn_codigoloja
                comando.Parameters("pcod_usuariocadastro").Value = wn_codusuario
            End If
        End With

        Dim comando_ultima_nota As New SqlClient.SqlCommand
        comando_ultima_nota.Connection = cn
        ' Note numbers at or above 10000000 form their own sequence, and this query reads the
        ' current highest one. UPDLOCK with HOLDLOCK keeps a range lock until the transaction
        ' ends, so a second concurrent caller waits here instead of reading the same maximum and
        ' reusing the number.
        comando_ultima_nota.CommandText = "select top 1 nota from nfe_cabec with (updlock, holdlock) where nota>9999999 order by nota desc"

        Dim comando_cabec As New SqlClient.SqlCommand
        comando_cabec.Connection = cn
        ' This insert returns no key. The header's identity is fetched afterwards by
        ' comando_ver_nota using emitter, series and number. pnota is left empty here and only
        ' filled after the number is chosen inside the transaction.
        comando_cabec.CommandText = "insert into nfe_cabec (cod_emissor,serie,nota,dtemissao,cod_transportadora,cod_cfop,cod_frete,cod_status,transp_indefinido,natop," &
                                    "d_codpessoa,d_razaonfe,d_cnpj,d_ie,d_cpf,d_rg,d_cep,d_tipologradouro,d_logradouro,d_numero,d_complemento,d_bairro,d_cidade,d_estado,d_email,d_cidadeibge," &
                                    "qtdvolumes,infCpl,tot_frete,tot_desconto,tot_produtos,tot_icms,tot_ipi,tot_pis,tot_cofins,tot_nota,especie,pesol,pesob,tot_bc,voutras,tot_ibpt,geradaemloja) values (" &
                                    "@pcod_emissor,@pserie,@pnota,@pdtemissao,@pcod_transportadora,@pcod_cfop,@pcod_frete,@pcod_status,@ptransp_indefinido,@pnatop," &
                                    "@pd_codpessoa,@pd_razaonfe,@pd_cnpj,@pd_ie,@pd_cpf,@pd_rg,@pd_cep,@pd_tipologradouro,@pd_logradouro,@pd_numero,@pd_complemento,@pd_bairro,@pd_cidade,@pd_estado,@pd_email,@pd_cidadeibge," &
                                    "@pqtdvolumes,@pinfCpl,@ptot_frete,@ptot_desconto,@ptot_produtos,@ptot_icms,@ptot_ipi,@ptot_pis,@ptot_cofins,@ptot_nota,@pespecie,@ppesol,@ppesob,@ptot_bc,@pvoutras,@ptot_ibpt,@pgeradaemloja)"
        comando_cabec.Parameters.Add("pcod_emissor", SqlDbType.Int)
        comando_cabec.Parameters.Add("pserie", SqlDbType.Int)
        comando_cabec.Parameters.Add("pnota", SqlDbType.Int)
        comando_cabec.Parameters.Add("pdtemissao", SqlDbType.Date)
        comando_cabec.Parameters.Add("pcod_transportadora", SqlDbType.Int)
        comando_cabec.Parameters.Add("pcod_cfop", SqlDbType.Int)
        comando_cabec.Parameters.Add("pcod_frete", SqlDbType.Int)
        comando_cabec.Parameters.Add("pcod_status", SqlDbType.Int)
        comando_cabec.Parameters.Add("ptransp_indefinido", SqlDbType.Bit)
        comando_cabec.Parameters.Add("pnatop", SqlDbType.VarChar)
        comando_cabec.Parameters.Add("pd_codpessoa", SqlDbType.Int)
        comando_cabec.Parameters.Add("pd_razaonfe", SqlDbType.VarChar)
        comando_cabec.Parameters.Add("pd_cnpj", SqlDbType.VarChar)
        comando_cabec.Parameters.Add("pd_ie", SqlDbType.VarChar)
        comando_cabec.Parameters.Add("pd_cpf", SqlDbType.VarChar)
        comando_cabec.Parameters.Add("pd_rg", SqlDbType.VarChar)
        comando_cabec.Parameters.Add("pd_cep", SqlDbType.VarChar)
        comando_cabec.Parameters.Add("pd_tipologradouro", SqlDbType.VarChar)
        comando_cabec.Parameters.Add("pd_logradouro", SqlDbType.VarChar)
        comando_cabec.Parameters.Add("pd_numero", SqlDbType.VarChar)
        comando_cabec.Parameters.Add("pd_complemento", SqlDbType.VarChar)
        comando_cabec.Parameters.Add("pd_bairro", SqlDbType.VarChar)
        comando_cabec.Parameters.Add("pd_cidade", SqlDbType.VarChar)
        comando_cabec.Parameters.Add("pd_estado", SqlDbType.VarChar)
        comando_cabec.Parameters.Add("pd_email", SqlDbType.VarChar)
        comando_cabec.Parameters.Add("pd_cidadeibge", SqlDbType.Int)
        comando_cabec.Parameters.Add("pqtdvolumes", SqlDbType.Int)
        comando_cabec.Parameters.Add("pinfCpl", SqlDbType.VarChar)
        comando_cabec.Parameters.Add("ptot_frete", SqlDbType.Decimal)
        comando_cabec.Parameters.Add("ptot_desconto", SqlDbType.Decimal)
        comando_cabec.Parameters.Add("ptot_produtos", SqlDbType.Decimal)
        comando_cabec.Parameters.Add("ptot_icms", SqlDbType.Decimal)
        comando_cabec.Parameters.Add("ptot_ipi", SqlDbType.Decimal)
        comando_cabec.Parameters.Add("ptot_pis", SqlDbType.Decimal)
        comando_cabec.Parameters.Add("ptot_cofins", SqlDbType.Decimal)
        comando_cabec.Parameters.Add("ptot_nota", SqlDbType.Decimal)
        comando_cabec.Parameters.Add("pespecie", SqlDbType.VarChar)
        comando_cabec.Parameters.Add("ppesol", SqlDbType.Decimal)
        comando_cabec.Parameters.Add("ppesob", SqlDbType.Decimal)
        comando_cabec.Parameters.Add("ptot_bc", SqlDbType.Decimal)
        comando_cabec.Parameters.Add("pvoutras", SqlDbType.Decimal)
        comando_cabec.Parameters.Add("ptot_ibpt", SqlDbType.Decimal)
        comando_cabec.Parameters.Add("pgeradaemloja", SqlDbType.Bit)

        ' Only the first header row of the dataset is used. Every value is copied as-is from the
        ' caller except the note number and the geradaemloja flag.
        With dsNota.Tables("nfe_cabec").Rows(0)
            comando_cabec.Parameters("pcod_emissor").Value = .Item("cod_emissor")
            comando_cabec.Parameters("pserie").Value = .Item("serie")
            comando_cabec.Parameters("pdtemissao").Value = .Item("dtemissao")
            comando_cabec.Parameters("pcod_transportadora").Value = .Item("cod_transportadora")
            comando_cabec.Parameters("pcod_cfop").Value = .Item("cod_cfop")
            comando_cabec.Parameters("pcod_frete").Value = .Item("cod_frete")
            comando_cabec.Parameters("pcod_status").Value = .Item("cod_status")
            comando_cabec.Parameters("ptransp_indefinido").Value = .Item("transp_indefinido")
            comando_cabec.Parameters("pnatop").Value = .Item("natop")
            comando_cabec.Parameters("pd_codpessoa").Value = .Item("d_codpessoa")
            comando_cabec.Parameters("pd_razaonfe").Value = .Item("d_razaonfe")
            comando_cabec.Parameters("pd_cnpj").Value = .Item("d_cnpj")
            comando_cabec.Parameters("pd_ie").Value = .Item("d_ie")
            comando_cabec.Parameters("pd_cpf").Value = .Item("d_cpf")
            comando_cabec.Parameters("pd_rg").Value = .Item("d_rg")
            comando_cabec.Parameters("pd_cep").Value = .Item("d_cep")
            comando_cabec.Parameters("pd_tipologradouro").Value = .Item("d_tipologradouro")
            comando_cabec.Parameters("pd_logradouro").Value = .Item("d_logradouro")
            comando_cabec.Parameters("pd_numero").Value = .Item("d_numero")
            comando_cabec.Parameters("pd_complemento").Value = .Item("d_complemento")
            comando_cabec.Parameters("pd_bairro").Value = .Item("d_bairro")
            comando_cabec.Parameters("pd_cidade").Value = .Item("d_cidade")
            comando_cabec.Parameters("pd_estado").Value = .Item("d_estado")
            comando_cabec.Parameters("pd_email").Value = .Item("d_email")
            comando_cabec.Parameters("pd_cidadeibge").Value = .Item("d_cidadeibge")
            comando_cabec.Parameters("pqtdvolumes").Value = .Item("qtdvolumes")
            comando_cabec.Parameters("pinfCpl").Value = .Item("infCpl")
            comando_cabec.Parameters("ptot_frete").Value = .Item("tot_frete")
            comando_cabec.Parameters("ptot_desconto").Value = .Item("tot_desconto")
            comando_cabec.Parameters("ptot_produtos").Value = .Item("tot_produtos")
            comando_cabec.Parameters("ptot_icms").Value = .Item("tot_icms")
            comando_cabec.Parameters("ptot_ipi").Value = .Item("tot_ipi")
            comando_cabec.Parameters("ptot_pis").Value = .Item("tot_pis")
            comando_cabec.Parameters("ptot_cofins").Value = .Item("tot_cofins")
            comando_cabec.Parameters("ptot_nota").Value = .Item("tot_nota")
            comando_cabec.Parameters("pespecie").Value = .Item("especie")
            comando_cabec.Parameters("ppesol").Value = .Item("pesol")
            comando_cabec.Parameters("ppesob").Value = .Item("pesob")
            comando_cabec.Parameters("ptot_bc").Value = .Item("tot_bc")
            comando_cabec.Parameters("pvoutras").Value = .Item("voutras")
            comando_cabec.Parameters("ptot_ibpt").Value = .Item("tot_ibpt")
            ' Every header written through this routine is marked as generated in a store,
            ' whatever the dataset holds for that column.
            comando_cabec.Parameters("pgeradaemloja").Value = True
        End With

        Dim comando_ver_nota As New SqlClient.SqlCommand
        comando_ver_nota.Connection = cn
        ' Finds the header just inserted by its emitter, series and number, which gives the key
        ' the item and reference rows must point to. pnota is set later, once the number is known.
        comando_ver_nota.CommandText = "select codigo from nfe_cabec where cod_emissor=@pcod_emissor and serie=@pserie and nota=@pnota"
        comando_ver_nota.Parameters.Add("pcod_emissor", SqlDbType.Int)
        comando_ver_nota.Parameters.Add("pserie", SqlDbType.Int)
        comando_ver_nota.Parameters.Add("pnota", SqlDbType.Int)

        With dsNota.Tables("nfe_cabec").Rows(0)
            comando_ver_nota.Parameters("pcod_emissor").Value = .Item("cod_emissor")
            comando_ver_nota.Parameters("pserie").Value = .Item("serie")
        End With

        ' One command is reused for every item. Its parameters are overwritten on each pass of the
        ' loop, so no value from a previous item is carried over unless the row supplies it.
        Dim comando_itens As New SqlClient.SqlCommand
        comando_itens.Connection = cn
        comando_itens.CommandText = "insert into nfe_itens (cod_cabec,codigoproduto,descricaoproduto,ncm,unidadeproduto,qtd,precobruto,desconto,precoliquido,totalproduto,totalprodutobruto," &
                            "P_icms_aliquota,P_icms_cst,P_icms_valor,P_ipi_aliquota,P_ipi_cst,P_ipi_valor,P_pis_aliquota,P_pis_cst,P_pis_valor,P_cofins_aliquota,P_cofins_cst,P_cofins_valor," &
                            "baseicmsunitario,reducaobase,baseicmstotal,voutras,vl_ibpt,origemproduto,tot_desconto_item) values (@pcod_cabec,@pcodigoproduto,@pdescricaoproduto,@pncm,@punidadeproduto,@pqtd,@pprecobruto,@pdesconto,@pprecoliquido,@ptotalproduto,@ptotalprodutobruto,@pP_icms_aliquota," &
                            "@pP_icms_cst,@pP_icms_valor,@pP_ipi_aliquota,@pP_ipi_cst,@pP_ipi_valor,@pP_pis_aliquota,@pP_pis_cst,@pP_pis_valor,@pP_cofins_aliquota,@pP_cofins_cst,@pP_cofins_valor," &
                            "@pbaseicmsunitario,@preducaobase,@pbaseicmstotal,@pvoutras,@pvl_ibpt,@porigemproduto,@ptot_desconto_item)"
        comando_itens.Parameters.Add("pcod_cabec", SqlDbType.Int)
        comando_itens.Parameters.Add("pcodigoproduto", SqlDbType.VarChar)
        comando_itens.Parameters.Add("pdescricaoproduto", SqlDbType.VarChar)
        comando_itens.Parameters.Add("pncm", SqlDbType.VarChar)
        comando_itens.Parameters.Add("punidadeproduto", SqlDbType.VarChar)
        comando_itens.Parameters.Add("pqtd", SqlDbType.Int)
        comando_itens.Parameters.Add("pprecobruto", SqlDbType.Decimal)
        comando_itens.Parameters.Add("pdesconto", SqlDbType.Decimal)
        comando_itens.Parameters.Add("pprecoliquido", SqlDbType.Decimal)
        comando_itens.Parameters.Add("ptotalproduto", SqlDbType.Decimal)
        comando_itens.Parameters.Add("ptotalprodutobruto", SqlDbType.Decimal)
        comando_itens.Parameters.Add("pP_icms_aliquota", SqlDbType.Decimal)
        comando_itens.Parameters.Add("pP_icms_cst", SqlDbType.VarChar)
        comando_itens.Parameters.Add("pP_icms_valor", SqlDbType.Decimal)
        comando_itens.Parameters.Add("pP_ipi_aliquota", SqlDbType.Decimal)
        comando_itens.Parameters.Add("pP_ipi_cst", SqlDbType.VarChar)
        comando_itens.Parameters.Add("pP_ipi_valor", SqlDbType.Decimal)
        comando_itens.Parameters.Add("pP_pis_aliquota", SqlDbType.Decimal)
        comando_itens.Parameters.Add("pP_pis_cst", SqlDbType.VarChar)
        comando_itens.Parameters.Add("pP_pis_valor", SqlDbType.Decimal)
        comando_itens.Parameters.Add("pP_cofins_aliquota", SqlDbType.Decimal)
        comando_itens.Parameters.Add("pP_cofins_cst", SqlDbType.VarChar)
        comando_itens.Parameters.Add("pP_cofins_valor", SqlDbType.Decimal)
        comando_itens.Parameters.Add("pbaseicmsunitario", SqlDbType.Decimal)
        comando_itens.Parameters.Add("preducaobase", SqlDbType.Decimal)
        comando_itens.Parameters.Add("pbaseicmstotal", SqlDbType.Decimal)
        comando_itens.Parameters.Add("pvoutras", SqlDbType.Decimal)
        comando_itens.Parameters.Add("pvl_ibpt", SqlDbType.Decimal)
        comando_itens.Parameters.Add("porigemproduto", SqlDbType.Int)
        comando_itens.Parameters.Add("ptot_desconto_item", SqlDbType.Decimal)

        ' Like the item command, this is reused for each reference row and linked to the same
        ' header key.
        Dim comando_referencias As New SqlClient.SqlCommand
        comando_referencias.Connection = cn
        comando_referencias.CommandText = "insert into nfe_ref (cod_cabec,referencia) values (@pcod_cabec,@preferencia)"
        comando_referencias.Parameters.Add("pcod_cabec", SqlDbType.Int)
        comando_referencias.Parameters.Add("preferencia", SqlDbType.VarChar)

        ' These stay 0 unless set inside the transaction. An update never assigns wn_codcliente,
        ' and both are reset to 0 on any failure.
        Dim wn_codcliente As Integer = 0
        Dim wn_codnota As Integer = 0

        Dim wn_indice, wn_indice2 As Integer

        Dim dr_Ultimo_Dados As SqlClient.SqlDataReader
        Dim wn_ultima_nota As Integer = 0

        Try
            ' The connection must be open before BeginTransaction can be called, so any failure
            ' here goes to the outer Catch with the fixed connection message.
            Rotinas.abrir_cnSQL(cn)
            Dim transacao As SqlClient.SqlTransaction = cn.BeginTransaction
            ' Every command on this connection must be given the open transaction, or SqlClient
            ' throws. All six commands are enlisted here, so a failure at any step rolls back
            ' the customer, header, items and references together.
            comando.Transaction = transacao
            comando_ultima_nota.Transaction = transacao
            comando_cabec.Transaction = transacao
            comando_ver_nota.Transaction = transacao
            comando_itens.Transaction = transacao
            comando_referencias.Transaction = transacao
            Try
                If ws_operacao = "I" Then
                    ' The new customer's code is the identity value generated by this insert,
                    ' inside the same transaction. When updating, wn_codcliente stays 0, so
                    ' the returned codigo is 0 in that case.
                    wn_codcliente = comando.ExecuteScalar
                Else
                    comando.ExecuteNonQuery()
                End If

                ' The reader runs on the same connection and transaction. It has to be closed
                ' before the next command executes, because a connection allows only one open
                ' reader unless multiple active result sets are enabled.
                dr_Ultimo_Dados = comando_ultima_nota.ExecuteReader
                If dr_Ultimo_Dados.Read Then
                    ' The next number is the highest existing one plus one. For example, a highest
                    ' note of 10000041 gives 10000042.
                    wn_ultima_nota = dr_Ultimo_Dados.GetInt32(0) + 1
                Else
                    ' With no note in this range yet, numbering starts at 10000000, which is the
                    ' lower bound the query filters on.
                    wn_ultima_nota = 10000000
                End If
                dr_Ultimo_Dados.Close()

                ' The chosen number is given both to the insert and to the lookup. The lookup
                ' therefore finds exactly the row just written, which the still-held lock keeps
                ' unique in this sequence.
                comando_cabec.Parameters("pnota").Value = wn_ultima_nota
                comando_cabec.ExecuteNonQuery()
                comando_ver_nota.Parameters("pnota").Value = wn_ultima_nota
                ' The header's codigo becomes the foreign key for every item and reference row,
                ' and it is also returned to the caller as codigonota.
                wn_codnota = comando_ver_nota.ExecuteScalar

                ' An empty nfe_itens table skips the loop, and the header is still committed
                ' without items.
                For wn_indice = 0 To dsNota.Tables("nfe_itens").Rows.Count - 1
                    With dsNota.Tables("nfe_itens").Rows(wn_indice)
                        ' Every item row is attached to the same header key obtained above.
                        comando_itens.Parameters("pcod_cabec").Value = wn_codnota
                        comando_itens.Parameters("pcodigoproduto").Value = .Item("codigoproduto")
                        comando_itens.Parameters("pdescricaoproduto").Value = .Item("descricaoproduto")
                        comando_itens.Parameters("pncm").Value = .Item("ncm")
                        comando_itens.Parameters("punidadeproduto").Value = .Item("unidadeproduto")
                        comando_itens.Parameters("pqtd").Value = .Item("qtd")
                        comando_itens.Parameters("pprecobruto").Value = .Item("precobruto")
                        comando_itens.Parameters("pdesconto").Value = .Item("desconto")
                        comando_itens.Parameters("pprecoliquido").Value = .Item("precoliquido")
                        comando_itens.Parameters("ptotalproduto").Value = .Item("totalproduto")
                        comando_itens.Parameters("ptotalprodutobruto").Value = .Item("totalprodutobruto")
                        comando_itens.Parameters("pP_icms_aliquota").Value = .Item("P_icms_aliquota")
                        comando_itens.Parameters("pP_icms_cst").Value = .Item("P_icms_cst")
                        comando_itens.Parameters("pP_icms_valor").Value = .Item("P_icms_valor")
                        comando_itens.Parameters("pP_ipi_aliquota").Value = .Item("P_ipi_aliquota")
                        comando_itens.Parameters("pP_ipi_cst").Value = .Item("P_ipi_cst")
                        comando_itens.Parameters("pP_ipi_valor").Value = .Item("P_ipi_valor")
                        comando_itens.Parameters("pP_pis_aliquota").Value = .Item("P_pis_aliquota")
                        comando_itens.Parameters("pP_pis_cst").Value = .Item("P_pis_cst")
                        comando_itens.Parameters("pP_pis_valor").Value = .Item("P_pis_valor")
                        comando_itens.Parameters("pP_cofins_aliquota").Value = .Item("P_cofins_aliquota")
                        comando_itens.Parameters("pP_cofins_cst").Value = .Item("P_cofins_cst")
                        comando_itens.Parameters("pP_cofins_valor").Value = .Item("P_cofins_valor")
                        comando_itens.Parameters("pbaseicmsunitario").Value = .Item("baseicmsunitario")
                        comando_itens.Parameters("preducaobase").Value = .Item("reducaobase")
                        comando_itens.Parameters("pbaseicmstotal").Value = .Item("baseicmstotal")
                        comando_itens.Parameters("pvoutras").Value = .Item("voutras")
                        comando_itens.Parameters("pvl_ibpt").Value = .Item("vl_ibpt")
                        comando_itens.Parameters("porigemproduto").Value = .Item("origemproduto")
                        ' The item's total discount is computed here rather than taken from the
                        ' dataset: quantity times unit discount. For example, qtd 3 and desconto
                        ' 1.50 give 4.50.
                        comando_itens.Parameters("ptot_desconto_item").Value = .Item("qtd") * .Item("desconto")
                        comando_itens.ExecuteNonQuery()
                    End With
                Next

                ' References are optional. An empty nfe_ref table writes none, and each row that
                ' is present becomes one nfe_ref record under the header key.
                For wn_indice2 = 0 To dsNota.Tables("nfe_ref").Rows.Count - 1
                    With dsNota.Tables("nfe_ref").Rows(wn_indice2)
                        comando_referencias.Parameters("pcod_cabec").Value = wn_codnota
                        comando_referencias.Parameters("preferencia").Value = .Item("referencia")
                        comando_referencias.ExecuteNonQuery()
                    End With
                Next

                ' Nothing is visible to other sessions until this commit, which also releases the
                ' number-range lock. The result row is filled only after the commit succeeds, so
                ' vf True means all rows were saved.
                transacao.Commit()
                Rotinas.fechar_cn(cn)
                tbRetorno.Rows(0)("mensagem") = ""
                tbRetorno.Rows(0)("codigo") = wn_codcliente
                tbRetorno.Rows(0)("codigonota") = wn_codnota
                tbRetorno.Rows(0)("vf") = True
            Catch ex As Exception
                Try
                    transacao.Rollback()
                    Rotinas.fechar_cn(cn)
                    tbRetorno.Rows(0)("mensagem") = ex.Message
                    tbRetorno.Rows(0)("codigo") = 0
                    tbRetorno.Rows(0)("codigonota") = 0
                    tbRetorno.Rows(0)("vf") = False
                Catch ex2 As Exception
                    Rotinas.fechar_cn(cn)
                    tbRetorno.Rows(0)("mensagem") = "Houve um problema na comunicação com o Banco de Dados. Verifique sua conexão e tente novamente."
                    tbRetorno.Rows(0)("codigo") = 0
                    tbRetorno.Rows(0)("codigonota") = 0
                    tbRetorno.Rows(0)("vf") = False
                End Try
            End Try
        Catch ex As Exception
            Rotinas.fechar_cn(cn)
            tbRetorno.Rows(0)("mensagem") = "Não foi possível conexão com o Banco de Dados."
            tbRetorno.Rows(0)("codigo") = 0
            tbRetorno.Rows(0)("codigonota") = 0
            tbRetorno.Rows(0)("vf") = False
            Return tbRetorno
        End Try

        ' Both the success path and the handled failure paths of the inner block reach this
        ' return, with the result row reflecting the outcome.
        Return tbRetorno

    End Function

End Module
End Namespace
