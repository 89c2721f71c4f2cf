Imports System.Data.SqlClient

''' <summary>
''' Customers; the chosen one is set on the form that lblSet names.
''' </summary>
Public Class frmCustomersList

    ''' <summary>
    ''' Rebuilds the list from scratch: the grid is emptied first, then one row per customer is
    ''' added in name order. The columns are CC_ID, customer code, name and contact number.
    ''' </summary>
    Sub Reset()
        Try
            DataGridView1.Rows.Clear()
            con = New SqlConnection(cs)
            con.Open()
            cmd = New SqlCommand("select CC_ID,RTRIM(CustomerID),RTRIM(Name),RTRIM(ContactNo) from Customer order by Name", con)
            rdr = cmd.ExecuteReader()
            While rdr.Read()
                DataGridView1.Rows.Add(rdr(0), rdr(1), rdr(2), rdr(3))
            End While
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Also handles a double-click on a cell. Column 0 holds CC_ID, not the customer code that is
    ''' shown, and CC_ID is what goes into txtCustID. For any other lblSet value the list just
    ''' closes.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click, DataGridView1.CellDoubleClick
        If DataGridView1.SelectedRows.Count = 0 Then Exit Sub
        Dim row As DataGridViewRow = DataGridView1.SelectedRows(0)
        If lblSet.Text = "Q" Then
            frmQuotation.txtCustID.Text = row.Cells(0).Value.ToString
            frmQuotation.txtCName.Text = row.Cells(2).Value.ToString
            frmQuotation.txtCNN.Text = row.Cells(3).Value.ToString
        End If
        Me.Close()
    End Sub
End Class
