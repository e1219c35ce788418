' Stand-in for the CEP (postal code) look-up service webdne: answers from the cep rows of the data centre's tables file.
Module Dne
    Function consulta_cep(wn_sistema As Integer, wn_origem As Integer, wn_cep As Integer) As DataSet
        Dim ds As New DataSet("dne")
        ds.Tables.Add(Dados.Tables("cep").Clone())
        For Each r In Dados.Tables("cep").Select("cep=" & wn_cep)
            ds.Tables(0).ImportRow(r)
        Next
        Return ds
    End Function
End Module
