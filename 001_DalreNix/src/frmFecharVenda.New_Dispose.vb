' Holds the sale-closing form's shared data tables and option fields, builds its controls in the
' constructor, and releases the designer's component container when the form is disposed.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports System.ServiceProcess
Imports System.Drawing.Printing
Imports System.IO.Ports
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI

Namespace DalreNix
Partial Public Class frmFecharVenda
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer

    Public tbPedidoCabec As New DataTable, tbCategoria As New DataTable, tbMarca As New DataTable
    Private tbParametros As New DataTable, tbLoja As New DataTable
    Public tbPedidoItem As New DataTable
    Private tbVendedor As New DataTable
    Public tbVendaPagto As New DataTable
    Private tbVendaPagtoGrupo As New DataTable
    Public tbCashback As New DataTable
    Private wn_valorfretepedidointerno As Single = 0
    Public wn_opcoescashcupom As Integer = 0
    ''' <summary>
    ''' A class-level Dim is Private, so this flag is visible only inside the form.
    ''' </summary>
    Dim wl_avisosaidacomnfeemitida As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose (disposing True), and only
        ' when the designer created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs in every case, including finalization.
        MyBase.Dispose(disposing)
    End Sub

End Class
End Namespace
