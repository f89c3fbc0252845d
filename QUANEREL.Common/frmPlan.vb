' Dialog that fetches a list of plans from a web API and shows it in a grid. The caller sets
' planType before the form loads, because loading the form sends the first request. The refresh
' button sends the same request again. The confirm button and a grid double-click close the dialog
' with OK, and cancel closes it with Cancel.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Public Class frmPlan
    ''' <summary>
    ''' Appended as is to the PLAN_TYPE query value; an empty string still sends the parameter with
    ''' no value.
    ''' </summary>
    Public planType As String = ""

    Private Sub CConfirmButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CConfirmButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub CCancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CCancelButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmValue_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call LoadData()

    End Sub

    Private Sub LoadData()
        Dim theUrl As New Uri(VendorUrl("https://plans.example/tms/server/client/api.php?fun=GetPlanList&PLAN_TYPE=" + planType))
        Dim theRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.CreateDefault(theUrl), System.Net.HttpWebRequest)
        theRequest.Method = "GET"

        '获取接口返回值

        Dim strResult As String
        Using theResponse As System.Net.HttpWebResponse = CType(theRequest.GetResponse, System.Net.HttpWebResponse)
            Dim readStream As System.IO.Stream = theResponse.GetResponseStream
            ' Reads the whole body as one string before any JSON parsing.
            Using readStreamReader As New System.IO.StreamReader(readStream)
                strResult = readStreamReader.ReadToEnd
            End Using
        End Using

        ' Expects a JSON object whose "list" member is an array; the grid binds to that array
        ' directly.
        Dim JParas As JObject = JsonConvert.DeserializeObject(strResult)
        Dim ja As JArray = JParas.GetValue("list")
        grdData.DataSource = ja
    End Sub

    Private Sub CRefreshButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CRefreshButton1.Click
        Call LoadData()
    End Sub

    ''' <summary>
    ''' Does the same as the confirm button; setting DialogResult closes the modal dialog.
    ''' </summary>
    Private Sub grdData_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdData.DoubleClick
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
