' Stand-in for the application server's business object Charge (reconciling a customer's statement with the system's figures).
Imports System.Globalization

Namespace TMS.GUI.LogixConnector.Server
    Friend NotInheritable Class Charge
        ''' <summary>The statement (columns 客户名称, 车架号, and any of 客户运单号, 开票金额, 不含税价, 含税价) with the system's figures
        ''' of each car (the dispatch order IFM_PRE_LIST with that VIN): CAR_ID, 系统车架号匹配, 系统开票金额 (UNIT_RATE),
        ''' 系统不含税价 (PRICE_BHS), 系统含税价 (PRICE_HS), the 差额… (statement − system, as text), 结算状态 and 核对异常备注 ("" when all is well).</summary>
        Public Shared Function CustomerDuiZhang(ds As DataSet) As DataSet
            Dim t = ds.Tables(0).Copy()
            For Each c In {"CAR_ID", "系统车架号匹配", "差额开票金额", "差额不含税价", "差额含税价", "结算状态", "核对异常备注"}
                If Not t.Columns.Contains(c) Then t.Columns.Add(c, GetType(String))
            Next
            For Each c In {"系统开票金额", "系统不含税价", "系统含税价"}
                If Not t.Columns.Contains(c) Then t.Columns.Add(c, GetType(Decimal))
            Next
            Dim figures = {({"开票金额", "系统开票金额", "差额开票金额", "UNIT_RATE"}), ({"不含税价", "系统不含税价", "差额不含税价", "PRICE_BHS"}), ({"含税价", "系统含税价", "差额含税价", "PRICE_HS"})}
            For Each r As DataRow In t.Rows
                If r.RowState = DataRowState.Deleted Then Continue For
                For Each c In {"CAR_ID", "系统开票金额", "系统不含税价", "系统含税价", "差额开票金额", "差额不含税价", "差额含税价", "结算状态"}
                    r(c) = DBNull.Value
                Next
                Dim cars = Db.Query("SELECT CAR_ID, CUSTOMER, UNIT_RATE, PRICE_BHS, PRICE_HS, TAX_ID FROM IFM_PRE_LIST WHERE VIN = @p0 AND PARENT_ID IS NULL", "CAR", r("车架号").ToString().Trim())
                r("系统车架号匹配") = If(cars.Rows.Count > 0, "是", "否")
                If cars.Rows.Count = 0 Then r("核对异常备注") = "系统中没有该车架号" : Continue For
                If cars.Rows.Count > 1 Then r("核对异常备注") = "系统中该车架号有" & cars.Rows.Count.ToString() & "条" : Continue For
                Dim car = cars.Rows(0)
                r("CAR_ID") = car("CAR_ID").ToString()
                r("结算状态") = If(IsDBNull(car("TAX_ID")), "未结算", "已结算")
                r("核对异常备注") = If(r("客户名称").ToString().Trim() <> "" AndAlso r("客户名称").ToString().Trim() <> car("CUSTOMER").ToString(), "客户名称不一致（系统：" & car("CUSTOMER").ToString() & "）", "")
                For Each f In figures
                    If Not IsDBNull(car(f(3))) Then r(f(1)) = car(f(3))
                    Dim given = If(t.Columns.Contains(f(0)), Amount(r(f(0))), Nothing)
                    If given.HasValue Then r(f(2)) = (given.Value - If(IsDBNull(car(f(3))), 0D, CDec(car(f(3))))).ToString("G29", CultureInfo.InvariantCulture)
                Next
            Next
            Dim result As New DataSet()
            result.Tables.Add(t)
            Return result
        End Function

        ''' <summary>Writes the statement's 开票金额 into UNIT_RATE of the matched cars, then reconciles again.</summary>
        Public Shared Function CustomerDzFugai(ds As DataSet) As DataSet
            Copy(ds, "开票金额", "UNIT_RATE")
            Return CustomerDuiZhang(ds)
        End Function

        ''' <summary>Writes the statement's 客户运单号 into WORK_NO of the matched cars, then reconciles again.</summary>
        Public Shared Function CustomerDzYundan(ds As DataSet) As DataSet
            Copy(ds, "客户运单号", "WORK_NO")
            Return CustomerDuiZhang(ds)
        End Function

        Private Shared Sub Copy(ds As DataSet, source As String, column As String)
            Dim t = CustomerDuiZhang(ds).Tables(0)
            If Not t.Columns.Contains(source) Then Return
            Dim rows = t.Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted AndAlso r("CAR_ID").ToString() <> "" AndAlso r(source).ToString().Trim() <> "").ToList()
            If Not Db.InTransaction(Function(cn, tx)
                                        For Each r In rows
                                            Dim v As Object = If(column = "UNIT_RATE", CObj(Amount(r(source))), r(source).ToString().Trim())
                                            Db.Run(cn, tx, "UPDATE IFM_PRE_LIST SET " & column & " = @p0 WHERE CAR_ID = @p1", v, r("CAR_ID"))
                                        Next
                                        Return True
                                    End Function) Then Throw New DataException("对账写入失败")
        End Sub

        ''' <summary>A statement figure as a number, Nothing when empty or not a number.</summary>
        Private Shared Function Amount(v As Object) As Decimal?
            Dim d As Decimal
            If Decimal.TryParse(Convert.ToString(v, CultureInfo.InvariantCulture).Trim(), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return d
            Return Nothing
        End Function
    End Class
End Namespace
