' Stand-in for SQL Server, written from the program's calls: rewrites the T-SQL forms the program
' sends that MariaDB (sql_mode MSSQL, which takes [brackets]) does not take.
Module TSql

    Private Const Opt As RegexOptions = RegexOptions.IgnoreCase

    Function Rewrite(sql As String) As String
        ' CONVERT(VARCHAR(n), d, 103) is dd/mm/yyyy; style 120 is yyyy-mm-dd hh:mi:ss cut to n characters.
        sql = Regex.Replace(sql, "CONVERT\s*\(\s*N?VARCHAR\s*\(\s*(\d+)\s*\)\s*,\s*([^,()]+?)\s*,\s*(\d+)\s*\)", AddressOf ConvertStyle, Opt)
        sql = Regex.Replace(sql, "\bGETDATE\s*\(\s*\)", "NOW()", Opt)
        sql = Regex.Replace(sql, "\bISNULL\s*\(", "IFNULL(", Opt)
        ' db.dbo.name names the table of database db.
        sql = Regex.Replace(sql, "\.\[?dbo\]?\.", ".", Opt)
        ' @p + '%' is string concatenation.
        sql = Regex.Replace(sql, "(@\w+|'[^']*')\s*\+\s*('[^']*')", "CONCAT($1, $2)")
        sql = Regex.Replace(sql, "('[^']*')\s*\+\s*(@\w+)", "CONCAT($1, $2)")
        ' SELECT TOP n ... becomes SELECT ... LIMIT n.
        Dim top As Match = Regex.Match(sql, "^\s*SELECT\s+TOP\s+\(?(\d+)\)?\s+", Opt)
        If top.Success Then sql = "SELECT " & sql.Substring(top.Length).TrimEnd().TrimEnd(";"c) & " LIMIT " & top.Groups(1).Value
        ' Old outer joins: FROM a x, b y WHERE x.c *= y.d AND ... become LEFT JOINs.
        If sql.Contains("*=") Then sql = Regex.Replace(sql, "FROM\s+(\w+\s+\w+(?:\s*,\s*\w+\s+\w+)+)\s+WHERE\s+((?:\w+\.\w+\s*\*=\s*\w+\.\w+\s+AND\s+)+)", AddressOf OuterJoins, Opt)
        Return sql
    End Function

    Private Function ConvertStyle(m As Match) As String
        Dim expr As String = m.Groups(2).Value
        Select Case m.Groups(3).Value
            Case "103" : Return "DATE_FORMAT(" & expr & ", '%d/%m/%Y')"
            Case "120" : Return "LEFT(DATE_FORMAT(" & expr & ", '%Y-%m-%d %H:%i:%s'), " & m.Groups(1).Value & ")"
        End Select
        Return "CAST(" & expr & " AS CHAR(" & m.Groups(1).Value & "))"
    End Function

    Private Function OuterJoins(m As Match) As String
        Dim conds = Regex.Matches(m.Groups(2).Value, "(\w+\.\w+)\s*\*=\s*(\w+)\.(\w+)")
        Dim inner As New List(Of String)
        Dim outer As New List(Of String)
        For Each t As String In m.Groups(1).Value.Split(","c)
            Dim parts = t.Trim().Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            Dim alias1 As String = parts(1)
            Dim ons = (From c As Match In conds Where String.Equals(c.Groups(2).Value, alias1, StringComparison.OrdinalIgnoreCase)
                       Select c.Groups(1).Value & " = " & c.Groups(2).Value & "." & c.Groups(3).Value).ToList()
            If ons.Count = 0 Then
                inner.Add(parts(0) & " " & alias1)
            Else
                outer.Add(" LEFT JOIN " & parts(0) & " " & alias1 & " ON " & String.Join(" AND ", ons))
            End If
        Next
        Return "FROM " & String.Join(" CROSS JOIN ", inner) & String.Join("", outer) & " WHERE "
    End Function

End Module
