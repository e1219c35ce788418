' Sets up the main form's look and function-key shortcuts: the constructor applies a skin before
' building controls, the window class gets an extra style flag, and F2, F3 and F5 open screens
' when the store enables keyboard use.
Imports DalreNix.clsNFeDanfeClass
Imports DevExpress.XtraEditors
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports DevExpress.UserSkins
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Namespace DalreNix
Partial Public Class frmIncial
    Dim TEFClasse As New ClasseTEF
    Public wc_duasinstancias As String = "N"


    Public Sub InitSkins()
        SkinManager.EnableFormSkins()
        UserLookAndFeel.Default.SetSkinStyle("WXI")
    End Sub
    Public Sub New()

        ' Skins are registered and applied before InitializeComponent, so controls are created
        ' with the chosen look.
        SkinManager.Default.RegisterAssembly(GetType(DevExpress.UserSkins.BonusSkins).Assembly)
        InitSkins()

        InitializeComponent()


    End Sub
    Protected Overrides ReadOnly Property CreateParams() As CreateParams


        Get
            Dim result As CreateParams = MyBase.CreateParams
            ' OR adds CP_NOCLOSE_BUTTON while keeping every style the base class set.
            result.ClassStyle = result.ClassStyle Or CP_NOCLOSE_BUTTON
            Return result
        End Get

    End Property


    Private Sub frmInicial_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Shortcuts work only when usarteclado is 1; any other value ignores all keys.
        If stLoja.usarteclado = 1 Then

            Select Case e.KeyCode
                Case Keys.F2
                    chamar_formulario(0, 10, 0)
                Case Keys.F3
                    chamar_formulario(0, 20, 0)
                Case Keys.F5
                    chamar_formulario(30, 10, 0)
            End Select
        End If
    End Sub

End Class
End Namespace
