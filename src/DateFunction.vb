''' <summary>
''' Date text in the program's form: dates are typed dd/MM/yyyy with the Gregorian year
''' (the masks of AST01-AST05 and ASR11) and go to the database as yyyy-MM-dd (convertTH2DB).
''' </summary>
Public Module DateFunction

    ''' <summary>Today as dd/MM/yyyy, e.g. "05/03/2009", whatever the machine's culture.</summary>
    Public Function THDateNow() As String
        Return Date.Now.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>"05/03/2009" gives "2009-03-05"; an empty box gives "".</summary>
    Public Function ThDate2DBDate(ByVal thDate As String) As String
        Return convertTH2DB(thDate.Trim)
    End Function

End Module
