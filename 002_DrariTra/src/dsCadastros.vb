Partial Class dsCadastros
End Class
