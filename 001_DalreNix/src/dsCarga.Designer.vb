Option Strict Off
Option Explicit On

Namespace DalreNix
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsCarga
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsCarga"
        With Me.Tables.Add("tabelas_carga").Columns
            .Add("nome", GetType(String))
            .Add("qtd", GetType(Integer))
        End With
    End Sub
    
    Public ReadOnly Property tabelas_carga() As Global.System.Data.DataTable
        Get
            Return Me.Tables("tabelas_carga")
        End Get
    End Property
End Class
End Namespace
