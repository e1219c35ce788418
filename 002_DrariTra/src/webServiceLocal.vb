Imports System.Data.SqlClient

Module webServiceLocal

    Public Function verificar_sigla_ok(ByVal wc_sigla As String) As DataTable

        Dim cnLocal As New SqlConnection
        cnLocal.ConnectionString = wc_cnDireta

        Dim dadosDS As New DataSet
        criar_tabela("loja", dadosDS)

        'DA' para carga da informação'
        Dim dadosDA As SqlDataAdapter
        'comando para saber qual informação será carregada'
        Dim comando As New SqlCommand

        comando.Connection = cnLocal 'pode ser local ou web'

        comando.CommandText = "select * from loja where siglaloja=@psiglaloja"
        comando.Parameters.Add("psiglaloja", SqlDbType.VarChar) ' informando o name'
        comando.Parameters("psiglaloja").Value = wc_sigla
        'pegar o DA e carregar a tabela em si'
        dadosDA = New SqlDataAdapter(comando)
        dadosDA.Fill(dadosDS.Tables("loja"))

        Return dadosDS.Tables("loja")

    End Function

End Module
