Imports TMS.GUI.Control
Imports QUANEREL.Common
Imports TMS.GUI.LogixConnector
Imports DevExpress.XtraEditors
''' <summary>
''' Controls, layout and the CBaseForm base class come from the designer partial. Edits one car
''' (IFM_PRE_LIST row carId, "修改商品车信息" of ucCarManager) and lists its trips; a save is
''' recorded in HIS_EDIT_CAR (shown by frmEditCarHis) and returns OK.
''' </summary>
Public Class frmCarEdit
    ''' <summary>
    ''' Set by the caller before the form loads; Load passes it through Val, so "12abc" becomes "12"
    ''' and an empty or non-numeric value becomes "0".
    ''' </summary>
    Public carId As String = ""
    ''' <summary>
    ''' Holds the car row loaded in Load; the save handler reads its first row and its pending
    ''' changes.
    ''' </summary>
    Private ds As DataSet

    Private Sub frmCarEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The tags and edts arrays are paired by index, so a new bound field must be inserted at
        ' the same position in both.
        Dim tags() As String = {"CUSTOMER", "ORDER_DATE", "PLAN_DATE", "MANUAL_CREATE_DATE", "VIN", "BRAND", "CAR_MODEL", "CREATE_BY", "POL", "FROM_CITY", "POL_CONTACT", "KEYS", "DEL", "TO_CITY", "DEL_CONTACT", "AR"}
        Dim edts() As BaseEdit = {CComboBoxEdit1, CDateEdit1, CDateEdit3, CDateEdit2, CTextEdit3, CComboBoxEdit3, CTextEdit2, CTextEdit9, CTextEdit1, CTextEdit5, CTextEdit8, CTextEdit10, CTextEdit6, CTextEdit4, CTextEdit7, CTextEdit11}
        For i As Integer = 0 To tags.Length - 1
            edts(i).Tag = "IFM_PRE_LIST." & tags(i)
        Next
        CommonHelper.InitTScomboBoxEdit(CComboBoxEdit1, "TS_CUSTOMER")
        CommonHelper.InitTScomboBoxEdit(CComboBoxEdit3, "TS_BRAND")
        Dim id As String = Val(carId).ToString()
        ds = UIProxy.GetDataSet("IFM_PRE_LIST", " AND CAR_ID = @p0", id)
        BindFields(Me, ds)
        ' Save is enabled only when a car row was found, which lets the click handler read Rows(0)
        ' without a check.
        CSaveButton1.Enabled = ds.Tables(0).Rows.Count > 0
        ' Paired by index with cols, like the editor arrays above.
        Dim fields() As String = {"SEQ_NO", "POL", "DEL", "TRANS_BY", "GROUP_NAME", "DRIVER", "TRUCK_NO", "TRANS_NO", "REMARK"}
        Dim cols() As DevExpress.XtraGrid.Columns.GridColumn = {GridColumn1, GridColumn2, GridColumn9, GridColumn3, GridColumn4, GridColumn5, GridColumn6, GridColumn7, GridColumn8}
        For i As Integer = 0 To fields.Length - 1
            cols(i).FieldName = fields(i)
        Next
        ' The same id is matched against both CAR_ID and VIN_ID, and the DEL column shows POD when
        ' it is not null. The inner join drops list rows that have no IFM_JOB_TRANS match.
        grdList.DataSource = UIProxy.GetDataSetBySql("SELECT IFM_PRE_LIST.SEQ_NO,IFM_PRE_LIST.POL,NVL(IFM_PRE_LIST.POD,IFM_PRE_LIST.DEL) DEL,IFM_PRE_LIST.TRANS_BY,IFM_JOB_TRANS.GROUP_NAME,IFM_JOB_TRANS.DRIVER,IFM_JOB_TRANS.TRUCK_NO,IFM_JOB_TRANS.TRANS_NO,IFM_JOB_TRANS.REMARK FROM IFM_PRE_LIST,IFM_JOB_TRANS WHERE IFM_PRE_LIST.TRANS_ID = IFM_JOB_TRANS.TRANS_ID AND (IFM_PRE_LIST.CAR_ID = @p0 OR IFM_PRE_LIST.VIN_ID = @p1) ORDER BY IFM_PRE_LIST.SEQ_NO", id, id).Tables(0)
    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        ' With no edits, the dialog closes as Cancel and no history row is written.
        If Not ds.HasChanges Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Return
        End If
        ' The condition 1=0 returns no rows, so the call yields only the table schema used to
        ' build the new history row.
        Dim his As DataSet = UIProxy.GetDataSet("HIS_EDIT_CAR", " AND 1=0")
        Dim r As DataRow = his.Tables(0).NewRow
        r("INTER_ID") = UIProxy.GetPKID()
        r("CAR_ID") = ds.Tables(0).Rows(0)("CAR_ID")
        r("EDIT_DATE") = UIProxy.GetAppServerDateTime()
        r("EDIT_BY") = TMS.Model.UserInfo.userName
        Dim car As DataRow = ds.Tables(0).Rows(0)
        ' Compares each column's original and current values as strings, so a VIN changed from ABC
        ' to ABD gives "VIN：ABC→ABD", and entries are joined with "；".
        r("EDIT_CONTENT") = String.Join("；", ds.Tables(0).Columns.Cast(Of DataColumn)().Where(Function(c) car(c, DataRowVersion.Original).ToString <> car(c).ToString).Select(Function(c) c.ColumnName & "：" & car(c, DataRowVersion.Original).ToString & "→" & car(c).ToString))
        his.Tables(0).Rows.Add(r)
        ' AndAlso writes the history row only after the car update succeeds.
        If UIProxy.UpdateDataSet(ds) AndAlso UIProxy.UpdateDataSet(his) Then
            ds.AcceptChanges()
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            MessageBox.Show("保存失败，请检查下字段长度和网路情况。")
        End If
    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        ' Closes the dialog without writing anything.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
