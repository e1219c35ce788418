Namespace DalreNix
' Receipt of one till operation (impressao_caixa.impressao_comprovante_opercao): caixa_cabec header and the texts the caller sets.
Public Class rptComprovanteOperacao

End Class
End Namespace
