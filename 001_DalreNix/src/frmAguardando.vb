Namespace DalreNix
Public Class frmAguardando
    Public Overrides Sub SetCaption(ByVal caption As String)
        MyBase.SetCaption(caption)
        Me.progressPanel1.Caption = caption
    End Sub

    Public Overrides Sub SetDescription(ByVal description As String)
        MyBase.SetDescription(description)
        Me.progressPanel1.Description = description
    End Sub
End Class

' The waits for the card (RPE) and SEFAZ servers are the same window with their own text.
Public Class frmAguardandoRPE
    Inherits frmAguardando
    Public Sub New()
        SetDescription("Consultando o cartão...")
    End Sub
End Class

Public Class frmAguardandoSefaz
    Inherits frmAguardando
    Public Sub New()
        SetDescription("Comunicando com a SEFAZ...")
    End Sub
End Class
End Namespace
