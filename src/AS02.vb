' Maintains the asset-group table in SQL Server through one form: a DevExpress grid lists the
' groups of the asset type chosen in cmbType, and the edit fields add, update or delete one group.
' Every database method opens and closes the one shared sqlconn inside its own Try/Finally, so
' they must run one after another and never nested, and AS02_Load must set the connection string
' before any of them runs. The asset type is always the combo's SelectedIndex + 1 as text, so
' index 0 is stored as "1". Focusing a grid row fills the edit fields, and BtnSave's caption
' switches between the add and edit wording to match.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns

Public Class AS02
    ''' <summary>
    ''' Shared by every database method; each opens it and closes it in Finally, so an open
    ''' connection never outlives a single call.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection

    ''' <summary>
    ''' DataStream is untyped and late-bound, so it accepts both the Byte() read from a file and the
    ''' Object returned by a grid cell. A DBNull photo column gives no image.
    ''' </summary>
    Private Function ImageFromStream(ByVal DataStream) As Image
        If DataStream Is DBNull.Value Then Return Nothing
        Dim ms As New IO.MemoryStream(DataStream, 0, DataStream.Length)
        Return Image.FromStream(ms)
    End Function

    ''' <summary>
    ''' A missing image is saved as the Blank resource in BMP format; any other image is saved as
    ''' PNG. The photo parameter therefore always gets bytes, never a null.
    ''' </summary>
    Private Function ImageToStream(ByVal InputImage As Image) As Byte()
        Dim ms As New IO.MemoryStream
        If InputImage Is Nothing Then
            My.Resources.Blank.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)
        Else
            InputImage.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
        End If

        Return ms.ToArray
    End Function


    Private Sub BtxUploadImageAsset_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles BtxUploadImageAsset.ButtonClick
        ' Button 0 browses for a picture file and shows it; button 1 clears both the path and the
        ' picture.
        If e.Button Is BtxUploadImageAsset.Properties.Buttons(0) Then
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                BtxUploadImageAsset.Text = OpenFileDialog1.FileName
                ImgAsset.Image = ImageFromStream(IO.File.ReadAllBytes(OpenFileDialog1.FileName))
            End If
        ElseIf e.Button Is BtxUploadImageAsset.Properties.Buttons(1) Then
            BtxUploadImageAsset.Text = ""
            ImgAsset.Image = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Refills DataTable1, which the grid shows, with the groups of one asset type. Style 103 in
    ''' the CONVERT turns UPDATE_DATE into dd/mm/yyyy text.
    ''' </summary>
    Private Sub LoadAssetGroup(ByVal AssetType As String)
        ' An empty type loads nothing. A combo with no selection gives "0", not "", so it still
        ' queries.
        If AssetType = "" Then
            Exit Sub
        End If
        Try
            sqlconn.Open()
            Dim da As New SqlClient.SqlDataAdapter

            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = "select ASSET_GROUP, ASSET_GROUP_DESC, ASSET_TYPE, PHOTO_ASSET, USER_ID, CONVERT(VARCHAR(10), UPDATE_DATE, 103) UPDATE_DATE " + _
                                            "from soldevo_group where asset_type = @asset_type"
            da.SelectCommand.Parameters.AddWithValue("@asset_type", AssetType)

            ' Clear first, because Fill would otherwise add the new rows to those already in the
            ' table.
            DataTable1.Clear()
            da.Fill(DataTable1)

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Checks whether the pair (group, type) already has a row. An empty group counts as existing.
    ''' </summary>
    Private Function IsExist(ByVal AssetGroup As String, ByVal assetType As String) As Boolean
        If AssetGroup = "" Then
            Return True
        End If

        ' If the query fails, Flag stays False and callers treat the group as absent.
        Dim Flag As Boolean = False
        Try
            sqlconn.Open()

            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = "select asset_group from soldevo_group where asset_group = @asset_group and asset_type = @asset_type"
            cmd.Parameters.AddWithValue("@asset_group", AssetGroup)
            cmd.Parameters.AddWithValue("@asset_type", assetType)

            Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader
            If reader.Read Then
                Flag = True
            Else
                Flag = False
            End If
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Return Flag
    End Function

    ''' <summary>
    ''' Counts SOLDEVO_ITEM rows that belong to the group through a join on both group and type. Any
    ''' count above zero means the group is in use. On an error the result stays False.
    ''' </summary>
    Private Function isUsed(ByVal assetGroup As String, ByVal assetType As String) As Boolean
        Dim Result As Boolean = False
        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = "SELECT COUNT(*)" + _
                               " FROM SOLDEVO_ITEM AI, SOLDEVO_GROUP AG " + _
                               " WHERE AI.ASSET_GROUP = AG.ASSET_GROUP " + _
                               " AND AI.ASSET_TYPE = AG.ASSET_TYPE " + _
                               " AND AG.ASSET_GROUP = @P_ASSET_GROUP " + _
                               " AND AG.ASSET_TYPE = @P_ASSET_TYPE "
            cmd.Parameters.AddWithValue("@P_ASSET_GROUP", assetGroup)
            cmd.Parameters.AddWithValue("@P_ASSET_TYPE", assetType)
            Dim rd As SqlClient.SqlDataReader = cmd.ExecuteReader
            If rd.Read Then
                If Convert.ToInt16(rd.Item(0).ToString) = 0 Or rd.Item(0).ToString = "" Then
                    Result = False
                Else
                    Result = True
                End If

            End If
            rd.Close()
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return Result
    End Function

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If TbxAssetGroup.Text = "" Then
            msgErr("กรุณากรอกรหัสกลุ่มทรัพย์สิน")
            TbxAssetGroup.Focus()
            Exit Sub
        ElseIf TbxDesc.Text = "" Then
            msgErr("กรุณากรอกคำอธิบายกลุ่มทรัพย์สิน")
            TbxDesc.Focus()
            Exit Sub
        End If
        ' Act picks the SQL: "A" inserts and "U" updates. Message is the success text for that
        ' action.
        Dim Flag As Boolean = False
        Dim Act As String = "A"
        Dim Message As String = ""


        ' The existence check uses the trimmed code, the same value that is written below. A code
        ' of only spaces passes the empty-field check above, trims to "", and IsExist reports it
        ' as existing, so the update path is taken.
        If IsExist(TbxAssetGroup.Text.Trim, (cmbType.SelectedIndex + 1).ToString) = True Then
            Act = "U"
            Message = "แก้ไขข้อมูลเรียบร้อย"
        Else
            Act = "A"
            Message = "เพิ่มข้อมูลเรียบร้อย"
        End If

        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            If Act = "A" Then
                '///INSERT INTO SOLDEVO_GROUP///
                cmd.CommandText = "INSERT INTO SOLDEVO_GROUP(ASSET_GROUP, ASSET_GROUP_DESC, ASSET_TYPE, PHOTO_ASSET, USER_ID, UPDATE_DATE) " + _
                                  " VALUES(@P_ASSET_GROUP, @P_ASSET_GROUP_DESC, @P_ASSET_TYPE, @P_PHOTO_ASSET, @P_USER_ID, GETDATE()) "
            Else
                '///UPDATE SOLDEVO_GROUP///
                cmd.CommandText = "UPDATE SOLDEVO_GROUP " + _
                                    " SET ASSET_GROUP_DESC = @P_ASSET_GROUP_DESC, " + _
                                    " PHOTO_ASSET = @P_PHOTO_ASSET, " + _
                                    " USER_ID = @P_USER_ID, " + _
                                    " UPDATE_DATE = GETDATE() " + _
                                    " WHERE ASSET_GROUP = @P_ASSET_GROUP " + _
                                    " AND ASSET_TYPE = @P_ASSET_TYPE "
            End If
            cmd.Parameters.AddWithValue("@P_ASSET_GROUP", TbxAssetGroup.Text.Trim)
            cmd.Parameters.AddWithValue("@P_ASSET_GROUP_DESC", TbxDesc.Text.Trim)
            ' The photo always goes as a byte array from ImageToStream, so clearing the picture
            ' saves the blank bitmap rather than a null.
            cmd.Parameters.AddWithValue("@P_PHOTO_ASSET", ImageToStream(ImgAsset.Image))
            cmd.Parameters.AddWithValue("@P_ASSET_TYPE", (cmbType.SelectedIndex + 1).ToString)
            cmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            cmd.ExecuteNonQuery()
            Flag = True
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' On success the grid is reloaded and the saved row is refocused. Refocusing raises
        ' FocusedRowChanged, which fills the edit fields again from the fresh row.
        If Flag = True Then
            msgOK(Message)
            Dim assetGroup As String = TbxAssetGroup.Text
            LoadAssetGroup((cmbType.SelectedIndex + 1).ToString)
            FindGridRow(GridControl1, GridView1, "ASSET_GROUP", assetGroup)
            mainMenu.setAssetTypeLabel()

        End If
    End Sub
    ''' <summary>
    ''' Searches the given column from row handle 0 with LocateByValue and focuses the row it finds.
    ''' The found handle is returned; when nothing matches, LocateByValue gives a negative handle,
    ''' which callers test with &gt; -1. If an exception is raised, 0 is returned.
    ''' </summary>
    Private Function FindGridRow(ByVal GridCtr As GridControl, _
                              ByVal GridViewCtr As DevExpress.XtraGrid.Views.Grid.GridView, _
                              ByVal ColumnName As String, _
                              ByVal SearchText As String) As Integer
        Dim Grid As DevExpress.XtraGrid.Views.Base.ColumnView = GridCtr.MainView
        Dim rowHandle, IntRow As Integer
        IntRow = 0
        Try
            With Grid
                Dim col As GridColumn = .Columns(ColumnName)
                rowHandle = .LocateByValue(0, col, SearchText)
                GridViewCtr.FocusedRowHandle = rowHandle
                IntRow = rowHandle
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Return IntRow
    End Function

    ''' <summary>
    ''' Re-enables the main menu entries that open this form.
    ''' </summary>
    Private Sub AS02_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.BtnEditAssetGroup.Enabled = True
        mainMenu.mnuAS02.Enabled = True
    End Sub

    ''' <summary>
    ''' The connection string has to be set here, before the first LoadAssetGroup, because every
    ''' database method uses sqlconn.
    ''' </summary>
    Private Sub AS02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = loginForm.Icon
        sqlconn.ConnectionString = getSqlConnectionStr()
        lblHeader.Text = Me.Text
        LoadAssetGroup((cmbType.SelectedIndex + 1).ToString)
        BtnSave.Text = "เพิ่ม"
    End Sub

    ''' <summary>
    ''' Changing the type reloads the grid for that type only.
    ''' </summary>
    Private Sub cmbType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbType.SelectedIndexChanged
        LoadAssetGroup((cmbType.SelectedIndex + 1).ToString)
    End Sub

    ''' <summary>
    ''' When a typed code already exists, the grid row for that code is focused and the form
    ''' switches to edit mode. When it does not exist, the description and picture are cleared so
    ''' the entry starts as a new group. Unlike the save step, this check does not trim the code.
    ''' </summary>
    Private Sub TbxAssetGroup_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxAssetGroup.Leave
        If TbxAssetGroup.Text = "" Then
            Exit Sub
        End If
        If IsExist(TbxAssetGroup.Text, (cmbType.SelectedIndex + 1).ToString) = True Then
            ' The row can exist in the database yet be missing from the loaded grid. In that case
            ' the fields and caption are left unchanged.
            If FindGridRow(GridControl1, GridView1, "ASSET_GROUP", TbxAssetGroup.Text) > -1 Then
                TbxAssetGroup.Text = GridView1.GetFocusedRowCellValue("ASSET_GROUP").ToString
                TbxDesc.Text = GridView1.GetFocusedRowCellValue("ASSET_GROUP_DESC").ToString
                ImgAsset.Image = ImageFromStream(GridView1.GetFocusedRowCellValue("PHOTO_ASSET"))
                BtnSave.Text = "แก้ไข"
            End If

        Else
            BtnSave.Text = "เพิ่ม"
            TbxDesc.Text = ""
            ImgAsset.Image = Nothing
        End If

    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged

        ' The edit fields follow the focused row only when exactly one row is selected; otherwise
        ' they are cleared and the form is put into add mode.
        If GridView1.SelectedRowsCount = 1 Then
            TbxAssetGroup.Text = GridView1.GetFocusedRowCellValue("ASSET_GROUP").ToString
            TbxDesc.Text = GridView1.GetFocusedRowCellValue("ASSET_GROUP_DESC").ToString
            ImgAsset.Image = ImageFromStream(GridView1.GetFocusedRowCellValue("PHOTO_ASSET"))
            BtnSave.Text = "แก้ไข"
        Else
            TbxAssetGroup.Text = ""
            TbxDesc.Text = ""
            BtnSave.Text = "เพิ่ม"
            ImgAsset.Image = Nothing
        End If


    End Sub

    ''' <summary>
    ''' Repeats the row-to-fields logic when the grid gets focus, so returning to an already focused
    ''' row reloads its values.
    ''' </summary>
    Private Sub GridView1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.GotFocus
        If GridView1.SelectedRowsCount = 1 Then
            TbxAssetGroup.Text = GridView1.GetFocusedRowCellValue("ASSET_GROUP").ToString
            TbxDesc.Text = GridView1.GetFocusedRowCellValue("ASSET_GROUP_DESC").ToString
            ImgAsset.Image = ImageFromStream(GridView1.GetFocusedRowCellValue("PHOTO_ASSET"))
            BtnSave.Text = "แก้ไข"
        Else
            TbxAssetGroup.Text = ""
            TbxDesc.Text = ""
            BtnSave.Text = "เพิ่ม"
            ImgAsset.Image = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Deletion needs the same two fields as saving. It also requires the user to confirm with a
    ''' Yes answer.
    ''' </summary>
    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        If TbxAssetGroup.Text = "" Then
            msgErr("กรุณากรอกรหัสกลุ่มทรัพย์สิน")
            TbxAssetGroup.Focus()
            Exit Sub
        ElseIf TbxDesc.Text = "" Then
            msgErr("กรุณากรอกคำอธิบายกลุ่มทรัพย์สิน")
            TbxDesc.Focus()
            Exit Sub
        End If
        Dim Flag As Boolean = False


        If msgQA("ยืนยันการลบกลุ่มทรัพย์สิน " + TbxAssetGroup.Text + " หรือไม่?") = Windows.Forms.DialogResult.Yes Then
            'ตรวจสอบว่ากลุ่มยังมีอยู่หรือไม่
            If Not IsExist(TbxAssetGroup.Text, (cmbType.SelectedIndex + 1).ToString) Then
                msgErr("ไม่พบกลุ่มทรัพย์สินที่กำลังจะทำการลบ (อาจมีผู้ใช้อื่นลบทรัพย์สินนี้ออกไปก่อนแล้ว)")
                Exit Sub
            End If
            'ตรวจสอบว่ามีทรัพย์สินอยู่ในกลุ่มนี้หรือไม่
            If isUsed(TbxAssetGroup.Text, (cmbType.SelectedIndex + 1).ToString) Then
                msgErr("มีทรัพย์สินบางรายการอยู่ในกลุ่มทรัพย์สินนี้   ไม่สามารถลบกลุ่มทรัพย์สินนี้ได้")
                Exit Sub
            End If

            Try
                sqlconn.Open()
                Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
                ' The row is matched on both the trimmed code and the type, the same key used by
                ' the insert and update statements.
                cmd.CommandText = "DELETE FROM SOLDEVO_GROUP WHERE ASSET_GROUP = @P_ASSET_GROUP AND ASSET_TYPE = @P_ASSET_TYPE "
                cmd.Parameters.AddWithValue("@P_ASSET_GROUP", TbxAssetGroup.Text.Trim)
                cmd.Parameters.AddWithValue("@P_ASSET_TYPE", (cmbType.SelectedIndex + 1).ToString)
                cmd.ExecuteNonQuery()
                Flag = True
            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try
            ' After deleting, the code and description are cleared and the grid is reloaded
            ' without the removed row.
            If Flag = True Then
                msgOK("ลบข้อมูลเรียบร้อย")
                TbxAssetGroup.Text = ""
                TbxDesc.Text = ""
                BtnSave.Text = "เพิ่ม"
                LoadAssetGroup((cmbType.SelectedIndex + 1).ToString)
            End If
        End If

    End Sub
End Class
