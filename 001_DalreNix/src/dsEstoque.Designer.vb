Option Strict Off
Option Explicit On

Namespace DalreNix
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsEstoque
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsEstoque"
        With Me.Tables.Add("estoque_por_marca").Columns
            .Add("marca_descricao", GetType(String))
            .Add("modelo_descricao", GetType(String))
            .Add("genero_descricao", GetType(String))
            .Add("categoria_descricao", GetType(String))
            .Add("cor_aux", GetType(String))
            .Add("total_estoque", GetType(Integer))
            .Add("precovenda", GetType(Decimal))
        End With
        With Me.Tables.Add("grade_loja_cor").Columns
            .Add("cor_aux", GetType(String))
            .Add("cod_modelocor", GetType(Integer))
        End With
        With Me.Tables.Add("tamanhos_disponiveis").Columns
            .Add("codigo", GetType(Integer))
            .Add("descricao", GetType(String))
        End With
    End Sub
    
    Public ReadOnly Property grade_loja_cor() As Global.System.Data.DataTable
        Get
            Return Me.Tables("grade_loja_cor")
        End Get
    End Property
    
    Public ReadOnly Property tamanhos_disponiveis() As Global.System.Data.DataTable
        Get
            Return Me.Tables("tamanhos_disponiveis")
        End Get
    End Property
End Class
End Namespace
