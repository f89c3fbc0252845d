' Lets the user pick an address row for the account whose short name is in sname, and lets them
' add and save address rows. On load, the grid is filled from S_ACCOUNTS_ADDRESS and the SHEN
' dropdown is filled from the province table. Each change of grid focus rebuilds the CITY and QU
' dropdowns from lookup tables cached once per form. Double-click or confirm copies the focused
' row into the public sel fields and sets DialogResult.OK, so the caller sets sname before showing
' the form and reads the sel fields afterwards.
Imports TMS.GUI.LogixConnector
Imports TMS.Model
Imports QUANEREL.Common

Public Class frmSelectCustomerAddress
    ''' <summary>
    ''' Replaced on every LoadData, so rows added but not yet saved are dropped by a refresh; add
    ''' and save act on whichever DataSet is current.
    ''' </summary>
    Dim ds As New DataSet
    Public sname As String
    Public selMan As String
    Public selTel As String
    Public selAddress As String
    Public selShen As String
    Public selCity As String
    Public selQu As String
    Public selDesc As String

    ''' <summary>
    ''' These three tables are read once when the form is constructed; " AND 1=1 " adds no filter,
    ''' and the cascade methods below only filter these cached copies.
    ''' </summary>
    Dim dtShen As DataTable = UIProxy.GetDataSet("HAT_PROVINCE", " AND 1=1 ").Tables(0)
    Dim dtCity As DataTable = UIProxy.GetDataSet("HAT_CITY", " AND 1=1 ").Tables(0)
    Dim dtQu As DataTable = UIProxy.GetDataSet("HAT_AREA", " AND 1=1 ").Tables(0)

    Private Sub frmTruckStaff_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' sname must be set before the form loads, because the caption and the query in LoadData
        ' both use it.
        Text = sname
        Call LoadData()
        Call InitControl()
    End Sub

    Private Sub InitControl()
        repShen.Items.Clear()
        For Each dr As DataRow In dtShen.Rows
            repShen.Items.Add(dr("PROVINCE").ToString())
        Next
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Call LoadData()
    End Sub

    Private Sub LoadData()
        ' Keeps rows created by the current user that either belong to the account whose
        ' ACCOUNTS_SNAME equals sname or have no account; rownum = 1 takes a single id if several
        ' accounts share the name. Single quotes are doubled, so a name like O'Neil stays literal.
        ds = UIProxy.GetDataSet("S_ACCOUNTS_ADDRESS", " AND (ACCOUNTS_ID = (SELECT ACCOUNTS_ID FROM S_ACCOUNTS WHERE ACCOUNTS_SNAME= '" + Replace(sname, "'", "''") + "' and rownum = 1) or accounts_id is null) and create_by = '" + Replace(UserInfo.userName, "'", "''") + "'")
        gcData.DataSource = ds.Tables(0)
    End Sub

    Private Sub gcData_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcData.DoubleClick
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(gcData)
        ' With no focused row, DialogResult stays unset and the dialog remains open.
        If dr Is Nothing Then Return
        Me.selMan = dr("MAN").ToString
        Me.selTel = dr("TEL").ToString
        Me.selTel = dr("TEL").ToString
        Me.selAddress = dr("ADDRESS_NAME").ToString
        Me.selShen = dr("SHEN").ToString
        Me.selCity = dr("CITY").ToString
        Me.selQu = dr("QU").ToString
        Me.selDesc = dr("ADDRESS_DESC").ToString
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub CCloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCloseButton1.Click
        Me.Close()
    End Sub

    Private Sub CAddButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAddButton1.Click
        ' CREATE_BY is set to the current user, so the row still passes the LoadData filter after
        ' saving and reloading.
        Dim dr As DataRow = ds.Tables("S_ACCOUNTS_ADDRESS").NewRow
        dr("INTER_ID") = UIProxy.GetPKID
        dr("CREATE_BY") = UserInfo.userName
        dr("CREATE_DATE") = UIProxy.GetAppServerDateTime
        ds.Tables("S_ACCOUNTS_ADDRESS").Rows.Add(dr)
    End Sub

    Private Sub CSaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSaveButton1.Click
        If UIProxy.UpdateDataSet(ds) Then
            ' Changes are accepted only after a successful update, so a failed save leaves the
            ' rows pending and they can be saved again.
            ds.AcceptChanges()
            AlertControl1.Show(Me, "", "保存成功")
        End If
    End Sub

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        ' Reuses the double-click path; that handler ignores sender and e, so passing Nothing is
        ' harmless.
        gcData_DoubleClick(Nothing, Nothing)
    End Sub

    Private Sub RefreshCity()
        repCity.Items.Clear()

        ' Cascade: the row's SHEN finds a PROVINCEID in dtShen, then only cities whose FATHER
        ' equals that id are listed. For example, a SHEN whose PROVINCEID is 11 lists the cities
        ' with FATHER '11'.
        Dim dr As DataRow = CommonHelper.GetSelectDataRow(gcData)
        If dr Is Nothing Then Return

        Dim shen As String = dr("SHEN").ToString
        ' An unknown or empty SHEN leaves the list empty, since Clear has already run.
        If dtShen.Select("PROVINCE='" + shen + "'").Length > 0 Then
            Dim father As String = dtShen.Select("PROVINCE='" + shen + "'")(0)("PROVINCEID").ToString
            Dim dv As New DataView(dtCity)
            dv.RowFilter = "FATHER = '" + father + "'"
            Dim dtTable As DataTable = dv.ToTable
            For Each dr1 As DataRow In dtTable.Rows
                repCity.Items.Add(dr1("CITY").ToString)
            Next

        End If
    End Sub

    Private Sub RefreshQu()
        repQu.Items.Clear()

        Dim dr As DataRow = CommonHelper.GetSelectDataRow(gcData)
        If dr Is Nothing Then Return

        Dim city As String = dr("CITY").ToString
        Dim shen As String = dr("SHEN").ToString
        If dtShen.Select("PROVINCE='" + shen + "'").Length > 0 Then
            Dim shenid As String = dtShen.Select("PROVINCE='" + shen + "'")(0)("PROVINCEID").ToString
            ' The city is matched under its province id as well, so a city name that appears under
            ' two provinces resolves to the right CITYID.
            If dtCity.Select("CITY='" + city + "' and FATHER='" + shenid + "'").Length > 0 Then
                Dim cityid As String = dtCity.Select("CITY='" + city + "' and FATHER='" + shenid + "'")(0)("CITYID").ToString
                Dim dv As New DataView(dtQu)
                dv.RowFilter = "FATHER = '" + cityid + "'"
                Dim dtTable As DataTable = dv.ToTable
                For Each dr1 As DataRow In dtTable.Rows
                    repQu.Items.Add(dr1("AREA").ToString)
                Next
            End If

        End If
    End Sub

    ''' <summary>
    ''' Both focus events rebuild the lists, so the dropdown editors match the row being edited.
    ''' </summary>
    Private Sub gvData_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvData.FocusedRowChanged
        Call RefreshCity()
        Call RefreshQu()
    End Sub

    Private Sub gvData_FocusedColumnChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles gvData.FocusedColumnChanged
        Call RefreshCity()
        Call RefreshQu()
    End Sub

End Class
