Namespace workIni

    ''' <summary>
    ''' Reads and writes an INI file: [section] lines followed by key=value lines. Every call reads
    ''' the file anew and every write saves it at once. Names are matched without regard to case.
    ''' </summary>
    Public Class IniReader
        ''' <summary>
        ''' The file is neither held open nor cached. Each public call reads it whole, so a change
        ''' made to the file between two calls is seen by the next one.
        ''' </summary>
        Private ReadOnly path As String

        Public Sub New(ByVal filePath As String)
            path = filePath
        End Sub

        ''' <summary>
        ''' A missing file reads as no lines. Reads then return their defaults, and the first Write
        ''' creates the file.
        ''' </summary>
        Private Function Lines() As List(Of String)
            If Not IO.File.Exists(path) Then Return New List(Of String)
            Return New List(Of String)(IO.File.ReadAllLines(path, Text.Encoding.UTF8))
        End Function

        ''' <summary>
        ''' Only a trimmed line that both begins with [ and ends with ] counts. The name between the
        ''' brackets is not trimmed, so "[ A ]" gives the name " A ".
        ''' </summary>
        Private Shared Function SectionOf(ByVal line As String) As String
            line = line.Trim()
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then Return line.Substring(1, line.Length - 2)
            Return Nothing
        End Function

        ''' <summary>Index of the key's line in the section, or -1; sectionEnd is where the section ends (-1 if absent).</summary>
        Private Shared Function Find(ByVal all As List(Of String), ByVal section As String, ByVal key As String, ByRef sectionEnd As Integer) As Integer
            Dim inside As Boolean = False
            Dim found As Integer = -1
            sectionEnd = -1
            ' Only the first section with the given name is scanned, because the next header after
            ' it ends the loop. A line that has no = or has nothing before its first = is never a
            ' key. If a key appears twice, the later line wins.
            For i As Integer = 0 To all.Count - 1
                Dim name As String = SectionOf(all(i))
                If name IsNot Nothing Then
                    If inside Then Exit For
                    inside = String.Equals(name, section, StringComparison.OrdinalIgnoreCase)
                    If inside Then sectionEnd = i + 1
                ElseIf inside Then
                    Dim eq As Integer = all(i).IndexOf("="c)
                    If eq > 0 AndAlso String.Equals(all(i).Substring(0, eq).Trim(), key, StringComparison.OrdinalIgnoreCase) Then found = i
                    ' sectionEnd follows the last non-blank line, so a new key goes before the
                    ' blank lines that close the section. For "[A]","x=1","","[B]" it is 2, and
                    ' Write inserts there, ahead of the blank line.
                    If all(i).Trim() <> "" Then sectionEnd = i + 1
                End If
            Next
            Return found
        End Function

        ''' <summary>Writes the lines back; where the file can't be written, it stays as it is.</summary>
        Private Sub Save(ByVal all As List(Of String))
            ' Only access and I/O failures are swallowed, so such a write is lost without notice;
            ' other exceptions reach the caller.
            Try
                IO.File.WriteAllLines(path, all, Text.Encoding.UTF8)
            Catch ex As UnauthorizedAccessException
            Catch ex As IO.IOException
            End Try
        End Sub

        Public Function ReadString(ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
            Dim all As List(Of String) = Lines()
            Dim i As Integer = Find(all, section, key, Nothing)
            If i < 0 Then Return defaultValue
            ' The value starts after the first =, so "a=b=c" reads as "b=c", and surrounding
            ' spaces are trimmed.
            Return all(i).Substring(all(i).IndexOf("="c) + 1).Trim()
        End Function

        Public Function ReadInteger(ByVal section As String, ByVal key As String, ByVal defaultValue As Integer) As Integer
            Dim value As Integer
            ' A missing key reads as an empty string, which fails to parse and so gives the
            ' default, as does text that is not a whole number.
            If Integer.TryParse(ReadString(section, key, ""), value) Then Return value
            Return defaultValue
        End Function

        Public Function ReadBoolean(ByVal section As String, ByVal key As String, ByVal defaultValue As Boolean) As Boolean
            Dim value As Boolean
            ' Only "True" or "False", in any case, parse. Write stores CStr of a Boolean, which is
            ' one of these, so Booleans read back as written.
            If Boolean.TryParse(ReadString(section, key, ""), value) Then Return value
            Return defaultValue
        End Function

        Public Sub Write(ByVal section As String, ByVal key As String, ByVal value As Object)
            Dim all As List(Of String) = Lines()
            Dim sectionEnd As Integer
            Dim i As Integer = Find(all, section, key, sectionEnd)
            Dim line As String = key & "=" & CStr(value)
            ' An existing line is replaced where it stands, with the key spelled as passed. A
            ' section without the key gets it after its last non-blank line. A section that does
            ' not exist is appended at the end of the file.
            If i >= 0 Then
                all(i) = line
            ElseIf sectionEnd >= 0 Then
                all.Insert(sectionEnd, line)
            Else
                all.Add("[" & section & "]")
                all.Add(line)
            End If
            Save(all)
        End Sub

        Public Sub DeleteKey(ByVal section As String, ByVal key As String)
            Dim all As List(Of String) = Lines()
            Dim i As Integer = Find(all, section, key, Nothing)
            If i < 0 Then Return
            ' With duplicate keys only the later line is removed, so the earlier one becomes the
            ' one that is read.
            all.RemoveAt(i)
            Save(all)
        End Sub

        ''' <summary>The section names in file order.</summary>
        Public Function GetSectionNames() As String()
            Dim names As New List(Of String)
            For Each line As String In Lines()
                Dim name As String = SectionOf(line)
                ' Names keep their case as written, and a section that appears twice is listed
                ' twice.
                If name IsNot Nothing Then names.Add(name)
            Next
            Return names.ToArray()
        End Function
    End Class
End Namespace
