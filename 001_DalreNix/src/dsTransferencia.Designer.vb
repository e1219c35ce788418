Option Strict Off
Option Explicit On

Namespace DalreNix
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsTransferencia
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsTransferencia"
        With Me.Tables.Add("transferencia_incluir").Columns
            .Add("seq", GetType(Integer))
            .Add("codbarras", GetType(String))
            .Add("cod_modelo", GetType(Integer))
            .Add("descricao_marca", GetType(String))
            .Add("descricao_modelo", GetType(String))
            .Add("cor_aux", GetType(String))
            .Add("descricao_categoria", GetType(String))
            .Add("descricao_tamanho", GetType(String))
            .Add("precovenda", GetType(Decimal))
            .Add("cod_produto", GetType(Integer))
            .Add("qtde_original", GetType(Integer))
            .Add("transferir", GetType(Integer))
        End With
    End Sub
    
    Public ReadOnly Property transferencia_incluir() As Global.System.Data.DataTable
        Get
            Return Me.Tables("transferencia_incluir")
        End Get
    End Property
End Class
End Namespace
