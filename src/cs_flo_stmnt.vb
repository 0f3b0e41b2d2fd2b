''' <summary>
''' Money in (cr) and out (dr) of each head over the financial year, journal rows left out, and
''' a last row with the totals and the net flow.
''' </summary>
Public Class cs_flo_stmnt

    Private Sub cs_flo_stmnt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim flow As New DataTable("flow")
        flow.PrimaryKey = {flow.Columns.Add("head")}
        flow.Columns.Add("money_in", GetType(Decimal))
        flow.Columns.Add("money_out", GetType(Decimal))
        flow.Columns.Add("net", GetType(Decimal))
        Dim total As DataRow = flow.NewRow()
        total.ItemArray = {"Total", 0, 0, 0}
        For Each r As DataRow In Table("trans").Rows
            If r("journal") OrElse r("tr_date") < Company()("fy_start") OrElse r("tr_date") > Company()("fy_end") Then Continue For
            Dim row As DataRow = If(flow.Rows.Find(r("head")), flow.Rows.Add(r("head"), 0, 0, 0))
            For Each t As DataRow In {row, total}
                t("money_in") += r("cr")
                t("money_out") += r("dr")
                t("net") = t("money_in") - t("money_out")
            Next
        Next
        flow.PrimaryKey = Nothing
        flow.Rows.Add(total)
        dgvCashFlow.DataSource = flow
    End Sub
End Class
