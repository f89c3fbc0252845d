' Lets the user list, add, delete and save payable charges for one transport job, identified by
' transID. On load, InitControl fills the VIN and dealer pick lists, and RefreshData loads the
' charges into the grid. RefreshData also merges the job row into the same DataSet so the form's
' bound fields and BeforeSave can read it. The charge buttons append typed rows, and Save runs
' BeforeSave before writing. transID must be set before the form loads, because every query
' filters on it.
Imports TMS.GUI.LogixConnector
Imports QUANEREL.Common

Public Class frmChargeAP
    ''' <summary>
    ''' Holds ACC_CHARGE as its first table and, after the merge, IFM_JOB_TRANS; saving writes this
    ''' whole DataSet.
    ''' </summary>
    Private ds As DataSet
    Public transID As String
    Public transNo As String
    ''' <summary>
    ''' When not empty, it narrows the loaded charges to this value and is stamped on each new row.
    ''' </summary>
    Public ExpenseID As String '从司机接单氛围

    Private Sub frmAddCharge_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call InitControl()
        Call RefreshData()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call RefreshData()
    End Sub


    Private Sub RefreshData()
        If Not ExpenseID = "" Then
            ' Single quotes are doubled so the values stay inside the SQL string literals of the
            ' filter fragment.
            ds = UIProxy.GetDataSet("ACC_CHARGE", " AND TRANS_ID='" & Replace(transID, "'", "''") & "' and EXPENSE_ID ='" & Replace(ExpenseID, "'", "''") & "' ")
        Else
            ds = UIProxy.GetDataSet("ACC_CHARGE", " AND TRANS_ID='" & Replace(transID, "'", "''") & "' ")
        End If
        grdData.DataSource = ds.Tables(0)

        ' Merging keeps ACC_CHARGE as Tables(0) and adds the job table, which BeforeSave reads for
        ' the default REMARK.
        Me.ds.Merge(UIProxy.GetDataSet("IFM_JOB_TRANS", " AND TRANS_ID='" & Replace(transID, "'", "''") & "'"))
        MyBase.BindFields(Me, Me.ds)
    End Sub

    ''' <summary>
    ''' 初始化各控件
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitControl()
        Dim dt As DataTable
        Dim tmp As String

        'VIN
        dt = UIProxy.GetDataSet("IFM_PRE_LIST", " AND TRANS_ID='" & Replace(transID, "'", "''") & "'").Tables(0)
        repVIN.Items.Clear()
        For Each row As DataRow In dt.Rows
            repVIN.Items.Add(row("VIN").ToString)
        Next

        '经销店
        dt = UIProxy.GetDataSet("IFM_JOB_TRANS", " AND TRANS_ID='" & Replace(transID, "'", "''") & "'").Tables(0)
        repDel.Items.Clear()
        ' Reading Rows(0) assumes the job exists; an empty result throws here.
        tmp = dt.Rows(0)("DEL").ToString
        ' DEL is comma-separated, and each entry keeps only the text before its first "x", so "A
        ' x3,B x2" gives "A " and "B ".
        For Each s As String In tmp.Split(",")
            repDel.Items.Add(s.Split("x")(0))
        Next
    End Sub

    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        Dim selRow As DataRow = CommonHelper.GetSelectDataRow(grdData)
        If selRow Is Nothing Then Return

        If MessageBox.Show("确定要删除该笔费用吗?", "请注意", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' Delete only marks the row; it is removed in the database when Save calls
            ' UpdateDataSet.
            selRow.Delete()
        End If
    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        Call BeforeSave()

        ' HasErrors is true while any row keeps a non-empty column error, so fixing a field and
        ' saving again clears the block.
        If ds.Tables("ACC_CHARGE").HasErrors = True Then
            MessageBox.Show("请根据提示把数据填写完整")
            Return
        End If

        If UIProxy.UpdateDataSet(ds) Then
            ' AcceptChanges runs only after a successful update, so a failed save leaves the
            ' pending changes in place.
            ds.AcceptChanges()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' One handler serves every charge-type button, and the button caption becomes the charge name
    ''' that BeforeSave switches on.
    ''' </summary>
    Private Sub CButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click, CButton3.Click, CButton4.Click, CButton5.Click, CButton6.Click, CButton7.Click, CButton8.Click, CButton9.Click, _
                                                                                            CButton10.Click, CButton11.Click, CButton12.Click
        Dim row As DataRow = ds.Tables("ACC_CHARGE").NewRow
        row("CHARGE_ID") = UIProxy.GetPKID
        row("TRANS_ID") = transID
        row("TRANS_NO") = transNo
        row("CREATE_BY") = TMS.Model.UserInfo.userName
        row("B_CHECK") = 1
        row("CREATE_DATE") = UIProxy.GetAppServerDateTime
        row("CHARGE_CODE") = CType(sender, DevExpress.XtraEditors.SimpleButton).Text
        row("CHARGE_NAME") = CType(sender, DevExpress.XtraEditors.SimpleButton).Text
        If Not ExpenseID = "" Then
            row("EXPENSE_ID") = ExpenseID
        End If
        ds.Tables("ACC_CHARGE").Rows.Add(row)
    End Sub


    Private Sub BeforeSave()
        For Each row As DataRow In ds.Tables("ACC_CHARGE").Rows
            'Error信息作用,可以在控件上体当
            If Not row.RowState = DataRowState.Deleted Then
                ' Val returns 0 for blank or non-numeric text, so "" and "abc" are both flagged,
                ' while "12.5" passes.
                If Val(row("AP_AMOUNT").ToString.Trim) = 0 Then
                    row.SetColumnError("AP_AMOUNT", "请录入金额,不能为0")
                Else
                    row.SetColumnError("AP_AMOUNT", "")
                End If

                ' Each branch either sets an error message or clears it with "", so a row's errors
                ' always reflect its latest state.
                Select Case row("CHARGE_NAME").ToString
                    Case "罚款" '处罚方和录入备注
                        If row("AP_ACCOUNTS_NAME").ToString.Trim = "" Then
                            row.SetColumnError("AP_ACCOUNTS_NAME", "请录入处罚单位")
                        Else
                            row.SetColumnError("AP_ACCOUNTS_NAME", "")
                        End If

                    Case "异地费"
                        If row("REMARK").ToString.Trim = "" Then
                            ' Instead of raising an error, an empty remark is filled from the
                            ' job's DEL text.
                            row("REMARK") = ds.Tables("IFM_JOB_TRANS").Rows(0)("DEL").ToString

                        End If

                    Case "桥经费"

                    Case "交车费"
                        If row("AP_ACCOUNTS_NAME").ToString.Trim = "" Then
                            row.SetColumnError("AP_ACCOUNTS_NAME", "请选择4S店名")
                        Else
                            row.SetColumnError("AP_ACCOUNTS_NAME", "")
                        End If

                    Case "带路费"
                        If row("REMARK").ToString.Trim = "" Then
                            row.SetColumnError("REMARK", "请录入带路人和地名")
                        Else
                            row.SetColumnError("REMARK", "")
                        End If

                    Case "洗车费"
                        If row("AP_ACCOUNTS_NAME").ToString.Trim = "" Then
                            row.SetColumnError("AP_ACCOUNTS_NAME", "请选择4S店名")
                        Else
                            row.SetColumnError("AP_ACCOUNTS_NAME", "")
                        End If

                    Case "丢单小费"
                        If row("AP_ACCOUNTS_NAME").ToString.Trim = "" Then
                            row.SetColumnError("AP_ACCOUNTS_NAME", "请选择4S店名,台数")
                        Else
                            row.SetColumnError("AP_ACCOUNTS_NAME", "")
                        End If

                    ' VB cases do not fall through, so this type has no checks, and only the
                    ' following type requires a VIN.
                    Case "伙食补贴"
                    Case "加油费"
                        If row("VIN").ToString.Trim = "" Then
                            row.SetColumnError("VIN", "请选择VIN")
                        Else
                            row.SetColumnError("VIN", "")
                        End If
                    ' This type also has no checks; the REMARK rule applies only to the next case.
                    Case "停车费"
                    Case "其他费用"
                        If row("REMARK").ToString.Trim = "" Then
                            row.SetColumnError("REMARK", "请录入文字备注")
                        Else
                            row.SetColumnError("REMARK", "") '将错误信息清除掉
                        End If

                End Select
            End If
        Next

    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        ' HasChanges also counts rows added by the buttons or marked deleted, so closing after any
        ' edit asks for confirmation.
        If ds.HasChanges() Then
            If MessageBox.Show("数据有改动，是否继续关闭？", "提示", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub grvData_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles grvData.FocusedRowChanged

    End Sub
End Class
