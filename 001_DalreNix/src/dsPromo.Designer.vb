Option Strict Off
Option Explicit On

Namespace DalreNix
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsPromo
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsPromo"
        With Me.Tables.Add("produtospromocao").Columns
            .Add("ok", GetType(Boolean))
            .Add("dtinicio", GetType(Date))
            .Add("dtfinal", GetType(Date))
            .Add("precopadrao", GetType(Decimal))
            .Add("precoliquido", GetType(Decimal))
            .Add("descricao", GetType(String))
            .Add("marca", GetType(String))
            .Add("genero", GetType(String))
            .Add("categoria", GetType(String))
        End With
    End Sub
End Class
End Namespace
