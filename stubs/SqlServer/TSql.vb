' The few rewrites from T-SQL to SQLite that the stand-in needs, and the splitting
' of a text into statements. Bracketed names, @parameters and string literals pass
' as they are; only what SQLite cannot read is changed.

Imports System.Text
Imports System.Text.RegularExpressions

Friend Module TSql

    Private ReadOnly GoLine As New Regex("^[ \t]*GO[ \t]*(--[^\n]*)?\r?$", RegexOptions.IgnoreCase Or RegexOptions.Multiline)
    Private ReadOnly DboPrefix As New Regex("(?<![\w@#$.\]])dbo\.", RegexOptions.IgnoreCase)
    Private ReadOnly ScopeIdentity As New Regex("\bSCOPE_IDENTITY\s*\(\s*\)|@@IDENTITY\b", RegexOptions.IgnoreCase)
    Private ReadOnly MaxLength As New Regex("\b(N?VARCHAR|VARBINARY)\s*\(\s*MAX\s*\)", RegexOptions.IgnoreCase)
    Private ReadOnly IdentityKey As New Regex(
        "\b(?:BIG|SMALL|TINY)?INT(?:EGER)?\s+(?:NOT\s+NULL\s+)?IDENTITY(?:\s*\(\s*-?\d+\s*,\s*-?\d+\s*\))?" &
        "(?:\s+NOT\s+NULL)?\s+PRIMARY\s+KEY(?:\s+(?:NON)?CLUSTERED)?", RegexOptions.IgnoreCase)
    Private ReadOnly IdentityRest As New Regex("\s+IDENTITY\s*\(\s*-?\d+\s*,\s*-?\d+\s*\)", RegexOptions.IgnoreCase)
    Private ReadOnly Clustered As New Regex("\s+(NON)?CLUSTERED\b", RegexOptions.IgnoreCase)
    Private ReadOnly FirstWord As New Regex("^\s*([A-Za-z_]+)")
    Private ReadOnly StatementLine As New Regex(
        "\G[ \t]*(INSERT|UPDATE|DELETE|CREATE|ALTER|DROP|USE|SET\s+(IDENTITY_INSERT|NOCOUNT|ANSI_\w+|QUOTED_IDENTIFIER|XACT_ABORT))\b",
        RegexOptions.IgnoreCase)

    ''' <summary>Splits a script at its GO lines.</summary>
    Function SplitBatches(script As String) As String()
        Return GoLine.Split(script.Replace(vbCrLf, vbLf)).Where(Function(b) b IsNot Nothing).ToArray()
    End Function

    ''' <summary>
    ''' Splits a T-SQL text at its top-level semicolons and rewrites each statement for
    ''' SQLite: drops the dbo schema, N before string literals and comments, and turns
    ''' SCOPE_IDENTITY(), (MAX) and IDENTITY into what SQLite reads. In scripts
    ''' (atStatementLines), a line that starts with INSERT, UPDATE, DELETE, CREATE, ALTER,
    ''' DROP, USE or SET IDENTITY_INSERT (and the like) outside parentheses also starts a
    ''' new statement, as T-SQL needs no semicolons.
    ''' </summary>
    Function SplitStatements(sql As String, Optional atStatementLines As Boolean = False) As List(Of String)
        Dim statements As New List(Of String)
        Dim current As New StringBuilder()
        Dim code As New StringBuilder()
        Dim depth = 0
        Dim i = 0
        While i < sql.Length
            Dim c = sql(i)
            Dim following = If(i + 1 < sql.Length, sql(i + 1), ChrW(0))
            If c = "'"c Then
                If EndsWithNationalPrefix(code) Then code.Length -= 1
                FlushCode(code, current)
                Dim j = EndOfQuoted(sql, i, "'"c)
                current.Append(sql, i, j - i)
                i = j
            ElseIf c = "["c OrElse c = """"c Then
                Dim j = EndOfQuoted(sql, i, If(c = "["c, "]"c, """"c))
                Dim name = sql.Substring(i, j - i)
                If (name.Equals("[dbo]", StringComparison.OrdinalIgnoreCase) OrElse name.Equals("""dbo""", StringComparison.OrdinalIgnoreCase)) AndAlso
                        j < sql.Length AndAlso sql(j) = "."c Then
                    i = j + 1
                Else
                    FlushCode(code, current)
                    current.Append(name)
                    i = j
                End If
            ElseIf c = "-"c AndAlso following = "-"c Then
                Dim j = sql.IndexOf(ControlChars.Lf, i)
                i = If(j < 0, sql.Length, j)
                code.Append(" "c)
            ElseIf c = "/"c AndAlso following = "*"c Then
                Dim j = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(j < 0, sql.Length, j + 2)
                code.Append(" "c)
            ElseIf c = ";"c Then
                depth = 0
                FlushCode(code, current)
                AddStatement(statements, current)
                i += 1
            Else
                If c = "("c Then depth += 1
                If c = ")"c Then depth -= 1
                code.Append(c)
                i += 1
                If c = ControlChars.Lf AndAlso atStatementLines AndAlso depth <= 0 AndAlso StatementLine.IsMatch(sql, i) Then
                    FlushCode(code, current)
                    AddStatement(statements, current)
                End If
            End If
        End While
        FlushCode(code, current)
        AddStatement(statements, current)
        Return statements
    End Function

    ''' <summary>T-SQL statements that have no SQLite counterpart and are skipped: SET ..., USE ...</summary>
    Function IsIgnored(statement As String) As Boolean
        Dim word = Keyword(statement)
        Return word = "SET" OrElse word = "USE" OrElse word = "GO"
    End Function

    ''' <summary>The first word of a statement, in upper case.</summary>
    Function Keyword(statement As String) As String
        Dim m = FirstWord.Match(statement)
        Return If(m.Success, m.Groups(1).Value.ToUpperInvariant(), "")
    End Function

    Private Sub FlushCode(code As StringBuilder, current As StringBuilder)
        If code.Length = 0 Then Return
        Dim text = code.ToString()
        text = DboPrefix.Replace(text, "")
        text = ScopeIdentity.Replace(text, "last_insert_rowid()")
        text = MaxLength.Replace(text, "$1")
        text = IdentityKey.Replace(text, "INTEGER PRIMARY KEY AUTOINCREMENT")
        text = IdentityRest.Replace(text, "")
        text = Clustered.Replace(text, "")
        current.Append(text)
        code.Clear()
    End Sub

    Private Sub AddStatement(statements As List(Of String), current As StringBuilder)
        Dim statement = current.ToString().Trim()
        If statement <> "" Then statements.Add(statement)
        current.Clear()
    End Sub

    ''' <summary>True when the code ends with a lone N (or n), the prefix of a Unicode literal.</summary>
    Private Function EndsWithNationalPrefix(code As StringBuilder) As Boolean
        Dim n = code.Length
        If n = 0 OrElse Char.ToUpperInvariant(code(n - 1)) <> "N"c Then Return False
        If n = 1 Then Return True
        Dim before = code(n - 2)
        Return Not (Char.IsLetterOrDigit(before) OrElse before = "_"c OrElse before = "@"c OrElse before = "#"c OrElse before = "$"c)
    End Function

    ''' <summary>Index just after the quoted part that starts at start; a doubled closing character stays inside.</summary>
    Private Function EndOfQuoted(sql As String, start As Integer, closing As Char) As Integer
        Dim i = start + 1
        While i < sql.Length
            If sql(i) = closing Then
                If i + 1 < sql.Length AndAlso sql(i + 1) = closing Then
                    i += 2
                    Continue While
                End If
                Return i + 1
            End If
            i += 1
        End While
        Return sql.Length
    End Function

End Module
