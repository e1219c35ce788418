Namespace DalreNix
Partial Class frmTransferencias
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Variável de designer necessária.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Private ds As DataSet = New DataSet()

    Private tbCanalMarketplace As DataTable = New DataTable()

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Limpar os recursos que estão sendo usados.
    ''' </summary>
    ''' <param name="disposing">verdadeiro se for necessário descartar os recursos gerenciados; caso contrário, falso.</param>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
End Namespace
