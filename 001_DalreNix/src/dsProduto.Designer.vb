Option Strict Off
Option Explicit On

Namespace DalreNix
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsProduto
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsProduto"
        With Me.Tables.Add("alteracao_preco").Columns
            .Add("ultima_atualizacao", GetType(Date))
            .Add("marca_descricao", GetType(String))
            .Add("modelo_descricao", GetType(String))
            .Add("cor_aux", GetType(String))
            .Add("descricao_genero", GetType(String))
            .Add("descricao_categoria", GetType(String))
            .Add("precoanterior", GetType(Decimal))
            .Add("precovenda", GetType(Decimal))
            .Add("etiqueta", GetType(Boolean))
            .Add("estoquetotal", GetType(Integer))
            .Add("grade_vitrine", GetType(String))
            .Add("precoparcelado", GetType(Decimal))
        End With
        With Me.Tables.Add("modelo").Columns
            .Add("codigo", GetType(Integer))
            .Add("descricao", GetType(String))
            .Add("cod_marca", GetType(Integer))
            .Add("cod_grupo", GetType(Integer))
            .Add("cod_genero", GetType(Integer))
            .Add("cod_categoria", GetType(Integer))
            .Add("cod_subcategoria", GetType(Integer))
            .Add("marca_descricao", GetType(String))
            .Add("grupo_descricao", GetType(String))
            .Add("genero_descricao", GetType(String))
            .Add("categoria_descricao", GetType(String))
        End With
        With Me.Tables.Add("marca").Columns
            .Add("codigo", GetType(Integer))
            .Add("descricao", GetType(String))
        End With
        With Me.Tables.Add("grupo").Columns
            .Add("codigo", GetType(Integer))
            .Add("descricao", GetType(String))
        End With
        With Me.Tables.Add("genero").Columns
            .Add("codigo", GetType(Integer))
            .Add("descricao", GetType(String))
        End With
        With Me.Tables.Add("categoria").Columns
            .Add("codigo", GetType(Integer))
            .Add("descricao", GetType(String))
        End With
        With Me.Tables.Add("subcategoria").Columns
            .Add("codigo", GetType(Integer))
            .Add("descricao", GetType(String))
        End With
        With Me.Tables.Add("codigos_modelo").Columns
            .Add("codbarras", GetType(String))
            .Add("codproprio", GetType(String))
            .Add("cor_aux", GetType(String))
            .Add("descricao", GetType(String))
        End With
        With Me.Tables.Add("etiquetas_modelo").Columns
            .Add("codbarras", GetType(String))
            .Add("cor_aux", GetType(String))
            .Add("descricao_tamanho", GetType(String))
            .Add("qtde", GetType(Integer))
        End With
        With Me.Tables.Add("cor_selecao").Columns
            .Add("ok", GetType(Boolean))
            .Add("cor_aux", GetType(String))
        End With
        With Me.Tables.Add("cor_tamanho").Columns
            .Add("cor_aux", GetType(String))
            .Add("tamanho_descricao", GetType(String))
        End With
    End Sub
End Class
End Namespace
