Option Strict Off
Option Explicit On

Namespace DalreNix
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class dsCombo
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "dsCombo"
        With Me.Tables.Add("pr_combocabec").Columns
            .Add("codigo", GetType(Integer))
            .Add("descricao", GetType(String))
        End With
    End Sub
End Class
End Namespace
