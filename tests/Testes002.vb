' 002_DrariTra (licence manager): its start and each job, through its own forms and routines.
Imports System.Data.SqlClient
Imports System.IO
Imports DrariTra

Public Class BancoDaLoja
    Implements IDisposable
    Public ReadOnly S As New Servidores()

    ' The store database as 001's start creates it (criar_banco_loja).
    Public Sub New()
        Dim fim = "127.0.0.1," & S.Porta
        Assert.Equal(0, DalreNix.criar_banco_loja.verificar_dalrenixexiste("sa", "sa", fim))
        Assert.Equal(1, DalreNix.criar_banco_loja.criar_banco_de_dados_dalrenix("sa", "sa", fim))
        Assert.Equal(1, DalreNix.criar_banco_loja.criar_tabelas_dalrenix("sa", "sa", fim))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        S.Dispose()
    End Sub
End Class

Public Class Testes002
    Implements IClassFixture(Of BancoDaLoja)
    Private ReadOnly B As BancoDaLoja

    Public Sub New(b As BancoDaLoja)
        Me.B = b
        Directory.SetCurrentDirectory(b.S.Pasta)
    End Sub

    <Fact>
    Public Sub Criacao_do_banco_tem_as_tabelas_que_o_gerenciador_le()
        For Each t In {"conexao", "estacao", "controle", "licenca_tipo", "parametros", "usuario"}
            Assert.NotNull(B.S.Tabela("dalrenix", "select * from " & t))
        Next
        Assert.Equal(5, B.S.Tabela("dalrenix", "select * from licenca_tipo").Rows.Count)
    End Sub
End Class
