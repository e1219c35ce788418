' 001_DalreNix's main window (ribbon menu) and both programs' form/report resources, through their own forms.
Imports System.IO
Imports System.Reflection
Imports DalreNix

Public Class TestesUI
    Inherits Inicio001
    Implements IClassFixture(Of BancoDaLoja)
    Private ReadOnly S As Servidores

    Public Sub New(b As BancoDaLoja)
        S = b.S
        Directory.SetCurrentDirectory(S.Pasta)
    End Sub

    ' The buttons a ribbon page shows, in its groups' strips.
    Private Shared Function Botoes(c As Control) As List(Of ToolStripItem)
        Return c.Controls.OfType(Of ToolStrip)().SelectMany(Function(t) t.Items.Cast(Of ToolStripItem)()).Concat(c.Controls.Cast(Of Control)().SelectMany(Function(x) Botoes(x))).ToList()
    End Function

    <Fact>
    Public Sub Faixa_da_janela_principal_mostra_as_paginas_e_o_clique_chega_ao_menu()
        ' A started store: this machine licensed as station ADM (not a till), a manager who logs in.
        LojaAtivada(S, 1000640, "N")
        Login("4711")
        Dim f = Iniciar()
        Assert.True(f.Visible)
        Dim abas = f.RibbonControl1.Controls.OfType(Of TabControl)().Single()
        Assert.Equal({"Caixa", "Gerencial", "PDV", "Manutenção"}, abas.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text))
        ' Each shown button of the page on screen is laid out whole in its group's strip, none dropped.
        Dim itens = Botoes(abas.SelectedTab).Where(Function(i) i.Available AndAlso TypeOf i IsNot ToolStripSeparator).ToList()
        Assert.Equal(f.Caixa.Groups.SelectMany(Function(g) g.ItemLinks).Count(Function(l) l.Item.Visibility = DevExpress.XtraBars.BarItemVisibility.Always), itens.Count)
        Assert.All(itens, Sub(i)
                              Assert.Equal(ToolStripItemPlacement.Main, i.Placement)
                              Assert.True(i.Bounds.Bottom <= i.Owner.ClientSize.Height, i.Text)
                          End Sub)
        ' And each group, caption included, fits the page's height (no cut-off, no vertical scrolling).
        Dim pagina = CType(abas.SelectedTab.Controls(0), ScrollableControl)
        Dim altura = pagina.ClientSize.Height - If(pagina.HorizontalScroll.Visible, SystemInformation.HorizontalScrollBarHeight, 0)
        Assert.False(pagina.VerticalScroll.Visible)
        Assert.All(pagina.Controls.Cast(Of Control)(), Sub(g) Assert.True(g.Bottom <= altura))
        ' Abrir Caixa runs chamar_formulario(10,20), which turns a station that is not a till away.
        Dim avisos As New List(Of String)
        Mensagens(avisos)
        itens.First(Function(i) i.Text.Replace(vbLf, " ") = "Abrir Caixa").PerformClick()
        Assert.Equal({"Esta estação não é um caixa."}, avisos)
        f.Dispose()
    End Sub

    ' Every form and report of both programs builds from its .resx (InitializeComponent); each form is then shown
    ' and closed with its Load, Shown and Activated handlers taken off (they read databases and open dialogs).
    <Fact>
    Public Sub Formularios_e_relatorios_carregam_seus_recursos()
        Dim falhas As New List(Of String), abertos As New List(Of String), nome = ""
        Dim chaves = GetType(Form).GetFields(BindingFlags.NonPublic Or BindingFlags.Static).Where(Function(x) {"load", "shown", "activated"}.Contains(x.Name.ToLower().Replace("event_", "").Replace("event", ""))).Select(Function(x) x.GetValue(Nothing)).ToList()
        Assert.Equal(3, chaves.Count)
        Dim eventos = GetType(System.ComponentModel.Component).GetProperty("Events", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim erro As Threading.ThreadExceptionEventHandler = Sub(o, a) falhas.Add(nome & ": " & a.Exception.ToString())
        AddHandler Application.ThreadException, erro
        ' A dialog some other handler opens is noted and closed, so nothing waits on it.
        Dim vigia As New Timer With {.Interval = 200}
        AddHandler vigia.Tick, Sub()
                                   For Each d In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                       abertos.Add(nome & " > " & d.Name)
                                       d.Close()
                                   Next
                               End Sub
        vigia.Start()
        Dim tipos = GetType(frmIncial).Assembly.GetTypes().Concat(GetType(DrariTra.frmLicencas).Assembly.GetTypes()).Where(Function(t) Not t.IsAbstract AndAlso t.GetConstructor(Type.EmptyTypes) IsNot Nothing AndAlso
            (GetType(Form).IsAssignableFrom(t) OrElse GetType(DevExpress.XtraReports.UI.XtraReport).IsAssignableFrom(t))).ToList()
        Assert.True(tipos.Count > 300)
        For Each t In tipos
            nome = t.FullName
            Dim o As IDisposable = Nothing
            Try
                o = Activator.CreateInstance(t)
            Catch ex As Exception
                falhas.Add(nome & " New: " & ex.InnerException?.ToString())
                Continue For
            End Try
            Dim f = TryCast(o, Form)
            Try
                If f IsNot Nothing Then
                    Dim ev = CType(eventos.GetValue(f), System.ComponentModel.EventHandlerList)
                    For Each k In chaves
                        ev.RemoveHandler(k, ev(k))
                    Next
                    f.Show()
                    Application.DoEvents()
                    f.Close()
                End If
                o.Dispose()
            Catch ex As Exception
                falhas.Add(nome & " Show: " & ex.ToString())
            End Try
        Next
        vigia.Stop()
        RemoveHandler Application.ThreadException, erro
        Assert.Empty(falhas)
        Assert.Empty(abertos)
        ' The program's own images (My.Resources) load as bitmaps.
        Dim imagens = GetType(Global.My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).Where(Function(p) p.PropertyType Is GetType(Drawing.Bitmap)).ToList()
        Assert.True(imagens.Count > 100)
        Assert.All(imagens, Sub(p) Assert.IsType(Of Drawing.Bitmap)(p.GetValue(Nothing)))
    End Sub
End Class
