' Charts the ten categories with the lowest total quantity sold in the frmPOSReport date range,
' and lets the user pick the chart style. ChartX loads points into the Categories series and then
' fills the style list, whose selection change restyles that series.
Imports System.Data.SqlClient
Imports System.Windows.Forms.DataVisualization.Charting
Public Class frmLeastSellingCategories_Chart

    Public Sub ChartX()
        Chart1.Series("Categories").Points.Clear()
        Chart1.ChartAreas("ChartArea1").AxisX.Interval = 1
        Using conn As New SqlClient.SqlConnection(ConnectionString.cs)
            ' The inner joins mean only categories with at least one sale in the range appear, so
            ' a category with no sales never shows as least selling.
            cmd = New SqlClient.SqlCommand("SELECT TOP 10 RTRIM(Category), Sum(Qty) FROM InvoiceInfo INNER JOIN Invoice_Product ON InvoiceInfo.Inv_ID=Invoice_Product.InvoiceID INNER JOIN Product ON Invoice_Product.ProductID=Product.PID where InvoiceDate >=@d1 and InvoiceDate < @d2 GROUP BY Category ORDER BY SUM(Qty) ASC", conn)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmPOSReport.dtpDateFrom.Value.Date
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmPOSReport.dtpDateTo.Value.Date.AddDays(1)
            conn.Open()
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            While rdr.Read
                Chart1.Series("Categories").Points.AddXY(rdr(0), rdr(1))
            End While
            rdr.Close()
            conn.Close()
        End Using
        cmbChartType.Items.Clear()
        For k As DataVisualization.Charting.SeriesChartType = SeriesChartType.Point To SeriesChartType.Pyramid
            cmbChartType.Items.Add(k)
        Next
        ' Index 10 is the eleventh style counting from Point; setting it raises
        ' SelectedIndexChanged, which gives the series its first style.
        cmbChartType.SelectedIndex = 10
    End Sub

    Private Sub cmbChartType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbChartType.SelectedIndexChanged
        Chart1.Series("Categories").ChartType = cmbChartType.SelectedItem
    End Sub
End Class
