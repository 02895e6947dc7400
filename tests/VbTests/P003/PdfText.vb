Namespace P003
    ''' <summary>The text of a PDF file, as poppler's pdftotext reads it.</summary>
    Public Module PdfText
        Public Function TextOf(pdfFile As String) As String
            Using pdftotext = Process.Start(New ProcessStartInfo("pdftotext", """" & pdfFile & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Dim text = pdftotext.StandardOutput.ReadToEnd()
                pdftotext.WaitForExit()
                Return text
            End Using
        End Function
    End Module
End Namespace
