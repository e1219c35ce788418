Option Strict Off
Option Explicit On

Namespace DalreNix
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsSacola
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsSacola"
        With Me.Tables.Add("sacola_pendente").Columns
            .Add("pedidogerou", GetType(Integer))
            .Add("dtsaida", GetType(Date))
            .Add("dtprevisao", GetType(Date))
            .Add("nome", GetType(String))
            .Add("cpf", GetType(String))
            .Add("valorsaida", GetType(Decimal))
            .Add("qtdsaida", GetType(Integer))
            .Add("fonecelular", GetType(String))
        End With
        With Me.Tables.Add("sacola_retorno").Columns
            .Add("codbarras", GetType(String))
            .Add("descricao_marca", GetType(String))
            .Add("descricao_modelo", GetType(String))
            .Add("cor_aux", GetType(String))
            .Add("descricao_categoria", GetType(String))
            .Add("descricao_tamanho", GetType(String))
            .Add("precoliquido", GetType(Decimal))
            .Add("qtde", GetType(Integer))
            .Add("retornou", GetType(Integer))
        End With
    End Sub
End Class
End Namespace
