' Lets the user paste NFC-e XML text, checks that it holds the access key, issuer CNPJ, number and
' series tags, and copies those values into the shared stNFCe and stCupomFiscal fields. Clicking
' the link runs that check first, then asks for confirmation, and only then sets
' stNFCe.confirma_vinculo and disposes the form. The extracted values leave the form only through
' those shared fields.
Namespace DalreNix
Public Class frmVincularNFCeVelmerex

    Private Sub frmVincularNFCeVelmerex_Load(sender As Object, e As EventArgs) Handles Me.Load

        txtXML.Text = ""

    End Sub

    Private Sub navVincular_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navVincular.LinkClicked

        If Not consiste_nfce() Then
            Exit Sub
        End If

        If Not Rotinas.confirma("Vincular NFC-e", "Confirma vínculo da NFC-e para venda ?") Then
            Exit Sub
        End If

        ' This flag is reached only after the XML passed every check and the user confirmed.
        stNFCe.confirma_vinculo = True
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Clears every shared field first, so a failed check never leaves values from an earlier run.
    ''' Tags are matched as literal text, so "&lt;emit&gt;&lt;CNPJ&gt;" with whitespace or a line
    ''' break between the two tags counts as missing.
    ''' </summary>
    Function consiste_nfce() As Boolean

        stCupomFiscal.cpf = ""
        stNFCe.chDfe = ""
        stNFCe.xmlsat = ""
        stNFCe.cnpjemissor = ""
        stNFCe.nfcenumero = 0
        stNFCe.nfceserie = 0

        If Not Rotinas.verificar_texto_existe_string(txtXML.Text, "<chNFe>") Then
            Rotinas.mensagem("Atenção!", "Chave de Acesso não encontrada.")
            Return False
        End If

        If Not Rotinas.verificar_texto_existe_string(txtXML.Text, "<emit><CNPJ>") Then
            Rotinas.mensagem("Atenção!", "CNPJ do Emissor não encontrado.")
            Return False
        End If

        If Not Rotinas.verificar_texto_existe_string(txtXML.Text, "<nNF>") Then
            Rotinas.mensagem("Atenção!", "Número da NFC-e não encontrado.")
            Return False
        End If

        If Not Rotinas.verificar_texto_existe_string(txtXML.Text, "<serie>") Then
            Rotinas.mensagem("Atenção!", "Série da NFC-e não encontrada.")
            Return False
        End If

        ' The buyer's CPF is optional, so cpf stays "" when the dest CPF tag is absent.
        If Rotinas.verificar_texto_existe_string(txtXML.Text, "<dest><CPF>") Then
            stCupomFiscal.cpf = Rotinas.conteudo_linha_entretexto(txtXML.Text, "<dest><CPF>", "</CPF>")
        End If

        stNFCe.chDfe = Rotinas.conteudo_linha_entretexto(txtXML.Text, "<chNFe>", "</chNFe>")
        stNFCe.cnpjemissor = Rotinas.conteudo_linha_entretexto(txtXML.Text, "<emit><CNPJ>", "</CNPJ>")
        ' Val reads leading digits, so "<nNF>00045</nNF>" gives 45, and non-numeric content gives
        ' 0.
        stNFCe.nfcenumero = CInt(Val(Rotinas.conteudo_linha_entretexto(txtXML.Text, "<nNF>", "</nNF>")))
        stNFCe.nfceserie = CInt(Val(Rotinas.conteudo_linha_entretexto(txtXML.Text, "<serie>", "</serie>")))
        stNFCe.xmlsat = txtXML.Text

        stNFCe.cnpjemissor = FormatarCNPJ(stNFCe.cnpjemissor)
        If stCupomFiscal.cpf <> "" Then
            stCupomFiscal.cpf = FormatarCPF(stCupomFiscal.cpf)
        End If

        Return True

    End Function

    ''' <summary>
    ''' Example: "12345678000195" becomes "12.345.678/0001-95". The zero placeholders in the format
    ''' restore leading zeros lost in the UInt64 conversion.
    ''' </summary>
    Function FormatarCNPJ(cnpj As String) As String
        ' Remove todos os caracteres não numéricos do CNPJ
        Dim cnpjNumerico As String = New String(cnpj.Where(Function(c) Char.IsDigit(c)).ToArray())

        ' Verifica se o CNPJ tem 14 dígitos (incluindo zeros à esquerda)
        If cnpjNumerico.Length <> 14 Then
            Return cnpj ' Retorna o CNPJ original se não tiver 14 dígitos
        End If

        ' Formata o CNPJ
        Dim cnpjFormatado As String = String.Format("{0:00\.000\.000\/0000\-00}", Convert.ToUInt64(cnpjNumerico))

        ' Retorna o CNPJ formatado
        Return cnpjFormatado
    End Function

    ''' <summary>
    ''' Example: "12345678909" becomes "123.456.789-09". Input without exactly 11 digits is returned
    ''' unchanged.
    ''' </summary>
    Function FormatarCPF(cpf As String) As String
        ' Remove todos os caracteres não numéricos do CPF
        Dim cpfNumerico As String = New String(cpf.Where(Function(c) Char.IsDigit(c)).ToArray())

        ' Verifica se o CPF tem 11 dígitos (incluindo zeros à esquerda)
        If cpfNumerico.Length <> 11 Then
            Return cpf ' Retorna o CPF original se não tiver 11 dígitos
        End If

        ' Formata o CPF
        Dim cpfFormatado As String = String.Format("{0:000\.000\.000\-00}", Convert.ToUInt64(cpfNumerico))

        ' Retorna o CPF formatado
        Return cpfFormatado
    End Function

    ''' <summary>
    ''' Cancelling leaves confirma_vinculo untouched.
    ''' </summary>
    Private Sub navCancelar_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles navCancelar.LinkClicked

        Me.Dispose()

    End Sub
End Class
End Namespace
