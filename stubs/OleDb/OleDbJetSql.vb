' Part of the stand-in for System.Data.OleDb (System.Data.dll; Mono does not implement OleDb): what
' the Access (Jet) engine would accept and SQLite does not. Translates, per statement, only the Jet
' forms the code sends (db-inventory.md §2): #date# literals, TOP n, LEN(), & and text +
' concatenation, IsNull()/IsDate()/Format(x,'yyyy/mm/dd') and [@alias] references in views,
' DELETE * FROM, UPDATE a INNER JOIN b ON ... SET, table-qualified SET targets,
' DROP INDEX [x] ON [t], and binds ? and @name markers by position (a bare @name that is a column
' of a table or view in the statement is that column). Dates are kept as 'yyyy/MM/dd' text.

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class OleDbJetSql

        Private Enum K
            Space
            Word
            Str
            Brk
            Param
            DateLit
            Sym
            Group
        End Enum

        Private Class Tok
            Public Kind As K
            Public Text As String
            Public Kids As List(Of Tok)
            Public Sub New(kind As K, text As String, Optional kids As List(Of Tok) = Nothing)
                Me.Kind = kind : Me.Text = text : Me.Kids = kids
            End Sub
            Public Function Up() As String
                Return Text.ToUpperInvariant()
            End Function
            Public Function Clone() As Tok
                Return New Tok(Kind, Text, If(Kids Is Nothing, Nothing, Kids.ConvertAll(Function(x) x.Clone())))
            End Function
        End Class

        Private Shared ReadOnly Boundaries As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            ",", ";", "=", "<", ">", "<=", ">=", "<>", "AS", "AND", "OR", "NOT", "SELECT", "FROM", "WHERE", "ON", "SET",
            "WHEN", "THEN", "ELSE", "END", "BETWEEN", "IS", "LIKE", "IN", "ORDER", "GROUP", "BY", "HAVING", "VALUES",
            "JOIN", "LEFT", "INNER", "RIGHT", "DISTINCT", "UNION"}

        ''' <summary>The SQLite text of one Jet statement; the values of its markers go to values, in order.</summary>
        Friend Shared Function Translate(sql As String, parameters As List(Of OleDbParameter), connection As OleDbConnection, values As List(Of Object)) As String
            Dim flat = Tokenize(Statement(Tokenize(sql)))
            Markers(flat, parameters, connection, values)
            For Each t In flat
                If t.Kind = K.DateLit Then
                    t.Kind = K.Str : t.Text = "'" & DateText(JetDate(t.Text.Trim("#"c))) & "'"
                ElseIf t.Kind = K.Str Then
                    t.Text = "'" & NormalDate(t.Text.Substring(1, t.Text.Length - 2)) & "'"
                End If
            Next
            Dim tree = Nest(flat)
            Process(tree)
            Return Join(tree)
        End Function

        ''' <summary>A parameter's value as SQLite should hold it (dates as 'yyyy/MM/dd' text).</summary>
        Friend Shared Function Bind(p As OleDbParameter) As Object
            Dim v = p.Value
            If v Is Nothing OrElse IsDBNull(v) Then Return DBNull.Value
            If TypeOf v Is DateTime Then Return DateText(DirectCast(v, DateTime))
            If p.Type = OleDbType.VarChar Then v = Convert.ToString(v)
            If p.Type = OleDbType.Integer Then v = CInt(v)
            If p.Type = OleDbType.Double Then v = CDbl(v)
            If TypeOf v Is String Then Return NormalDate(CStr(v))
            If TypeOf v Is Boolean Then Return If(CBool(v), -1, 0)
            ' Decimal values go to SQLite as Double, so they can lose exactness, whereas Jet keeps
            ' Currency and Decimal values exact.
            If TypeOf v Is Decimal Then Return CDbl(v)
            Return v
        End Function

        ''' <summary>
        ''' Dates are stored as text here, while Jet keeps a Date/Time value. Such text compares and
        ''' sorts as a date only while every value has this same shape.
        ''' </summary>
        Private Shared Function DateText(d As DateTime) As String
            Return d.ToString("yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture) & If(d.TimeOfDay = TimeSpan.Zero, "", d.ToString(" HH:mm:ss", Globalization.CultureInfo.InvariantCulture))
        End Function

        ''' <summary>Date text as the code writes it ("2024/11/1 0:00:00") made 'yyyy/MM/dd', so it sorts and compares as a date.</summary>
        Private Shared Function NormalDate(s As String) As String
            ' Any text literal or string parameter of this shape is rewritten, even one meant for
            ' a text column, where Jet would store the string as given.
            If Not Text.RegularExpressions.Regex.IsMatch(s, "^\d{4}/\d{1,2}/\d{1,2}( \d{1,2}:\d{2}:\d{2})?$") Then Return s
            Dim d As DateTime
            If DateTime.TryParse(s, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then Return DateText(d)
            Return s
        End Function

        ''' <summary>A #date# literal: yyyy/M/d (the clinic's culture) or Jet's m/d/yyyy.</summary>
        Private Shared Function JetDate(s As String) As DateTime
            Dim d As DateTime
            If DateTime.TryParseExact(s, {"yyyy/M/d", "yyyy/M/d H:mm:ss", "yyyy-M-d"}, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then Return d
            Return DateTime.Parse(s, Globalization.CultureInfo.InvariantCulture)
        End Function

        Private Shared Function IsWordChar(c As Char) As Boolean
            Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse AscW(c) > 127
        End Function

        Private Shared Function Tokenize(sql As String) As List(Of Tok)
            Dim list As New List(Of Tok)
            Dim i = 0
            While i < sql.Length
                Dim c = sql(i)
                Dim j = i + 1
                Dim kind = K.Sym
                If Char.IsWhiteSpace(c) Then
                    kind = K.Space
                    While j < sql.Length AndAlso Char.IsWhiteSpace(sql(j)) : j += 1 : End While
                ElseIf c = "'"c Then
                    kind = K.Str
                    While j < sql.Length
                        If sql(j) = "'"c Then
                            If j + 1 < sql.Length AndAlso sql(j + 1) = "'"c Then j += 1 Else Exit While
                        End If
                        j += 1
                    End While
                    j = Math.Min(j + 1, sql.Length)
                ElseIf c = "["c Then
                    kind = K.Brk
                    j = sql.IndexOf("]"c, i) + 1
                    If j = 0 Then j = sql.Length
                ElseIf c = "#"c AndAlso sql.IndexOf("#"c, i + 1) > i Then
                    kind = K.DateLit
                    j = sql.IndexOf("#"c, i + 1) + 1
                ElseIf c = "?"c Then
                    kind = K.Param
                ElseIf c = "@"c Then
                    kind = K.Param
                    While j < sql.Length AndAlso IsWordChar(sql(j)) : j += 1 : End While
                ElseIf IsWordChar(c) Then
                    kind = K.Word
                    While j < sql.Length AndAlso IsWordChar(sql(j)) : j += 1 : End While
                ElseIf (c = "<"c OrElse c = ">"c) AndAlso j < sql.Length AndAlso (sql(j) = "="c OrElse (c = "<"c AndAlso sql(j) = ">"c)) Then
                    j += 1
                End If
                list.Add(New Tok(kind, sql.Substring(i, j - i)))
                i = j
            End While
            Return list
        End Function

        Private Shared Function Join(list As List(Of Tok)) As String
            Dim sb As New Text.StringBuilder
            For Each t In list
                If t.Kind = K.Group Then sb.Append("(").Append(Join(t.Kids)).Append(")") Else sb.Append(t.Text)
            Next
            Return sb.ToString()
        End Function

        ''' <summary>Indexes of the tokens that are not spaces, with their paren depth.</summary>
        Private Shared Function Solid(list As List(Of Tok), depths As List(Of Integer)) As List(Of Integer)
            Dim result As New List(Of Integer)
            Dim depth = 0
            For i = 0 To list.Count - 1
                If list(i).Text = ")" Then depth -= 1
                If list(i).Kind <> K.Space Then result.Add(i) : depths.Add(depth)
                If list(i).Text = "(" Then depth += 1
            Next
            Return result
        End Function

        ''' <summary>The statement forms: DELETE *, DROP INDEX ... ON, TOP n, UPDATE ... JOIN ... SET, qualified SET targets.</summary>
        Private Shared Function Statement(t As List(Of Tok)) As String
            Dim depths As New List(Of Integer)
            Dim w = Solid(t, depths)
            If w.Count < 3 Then Return Join(t)
            Dim S = Function(a As Integer, b As Integer) Join(t.GetRange(w(a), w(b - 1) - w(a) + 1))
            Dim Find = Function(word As String, from As Integer) As Integer
                           For n = from To w.Count - 1
                               If depths(n) = 0 AndAlso t(w(n)).Up() = word Then Return n
                           Next
                           Return -1
                       End Function
            Select Case t(w(0)).Up()
                Case "DELETE"
                    If t(w(1)).Text = "*" Then Return "DELETE " & S(2, w.Count)
                Case "DROP"
                    Dim onAt = Find("ON", 2)
                    If t(w(1)).Up() = "INDEX" AndAlso onAt > 0 Then Return S(0, onAt)
                Case "SELECT"
                    ' LIMIT stops at exactly n rows. Jet's TOP n also returns rows tied with the
                    ' nth row on the ORDER BY.
                    If t(w(1)).Up() = "TOP" Then Return "SELECT " & S(3, w.Count) & " LIMIT " & t(w(2)).Text
                Case "UPDATE"
                    Dim setAt = Find("SET", 1)
                    If setAt < 0 Then Exit Select
                    Dim whereAt = Find("WHERE", setAt)
                    Dim setEnd = If(whereAt < 0, w.Count, whereAt)
                    ' SET targets lose their table: E施術.施術B1 = ... becomes 施術B1 = ...
                    Dim targets As New List(Of String)
                    Dim qualifier As String = Nothing
                    Dim start = setAt + 1
                    For n = setAt + 1 To setEnd
                        If n < setEnd AndAlso Not (depths(n) = 0 AndAlso t(w(n)).Text = ",") Then Continue For
                        If n - start >= 5 AndAlso t(w(start + 1)).Text = "." AndAlso t(w(start + 3)).Text = "=" Then
                            If qualifier Is Nothing Then qualifier = t(w(start)).Text.Trim("["c, "]"c)
                            targets.Add(S(start + 2, n))
                        Else
                            targets.Add(S(start, n))
                        End If
                        start = n + 1
                    Next
                    Dim setText = " SET " & String.Join(", ", targets)
                    Dim whereText = If(whereAt < 0, "", S(whereAt + 1, w.Count))
                    Dim joinAt = Find("JOIN", 1)
                    If joinAt < 0 OrElse joinAt > setAt Then
                        Return S(0, setAt) & setText & If(whereAt < 0, "", " WHERE " & whereText)
                    End If
                    ' UPDATE a AS x INNER JOIN b AS y ON cond SET ... WHERE w
                    '   -> UPDATE <the table SET names> SET ... FROM <the other> WHERE (cond) AND (w)
                    Dim onAt = Find("ON", joinAt)
                    Dim first = S(1, joinAt - 1)
                    Dim second = S(joinAt + 1, onAt)
                    Dim secondNames = second.Replace("[", "").Replace("]", "").Split(" "c)
                    If qualifier IsNot Nothing AndAlso Array.IndexOf(secondNames, qualifier) >= 0 Then
                        Dim x = first : first = second : second = x
                    End If
                    Return "UPDATE " & first & setText & " FROM " & second & " WHERE (" & S(onAt + 1, setAt) & ")" & If(whereAt < 0, "", " AND (" & whereText & ")")
            End Select
            Return Join(t)
        End Function

        ''' <summary>? and @name bind by position; a bare @name that is a column of a table or view named in the statement is that column.</summary>
        Private Shared Sub Markers(t As List(Of Tok), parameters As List(Of OleDbParameter), connection As OleDbConnection, values As List(Of Object))
            If Not t.Exists(Function(x) x.Kind = K.Param) Then Return
            Dim columns As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            Dim depths As New List(Of Integer)
            ' Only a bare @name can be a column: statements with ? markers alone need no look-up.
            Dim w = If(t.Exists(Function(x) x.Kind = K.Param AndAlso x.Text.Length > 1), Solid(t, depths), New List(Of Integer))
            For n = 0 To w.Count - 2
                If Array.IndexOf({"FROM", "JOIN", "UPDATE", "INTO"}, t(w(n)).Up()) < 0 Then Continue For
                Dim name = t(w(n + 1))
                If name.Kind <> K.Word AndAlso name.Kind <> K.Brk Then Continue For
                Using c = connection.Sqlite.CreateCommand()
                    c.CommandText = "PRAGMA table_info(" & If(name.Kind = K.Brk, name.Text, "[" & name.Text & "]") & ")"
                    Using r = c.ExecuteReader()
                        While r.Read() : columns.Add(r.GetString(1)) : End While
                    End Using
                End Using
            Next
            For Each p In t
                If p.Kind <> K.Param Then Continue For
                If p.Text.Length > 1 AndAlso columns.Contains(p.Text) Then
                    p.Kind = K.Brk : p.Text = "[" & p.Text & "]"
                    Continue For
                End If
                If values.Count >= parameters.Count Then Throw New InvalidOperationException("No value given for one or more required parameters.")
                values.Add(Bind(parameters(values.Count)))
                p.Kind = K.Sym : p.Text = "@p" & values.Count
            Next
        End Sub

        Private Shared Function Nest(flat As List(Of Tok)) As List(Of Tok)
            Dim stack As New Stack(Of List(Of Tok))
            Dim current As New List(Of Tok)
            For Each t In flat
                If t.Text = "(" Then
                    stack.Push(current) : current = New List(Of Tok)
                ElseIf t.Text = ")" AndAlso stack.Count > 0 Then
                    Dim g = New Tok(K.Group, "", current)
                    current = stack.Pop() : current.Add(g)
                Else
                    current.Add(t)
                End If
            Next
            Return current
        End Function

        ''' <summary>Expression forms, innermost first: [@alias] references, functions, then concatenation.</summary>
        Private Shared Sub Process(list As List(Of Tok))
            Inline(list)
            For Each t In list
                If t.Kind = K.Group Then Process(t.Kids)
            Next
            For i = list.Count - 1 To 0 Step -1
                If list(i).Kind <> K.Word Then Continue For
                Dim g = NextSolid(list, i)
                If g < 0 OrElse list(g).Kind <> K.Group Then Continue For
                Dim x = Join(list(g).Kids)
                Dim made As Tok = Nothing
                Select Case list(i).Up()
                    Case "LEN"
                        list(i).Text = "LENGTH"
                    Case "ISNULL"
                        made = New Tok(K.Group, "", New List(Of Tok) From {list(g), New Tok(K.Sym, " IS NULL")})
                    Case "ISDATE"
                        ' Only text shaped yyyy/M/d with a nonzero month and day counts as a date,
                        ' so 2024/13/45 passes. Jet's IsDate takes other date forms and checks
                        ' that the date exists.
                        made = New Tok(K.Sym, "(IFNULL(" & x & ",'') GLOB '[1-9][0-9][0-9][0-9]/*[0-9]/*[0-9]' AND IFNULL(" & x & ",'') NOT GLOB '*/0/*' AND IFNULL(" & x & ",'') NOT GLOB '*/0')")
                    Case "FORMAT"
                        Dim comma = x.LastIndexOf(",")
                        ' Format with any other pattern is left as written and sent to SQLite,
                        ' where Jet would have formatted the value.
                        If comma < 0 OrElse x.Substring(comma + 1).Trim().ToLowerInvariant() <> "'yyyy/mm/dd'" Then Exit Select
                        Dim v = "(" & x.Substring(0, comma) & ")"
                        made = New Tok(K.Sym, "printf('%s/%02d/%02d',substr(" & v & ",1,4),CAST(substr(" & v & ",6) AS INTEGER),CAST(substr(substr(" & v & ",6),instr(substr(" & v & ",6),'/')+1) AS INTEGER))")
                End Select
                If made IsNot Nothing Then
                    list.RemoveRange(i, g - i + 1)
                    list.Insert(i, made)
                End If
            Next
            Concatenate(list)
        End Sub

        Private Shared Function NextSolid(list As List(Of Tok), i As Integer) As Integer
            For n = i + 1 To list.Count - 1
                If list(n).Kind <> K.Space Then Return n
            Next
            Return -1
        End Function

        Private Shared Function PrevSolid(list As List(Of Tok), i As Integer) As String
            For n = i - 1 To 0 Step -1
                If list(n).Kind <> K.Space Then Return list(n).Up()
            Next
            Return ""
        End Function

        ''' <summary>Jet lets one select item use another's [@alias]; SQLite does not, so the alias's expression is put in its place.</summary>
        Private Shared Sub Inline(list As List(Of Tok))
            Dim sel = list.FindIndex(Function(x) x.Up() = "SELECT")
            If sel < 0 Then Return
            Dim fromAt = list.FindIndex(sel, Function(x) x.Up() = "FROM")
            If fromAt < 0 Then fromAt = list.Count
            Dim aliases As New Dictionary(Of String, List(Of Tok))
            Dim start = sel + 1
            For n = sel + 1 To fromAt
                If n < fromAt AndAlso list(n).Text <> "," Then Continue For
                Dim item = list.GetRange(start, n - start).FindAll(Function(x) x.Kind <> K.Space)
                If item.Count > 2 AndAlso item(item.Count - 2).Up() = "AS" AndAlso item(item.Count - 1).Text.StartsWith("[@") Then
                    Dim asAt = list.IndexOf(item(item.Count - 2), start)
                    aliases(item(item.Count - 1).Text) = list.GetRange(start, asAt - start)
                End If
                start = n + 1
            Next
            If aliases.Count = 0 Then Return
            Replace(list, aliases, sel + 1, fromAt)
        End Sub

        Private Shared Sub Replace(list As List(Of Tok), aliases As Dictionary(Of String, List(Of Tok)), from As Integer, upTo As Integer)
            For n = from To upTo - 1
                Dim t = list(n)
                If t.Kind = K.Group Then Replace(t.Kids, aliases, 0, t.Kids.Count)
                If t.Kind = K.Brk AndAlso aliases.ContainsKey(t.Text) AndAlso Not (n > 0 AndAlso list(n - 1).Text = ".") AndAlso PrevSolid(list, n) <> "AS" Then
                    list(n) = New Tok(K.Group, "", aliases(t.Text).ConvertAll(Function(x) x.Clone()))
                End If
            Next
        End Sub

        ''' <summary>
        ''' Jet's &amp; joins text (Null as '') below + in precedence; SQLite's || binds tighter, so each
        ''' operand is bracketed. + with a text literal beside it joins text too.
        ''' </summary>
        Private Shared Sub Concatenate(list As List(Of Tok))
            Dim start = 0
            Dim n = 0
            While n <= list.Count
                If n < list.Count AndAlso Not Boundaries.Contains(list(n).Text) Then n += 1 : Continue While
                Dim run = list.GetRange(start, n - start)
                Dim op As String = Nothing
                If run.Exists(Function(x) x.Kind = K.Sym AndAlso x.Text = "&") Then
                    op = "&"
                ElseIf run.Exists(Function(x) x.Kind = K.Str) AndAlso run.Exists(Function(x) x.Kind = K.Sym AndAlso x.Text = "+") Then
                    op = "+"
                End If
                If op IsNot Nothing Then
                    Dim parts As New List(Of String)
                    Dim piece As New List(Of Tok)
                    run.Add(New Tok(K.Sym, op))
                    For Each t In run
                        If t.Kind = K.Sym AndAlso t.Text = op Then
                            Dim x = Join(piece).Trim()
                            If piece.FindAll(Function(y) y.Kind <> K.Space).Count = 1 AndAlso Not piece.Exists(Function(y) y.Kind = K.Group OrElse y.Kind = K.Sym) Then
                                parts.Add(If(op = "&" AndAlso piece.Exists(Function(y) y.Kind <> K.Str AndAlso y.Kind <> K.Space), "IFNULL(" & x & ",'')", x))
                            Else
                                parts.Add(If(op = "&", "IFNULL((" & x & "),'')", "(" & x & ")"))
                            End If
                            piece.Clear()
                        Else
                            piece.Add(t)
                        End If
                    Next
                    list.RemoveRange(start, n - start)
                    list.Insert(start, New Tok(K.Sym, " " & String.Join(" || ", parts) & " "))
                    n = start + 1
                End If
                start = n + 1
                n += 1
            End While
        End Sub

    End Class

End Namespace
