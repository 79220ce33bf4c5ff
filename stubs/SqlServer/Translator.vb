' Stands in for Microsoft SQL Server: a small TDS 7.4 server that forwards to PostgreSQL.
' Translator.vb: turns one T-SQL batch into the PostgreSQL statements that do the same. It only adapts the
' spelling: [name] to a quoted name with ASCII letters lower-cased (as PostgreSQL folds unquoted names),
' N'..' to '..', dbo. dropped, TOP (100) PERCENT dropped, CONVERT(type, x) to CAST(x AS type),
' DELETE FROM t FROM t JOIN u ON .. to DELETE .. USING, @name to $n; a batch is split at its top-level ';'.
' The T-SQL built-ins the statements call are PostgreSQL functions in prelude.sql.

''' <summary>One statement of a batch, ready for Npgsql.</summary>
Class Piece
    Public Sql As String
    ''' <summary>The T-SQL parameter names behind $1, $2, ...</summary>
    Public ReadOnly Params As New List(Of String)
    ''' <summary>Each name as PostgreSQL reports it (ASCII lower-cased) to the statement's own spelling.</summary>
    Public ReadOnly Spelling As New Dictionary(Of String, String)

    Function Spell(name As String) As String
        Dim s As String = Nothing
        Return If(Spelling.TryGetValue(name, s), s, name)
    End Function
End Class

Module Translator

    ReadOnly TopPercent As New Regex("\bTOP\s*\(\s*100\s*\)\s*PERCENT\b", RegexOptions.IgnoreCase)
    ReadOnly ConvertCall As New Regex("\bCONVERT\s*\(", RegexOptions.IgnoreCase)
    ReadOnly DeleteJoin As New Regex("^\s*DELETE\s+FROM\s+(?<t>\S+)\s+FROM\s+(?<t2>\S+)\s+INNER\s+JOIN\s+(?<u>\S+)\s+ON\s+(?<on>.+?)\s+WHERE\s+(?<w>.+)$",
                                     RegexOptions.IgnoreCase Or RegexOptions.Singleline)

    Function Translate(batch As String) As List(Of Piece)
        Dim pieces As New List(Of Piece)
        For Each part In SplitBatch(batch)
            Dim p = Rewrite(part)
            p.Sql = ConvertToCast(TopPercent.Replace(p.Sql, ""))
            Dim m = DeleteJoin.Match(p.Sql)
            If m.Success AndAlso String.Equals(m.Groups("t").Value, m.Groups("t2").Value, StringComparison.OrdinalIgnoreCase) Then
                p.Sql = "DELETE FROM " & m.Groups("t").Value & " USING " & m.Groups("u").Value &
                        " WHERE (" & m.Groups("on").Value & ") AND " & m.Groups("w").Value
            End If
            pieces.Add(p)
        Next
        Return pieces
    End Function

    ''' <summary>Where the literal, quoted name or comment starting at i ends (i itself when none starts there).</summary>
    Private Function SkipQuoted(s As String, i As Integer) As Integer
        Dim c = s(i)
        Dim nxt = If(i + 1 < s.Length, s(i + 1), ChrW(0))
        If c = "'"c OrElse c = """"c OrElse c = "["c Then
            Dim close = If(c = "["c, "]"c, c)
            Dim j = i + 1
            Do While j < s.Length
                If s(j) = close Then
                    If j + 1 < s.Length AndAlso s(j + 1) = close Then j += 1 Else Return j + 1
                End If
                j += 1
            Loop
            Return s.Length
        ElseIf c = "-"c AndAlso nxt = "-"c Then
            Dim j = s.IndexOf(ChrW(10), i)
            Return If(j < 0, s.Length, j)
        ElseIf c = "/"c AndAlso nxt = "*"c Then
            Dim j = s.IndexOf("*/", i + 2, StringComparison.Ordinal)
            Return If(j < 0, s.Length, j + 2)
        End If
        Return i
    End Function

    Private Function SplitBatch(batch As String) As List(Of String)
        Dim parts As New List(Of String)
        Dim depth = 0, start = 0, i = 0
        Do While i < batch.Length
            Dim j = SkipQuoted(batch, i)
            If j > i Then
                i = j
                Continue Do
            End If
            Select Case batch(i)
                Case "("c : depth += 1
                Case ")"c : depth -= 1
                Case ";"c
                    If depth = 0 Then
                        parts.Add(batch.Substring(start, i - start))
                        start = i + 1
                    End If
            End Select
            i += 1
        Loop
        parts.Add(batch.Substring(start))
        parts.RemoveAll(Function(p) p.Trim() = "")
        Return parts
    End Function

    Private Function IsNameChar(c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "$"c OrElse c = "@"c
    End Function

    Private Function LowerAscii(s As String) As String
        Dim chars = s.ToCharArray()
        For k = 0 To chars.Length - 1
            If chars(k) >= "A"c AndAlso chars(k) <= "Z"c Then chars(k) = ChrW(AscW(chars(k)) + 32)
        Next
        Return New String(chars)
    End Function

    Private Function Rewrite(text As String) As Piece
        Dim p As New Piece
        Dim sb As New StringBuilder
        Dim i = 0
        Do While i < text.Length
            Dim c = text(i)
            Dim j = SkipQuoted(text, i)
            If c = "["c Then
                Dim name = text.Substring(i + 1, j - i - 2).Replace("]]", "]")
                If LowerAscii(name) = "dbo" AndAlso j < text.Length AndAlso text(j) = "."c Then
                    i = j + 1
                    Continue Do
                End If
                Dim pgName = LowerAscii(name)
                If Not p.Spelling.ContainsKey(pgName) Then p.Spelling(pgName) = name
                sb.Append(""""c).Append(pgName.Replace("""", """""")).Append(""""c)
                i = j
            ElseIf j > i Then
                sb.Append(text, i, j - i)
                i = j
            ElseIf c = "@"c OrElse Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                j = i + 1
                Do While j < text.Length AndAlso IsNameChar(text(j))
                    j += 1
                Loop
                Dim word = text.Substring(i, j - i)
                Dim after = If(j < text.Length, text(j), ChrW(0))
                If c = "@"c Then
                    Dim n = p.Params.FindIndex(Function(x) String.Equals(x, word, StringComparison.OrdinalIgnoreCase))
                    If n < 0 Then
                        p.Params.Add(word)
                        n = p.Params.Count - 1
                    End If
                    sb.Append("$"c).Append(n + 1)
                ElseIf (word = "N" OrElse word = "n") AndAlso after = "'"c Then
                    ' N'..': PostgreSQL would type it character and drop trailing blanks
                ElseIf LowerAscii(word) = "dbo" AndAlso after = "."c Then
                    j += 1
                Else
                    If Not p.Spelling.ContainsKey(LowerAscii(word)) Then p.Spelling(LowerAscii(word)) = word
                    sb.Append(word)
                End If
                i = j
            Else
                sb.Append(c)
                i += 1
            End If
        Loop
        p.Sql = sb.ToString()
        Return p
    End Function

    ''' <summary>CONVERT(type, x) to CAST(x AS type).</summary>
    Private Function ConvertToCast(sql As String) As String
        Dim m = ConvertCall.Match(sql)
        Do While m.Success
            Dim args As New List(Of String)
            Dim depth = 0, argStart = m.Index + m.Length, i = argStart
            Do
                Dim c = sql(i)
                If c = "("c Then
                    depth += 1
                ElseIf c = ")"c Then
                    If depth = 0 Then Exit Do
                    depth -= 1
                ElseIf c = ","c AndAlso depth = 0 Then
                    args.Add(sql.Substring(argStart, i - argStart))
                    argStart = i + 1
                End If
                i += 1
            Loop
            args.Add(sql.Substring(argStart, i - argStart))
            sql = sql.Substring(0, m.Index) & "CAST(" & args(1).Trim() & " AS " & args(0).Trim() & ")" & sql.Substring(i + 1)
            m = ConvertCall.Match(sql)
        Loop
        Return sql
    End Function

End Module
