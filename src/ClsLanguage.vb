Namespace Global.Telratro

    ''' <summary>
    ''' The texts of one language file (*.lng): one KEY=Text a line.
    ''' </summary>
    Public Class ClsLanguage

        Private ReadOnly mTexts As New Dictionary(Of String, String)

        Public Sub New(ByVal path As String)
            For Each line As String In IO.File.ReadAllLines(path)
                Dim i As Integer = line.IndexOf("="c)
                If i > 0 Then
                    mTexts(line.Substring(0, i).Trim()) = line.Substring(i + 1)
                End If
            Next
        End Sub

        ''' <summary>
        ''' The text for key, or fallback where the file has no such key.
        ''' </summary>
        Public Function GetText(ByVal key As String, ByVal fallback As String) As String
            Dim text As String = Nothing
            If mTexts.TryGetValue(key, text) Then
                Return text
            End If
            Return fallback
        End Function

    End Class

End Namespace
