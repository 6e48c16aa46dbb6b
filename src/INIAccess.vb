''' <summary>
''' Reads and writes key=value lines under [section] headers of an INI file, in place of the
''' Windows profile calls. Section and key names match without regard to case, as there.
''' </summary>
Module INIAccess

    ''' <summary>
    ''' The value of KeyName under [SectionName], or "" when the file, the section or the key is
    ''' missing.
    ''' </summary>
    Public Function INIRead(ByVal INIPath As String, ByVal SectionName As String, ByVal KeyName As String) As String
        Dim Lines As String() = ReadLines(INIPath)
        Dim Radek As Integer = FindKey(Lines, SectionName, KeyName, Nothing)
        If Radek < 0 Then Return ""
        Return Mid(Lines(Radek), InStr(Lines(Radek), "=") + 1).Trim
    End Function

    ''' <summary>
    ''' Stores TheValue under KeyName in [SectionName]; the file and the section are made when
    ''' they are missing.
    ''' </summary>
    Public Sub INIWrite(ByVal INIPath As String, ByVal SectionName As String, ByVal KeyName As String, ByVal TheValue As String)
        Dim Lines As New List(Of String)(ReadLines(INIPath))
        Dim KonecSekce As Integer
        Dim Radek As Integer = FindKey(Lines, SectionName, KeyName, KonecSekce)
        If Radek >= 0 Then
            Lines(Radek) = KeyName & "=" & TheValue
        Else
            If KonecSekce < 0 Then
                Lines.Add("[" & SectionName & "]")
                KonecSekce = Lines.Count
            End If
            Lines.Insert(KonecSekce, KeyName & "=" & TheValue)
        End If
        System.IO.File.WriteAllLines(INIPath, Lines.ToArray, System.Text.Encoding.Default)
    End Sub

    Private Function ReadLines(ByVal INIPath As String) As String()
        If Not System.IO.File.Exists(INIPath) Then Return New String() {}
        Return System.IO.File.ReadAllLines(INIPath, System.Text.Encoding.Default)
    End Function

    ''' <summary>
    ''' The index of the key's line, or -1. KonecSekce gets the index after the section's last
    ''' non-empty line, or -1 when there is no such section.
    ''' </summary>
    Private Function FindKey(ByVal Lines As IList(Of String), ByVal SectionName As String, ByVal KeyName As String, ByRef KonecSekce As Integer) As Integer
        Dim Sekce As String = ""
        KonecSekce = -1
        For i As Integer = 0 To Lines.Count - 1
            Dim Radek As String = Lines(i).Trim
            If Radek.StartsWith("[") AndAlso Radek.EndsWith("]") Then
                Sekce = Radek.Substring(1, Radek.Length - 2).Trim
                If String.Compare(Sekce, SectionName, True) = 0 Then KonecSekce = i + 1
            ElseIf String.Compare(Sekce, SectionName, True) = 0 AndAlso Radek <> "" Then
                KonecSekce = i + 1
                If InStr(Radek, "=") > 0 AndAlso String.Compare(Radek.Split("="c)(0).Trim, KeyName, True) = 0 Then Return i
            End If
        Next
        Return -1
    End Function
End Module
