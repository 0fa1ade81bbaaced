Namespace INIFile

    ''' <summary>
    ''' Reads and writes one key of an INI list file. Section and key names match without regard
    ''' to case, and every line that is not the key being written stays as it was.
    ''' </summary>
    Public Class INIFile

        ''' <summary>
        ''' Gives the value after "Key=" in [Section], or an empty string when the file, the
        ''' section or the key is missing.
        ''' </summary>
        Public Shared Function GetValue(ByVal Section As String, ByVal Key As String, ByVal FileName As String) As String
            If Not System.IO.File.Exists(FileName) Then Return ""
            Dim Lines As String() = System.IO.File.ReadAllLines(FileName)
            Dim First As Integer = FindSection(Lines, Section)
            If First < 0 Then Return ""
            Dim Index As Integer = FindKey(Lines, First, Key)
            If Index < 0 Then Return ""
            Return Lines(Index).Substring(Lines(Index).IndexOf("=") + 1)
        End Function

        ''' <summary>
        ''' Sets Key in [Section], adding the key at the end of its section, the section at the end
        ''' of the file, or the file itself where they are missing.
        ''' </summary>
        Public Shared Sub SetValue(ByVal Section As String, ByVal Key As String, ByVal Value As String, ByVal FileName As String)
            Dim Lines As New List(Of String)
            If System.IO.File.Exists(FileName) Then Lines.AddRange(System.IO.File.ReadAllLines(FileName))
            Dim First As Integer = FindSection(Lines, Section)
            If First < 0 Then
                Lines.Add("[" & Section & "]")
                Lines.Add(Key & "=" & Value)
            Else
                Dim Index As Integer = FindKey(Lines, First, Key)
                If Index < 0 Then
                    Index = First
                    While Index < Lines.Count AndAlso Not Lines(Index).Trim().StartsWith("[")
                        Index += 1
                    End While
                    Lines.Insert(Index, Key & "=" & Value)
                Else
                    Lines(Index) = Key & "=" & Value
                End If
            End If
            System.IO.File.WriteAllText(FileName, String.Join(vbCrLf, Lines) & vbCrLf)
        End Sub

        ' Gives the index of the first line after the [Section] header, or -1.
        Private Shared Function FindSection(ByVal Lines As IList(Of String), ByVal Section As String) As Integer
            For Index As Integer = 0 To Lines.Count - 1
                If String.Equals(Lines(Index).Trim(), "[" & Section & "]", StringComparison.OrdinalIgnoreCase) Then Return Index + 1
            Next
            Return -1
        End Function

        ' Gives the index of the Key line in the section that starts at First, or -1.
        Private Shared Function FindKey(ByVal Lines As IList(Of String), ByVal First As Integer, ByVal Key As String) As Integer
            For Index As Integer = First To Lines.Count - 1
                If Lines(Index).Trim().StartsWith("[") Then Exit For
                Dim Position As Integer = Lines(Index).IndexOf("=")
                If Position >= 0 AndAlso String.Equals(Lines(Index).Substring(0, Position).Trim(), Key, StringComparison.OrdinalIgnoreCase) Then Return Index
            Next
            Return -1
        End Function

    End Class

End Namespace
