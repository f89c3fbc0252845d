Imports QUANEREL.Common

Public Class ucTransLine


    Private _seqNO As Integer

    ''' <summary>
    ''' Row bound through myDataRow; the control reads its fields into the editors and EndEdit
    ''' writes edits back into the same row.
    ''' </summary>
    Private myRow As DataRow


    Public Property SeqNo() As Integer
        Get
            Return _seqNO
        End Get
        Set(ByVal value As Integer)
            _seqNO = value
        End Set
    End Property

    ''' <summary>
    ''' Copies the three editable values back into the bound row, so myDataRow must have been set
    ''' first.
    ''' </summary>
    Public Sub EndEdit()
        myRow("DEL") = edtDel1.EditValue
        myRow("UNIT_RATE_AP") = edtAmount.EditValue
        myRow("TRANS_BY") = edtTransBY.EditValue

    End Sub

    Public Property EXC_TYPE() As String
        Get
            Return lblExcType.Text
        End Get
        Set(ByVal value As String)
            lblExcType.Text = value
        End Set
    End Property

    Public Property myDataRow() As DataRow

        Get
            Return myRow
        End Get
        Set(ByVal value As DataRow)
            CommonHelper.InitComboBoxEdit(Me)
            myRow = value
            ' Val reads leading digits, so an empty SEQ_NO gives 0 and "12abc" gives 12.
            SeqNo = CInt(Val(myRow("SEQ_NO").ToString))
            EXC_TYPE = myRow("EXC_TYPE").ToString
            edtDel1.Text = myRow("DEL").ToString
            edtAmount.Text = myRow("UNIT_RATE_AP").ToString
            edtTransBY.EditValue = myRow("TRANS_BY")
            ' A DBNull or empty TRANS_ID becomes "" here, so the delete button shows only for rows
            ' with a TRANS_ID.
            If myRow("TRANS_ID").ToString = "" Then
                btnDel.Visible = False
            Else
                btnDel.Visible = True
            End If
        End Set
    End Property


    Private Sub ucTransLine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
