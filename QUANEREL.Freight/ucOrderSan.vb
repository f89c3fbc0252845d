' The control lays out three tab pages holding uc1, uc2 and uc3, gives uc3 references to the other
' two grids and the tab control, and then loads both order lists under one shared filter. On load
' it builds the search panel and creator combo, defaults the creator to the logged-in user and
' calls LoadData. Search reruns LoadData, while reset only clears the panel. CButton1 opens
' frmPeiban with the same grids and tab control.
Imports System
Imports System.Data
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports TMS.Base
Imports TMS.Model
Imports QUANEREL.Common
Imports TMS.GUI.LogixConnector
Imports TMS.GUI.Control
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports System.Web.Script.Serialization


Public Class ucOrderSan

    Dim ds As DataSet
    Dim ds2 As DataSet
    ''' <summary>
    ''' SaveDel walks the IFM_PRE_LIST table of ds.
    ''' </summary>
    Dim dtDel As DataTable
    Dim uc1 As ucSan = New ucSan
    Dim uc2 As ucZhen = New ucZhen
    Dim uc3 As ucDriverTrans = New ucDriverTrans

    Public iRow As Integer

    Private Sub ucOrderSan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '针对tab页布局
        Me.XtraTabPage1.Controls.Clear()
        Me.XtraTabPage1.Controls.Add(uc1)

        Me.XtraTabPage2.Controls.Clear()
        Me.XtraTabPage2.Controls.Add(uc2)

        Me.XtraTabPage3.Controls.Clear()
        Me.XtraTabPage3.Controls.Add(uc3)

        uc2.grdList.InitGrid()
        uc3.grdList.InitGrid()
        uc1.Dock = DockStyle.Fill
        uc2.Dock = DockStyle.Fill
        uc3.Dock = DockStyle.Fill

        ' uc3 works on the same grid instances that uc1 and uc2 display, not on copies of their
        ' data.
        uc3.grdSan = uc1.grdList
        uc3.grdZhen = uc2.grdList
        uc3.tab = Me.XtraTabControl1

        ' The panel must exist before LoadData, because LoadData reads its conditions.
        Common.CommonHelper.InitSearchPanel("散车订单管理", Me.FlowLayoutPanel1)
        Common.CommonHelper.InitTScomboBoxEdit(Me.edtUser, "TS_SALES")

        InitControl()
        LoadData()

    End Sub

    Private Sub InitControl()

        ' Because LoadData filters on CREATE_BY whenever this is non-blank, the first load shows
        ' only the current user's orders.
        Me.edtUser.Text = TMS.Model.UserInfo.userName

    End Sub

    ''' <summary>
    ''' Loads what the search panel, the creator (edtUser) and the state (edtFJZT 未完结/完结/全部)
    ''' select: the loose cars (B_SAN = 1, with an empty segment table) into uc1 and the full loads
    ''' into uc2, and refreshes both tabs' batch lists.
    ''' </summary>
    Private Sub LoadData()
        Dim sLimit As String = CommonHelper.getSearchPnlSlimit(Me.FlowLayoutPanel1) & CommonHelper.GetDataRole("IFM_PRE_LIST")
        ' Single quotes are doubled so a name containing one stays inside the SQL literal.
        If edtUser.Text.Trim <> "" Then sLimit &= " AND IFM_PRE_LIST.CREATE_BY = '" & edtUser.Text.Trim.Replace("'", "''") & "'"
        If edtFJZT.Text = "完结" Then
            sLimit &= " AND IFM_PRE_LIST.FJZT = '完结'"
        ElseIf edtFJZT.Text = "未完结" Then
            ' NVL turns a null FJZT into a space, so rows with no state count as unfinished; a
            ' plain <> would drop them, since null compared with anything is not true. Any other
            ' edtFJZT text, such as 全部, adds no state condition.
            sLimit &= " AND NVL(IFM_PRE_LIST.FJZT,' ') <> '完结'"
        End If
        ' Only top-level rows are listed, never rows that have a parent.
        sLimit &= " AND IFM_PRE_LIST.PARENT_ID IS NULL"
        uc1.ds = CommonHelper.getGridData(uc1.grdList.SQL, sLimit & " AND IFM_PRE_LIST.B_SAN = 1", "IFM_PRE_LIST")
        ' The 1=0 condition returns no rows, giving an empty table that has the IFM_PRE_LIST
        ' columns.
        uc1.ds2 = UIProxy.GetDataSet("IFM_PRE_LIST", " AND 1=0")
        uc1.grdList.DataSource = uc1.ds.Tables(0)
        uc1.groupBy = edtUser.Text.Trim
        uc1.RefreshGroup()
        ' NVL makes a null B_SAN count as 0, so together with the B_SAN = 1 query every top-level
        ' row lands in exactly one of the two lists.
        uc2.ds2 = CommonHelper.getGridData(uc2.grdList.SQL, sLimit & " AND NVL(IFM_PRE_LIST.B_SAN,0) = 0", "IFM_PRE_LIST")
        uc2.RefreshGroup()
        uc2.LoadDetail()
    End Sub

    Private Sub CSearchButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSearchButton1.Click
        LoadData()
    End Sub

    Private Sub CResetButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CResetButton1.Click
        CommonHelper.resetSearchPnl(Me.FlowLayoutPanel1)

    End Sub

    ''' <summary>
    ''' Pushing the edit into the binding commits the new value at once instead of on focus loss;
    ''' any error is swallowed.
    ''' </summary>
    Private Sub EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim edt As BaseEdit = CType(sender, BaseEdit)
            edt.BindingManager.EndCurrentEdit()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' For each newly added order, makes sure S_OIL_CITY has a pair for POL with FROM_CITY and for
    ''' DEL with TO_CITY. For example, POL 'X' with FROM_CITY 'Y' and no matching row gives a count
    ''' of 0, so a row with a new RULE_ID is inserted.
    ''' </summary>
    Private Sub SaveDel()

        For Each dr As DataRow In ds.Tables("IFM_PRE_LIST").Rows
            If dr.RowState = DataRowState.Added Then

                Dim FROM_CITY As String = dr("FROM_CITY").ToString
                Dim TO_CITY As String = dr("TO_CITY").ToString

                Dim POL As String = dr("POL").ToString
                Dim DEL As String = dr("DEL").ToString

                '始发油区
                Dim sValue As String = UIProxy.GetSingleValBySQL("select count(*) from s_oil_city where del ='" & POL.Replace("'", "''") & "' and city = '" & FROM_CITY.Replace("'", "''") & "'")
                ' The count comes back as text, so it is converted before comparing with zero.
                If CDbl(sValue) = 0 Then
                    Dim ds0 As DataSet = UIProxy.GetDataSet("S_OIL_CITY", " AND 1=0")
                    Dim dr1 As DataRow = ds0.Tables(0).NewRow
                    dr1("RULE_ID") = UIProxy.GetPKID
                    dr1("DEL") = POL
                    dr1("CITY") = FROM_CITY
                    ds0.Tables(0).Rows.Add(dr1)
                    UIProxy.UpdateDataSet(ds0)
                End If

                '到达油区
                sValue = UIProxy.GetSingleValBySQL("select count(*) from s_oil_city where del ='" & DEL.Replace("'", "''") & "' and city = '" & TO_CITY.Replace("'", "''") & "'")
                If CDbl(sValue) = 0 Then
                    Dim ds0 As DataSet = UIProxy.GetDataSet("S_OIL_CITY", " AND 1=0")
                    Dim dr1 As DataRow = ds0.Tables(0).NewRow
                    dr1("RULE_ID") = UIProxy.GetPKID
                    dr1("DEL") = DEL
                    dr1("CITY") = TO_CITY
                    ds0.Tables(0).Rows.Add(dr1)
                    UIProxy.UpdateDataSet(ds0)
                End If
            End If
        Next

    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click

        Dim frm As New frmPeiban

        frm.tab = Me.XtraTabControl1
        frm.grdSan = uc1.grdList
        frm.grdZhen = uc2.grdList
        ' Show opens the form without blocking, so this control stays usable while it is open.
        frm.Show()

    End Sub

End Class
