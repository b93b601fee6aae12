' Shared helpers and global state for a WinForms program backed by SQL Server: Thai-style
' day/month/year date checks and conversion, local IPv4 lookup, server numbering from an INI file,
' message boxes, and filling DevExpress lookups and DataTables from queries. The module-level CF*
' values are set elsewhere and read by getSqlConnectionStr when the connection string is built.
' Date helpers expect "d/m/yyyy" text with the year last, and dateCompare relies on convertTH2DB
' to reorder it before parsing.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors

Module assetModule
    ''' <summary>
    ''' Typed as Object, so getSqlConnectionStr concatenates them late-bound; CFDataSource, CFUser
    ''' and CFDatabase must be set before a connection string is requested.
    ''' </summary>
    Public CFDataSource, CFDescription, CFDatabase, CFAccountDatabase, CFFactoryDatabase, CFGLDatabase, CFUser, CFPassword As Object
    Public LoginUser, LoginLevel, LoginName, LoginManagerFlag, LoginAccountFlag, LoginFactoryFlag, Department, UserDEP As Object
    Public LoginUserGroup As Object

    Function isAvailableDate(ByVal inputDate As String) As Boolean
        If inputDate = "" Then
            Return False
        End If
        Dim FebMaxDay As Integer = 0
        Dim TotalDay As Integer = 0
        Dim gDate() As String = inputDate.Split("/")
        ' A year divisible by 4 gives February 29 days, e.g. "29/2/2024" passes while "29/2/2023"
        ' fails.
        If Convert.ToInt16(gDate(2)) Mod 4 = 0 Then
            FebMaxDay = 29
        Else
            FebMaxDay = 28
        End If

        ' Month is shifted to zero-based, so case 0 is January and case 1 February; a month
        ' outside 1–12 falls to Case Else and is rejected.
        Select Case Convert.ToInt16(gDate(1)) - 1
            Case 0, 2, 4, 6, 7, 9, 11
                TotalDay = 31
            Case 3, 5, 8, 10
                TotalDay = 30
            Case 1
                TotalDay = FebMaxDay
            Case Else
                Return False
        End Select

        If Convert.ToInt16(gDate(0)) < 1 Or Convert.ToInt16(gDate(0)) > TotalDay Then
            Return False
        End If

        Return True

    End Function

    Function convertTH2DB(ByVal inputDate As String) As String
        If inputDate = "" Then
            Return ""
        End If

        Dim gDate() As String = inputDate.Split("/")

        ' Reorders "d/m/yyyy" into "yyyy-mm-dd" with zero padding, e.g. "5/3/2024" becomes
        ' "2024-03-05".
        Return gDate(2).Trim.PadLeft(4, "0") & "-" & gDate(1).Trim.PadLeft(2, "0") & "-" & gDate(0).Trim.PadLeft(2, "0")

    End Function

    Function getLocalIP() As String
        Dim localIP As String = ""
        ' Environment.OSVersion text such as "Microsoft Windows NT 6.1..." selects the IPv4
        ' search; any other version takes the first host address whatever its family.
        If OSVersion().Contains("NT 6") Then
            ' On NT 6 systems the first IPv4 address of the host is used.
            For Each address As System.Net.IPAddress In System.Net.Dns.GetHostEntry(System.Environment.MachineName).AddressList
                If address.AddressFamily = Net.Sockets.AddressFamily.InterNetwork Then
                    localIP = address.ToString
                    Exit For
                End If
            Next
        Else

            localIP = System.Net.Dns.GetHostEntry(System.Environment.MachineName).AddressList(0).ToString
        End If

        Return localIP
    End Function

    Function OSVersion() As String
        Return Environment.OSVersion.ToString
    End Function

    Function getMaskIP() As String
        Dim localIPSet() As String
        Dim maskIP As String = ""
        Dim fullIP As String = ""
        fullIP = getLocalIP()

        localIPSet = fullIP.Split(".")
        maskIP = localIPSet(0) & "." & localIPSet(1) & "." & localIPSet(2)

        Return maskIP

    End Function

    Function getServerList() As ArrayList
        Dim serverList As New ArrayList
        Dim hostAddressList() As Net.IPAddress = System.Net.Dns.GetHostEntry(String.Empty).AddressList
        Dim localIPAddress As New List(Of String)

        For Each address As System.Net.IPAddress In hostAddressList
            If address.AddressFamily = Net.Sockets.AddressFamily.InterNetwork Then
                localIPAddress.Add(address.ToString)
                ' Only the first IPv4 address is kept, so the auto-select loop below compares a
                ' single prefix.
                Exit For
            End If
        Next

        ' loginForm.iniPath must already point at the INI file; when it is absent, an empty list
        ' is returned after the error box.
        Dim cfgFILE As IniFile = New IniFile(loginForm.iniPath)
        If cfgFILE.IsCFGFileExist = False Then
            msgErr("ไม่พบไฟล์ CFG_MULTISERVER.INI ในโฟลเดอร์โปรแกรม")
            Return serverList
        End If

        'Read Value From CFG_MULTISERVER.INI

        Dim numOfServer As Integer = Val(cfgFILE.GetString("GENERAL", "DATABASE_COUNT", "5"))
        Dim autoFlag As String = cfgFILE.GetString("GENERAL", "AUTO_SELECT_SERVER", "")
        Dim ipSet As String
        Dim index As Integer

        If autoFlag.ToUpper = "TRUE" Then
            For index = 0 To numOfServer - 1
                For Each ipAddress As String In localIPAddress
                    ipSet = ipAddress.Substring(0, ipAddress.LastIndexOf("."))
                    ' Section names are two-digit, so index 0 reads DATABASE_01.
                    If cfgFILE.GetString("DATABASE_" & (index + 1).ToString("00"), "IPFORMAT", "192.168.1") = ipSet Then
                        serverList.Add(index + 1)
                    End If
                Next
            Next
        Else
            For index = 0 To numOfServer - 1
                serverList.Add(index + 1)
            Next
        End If

        Return serverList

    End Function

    ''' <summary>
    ''' Both dates go through convertTH2DB, so they must be "d/m/yyyy"; any Compare result other
    ''' than 0 or 1 returns -1.
    ''' </summary>
    Function dateCompare(ByVal firstTHDate As String, ByVal secondTHDate As String) As Integer    '0=equal 1=first is greater -1=second is greater
        Dim pFirstDate As Date = Convert.ToDateTime(convertTH2DB(firstTHDate), New System.Globalization.CultureInfo("en-US"))
        Dim pSecondDate As Date = Convert.ToDateTime(convertTH2DB(secondTHDate), New System.Globalization.CultureInfo("en-US"))

        If Date.Compare(pFirstDate, pSecondDate) = 0 Then
            Return 0
        ElseIf Date.Compare(pFirstDate, pSecondDate) = 1 Then
            Return 1
        End If

        Return -1
    End Function

    Sub msgOK(ByVal inputMsg As String)
        MessageBox.Show(inputMsg, "ผลการทำงาน", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Sub msgErr(ByVal inputMsg As String)
        MessageBox.Show(inputMsg, "ผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Sub msgWarn(ByVal inputMsg As String)
        MessageBox.Show(inputMsg, "ผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    Function msgQA(ByVal inputMsg As String) As DialogResult
        Return MessageBox.Show(inputMsg, "ยืนยัน", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
    End Function

    Function getSqlConnectionStr() As String
        Return "workstation id=" + CFDataSource + ";packet size=4096;user id=" + CFUser + ";Password=YOUR_PASSWORD;data source=" + CFDataSource + ";persist security info=False;initial catalog=" + CFDatabase
    End Function

    '######################################################
    '       fillLookup
    '######################################################
    Sub fillLookup(ByVal sqlconnect As SqlClient.SqlConnection, ByVal sqlStr As String, ByVal lookupCtl As LookUpEdit, ByVal colName1 As String, ByVal colName2 As String, ByVal displayMem As String, ByVal valueMem As String, ByVal nullRowFlag As Boolean)
        ' Opens the connection itself and closes it in Finally, so the caller must pass it closed.
        sqlconnect.Open()
        Try
            Dim sqlcmd As SqlClient.SqlCommand
            Dim sqlDTA As SqlClient.SqlDataAdapter
            Dim dtable As DataTable
            Dim thisDR As DataRow
            dtable = New DataTable
            sqlcmd = sqlconnect.CreateCommand
            sqlcmd.CommandText = sqlStr
            sqlDTA = New SqlClient.SqlDataAdapter
            sqlDTA.SelectCommand = sqlcmd
            sqlDTA.Fill(dtable)
            ' The blank row is appended last; its first two columns are set to empty strings, so
            ' the query needs at least two columns that accept text.
            If nullRowFlag = True Then
                thisDR = dtable.NewRow
                thisDR.Item(0) = ""
                thisDR.Item(1) = ""
                dtable.Rows.Add(thisDR)
            End If
            lookupCtl.Properties.DataSource = dtable
            ' The lookup must already define at least two columns; their field names are rebound
            ' on each call.
            lookupCtl.Properties.Columns(0).FieldName = colName1
            lookupCtl.Properties.Columns(1).FieldName = colName2
            lookupCtl.Properties.DisplayMember = displayMem
            lookupCtl.Properties.ValueMember = valueMem
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconnect.Close()
        End Try
        lookupCtl.ClosePopup()
    End Sub

    Sub fillDataTable(ByVal sqlconnect As SqlClient.SqlConnection, ByVal sqlStr As String, ByVal inputDataTable As DataTable)
        Try
            Dim sqlcmd As SqlClient.SqlCommand
            Dim sqlDTA As SqlClient.SqlDataAdapter
            sqlcmd = sqlconnect.CreateCommand
            sqlcmd.CommandText = sqlStr
            sqlDTA = New SqlClient.SqlDataAdapter
            sqlDTA.SelectCommand = sqlcmd
            ' Clears existing rows so repeated calls replace the contents; Fill opens and closes a
            ' closed connection on its own, so no explicit Open is needed here.
            inputDataTable.Clear()
            sqlDTA.Fill(inputDataTable)
        Catch ex As Exception
            msgErr(ex.Message)
        End Try
    End Sub

End Module
