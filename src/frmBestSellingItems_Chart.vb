' Charts the ten products with the highest total quantity sold between the dates picked on
' frmPOSReport, and lets the user change the chart style. ChartX fills the series and the type
' combo, and its final selection fires the combo handler, which applies the style to the series.
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Data.SqlClient
Public Class frmBestSellingItems_Chart
    Public Sub ChartX()

        Chart1.Series("Items").Points.Clear()
        ' An interval of 1 puts a label under every product rather than letting the axis skip
        ' some.
        Chart1.ChartAreas("ChartArea1").AxisX.Interval = 1
        Using cn As New SqlConnection(ConnectionString.cs)
            cmd = New SqlCommand("SELECT TOP 10 RTRIM(ProductName), Sum(Qty) " &
                                  "FROM InvoiceInfo INNER JOIN Invoice_Product ON InvoiceInfo.Inv_ID=Invoice_Product.InvoiceID " &
                                  "INNER JOIN Product ON Invoice_Product.ProductID=Product.PID " &
                                  "where InvoiceDate >=@d1 and InvoiceDate < @d2 " &
                                  "GROUP BY ProductName ORDER BY SUM(Qty) DESC", cn)
            cmd.Parameters.Add("@d1", SqlDbType.DateTime, 30, "DateIN").Value = frmPOSReport.dtpDateFrom.Value.Date
            ' The end bound is the day after the To date, compared with <, so the whole last day
            ' is included: From 1st, To 5th covers 1st 00:00 up to but not including 6th 00:00.
            cmd.Parameters.Add("@d2", SqlDbType.DateTime, 30, "DateIN").Value = frmPOSReport.dtpDateTo.Value.Date.AddDays(1)
            cn.Open()
            cmd.CommandTimeout = 0
            rdr = cmd.ExecuteReader
            While rdr.Read
                Chart1.Series("Items").Points.AddXY(rdr(0), rdr(1))
            End While
            rdr.Close()
            cn.Close()
        End Using
        cmbChartType.Items.Clear()
        Dim i As SeriesChartType
        For i = SeriesChartType.Point To SeriesChartType.Pyramid
            cmbChartType.Items.Add(i)
        Next
        cmbChartType.SelectedIndex = SeriesChartType.Column
    End Sub

    Private Sub cmbChartType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbChartType.SelectedIndexChanged
        Chart1.Series("Items").ChartType = CInt(cmbChartType.SelectedItem)
    End Sub
End Class
