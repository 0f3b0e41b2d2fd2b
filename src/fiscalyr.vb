''' <summary>
''' The financial year that the Ledger, Cash Book and Cash Flow reports cover.
''' </summary>
Public Class fiscalyr

    Private Sub fiscalyr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dtpFrom.Value = Company()("fy_start")
        dtpTo.Value = Company()("fy_end")
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If dtpTo.Value.Date <= dtpFrom.Value.Date Then
            MsgBox("The year must end after it starts")
            Return
        End If
        Company()("fy_start") = dtpFrom.Value.Date
        Company()("fy_end") = dtpTo.Value.Date
        Save()
        MsgBox("Financial year saved")
    End Sub
End Class
