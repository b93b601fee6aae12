' Lets a user filter the asset list across branches, then export or print what the grid shows.
' Load fills two lookup editors: asset types from eight hard-coded code and name pairs, and
' departments from a query on the shared connection. Search passes those choices and the text
' filters to a stored procedure and refills DataTable1, which GridView1 displays. Export and print
' both read back through GridView1, so they follow the last search as the grid currently shows it.
' Closing the form turns two main menu items back on.
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting

Public Class ASR11
    ''' <summary>
    ''' Shared by Load and Search. Its connection string is only set in Load, so Search depends on
    ''' Load having run first; each adapter Fill opens and closes it as needed.
    ''' </summary>
    Dim sqlconn As New SqlConnection

    Private Sub ASR11_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        mainMenu.btnTransEdit.Enabled = True
        mainMenu.mnuASR11.Enabled = True
    End Sub

    Private Sub ASR11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Icon = loginForm.Icon

        sqlconn.ConnectionString = assetModule.getSqlConnectionStr()

        Try
            Dim dtb As New DataTable

            ' Untyped columns hold strings, so the value member yields codes "1" to "8" as text,
            ' which Search sends on through EditValue.ToString.
            dtb.Columns.Add("ASSET_TYPE")
            dtb.Columns.Add("ASSET_TYPE_NAME")
            dtb.Rows.Add(New String() {"1", "ที่ดินและส่วนปรับปรุงที่ดิน"})
            dtb.Rows.Add(New String() {"2", "อาคารโรงงานและสิ่งปลูกสร้าง"})
            dtb.Rows.Add(New String() {"3", "เครื่องจักร"})
            dtb.Rows.Add(New String() {"4", "อุปกรณ์และเครื่องมือใช้ในโรงงาน"})
            dtb.Rows.Add(New String() {"5", "อุปกรณ์สำนักงาน"})
            dtb.Rows.Add(New String() {"6", "เครื่องตกแต่ง เฟอร์นิเจอร"})
            dtb.Rows.Add(New String() {"7", "ยานพาหนะ"})
            dtb.Rows.Add(New String() {"8", "โปรแกรมคอมพิวเตอร"})

            LueAssetType.Properties.DataSource = dtb
            LueAssetType.Properties.DisplayMember = "ASSET_TYPE_NAME"
            LueAssetType.Properties.ValueMember = "ASSET_TYPE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim sa As New SqlDataAdapter
            Dim dtb As DataTable

            sa.SelectCommand = sqlconn.CreateCommand
            sa.SelectCommand.CommandText = "select DEPARTMENT_ID, DEPARTMENT_NAME from SOLDEVO_DEPARTMENT order by DEPARTMENT_ID"

            dtb = New DataTable()
            sa.Fill(dtb)

            LueDepartCode.Properties.DataSource = dtb
            ' Display and value members are both the ID, so the editor shows department codes, not
            ' names.
            LueDepartCode.Properties.DisplayMember = "DEPARTMENT_ID"
            LueDepartCode.Properties.ValueMember = "DEPARTMENT_ID"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

   
    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        Try
            Dim sa As New SqlDataAdapter

            sa.SelectCommand = sqlconn.CreateCommand
            sa.SelectCommand.CommandType = CommandType.StoredProcedure
            sa.SelectCommand.CommandText = "[GET_ASSET_ALL_BRANCH]"

            ' With nothing picked, an empty string goes to the procedure; the text filters below
            ' likewise pass empty trimmed text when left blank.
            If LueAssetType.EditValue Is Nothing Then
                sa.SelectCommand.Parameters.AddWithValue("@ASSET_TYPE", "")
            Else
                sa.SelectCommand.Parameters.AddWithValue("@ASSET_TYPE", LueAssetType.EditValue.ToString)
            End If

            If LueDepartCode.EditValue Is Nothing Then
                sa.SelectCommand.Parameters.AddWithValue("@DEPARTMENT_CODE", "")
            Else
                sa.SelectCommand.Parameters.AddWithValue("@DEPARTMENT_CODE", LueDepartCode.EditValue.ToString)
            End If

            sa.SelectCommand.Parameters.AddWithValue("@AC_CODE_FROM", TbxACCodeFrom.Text.Trim)
            sa.SelectCommand.Parameters.AddWithValue("@AC_CODE_TO", TbxACCodeTo.Text.Trim)
            sa.SelectCommand.Parameters.AddWithValue("@ASSET_CODE", TbxAssetCode.Text.Trim)
            ' Buy dates are typed as text and converted by DateFunction.ThDate2DBDate before being
            ' passed.
            sa.SelectCommand.Parameters.AddWithValue("@BDATE", DateFunction.ThDate2DBDate(TbxBuyDateFrom.Text.Trim))
            sa.SelectCommand.Parameters.AddWithValue("@EDATE", DateFunction.ThDate2DBDate(TbxBuyDateTo.Text.Trim))
            ' The flag is "*" when only destroyed assets are wanted, otherwise empty.
            sa.SelectCommand.Parameters.AddWithValue("@DESTROY_FLAG", IIf(ChkDestroyed.Checked, "*", ""))
            sa.SelectCommand.Parameters.AddWithValue("@EMP_CODE", TbxEmpName.Text.Trim)

            ' Clearing first empties DataTable1, so Fill does not add the new rows to an earlier
            ' search's results.
            DataSet1.Clear()

            sa.Fill(DataTable1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                GridView1.ExportToXls(SaveFileDialog1.FileName)
                MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim x As Integer
        Dim rpt As New ASR11_Report

        rpt.LblDate.Text = DateFunction.THDateNow

        rpt.LblTime.Text = DateTime.Now.ToString("HH:mm:ss")

        rpt.LblDestroyed.Text = IIf(ChkDestroyed.Checked, "(เฉพาะทรัพย์สินที่ถูกทำลาย)", "(สถานะทรัพย์สินทั้งหมด)")

        ' The four branches cover which date fields are filled; for example From filled and To
        ' empty gives the open-ended label. The tests use untrimmed text while the labels use
        ' trimmed text.
        If TbxBuyDateFrom.Text = "" And TbxBuyDateTo.Text = "" Then
            rpt.LblDateRange.Text = "วันที่ซื้อ : ทุกช่วงระยะเวลา"
        ElseIf (TbxBuyDateFrom.Text <> "") And (TbxBuyDateTo.Text = "") Then
            rpt.LblDateRange.Text = "วันที่ซื้อ : ตั้งแต่วันที่ " & TbxBuyDateFrom.Text.Trim & " เป็นต้นไป"
        ElseIf (TbxBuyDateFrom.Text = "") And (TbxBuyDateTo.Text <> "") Then
            rpt.LblDateRange.Text = "วันที่ซื้อ : ตั้งแต่เริ่มต้นจนถึงวันที่ " & TbxBuyDateTo.Text.Trim
        Else
            rpt.LblDateRange.Text = "วันที่ซื้อ : ตั้งแต่วันที่ " & TbxBuyDateFrom.Text.Trim & " จนถึงวันที่ " & TbxBuyDateTo.Text.Trim
        End If

        ' Clone copies only the schema; the rows are imported one by one below.
        rpt.DataSet1.Tables.Add(DataTable1.Clone())

        ' DataRowCount counts the grid's data rows after its own filtering, in grid order, so the
        ' report matches the grid; an empty grid gives a report with no rows.
        For x = 0 To GridView1.DataRowCount - 1
            ' GetDataSourceRowIndex converts the grid's data row handle into the row's index in
            ' DataTable1.
            rpt.DataSet1.Tables(0).ImportRow(DataTable1.Rows(GridView1.GetDataSourceRowIndex(x)))
        Next

        rpt.ShowPreviewDialog()
    End Sub

End Class
