' Test helpers: a fresh SQL Server stand-in per test class, a working folder with parametros.xml,
' and answering the dialogs the programs open.
Imports System.Data.SqlClient
Imports System.IO
Imports DalreNix

Public Class Servidores
    Implements IDisposable
    Public Shared ReadOnly Raiz As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../.."))
    Private Shared _porta As Integer = 14400 + (Process.GetCurrentProcess().Id Mod 200) * 2
    Private ReadOnly _sql, _dataCenter As Process
    Public ReadOnly Porta As Integer, Pasta As String

    Public Sub New()
        ' As the programs' start does (My/Application.Designer.vb): synchronous SOAP calls from forms on Mono.
        WindowsFormsSynchronizationContext.AutoInstall = False
        _porta += 2
        Porta = _porta
        Pasta = Path.Combine(Path.GetTempPath(), "testes" & Porta & "_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(Pasta, "dados"))
        _sql = Iniciar("stubs/SqlServer/bin/Debug/net48/SqlServer.exe", Porta & " " & Path.Combine(Pasta, "dados") & " sa")
        _dataCenter = Iniciar("stubs/DataCenter/bin/Debug/net48/DataCenter.exe", (Porta + 1) & " 127.0.0.1," & Porta & ";PWD=sa " & Path.Combine(Raiz, "run/tabelas.xml"))
        ' The programs read parametros.xml from the working folder; this one points at the stand-in.
        File.WriteAllText(Path.Combine(Pasta, "parametros.xml"), File.ReadAllText(Path.Combine(Raiz, "run/parametros.xml")).Replace("14330", Porta.ToString()))
        For i = 1 To 100
            Try
                Using cn As New SqlConnection(Conexao("master"))
                    cn.Open()
                End Using
                Exit For
            Catch ex As SqlException
                Threading.Thread.Sleep(200)
            End Try
        Next
        Directory.SetCurrentDirectory(Pasta)
    End Sub

    Private Shared Function Iniciar(exe As String, args As String) As Process
        Return Process.Start(New ProcessStartInfo("mono", Path.Combine(Raiz, exe) & " " & args) With {.UseShellExecute = False})
    End Function

    Public Function Conexao(banco As String) As String
        Return "User ID=sa;PWD=sa;Initial Catalog=" & banco & ";Connect Timeout=10;Data Source=127.0.0.1," & Porta
    End Function

    Public Function Executar(banco As String, sql As String, ParamArray valores() As Object) As Integer
        Using cn As New SqlConnection(Conexao(banco)), cm As New SqlCommand(sql, cn)
            For i = 0 To valores.Length - 1
                cm.Parameters.AddWithValue("p" & i, valores(i))
            Next
            cn.Open()
            Return cm.ExecuteNonQuery()
        End Using
    End Function

    ' A head-office database made from the program's script (Sql/retaguarda.sql), batch by batch on its GO lines.
    Public Sub CriarRetaguarda(banco As String)
        Executar("master", "create database " & banco)
        For Each lote In Text.RegularExpressions.Regex.Split(File.ReadAllText(Path.Combine(Raiz, "001_DalreNix/src/Sql/retaguarda.sql")), "^GO\s*$", Text.RegularExpressions.RegexOptions.Multiline Or Text.RegularExpressions.RegexOptions.IgnoreCase)
            If lote.Trim() <> "" Then Executar(banco, lote)
        Next
    End Sub

    Public Function Tabela(banco As String, sql As String, ParamArray valores() As Object) As DataTable
        Dim tb As New DataTable
        Using da As New SqlDataAdapter(sql, Conexao(banco))
            For i = 0 To valores.Length - 1
                da.SelectCommand.Parameters.AddWithValue("p" & i, valores(i))
            Next
            da.Fill(tb)
        End Using
        Return tb
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each p In {_sql, _dataCenter}
            Try
                p.Kill()
            Catch ex As Exception
            End Try
        Next
    End Sub
End Class

Public Module Dialogos
    ' Runs acao on the first open form of type T once it is shown (inside the caller's ShowDialog loop).
    Public Sub AoAbrir(Of T As Form)(acao As Action(Of T))
        Dim tm As New Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                If f Is Nothing Then Return
                                tm.Stop()
                                tm.Dispose()
                                acao(f)
                            End Sub
        tm.Start()
    End Sub

    ' Reads and closes each message the program shows (its text goes to avisos) and answers Yes to each confirmation
    ' (its text goes to confirmacoes, when given). The timer runs until the caller disposes of it.
    Public Function Responder(avisos As List(Of String), Optional confirmacoes As List(Of String) = Nothing) As Timer
        Dim tm As New Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                For Each m In Application.OpenForms.OfType(Of frmMensagem)().Where(Function(x) x.Visible).ToList()
                                    avisos.Add(m.LabelControl1.Text)
                                    m.SimpleButton1.PerformClick()
                                Next
                                For Each c In Application.OpenForms.OfType(Of frmConfirma)().Where(Function(x) x.Visible).ToList()
                                    confirmacoes?.Add(c.LabelControl1.Text)
                                    c.cmdSim.PerformClick()
                                Next
                            End Sub
        tm.Start()
        Return tm
    End Function

    ' Runs acao from the message loop after the current handler (and the dialog it closes) has returned.
    Public Sub Depois(acao As Action)
        Dim tm As New Timer With {.Interval = 50}
        AddHandler tm.Tick, Sub()
                                tm.Stop()
                                tm.Dispose()
                                acao()
                            End Sub
        tm.Start()
    End Sub

    ' Clicks a navigation or tile item of a form as a user does: the button the stand-in shows for it.
    Public Sub Clicar(raiz As Control, item As Object)
        Dim nav = TryCast(item, DevExpress.XtraNavBar.NavBarItem)
        Botoes(raiz).First(Function(b) b.Tag Is item OrElse (nav IsNot Nothing AndAlso b.Text = nav.Caption.Replace("&", "&&"))).PerformClick()
    End Sub

    Private Function Botoes(c As Control) As IEnumerable(Of Button)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) If(TypeOf x Is Button, {DirectCast(x, Button)}, Botoes(x)))
    End Function
End Module
