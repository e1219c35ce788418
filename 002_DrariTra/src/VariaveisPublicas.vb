Imports System.Data.SqlClient

Module VariaveisPublicas

    Public wc_ipDataCenter As String = If(Configuration.ConfigurationManager.AppSettings("ipDataCenter"), "203.0.113.10")

    'variaveis para mensagem de alerta'
    Public wc_mensagem_titulo As String
    Public wc_mensagem_corpo As String
    Public wl_mensagem_confirma As Boolean
    Public wc_mensagem_cor As String

    Structure StructureLoja
        Dim codigo As Integer
    End Structure

    Structure StructureUsuario
        Dim codigo As Integer
        Dim cod_tipo As Integer
        Dim descricao As String
        Dim senha As String
        Dim cod_tipo_maximo As Integer
        Dim codigoultimaautorizacao As Integer
        Dim confirma As Boolean
    End Structure

    'conexao que pode ser através do servidor direto ou via DNS (internet fora' 
    Public wc_cnDireta As String 'Conexao local'
    Public wc_cnWebVelmerex As String
    Public wc_tipoacesso As String 'online, ou caso necessario @ servidor local'
    Public wn_registrocliente As Integer
    Public wc_versao As String

    Public stUsuario As New StructureUsuario
    Public stLoja As New StructureLoja

    Public cnLoja As New SqlClient.SqlConnection
    Public wl_confirma As Boolean
    Public wc_operacao As String

End Module
