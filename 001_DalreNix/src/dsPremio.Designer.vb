Option Strict Off
Option Explicit On

Namespace DalreNix
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsPremio
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsPremio"
        With Me.Tables.Add("valetroca").Columns
            .Add("numero", GetType(Integer))
            .Add("cod_loja", GetType(Integer))
            .Add("dtemissao", GetType(Date))
            .Add("dtvalidade", GetType(Date))
            .Add("valor", GetType(Decimal))
            .Add("status_descricao", GetType(String))
            .Add("dtutiliza", GetType(Date))
            .Add("cod_lojauso", GetType(Integer))
            .Add("valorusado", GetType(Decimal))
            .Add("nomecliente", GetType(String))
            .Add("cpfcliente", GetType(String))
            .Add("liberaimp", GetType(Integer))
            .Add("liberacomp", GetType(Integer))
        End With
        With Me.Tables.Add("sim_nao").Columns
            .Add("codigo", GetType(Integer))
            .Add("descricao", GetType(String))
        End With
        With Me.Tables.Add("valepresentehistorico").Columns
            .Add("operacao_descricao", GetType(String))
            .Add("data", GetType(Date))
            .Add("fantasia", GetType(String))
            .Add("usuario_descricao", GetType(String))
            .Add("valor", GetType(Decimal))
        End With
    End Sub
    
    Public ReadOnly Property sim_nao() As Global.System.Data.DataTable
        Get
            Return Me.Tables("sim_nao")
        End Get
    End Property
End Class
End Namespace
