
''' <summary>
''' A Windows-style INI file ([section] lines, key=value lines). Every call reads or rewrites the
''' file itself, so what one run writes the next run reads. Sections and keys match without regard
''' to case. A missing file, section or key, or a Nothing key, gives the default.
''' </summary>
Public Class IniFile
    Private ReadOnly FilePath As String

    Public Sub New(ByVal path As String)
        FilePath = path
    End Sub

    Public Function GetString(ByVal section As String, ByVal key As String, ByVal [default] As String) As String
        If key Is Nothing OrElse Not File.Exists(FilePath) Then Return [default]
        Dim lines() As String = File.ReadAllLines(FilePath, Encoding.UTF8)
        Dim i As Integer = FindKey(lines, section, key)
        If i < 0 Then Return [default]
        Return lines(i).Substring(lines(i).IndexOf("="c) + 1).Trim()
    End Function

    ''' <summary>
    ''' Like GetPrivateProfileInt: the leading digits (with a minus sign) of the value, 0 when it has
    ''' none, the default when the key is missing.
    ''' </summary>
    Public Function GetInteger(ByVal section As String, ByVal key As String, ByVal [default] As Integer) As Integer
        Dim value As String = GetString(section, key, Nothing)
        If value Is Nothing Then Return [default]
        Dim m As RegularExpressions.Match = RegularExpressions.Regex.Match(value, "^-?\d+")
        If Not m.Success Then Return 0
        Return CInt(m.Value)
    End Function

    Public Sub WriteString(ByVal section As String, ByVal key As String, ByVal value As String)
        Dim lines As New List(Of String)
        If File.Exists(FilePath) Then lines.AddRange(File.ReadAllLines(FilePath, Encoding.UTF8))
        Dim entry As String = key & "=" & value
        Dim i As Integer = FindKey(lines.ToArray(), section, key)
        If i >= 0 Then
            lines(i) = entry
        Else
            Dim s As Integer = FindSection(lines.ToArray(), section)
            If s < 0 Then
                lines.Add("[" & section & "]")
                lines.Add(entry)
            Else
                ' After the section's last key, before any blank lines that end it.
                Dim at As Integer = s + 1
                For j As Integer = s + 1 To lines.Count - 1
                    If lines(j).Trim().StartsWith("[") Then Exit For
                    If lines(j).Trim() <> "" Then at = j + 1
                Next
                lines.Insert(at, entry)
            End If
        End If
        Dim folder As String = Path.GetDirectoryName(FilePath)
        If folder <> "" Then Directory.CreateDirectory(folder)
        File.WriteAllLines(FilePath, lines, Encoding.UTF8)
    End Sub

    Public Sub WriteInteger(ByVal section As String, ByVal key As String, ByVal value As Integer)
        WriteString(section, key, CStr(value))
    End Sub

    ''' <summary>
    ''' Written as 1 or 0, so that GetInteger reads it back.
    ''' </summary>
    Public Sub WriteBoolean(ByVal section As String, ByVal key As String, ByVal value As Boolean)
        WriteString(section, key, If(value, "1", "0"))
    End Sub

    Private Shared Function FindSection(ByVal lines() As String, ByVal section As String) As Integer
        For i As Integer = 0 To lines.Length - 1
            If String.Equals(lines(i).Trim(), "[" & section & "]", StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function

    Private Shared Function FindKey(ByVal lines() As String, ByVal section As String, ByVal key As String) As Integer
        Dim s As Integer = FindSection(lines, section)
        If s < 0 Then Return -1
        For i As Integer = s + 1 To lines.Length - 1
            Dim line As String = lines(i).Trim()
            If line.StartsWith("[") Then Exit For
            Dim eq As Integer = line.IndexOf("="c)
            If eq > 0 AndAlso String.Equals(line.Substring(0, eq).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function
End Class
