' Lets the user pick a report for one data source, then preview, print or export it. On load the
' form fetches the report data for SourceName and rowID and the list of reports for that source,
' so both properties must be set before the form loads. Every action calls GetRepx, which builds
' an XtraReport bound to the shared dataset. The layout comes from a cached .repx file under the
' Report folder, or from the database when no cached file matches the report's current update
' stamp.
Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI
Imports Aspose.Cells
Imports System.IO

Public Class frmReportSelect

    Private _id As String = ""
    ''' <summary>
    ''' Row key passed to the report data query on load; empty by default.
    ''' </summary>
    Public Property rowID() As String
        Get
            Return _id
        End Get
        Set(ByVal value As String)
            _id = value
        End Set
    End Property

    Private m_sourceName As String

    ''' <summary>
    ''' Source whose report list and data are queried on load.
    ''' </summary>
    Public Property SourceName() As String
        Get
            Return m_sourceName
        End Get
        Set(ByVal value As String)
            m_sourceName = value
        End Set
    End Property

    ''' <summary>
    ''' Filled once in Load and shared by every report GetRepx builds, so all actions see the same
    ''' data snapshot.
    ''' </summary>
    Dim dsSource As New DataSet
    Dim dsReportList As New DataSet

    Private Sub frmReportSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        dsSource = UIProxy.ExecuteQuery("Report", "GetReportData", m_sourceName, False, _id)

        dsReportList = UIProxy.ExecuteQuery("Report", "GetReportList", m_sourceName)

        gcReportName.DataSource = dsReportList.Tables("S_REPORT")

    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click

        Dim rep As XtraReport = Nothing
        rep = GetRepx(rep)

        If rep IsNot Nothing Then
            rep.ShowPreviewDialog()
        End If


    End Sub

    Private Function GetRepx(ByVal rep As XtraReport) As XtraReport
        ' With no focused row this is Nothing, and the incoming rep (Nothing from every caller) is
        ' returned unchanged.
        Dim row = gvReportName.GetDataRow(gvReportName.FocusedRowHandle)
        If Not row Is Nothing Then
            rep = New XtraReport
            rep.DataSource = dsSource
          
            ' The cache file name embeds the row's update time as a 14-digit stamp, so an edited
            ' report gets a new name and the old local file stops matching.
            Dim rptLayout As String = UIProxy.GetSingleValBySQL("SELECT SOURCE_NAME || '_' || REPORT_NAME || '_' || TO_CHAR(UPDATE_DATE,'YYYYMMDDHH24MISS') || '.repx' FROM S_REPORT WHERE SOURCE_NAME='" & row("SOURCE_NAME").ToString().Replace("'", "''") & "' AND REPORT_NAME='" & row("REPORT_NAME").ToString().Replace("'", "''") & "'")
            Dim testFile As New FileInfo(Application.StartupPath + "\Report\" + rptLayout)
            If testFile.Exists Then
                rep.LoadLayout(Application.StartupPath + "\Report\" + rptLayout)            '添加判定函数，判定本地服务器是否存在相应REPX文件

            Else
                ' On a cache miss, the layout text stored in REPORT_DESC is encoded as UTF-8 and
                ' loaded from memory.
                Dim rptDesc As String = UIProxy.GetSingleValBySQL("SELECT REPORT_DESC FROM S_REPORT WHERE SOURCE_NAME='" & row("SOURCE_NAME").ToString().Replace("'", "''") & "' AND REPORT_NAME='" & row("REPORT_NAME").ToString().Replace("'", "''") & "'")
                Dim stream As New MemoryStream(System.Text.Encoding.UTF8.GetBytes(rptDesc))
                rep.LoadLayout(stream)

                Dim pasDir As New DirectoryInfo(Application.StartupPath + "\Report")
                Dim pasDic As FileInfo() = pasDir.GetFiles()


                Dim i As Integer
                For i = 0 To pasDic.Length - 1
                    Dim fs As FileInfo = pasDic(i)

                    ' Deletes older cached versions of this report. The prefix runs through the
                    ' last underscore, so for A_B_<stamp>.repx it is A_B_. The equal-length check
                    ' skips files such as A_B_C_<stamp>.repx that share the prefix but belong to
                    ' another report.
                    If fs.Name.Length = rptLayout.Length AndAlso fs.Name.StartsWith(rptLayout.Substring(0, rptLayout.LastIndexOf("_") + 1), StringComparison.OrdinalIgnoreCase) Then
                        fs.Delete()
                    End If
                Next

                ' Saves the layout so the next request for this version takes the file branch.
                rep.SaveLayout(Application.StartupPath + "\Report\" + rptLayout)
            End If
        End If
        Return rep
    End Function

    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click

        Dim rep As XtraReport = Nothing
        rep = GetRepx(rep)

        If rep IsNot Nothing Then
            rep.PrintDialog()
        End If


    End Sub

    Private Sub CButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton3.Click
        Dim rep As XtraReport = Nothing
        rep = GetRepx(rep)

        If rep IsNot Nothing Then
            Dim saveFile As New SaveFileDialog
            saveFile.Filter = "PDF文件(*.pdf)|*.pdf|JPG文件(*.jpg)|*.jpg|XLS文件(*.xls)|*.xls|TXT文件(*.txt)|*.txt"
            If saveFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The extension is the text after the last dot, compared case-insensitively; any
                ' other extension exits without exporting or showing the confirmation.
                Dim fileExt As String = saveFile.FileName.Substring(saveFile.FileName.LastIndexOf(".") + 1)
                Select Case fileExt.ToUpper
                    Case "PDF"
                        rep.ExportToPdf(saveFile.FileName)
                    Case "JPG"
                        rep.ExportToImage(saveFile.FileName)
                    Case "XLS"
                        rep.ExportToXls(saveFile.FileName)
                    Case "TXT"
                        rep.ExportToText(saveFile.FileName)
                    Case Else
                        Exit Sub
                End Select
                MessageBox.Show("已保存", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If

    End Sub
    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Double-clicking the list previews the focused report, the same as CButton1.
    ''' </summary>
    Private Sub gcReportName_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gcReportName.DoubleClick
        Dim rep As XtraReport = Nothing
        rep = GetRepx(rep)

        If rep IsNot Nothing Then
            rep.ShowPreviewDialog()
        End If
    End Sub

End Class
