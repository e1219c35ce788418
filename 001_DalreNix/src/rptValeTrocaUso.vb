Namespace DalreNix
' Receipt of an exchange voucher's use (frmVT_Usar, frmValeTrocaAdm); Detail is the new voucher for the balance. rptPresenteUso inherits it.
Public Class rptValeTrocaUso

End Class
End Namespace
