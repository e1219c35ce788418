Option Strict Off
Option Explicit On

Namespace DalreNix
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsPagar
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsPagar"
        With Me.Tables.Add("corrigir_cabecalho").Columns
            .Add("data", GetType(Date))
            .Add("fantasia", GetType(String))
            .Add("numeronf", GetType(Integer))
            .Add("emissaonf", GetType(Date))
            .Add("valornf", GetType(Decimal))
            .Add("codigopedido", GetType(Integer))
        End With
        With Me.Tables.Add("seleciona_nota").Columns
            .Add("fantasia", GetType(String))
            .Add("valornf", GetType(Decimal))
            .Add("emissaonf", GetType(Date))
        End With
        With Me.Tables.Add("consulta_cnota").Columns
            .Add("codigo", GetType(Integer))
            .Add("nota", GetType(Integer))
            .Add("dtlanca", GetType(Date))
            .Add("dtemissao", GetType(Date))
            .Add("fornecedor_descricao", GetType(String))
            .Add("relacao_pedidos", GetType(String))
            .Add("vlliquido", GetType(Decimal))
            .Add("usuario_descricao", GetType(String))
        End With
        With Me.Tables.Add("parcelamento").Columns
            .Add("titulo", GetType(String))
            .Add("dtvencimento", GetType(Date))
            .Add("vloriginal", GetType(Decimal))
        End With
    End Sub
    
    Public ReadOnly Property consulta_cnota() As Global.System.Data.DataTable
        Get
            Return Me.Tables("consulta_cnota")
        End Get
    End Property
    
    Public ReadOnly Property parcelamento() As Global.System.Data.DataTable
        Get
            Return Me.Tables("parcelamento")
        End Get
    End Property
End Class
End Namespace
