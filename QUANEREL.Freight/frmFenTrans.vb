' A form that lists the segment records linked to one vehicle and lets the user add, delete, save
' and reassign them. The caller sets vinid before the form loads. RefreshData then fills the
' shared ds from the grid's SQL. Add, Delete and the carrier edit all work from ds and the
' selected grid row. Deletes stay pending until Save sends ds back, while adding and changing the
' carrier write to the database at once. groupName is read once from config and compared with
' CUSTOMER and GROUP_NAME to decide which rows may be changed.
Imports QUANEREL.Common
Imports System.Data
Imports TMS.GUI.LogixConnector
Imports System.Windows.Forms
Imports TMS.Model

Public Class frmFenTrans
    Dim ds As DataSet
    Public vinid As String
    Dim groupName As String = QUANEREL.Common.CommonHelper.GetGmConfig(3)
    Private Sub frmArRes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.RefreshData()
    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        If ds.HasChanges Then
            If MessageBox.Show("数据有改动，不保存就关闭吗？", "提示", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub CAddButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton1.Click
        '插入全程指令表记录
        ' Adding reloads the grid, so pending edits must be saved first.
        If ds.HasChanges Then
            MessageBox.Show("数据已修改，请先保存")
            Exit Sub
        End If
        Dim f As New frmCreateFen
        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
            '新增一笔分段记录
            Dim fen As DataSet
            Dim newrow, trans As DataRow
            Dim TRANS_ID As String
            ' The condition 1=0 matches no rows, so this returns an empty table that has only the
            ' column schema, ready for NewRow.
            fen = UIProxy.GetDataSet("IFM_JOB_TRANS", " and 1=0")
            trans = fen.Tables(0).NewRow
            trans("TRANS_ID") = UIProxy.GetPKID
            ' Kept so the IFM_PRE_LIST row created below can be linked to this transport row.
            TRANS_ID = trans("TRANS_ID").ToString
            trans("GROUP_NAME") = f.edtGroupName.Text
            trans("TRUCK_NO") = f.edtTruck.Text
            trans("DRIVER") = f.edtdriver1.Text
            trans("TRANS_DATE") = f.edtTRANS_DATE.DateTime
            trans("CREATE_DATE") = UIProxy.GetAppServerDateTime
            trans("CREATE_BY") = UserInfo.userName
            fen.Tables(0).Rows.Add(trans)

            ' Merging the empty IFM_PRE_LIST table into the same DataSet lets one UpdateDataSet
            ' call send both new rows together.
            fen.Merge(UIProxy.GetDataSet("IFM_PRE_LIST", " AND 1=0"))
            newrow = fen.Tables("IFM_PRE_LIST").NewRow
            newrow("CAR_ID") = UIProxy.GetPKID()
            newrow("TRANS_ID") = TRANS_ID
            newrow("VIN_ID") = Me.vinid
            newrow("PARENT_ID") = Me.vinid
            newrow("pol") = f.edtPol.Text
            newrow("FROM_CITY") = f.edtpolcity.Text
            newrow("DEL") = f.edtdel.Text
            newrow("CREATE_BY") = UserInfo.userName
            newrow("CREATE_DATE") = UIProxy.GetAppServerDateTime()
            newrow("TO_CITY") = f.edtdelcity.Text
            newrow("UNIT_RATE_AP") = Val(f.edtAmount.Text)
            newrow("VIN") = ds.Tables(0).Rows(0).Item("VIN")
            newrow("CUSTOMER") = groupName
            newrow("BRAND") = ds.Tables(0).Rows(0).Item("BRAND")
            newrow("TRAN_TYPE") = UserInfo.userName
            newrow("CAR_MODEL") = ds.Tables(0).Rows(0).Item("CAR_MODEL")
            fen.Tables("IFM_PRE_LIST").Rows.Add(newrow)

            ' Only on a successful update are the rows accepted and the grid reloaded; on failure
            ' the form is left as it was.
            If UIProxy.UpdateDataSet(fen) Then
                fen.AcceptChanges()
                MessageBox.Show("已添加指令")
                Me.RefreshData()
            End If
        End If


    End Sub

    Private Sub CRefreshButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRefreshButton1.Click
        Me.RefreshData()

    End Sub

    Private Sub RefreshData()
        ' Doubling each single quote keeps the value inside the SQL literal, so O'B becomes O''B.
        Dim safeVinid As String = Replace(vinid, "'", "''")
        ' Matching either CAR_ID or VIN_ID returns the vehicle's own row plus every segment whose
        ' VIN_ID points to it, such as those added by CAddButton1_Click.
        ds = QUANEREL.Common.CommonHelper.getGridData(Me.grdData.SQL, " and ( IFM_PRE_LIST.CAR_ID = '" & safeVinid & "' OR IFM_PRE_LIST.VIN_ID = '" & safeVinid & "') ", "IFM_PRE_LIST")
        Me.grdData.DataSource = Me.ds.Tables(0)
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        Dim row As DataRow
        row = QUANEREL.Common.CommonHelper.GetSelectDataRow(Me.grdData)
        If row Is Nothing Then
            Exit Sub
        End If
        '只能删除下游分段
        Dim a As Integer = If(row.Item("CUSTOMER").ToString = groupName AndAlso row.Item("SAN_AMOUNT").ToString = "", 0, 1)
        ' a is 0 only when CUSTOMER equals groupName and SAN_AMOUNT is empty. Any other row gives
        ' 1, which blocks the delete.
        If a Then
            MessageBox.Show("只能删除下游分段")
            Exit Sub
        End If
        '已结算不能删除
        If row.Item("AP_ID").ToString <> "" Then
            MessageBox.Show("已结算的分段不能删除")
            Exit Sub
        End If
        ' Delete only marks the row. It reaches the database on Save, and until then HasChanges
        ' makes Close ask for confirmation.
        row.Delete()
    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        If UIProxy.UpdateDataSet(ds) Then
            ds.AcceptChanges()
            AlertControl1.Show(Me, "", "已保存")
        End If
    End Sub
    ''' <summary>
    ''' 修改承运人
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        Dim row As DataRow
        row = QUANEREL.Common.CommonHelper.GetSelectDataRow(Me.grdData)
        If row Is Nothing Then
            Exit Sub
        End If
        Dim s As String = BizHelper.CanEditSupplier(row.Item("TRANS_ID").ToString)
        If s <> "" Then
            MessageBox.Show(s)
            Exit Sub
        End If
        ' AcceptChanges at the end of this method would mark the row unchanged, so any unsaved
        ' edits on it would never be sent by Save.
        If row.RowState = DataRowState.Modified Then
            MessageBox.Show("数据已修改，请先保存")
            Exit Sub
        End If
        If row.Item("GROUP_NAME").ToString = groupName Then
            MessageBox.Show("自营车司机信息无法修改，请联系调度在【车辆调度】板块修改")
            Exit Sub
        End If
        Dim f As New frmValue
        f.Text = "需改承运人"

        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If f.edtValue.Text <> "" Then
                row.Item("GROUP_NAME") = f.edtValue.Text
                ' The change goes straight to IFM_JOB_TRANS, not through ds.
                Dim a As String = "UPDATE IFM_JOB_TRANS SET GROUP_NAME = '" & Replace(f.edtValue.Text, "'", "''") & "' where trans_id='" & Replace(row.Item("TRANS_ID").ToString, "'", "''") & "'"
                UIProxy.ExeSql(a)

            Else
                ' Empty input stores NULL in the database but shows an empty string in the grid.
                row.Item("GROUP_NAME") = ""
                UIProxy.ExeSql("UPDATE IFM_JOB_TRANS SET GROUP_NAME =null  where trans_id='" & Replace(row.Item("TRANS_ID").ToString, "'", "''") & "'")
            End If
            ' Accepting the row keeps the GROUP_NAME change, which is already written, from
            ' counting as a pending edit for Save.
            row.AcceptChanges()
        End If

    End Sub
End Class
