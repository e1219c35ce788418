' Stand-in for DevExpress WinForms (Skins, LookAndFeel, UserSkins): skin registration and choice are remembered, no visual effect.
Namespace DevExpress.Skins
    Public Class SkinManager
        Public Shared ReadOnly Property [Default] As New SkinManager
        Public Shared Property FormSkinsEnabled As Boolean
        Public ReadOnly Property Assemblies As New List(Of Reflection.Assembly)

        Public Shared Sub EnableFormSkins()
            FormSkinsEnabled = True
        End Sub

        Public Sub RegisterAssembly(asm As Reflection.Assembly)
            If Not Assemblies.Contains(asm) Then Assemblies.Add(asm)
        End Sub
    End Class
End Namespace

Namespace DevExpress.LookAndFeel
    Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel
        Public Property SkinName As String = "DevExpress Style"

        Public Sub SetSkinStyle(skinName As String)
            Me.SkinName = skinName
        End Sub
    End Class
End Namespace

Namespace DevExpress.UserSkins
    Public Class BonusSkins
    End Class
End Namespace
