Option Strict Off
Option Explicit On

Namespace DalreNix
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsDefeito
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsDefeito"
        With Me.Tables.Add("defeito").Columns
            .Add("codigo", GetType(Integer))
            .Add("dtemissao", GetType(Date))
            .Add("dtsaida", GetType(Date))
            .Add("cod_status", GetType(Integer))
            .Add("nomecliente", GetType(String))
            .Add("cod_statusanalise", GetType(Integer))
            .Add("cod_statuspagamento", GetType(Integer))
            .Add("cod_statuscontato", GetType(Integer))
            .Add("valorcredito", GetType(Decimal))
        End With
        With Me.Tables.Add("defeito_incluir").Columns
            .Add("seq", GetType(Integer))
            .Add("codbarras", GetType(String))
            .Add("cod_modelo", GetType(Integer))
            .Add("descricao_marca", GetType(String))
            .Add("descricao_modelo", GetType(String))
            .Add("cor_aux", GetType(String))
            .Add("descricao_tamanho", GetType(String))
            .Add("cod_produto", GetType(Integer))
            .Add("qtde", GetType(Integer))
        End With
        With Me.Tables.Add("defeito_statuscontato").Columns
            .Add("codigo", GetType(Integer))
            .Add("descricao", GetType(String))
        End With
    End Sub
    
    Public ReadOnly Property defeito_incluir() As Global.System.Data.DataTable
        Get
            Return Me.Tables("defeito_incluir")
        End Get
    End Property
End Class
End Namespace
