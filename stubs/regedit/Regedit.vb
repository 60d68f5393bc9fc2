' Stand-in for regedit, the Windows registry editor, working on the registry that Mono keeps:
'   regedit /e FILE KEY   writes KEY with all its subkeys and values to FILE as a .reg file
'   regedit FILE          applies a .reg file to the registry: creates its keys, sets their values
' Values are text ("name"="text") or numbers ("name"=dword:0000000a). Keys are under
' HKEY_CURRENT_USER, the only hive that the program uses.
Module Regedit

    Private Const Header As String = "Windows Registry Editor Version 5.00"
    Private Const Hive As String = "HKEY_CURRENT_USER\"

    Function Main(ByVal args As String()) As Integer
        Try
            If args.Length = 3 AndAlso args(0).Equals("/e", StringComparison.OrdinalIgnoreCase) Then
                Using key As RegistryKey = OpenKey(args(2), False)
                    If key Is Nothing Then Throw New ArgumentException("no such key: " & args(2))
                    Using writer As New StreamWriter(args(1), False, System.Text.Encoding.Unicode)
                        writer.WriteLine(Header)
                        Export(writer, args(2), key)
                    End Using
                End Using
            ElseIf args.Length = 1 Then
                Import(args(0))
            Else
                Console.Error.WriteLine("usage: regedit /e FILE KEY, or regedit FILE")
                Return 1
            End If
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine("regedit: " & ex.Message)
            Return 1
        End Try
    End Function

    ''' <summary>
    ''' Opens a key by its full name, such as HKEY_CURRENT_USER\Software\...; Nothing where it is
    ''' missing and not to be created.
    ''' </summary>
    Private Function OpenKey(ByVal fullName As String, ByVal create As Boolean) As RegistryKey
        If Not fullName.StartsWith(Hive, StringComparison.OrdinalIgnoreCase) Then Throw New ArgumentException("not a key of " & Hive & ": " & fullName)
        Dim path As String = fullName.Substring(Hive.Length)
        If create Then Return Registry.CurrentUser.CreateSubKey(path)
        Return Registry.CurrentUser.OpenSubKey(path)
    End Function

    Private Sub Export(ByVal writer As TextWriter, ByVal name As String, ByVal key As RegistryKey)
        writer.WriteLine()
        writer.WriteLine("[" & name & "]")
        For Each valueName As String In key.GetValueNames()
            Dim data As String
            If key.GetValueKind(valueName) = RegistryValueKind.DWord Then
                data = "dword:" & CInt(key.GetValue(valueName)).ToString("x8")
            Else
                data = Quote(key.GetValue(valueName).ToString())
            End If
            writer.WriteLine(Quote(valueName) & "=" & data)
        Next
        For Each subKeyName As String In key.GetSubKeyNames()
            Using subKey As RegistryKey = key.OpenSubKey(subKeyName)
                Export(writer, name & "\" & subKeyName, subKey)
            End Using
        Next
    End Sub

    Private Sub Import(ByVal fileName As String)
        Dim lines As String() = File.ReadAllLines(fileName)
        If lines.Length = 0 OrElse lines(0).Trim() <> Header Then Throw New InvalidDataException(fileName & " is no registry file")
        Dim key As RegistryKey = Nothing
        Try
            For Each line As String In lines.Skip(1).Select(Function(l) l.Trim())
                If line = "" OrElse line.StartsWith(";") Then Continue For
                If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                    If key IsNot Nothing Then key.Close()
                    key = OpenKey(line.Substring(1, line.Length - 2), True)
                    Continue For
                End If
                Dim nameEnd As Integer = ClosingQuote(line)
                If key Is Nothing OrElse nameEnd < 0 OrElse line.Length < nameEnd + 3 OrElse line(nameEnd + 1) <> "="c Then
                    Throw New InvalidDataException("cannot read the line " & line)
                End If
                Dim name As String = Unquote(line.Substring(0, nameEnd + 1))
                Dim data As String = line.Substring(nameEnd + 2)
                If data.StartsWith("dword:", StringComparison.OrdinalIgnoreCase) Then
                    key.SetValue(name, Convert.ToInt32(data.Substring(6), 16), RegistryValueKind.DWord)
                Else
                    key.SetValue(name, Unquote(data))
                End If
            Next
        Finally
            If key IsNot Nothing Then key.Close()
        End Try
    End Sub

    Private Function Quote(ByVal text As String) As String
        Return """" & text.Replace("\", "\\").Replace("""", "\""") & """"
    End Function

    ''' <summary>
    ''' The index of the quote that closes the quoted text at the start of line, or -1.
    ''' </summary>
    Private Function ClosingQuote(ByVal line As String) As Integer
        If Not line.StartsWith("""") Then Return -1
        Dim i As Integer = 1
        While i < line.Length
            If line(i) = "\"c Then
                i += 1
            ElseIf line(i) = """"c Then
                Return i
            End If
            i += 1
        End While
        Return -1
    End Function

    Private Function Unquote(ByVal quoted As String) As String
        If ClosingQuote(quoted) <> quoted.Length - 1 Then Throw New InvalidDataException("cannot read the text " & quoted)
        Return System.Text.RegularExpressions.Regex.Replace(quoted.Substring(1, quoted.Length - 2), "\\(.)", "$1")
    End Function

End Module
