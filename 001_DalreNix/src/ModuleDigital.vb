' Reads a file into a byte array, empties the tempdigital folder under the current directory, and,
' only when the online flag is set, rejects files larger than 2,100,000 bytes.
Namespace DalreNix
Module ModuleDigital
    Public Function retorna_byte(ByVal wc_nomearquivo) As Object

        Dim fs As New System.IO.FileStream(wc_nomearquivo, System.IO.FileMode.Open, System.IO.FileAccess.Read)
        Dim f As New System.IO.FileInfo(wc_nomearquivo)
        Dim len As Long = f.Length
        ' Convert.ToInt32 throws an OverflowException for files longer than Int32.MaxValue bytes.
        Dim len1 As Long = Convert.ToInt32(len)
        ' An upper bound of len1 - 1 gives exactly len1 elements, so an empty file yields a
        ' zero-length array.
        Dim bytes(len1 - 1) As Byte
        Call fs.Read(bytes, 0, len1)
        Call fs.Close()
        Return bytes

    End Function

    Public Function deletar_arquivos_digitais_temporarios() As Boolean

        Dim wc_pasta As String = CurDir() & "\tempdigital\"

        ' Any exception, such as a missing folder or a locked file, silently ends the loop, and
        ' the function still returns True.
        Try
            For Each file As String In System.IO.Directory.GetFiles(wc_pasta, "*.*", IO.SearchOption.TopDirectoryOnly)
                IO.File.Delete(file)
            Next
        Catch ex As Exception

        End Try

        Return True

    End Function

    Public Function tamanho_do_arquivo(ByVal wc_nomearquivo As String, ByVal wl_soparaonline As Boolean) As Boolean

        If wl_soparaonline Then

            Dim numLen As Double

            numLen = New System.IO.FileInfo(wc_nomearquivo).Length

            ' A 2,100,001-byte file shows the message and returns False.
            If numLen > 2100000.0 Then
                Call Rotinas.mensagem("Atenção!", "Tamanho do arquivo limitado a 2 Mb.")
                Return False
            End If

        End If

        Return True

    End Function

End Module
End Namespace
