' Charts total invoice value per user for the frmPOSReport date range, highest first, with a
' selectable chart style. Each invoice reaches its user through its opening-cash session. ChartX
' then fills the style list, and the list's change handler restyles the OperatorID series.
Imports System.Data.SqlClient
Imports System.Windows.Forms.DataVisualization.Charting
Public Class frmMostSalesByUser_Chart

    Public Sub ChartX()
        Chart1.Series("OperatorID").Points.Clear()
        Chart1.ChartAreas("ChartArea1").AxisX.Interval = 1
        Using conn As New SqlClient.SqlConnection(ConnectionString.cs)
            ' There is no TOP limit, so every user with sales in the range gets a point; an
            ' invoice whose OpenID has no POS_OpeningCash row drops out of the join.
            cmd = New SqlClient.SqlCommand("SELECT RTRIM(UserID), Sum(GrandTotal) FROM InvoiceInfo INNER JOIN POS_OpeningCash ON InvoiceInfo.OpenID=POS_OpeningCash.OpenID where InvoiceDate >=@d1 and InvoiceDate < @d2 GROUP BY UserID ORDER BY SUM(GrandTotal) DESC", conn)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmPOSReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmPOSReport.dtpDateTo.Value.Date.AddDays(1)
            conn.Open()
            ' A timeout of 0 lets the query run with no time limit.
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            While rdr.Read
                Chart1.Series("OperatorID").Points.AddXY(rdr(0), rdr(1))
            End While
            rdr.Close()
            conn.Close()
        End Using
        cmbChartType.Items.Clear()
        For k As DataVisualization.Charting.SeriesChartType = SeriesChartType.Point To SeriesChartType.Pyramid
            cmbChartType.Items.Add(k)
        Next
        cmbChartType.SelectedIndex = 10
    End Sub

    Private Sub cmbChartType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbChartType.SelectedIndexChanged
        ' Each list item is a SeriesChartType value, so the selected item serves directly as the
        ' series style.
        Chart1.Series("OperatorID").ChartType = cmbChartType.SelectedItem
    End Sub
End Class
