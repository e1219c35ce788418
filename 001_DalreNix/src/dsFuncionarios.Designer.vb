Option Strict Off
Option Explicit On

Namespace DalreNix
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsFuncionarios
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsFuncionarios"
        With Me.Tables.Add("func_cadastro").Columns
            .Add("codigo", GetType(Integer))
            .Add("nome", GetType(String))
            .Add("descricao", GetType(String))
        End With
        With Me.Tables.Add("func_despesasdia").Columns
            .Add("nome", GetType(String))
            .Add("descricao_pd", GetType(String))
            .Add("valor", GetType(Decimal))
            .Add("emissao", GetType(Date))
            .Add("vencimento", GetType(Date))
        End With
        With Me.Tables.Add("func_pd").Columns
            .Add("codigo", GetType(Integer))
            .Add("descricao", GetType(String))
        End With
    End Sub
    
    Public ReadOnly Property func_cadastro() As Global.System.Data.DataTable
        Get
            Return Me.Tables("func_cadastro")
        End Get
    End Property
End Class
End Namespace
