' Lets a user who holds the quick-dispatch privilege choose a kind of new transport plan, then
' opens the matching editor for it. For the two short-haul kinds, the code builds new transport
' rows in the IFM_JOB_TRANS table and linked vehicle-list rows in the IFM_PRE_LIST table, all in
' memory. Both builders start from the dataset returned by getTransData with "-99" and give every
' row a fresh ID from GetPKID. Each child row is tied to its transport through TRANS_ID. The
' filled dataset and an empty dataset for deletions then go to a shown frmTransEditNew, which
' binds its focused row.
Imports TMS.Base
Imports QUANEREL.Common
Imports DevExpress.XtraEditors
Imports TMS.GUI.LogixConnector
Imports TMS.Model
Imports DevExpress.XtraBars
Imports Newtonsoft.Json
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.StyleFormatConditions
Imports TMS.GUI


Public Class TmsHelper
    Public Shared Sub quickNewTrans(Optional ByRef dtList As DataTable = Nothing)
        ' Without privilege "020202", the user gets a message and no dialog opens.
        If Not UserInfo.HasPrivilege("020202") Then
            MessageBox.Show("您没有【快捷派单】权限")
            Exit Sub
        End If
        Dim frm2 As New frmSelectNewPlan
        ' Only an OK result goes on. An orderType other than the four checked here closes the
        ' dialog without doing anything.
        If frm2.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If frm2.orderType = orderType.快捷发运 Then
                Dim frm As New frmEasyPlan
                frm.ShowDialog()
            ElseIf frm2.orderType = orderType.空指令 Then
                Dim frm As New frmTransEdit
                frm.b_new = True
                frm.ShowDialog()
            ElseIf frm2.orderType = orderType.短驳单指令 Then
                CreateDDone()

            ElseIf frm2.orderType = orderType.短驳批量 Then
                CreateDDmuti()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Makes edtMuti identical short-haul transports, each with a copy of every live row in
    ''' frm1.dtNew. For example, edtMuti "3" and two live rows give 3 transport rows and 6 list
    ''' rows.
    ''' </summary>
    Public Shared Sub CreateDDone()

        Try
            Dim frm1 As New frmZi
            If frm1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Val turns empty or non-numeric text into 0, so nothing is built or shown in that
                ' case.
                If Val(frm1.edtMuti.Text) > 0 Then
                    Dim frm As New frmTransEditNew
                    Dim dsTmp As DataSet = UIProxy.ExecuteQuery("Trans", "getTransData", "-99", UserInfo.userCode)
                    Dim j As Integer = 0
                    For j = 0 To Val(frm1.edtMuti.Text) - 1
                        Dim row As DataRow = dsTmp.Tables("IFM_JOB_TRANS").NewRow

                        row("TRANS_ID") = UIProxy.GetPKID()
                        row("CREATE_DATE") = UIProxy.GetAppServerDateTime()
                        row("CREATE_BY") = UserInfo.userName
                        row("TRANS_DATE") = frm1.edtTransDate.EditValue
                        row("DRIVER") = frm1.edtDriver.EditValue
                        row("GROUP_NAME") = frm1.edtGroupName.EditValue
                        row("TRUCK_NO") = frm1.edtTruck.EditValue
                        row("TRUCK_MODEL") = frm1.edtTruckModel.EditValue
                        row("STATUS") = "未发送"

                        ' APP_USER_ID is written only when the dialog supplies a non-empty value.
                        ' Otherwise the column keeps its default.
                        If frm1.app_user_id <> "" Then
                            row("APP_USER_ID") = frm1.app_user_id
                        End If
                        row("TRANS_TYPE") = "短驳"
                        row("METERS_PLUS_REMARK") = frm1.edtAddress.EditValue
                        dsTmp.Tables("IFM_JOB_TRANS").Rows.Add(row)

                        ' Deleted rows are skipped, because reading their fields would throw.
                        For Each dr As DataRow In frm1.dtNew.Rows
                            Dim rowList As DataRow
                            If dr.RowState <> DataRowState.Deleted Then

                                rowList = dsTmp.Tables("IFM_PRE_LIST").NewRow
                                rowList("CAR_ID") = UIProxy.GetPKID()
                                ' This shared TRANS_ID is what ties each vehicle row to the
                                ' transport created just above it.
                                rowList("TRANS_ID") = row("TRANS_ID")
                                rowList("CUSTOMER") = dr("CUSTOMER")
                                rowList("BRAND") = dr("BRAND")
                                rowList("POL") = dr("POL")
                                rowList("DEL") = dr("DEL")
                                rowList("CAR_MODEL") = dr("CAR_MODEL")
                                rowList("B_CONFIRM") = -1

                                ' When no order date was picked, DBNull is stored instead of
                                ' Nothing.
                                rowList("ORDER_DATE") = IIf(frm1.edtOrderDate.EditValue Is Nothing, DBNull.Value, frm1.edtOrderDate.EditValue)
                                rowList("MANUAL_CREATE_DATE") = UIProxy.GetAppServerDateTime()
                                rowList("CREATE_BY") = UserInfo.userName
                                dsTmp.Tables("IFM_PRE_LIST").Rows.Add(rowList)

                            End If
                        Next
                        If j > Val(frm1.edtMuti.Text) Then
                            Exit For
                        End If
                    Next

                    ' The " AND 1 = 0" filter matches no rows, so this returns the table's
                    ' structure with no records for the editor's deletion tracking.
                    Dim dsDel As DataSet = UIProxy.GetDataSet("IFM_PRE_LIST_DEL", " AND 1 = 0")

                    frm.ds = dsTmp
                    frm.dsDel = dsDel
                    ' iRow is read from the view's focused handle before the grid gets its data
                    ' source. BindData uses it only after the form is shown.
                    frm.iRow = frm.grvTrans.GetDataSourceRowIndex(frm.grvTrans.FocusedRowHandle)
                    frm.grdTrans.DataSource = dsTmp.Tables("IFM_JOB_TRANS")
                    frm.Show()
                    frm.BindData(frm.iRow)

                End If

            End If
        Catch ex As Exception
            ' Any failure shows its message, and the dataset built so far is dropped unshown.
            MessageBox.Show(ex.Message)
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' For each row ticked in frm1 (B_SEL = 1), creates BAN_NUM transports, each carrying CAR_NUM
    ''' vehicle rows copied from that row. For example, BAN_NUM 2 and CAR_NUM 3 give 2 transports
    ''' and 6 list rows for that selection.
    ''' </summary>
    Public Shared Sub CreateDDmuti()
        Dim frm1 As New frmZi2
        If frm1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' A configured supplier name, used as the group for rows whose ORDER_TYPE is not "1".
            Dim supplier_name As String = CommonHelper.GetGmConfig(GmConfig.供应商名称)
            '取选择数量
            Dim selCount As Integer = frm1.ds.Tables(0).Select("B_SEL=1").Count
            ' The wait dialog counts only ticked rows and shows progress as current/total.
            Dim w As New WaitDialogForm("0/" & selCount, "请稍后")
            Try
                Dim i As Integer = 0
                Dim dsTmp As DataSet = UIProxy.ExecuteQuery("Trans", "getTransData", "-99", UserInfo.userCode)
                For Each dr As DataRow In frm1.ds.Tables(0).Rows
                    ' The text comparison matches the same rows that the Select count above found.
                    If dr("B_SEL").ToString = "1" Then
                        i = i + 1
                        w.Caption = i.ToString & "/" & selCount
                        ' When BAN_NUM is zero, empty or non-numeric, the row creates no transport
                        ' even though it is ticked.
                        If Val(dr("BAN_NUM").ToString) > 0 Then
                            For j As Integer = 1 To Val(dr("BAN_NUM").ToString)
                                Dim row As DataRow = dsTmp.Tables("IFM_JOB_TRANS").NewRow

                                row("TRANS_ID") = UIProxy.GetPKID()
                                row("CREATE_DATE") = UIProxy.GetAppServerDateTime()
                                row("CREATE_BY") = UserInfo.userName
                                row("TRANS_DATE") = frm1.edtTransDate.EditValue
                                row("TRUCK_SEQ") = dr("INTER_NO")
                                row("DRIVER") = dr("DRIVER_NAME")
                                ' ORDER_TYPE "1" takes the row's own SUPPLIER_NAME. Any other
                                ' value takes the configured name.
                                row("GROUP_NAME") = IIf(dr("ORDER_TYPE").ToString = "1", dr("SUPPLIER_NAME").ToString, supplier_name)
                                row("TRUCK_NO") = dr("TRUCK_NO")
                                row("TRUCK_MODEL") = dr("TRUCK_MODEL")
                                row("STATUS") = "未发送"
                                row("APP_USER_ID") = dr("APP_USER_ID")
                                row("TRANS_TYPE") = "短驳"
                                dsTmp.Tables("IFM_JOB_TRANS").Rows.Add(row)

                                ' When CAR_NUM is below 1, the transport is still added, just
                                ' without vehicle rows.
                                If Val(dr("CAR_NUM").ToString) >= 1 Then
                                    For x As Integer = 1 To Val(dr("CAR_NUM").ToString)

                                        Dim rowList As DataRow

                                        rowList = dsTmp.Tables("IFM_PRE_LIST").NewRow
                                        rowList("CAR_ID") = UIProxy.GetPKID()
                                        rowList("TRANS_ID") = row("TRANS_ID")
                                        rowList("CUSTOMER") = dr("CUSTOMER")
                                        rowList("BRAND") = dr("BRAND")
                                        rowList("POL") = dr("POL")
                                        rowList("DEL") = dr("DEL")
                                        rowList("CAR_MODEL") = dr("CAR_MODEL")
                                        rowList("B_CONFIRM") = -1

                                        rowList("ORDER_DATE") = IIf(frm1.edtOrderDate.EditValue Is Nothing, DBNull.Value, frm1.edtOrderDate.EditValue)
                                        rowList("MANUAL_CREATE_DATE") = UIProxy.GetAppServerDateTime()
                                        rowList("CREATE_BY") = UserInfo.userName
                                        dsTmp.Tables("IFM_PRE_LIST").Rows.Add(rowList)

                                    Next
                                End If
                            Next
                        End If

                    End If
                Next
                ' The editor opens even when nothing was ticked, with only what getTransData
                ' returned.
                Dim frm As New frmTransEditNew

                Dim dsDel As DataSet = UIProxy.GetDataSet("IFM_PRE_LIST_DEL", " AND 1 = 0")

                frm.ds = dsTmp
                frm.dsDel = dsDel
                frm.iRow = frm.grvTrans.GetDataSourceRowIndex(frm.grvTrans.FocusedRowHandle)
                frm.grdTrans.DataSource = dsTmp.Tables("IFM_JOB_TRANS")
                frm.Show()
                frm.BindData(frm.iRow)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                ' Closing the wait dialog in Finally makes sure it is removed on both success and
                ' error.
                w.Close()
                w.Dispose()
            End Try
        End If
    End Sub



End Class
