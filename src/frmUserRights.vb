' A Windows Forms screen for editing per-user module rights, stored in the UserRights table. The
' grid holds one row per module name, with four check-box columns whose values are written to
' UR_Save, UR_Update, UR_Delete and UR_View. Picking a user in cmbUserID either loads that user's
' saved rows through LoadData or falls back to the default module list from AddForms. That choice
' also sets which of Save, Update and Delete are enabled. Four check boxes created at run time sit
' over the column headers and set a whole column at once. The row painting handler forces fixed
' module/column cells to unchecked and read-only.
Imports GelButtons
Imports System.Data
Imports System.Data.SqlClient
''' <summary>
''' Grid columns by index: 0 holds the module name, 1 to 4 hold the flags saved as UR_Save,
''' UR_Update, UR_Delete and UR_View, and 5 holds the UserRights ID that btnUpdate_Click keys on.
''' </summary>
Public Class frmUserRights
    Dim TotalCheckBoxes As Integer = 0
    ''' <summary>
    ''' Set by every header click to either TotalCheckBoxes or 0, so it tracks the all-on or all-off
    ''' state that the header last chose.
    ''' </summary>
    Dim TotalCheckedCheckBoxes As Integer = 0
    ''' <summary>
    ''' The four header boxes are plain fields, not WithEvents, so their events are wired with
    ''' AddHandler in frmUserRights_Load. They stay Nothing until the matching AddHeaderCheckBox
    ''' method runs.
    ''' </summary>
    Dim HeaderCheckBox1 As CheckBox = Nothing
    Dim HeaderCheckBox2 As CheckBox = Nothing
    Dim HeaderCheckBox3 As CheckBox = Nothing
    Dim HeaderCheckBox4 As CheckBox = Nothing
    ''' <summary>
    ''' True only for the span of a bulk header change, and set back to False before the method
    ''' returns.
    ''' </summary>
    Dim IsHeaderCheckBoxClicked As Boolean = False
    ''' <summary>
    ''' Copies the header box's new state into the "chkSave" cell of every row. The same pattern
    ''' serves "chkUpdate", "chkDelete" and "chkViewRecords" in the three methods below.
    ''' </summary>
    Private Sub HeaderCheckBoxClick1(ByVal HCheckBox As CheckBox)
        IsHeaderCheckBoxClicked = True
        For Each Row As DataGridViewRow In dgw.Rows
            CType(Row.Cells("chkSave"), DataGridViewCheckBoxCell).Value = HCheckBox.Checked
        Next
        ' Reloads the current cell's display from its new Value, so a check box that is mid-edit
        ' does not keep showing its old state.
        dgw.RefreshEdit()
        TotalCheckedCheckBoxes = If(HCheckBox.Checked, TotalCheckBoxes, 0)
        IsHeaderCheckBoxClicked = False
    End Sub
    Private Sub HeaderCheckBoxClick2(ByVal HCheckBox As CheckBox)
        IsHeaderCheckBoxClicked = True
        For Each Row As DataGridViewRow In dgw.Rows
            CType(Row.Cells("chkUpdate"), DataGridViewCheckBoxCell).Value = HCheckBox.Checked
        Next
        dgw.RefreshEdit()
        TotalCheckedCheckBoxes = If(HCheckBox.Checked, TotalCheckBoxes, 0)
        IsHeaderCheckBoxClicked = False
    End Sub
    Private Sub HeaderCheckBoxClick3(ByVal HCheckBox As CheckBox)
        IsHeaderCheckBoxClicked = True
        For Each Row As DataGridViewRow In dgw.Rows
            CType(Row.Cells("chkDelete"), DataGridViewCheckBoxCell).Value = HCheckBox.Checked
        Next
        dgw.RefreshEdit()
        TotalCheckedCheckBoxes = If(HCheckBox.Checked, TotalCheckBoxes, 0)
        IsHeaderCheckBoxClicked = False
    End Sub
    Private Sub HeaderCheckBoxClick4(ByVal HCheckBox As CheckBox)
        IsHeaderCheckBoxClicked = True
        For Each Row As DataGridViewRow In dgw.Rows
            CType(Row.Cells("chkViewRecords"), DataGridViewCheckBoxCell).Value = HCheckBox.Checked
        Next
        dgw.RefreshEdit()
        TotalCheckedCheckBoxes = If(HCheckBox.Checked, TotalCheckBoxes, 0)
        IsHeaderCheckBoxClicked = False
    End Sub


    ''' <summary>
    ''' Adding the box to the grid's own Controls makes its Location relative to the grid. That
    ''' matches the coordinates GetCellDisplayRectangle returns in ResetHeaderCheckBoxLocation1.
    ''' </summary>
    Private Sub AddHeaderCheckBox1()
        HeaderCheckBox1 = New CheckBox()
        HeaderCheckBox1.Size = New Size(15, 15)
        dgw.Controls.Add(HeaderCheckBox1)
    End Sub
    Private Sub AddHeaderCheckBox2()
        HeaderCheckBox2 = New CheckBox()
        HeaderCheckBox2.Size = New Size(15, 15)
        dgw.Controls.Add(HeaderCheckBox2)
    End Sub
    Private Sub AddHeaderCheckBox3()
        HeaderCheckBox3 = New CheckBox()
        HeaderCheckBox3.Size = New Size(15, 15)
        dgw.Controls.Add(HeaderCheckBox3)
    End Sub
    Private Sub AddHeaderCheckBox4()
        HeaderCheckBox4 = New CheckBox()
        HeaderCheckBox4.Size = New Size(15, 15)
        dgw.Controls.Add(HeaderCheckBox4)
    End Sub
    ''' <summary>
    ''' A grid check box normally keeps its new value uncommitted until the cell loses focus.
    ''' Committing on every dirty change makes Cells(n).Value current at once, so a Save or Update
    ''' clicked right after a tick reads the new value.
    ''' </summary>
    Private Sub dgw_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If TypeOf dgw.CurrentCell Is DataGridViewCheckBoxCell Then
            dgw.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub
    ''' <summary>
    ''' By the time MouseClick is raised the CheckBox has already toggled, so the handler passes on
    ''' the box's new Checked state.
    ''' </summary>
    Private Sub HeaderCheckBox1_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs)
        HeaderCheckBoxClick1(CType(sender, CheckBox))
    End Sub
    Private Sub HeaderCheckBox1_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)
        ' Only Space is handled, which gives keyboard users the same path as a mouse click. Other
        ' keys do nothing here.
        If e.KeyCode = Keys.Space Then
            HeaderCheckBoxClick1(CType(sender, CheckBox))
        End If
    End Sub
    Private Sub HeaderCheckBox2_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs)
        HeaderCheckBoxClick2(CType(sender, CheckBox))
    End Sub
    Private Sub HeaderCheckBox2_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)
        If e.KeyCode = Keys.Space Then
            HeaderCheckBoxClick2(CType(sender, CheckBox))
        End If
    End Sub

    ''' <summary>
    ''' Start-up order matters. The header boxes must exist before their AddHandler calls, or those
    ''' calls would fail on Nothing and the Catch would show the error. AddForms fills the grid
    ''' before the user list is loaded.
    ''' </summary>
    Private Sub frmUserRights_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            AddHeaderCheckBox3()
            AddHeaderCheckBox1()
            AddHeaderCheckBox2()

            AddHeaderCheckBox4()
            ' Wired here rather than with Handles, together with CellPainting below, so that all
            ' grid hooks that depend on the run-time header boxes are set up at the same point.
            AddHandler dgw.CurrentCellDirtyStateChanged, AddressOf dgw_CurrentCellDirtyStateChanged
            AddHandler HeaderCheckBox1.KeyUp, AddressOf HeaderCheckBox1_KeyUp
            AddHandler HeaderCheckBox1.MouseClick, AddressOf HeaderCheckBox1_MouseClick
            AddHandler HeaderCheckBox2.KeyUp, AddressOf HeaderCheckBox2_KeyUp
            AddHandler HeaderCheckBox2.MouseClick, AddressOf HeaderCheckBox2_MouseClick
            AddHandler HeaderCheckBox3.KeyUp, AddressOf HeaderCheckBox3_KeyUp
            AddHandler HeaderCheckBox3.MouseClick, AddressOf HeaderCheckBox3_MouseClick
            AddHandler HeaderCheckBox4.KeyUp, AddressOf HeaderCheckBox4_KeyUp
            AddHandler HeaderCheckBox4.MouseClick, AddressOf HeaderCheckBox4_MouseClick

            AddHandler dgw.CellPainting, AddressOf dgw_CellPainting
            ' Fills the grid with the default module rows. With no user chosen yet, the form
            ' starts in the same state as a new, unsaved set of rights.
            AddForms()
            fillUserID()
            ' Leaves no user selected, and the next two lines blank the user's details, so the
            ' form opens empty.
            cmbUserID.SelectedIndex = -1
            txtUserType.Text = ""
            txtName.Text = ""
            dgw.ClearSelection()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the user picker with every UserID in Registration. Trailing spaces are trimmed, and
    ''' "order by 1" sorts by that single column.
    ''' </summary>
    Sub fillUserID()
        Try
            Dim con As New SqlConnection(ConnectionString.cs)
            con.Open()
            adp = New SqlClient.SqlDataAdapter()
            adp.SelectCommand = New SqlCommand("SELECT RTRIM(UserID) FROM Registration order by 1", con)
            ds = New DataSet("ds")
            adp.Fill(ds)
            Dim dt As DataTable = ds.Tables(0)
            ' Clearing first means a repeated call replaces the list instead of adding duplicates.
            cmbUserID.Items.Clear()
            For Each Row As DataRow In dt.Rows
                cmbUserID.Items.Add(Row(0).ToString)
            Next
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Adds one row for each of 35 modules, setting only column 0. The flag cells start with no
    ''' value, which the save code reads as False. The order fixes each module's row index: 3 is
    ''' "Logs", 25 to 28 run from "POS Work Period" to "Accounting Report", 29 to 31 are the POS
    ''' price and discount rows, and 32 and 33 are "Barcode Label Printing" and "POS Report 1".
    ''' dgw_RowPostPaint depends on these indexes.
    ''' </summary>
    Public Sub AddForms()
        dgw.Rows.Add("Company Master")
        dgw.Rows.Add("Settings")
        dgw.Rows.Add("Registration")
        dgw.Rows.Add("Logs")
        dgw.Rows.Add("Wallet")
        dgw.Rows.Add("Loyalty Card")


        dgw.Rows.Add("Category")
        dgw.Rows.Add("Salesman Master")
        dgw.Rows.Add("Bank Reconciliation")
        dgw.Rows.Add("Payroll")
        dgw.Rows.Add("Product Master")
        dgw.Rows.Add("Supplier")
        dgw.Rows.Add("Credit Customer")


        dgw.Rows.Add("Purchase Order")
        dgw.Rows.Add("Purchase Entry")
        dgw.Rows.Add("Purchase Return")
        dgw.Rows.Add("Sales Return")
        dgw.Rows.Add("Stock Transfer/Issue")
        dgw.Rows.Add("Stock Adjustment")
        dgw.Rows.Add("Racking")

        dgw.Rows.Add("Products Location")
        dgw.Rows.Add("Payment")
        dgw.Rows.Add("Expense Type Master")
        dgw.Rows.Add("Expense Master")

        dgw.Rows.Add("Voucher")
        dgw.Rows.Add("POS Work Period")
        dgw.Rows.Add("POS Record")
        dgw.Rows.Add("POS Report")
        dgw.Rows.Add("Accounting Report")

        dgw.Rows.Add("Change Price(POS)")
        dgw.Rows.Add("Item Discount(POS)")
        dgw.Rows.Add("Bill Discount(POS)")
        dgw.Rows.Add("Barcode Label Printing")
        dgw.Rows.Add("POS Report 1")
        dgw.Rows.Add("Quotation")
    End Sub
    ''' <summary>
    ''' Runs for each cell the grid paints. Header cells have RowIndex -1, and columns 1 to 4 each
    ''' move their own header box. Because this repeats on every header repaint, the boxes follow
    ''' column resizing and horizontal scrolling. Column 0 gets no box.
    ''' </summary>
    Private Sub dgw_CellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs)
        If e.RowIndex = -1 AndAlso e.ColumnIndex = 1 Then
            ResetHeaderCheckBoxLocation1(e.ColumnIndex, e.RowIndex)
        End If
        If e.RowIndex = -1 AndAlso e.ColumnIndex = 2 Then
            ResetHeaderCheckBoxLocation2(e.ColumnIndex, e.RowIndex)
        End If
        If e.RowIndex = -1 AndAlso e.ColumnIndex = 3 Then
            ResetHeaderCheckBoxLocation3(e.ColumnIndex, e.RowIndex)
        End If
        If e.RowIndex = -1 AndAlso e.ColumnIndex = 4 Then
            ResetHeaderCheckBoxLocation4(e.ColumnIndex, e.RowIndex)
        End If
    End Sub

    Private Sub HeaderCheckBox3_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs)
        HeaderCheckBoxClick3(CType(sender, CheckBox))
    End Sub
    Private Sub HeaderCheckBox3_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)
        If e.KeyCode = Keys.Space Then
            HeaderCheckBoxClick3(CType(sender, CheckBox))

        End If
    End Sub
    Private Sub HeaderCheckBox4_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs)
        HeaderCheckBoxClick4(CType(sender, CheckBox))
    End Sub
    Private Sub HeaderCheckBox4_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)
        If e.KeyCode = Keys.Space Then
            HeaderCheckBoxClick4(CType(sender, CheckBox))
        End If
    End Sub
    ''' <summary>
    ''' Centres the 15-by-15 box in the header cell and nudges it one pixel right and down. Example:
    ''' for a header at (200, 0) that is 100 wide and 30 high, X = 200 + 85/2 + 1 = 243.5 and Y = 0
    ''' + 15/2 + 1 = 8.5. The "/" gives a Double, and storing it in an Integer rounds half to even,
    ''' giving (244, 8).
    ''' </summary>
    Private Sub ResetHeaderCheckBoxLocation1(ByVal ColumnIndex As Integer, ByVal RowIndex As Integer)
        'Get the column header cell bounds
        Dim oRectangle As Rectangle = dgw.GetCellDisplayRectangle(ColumnIndex, RowIndex, True)
        Dim oPoint As New Point()
        oPoint.X = oRectangle.Location.X + (oRectangle.Width - HeaderCheckBox1.Width) / 2 + 1
        oPoint.Y = oRectangle.Location.Y + (oRectangle.Height - HeaderCheckBox1.Height) / 2 + 1
        'Change the location of the CheckBox to make it stay on the header
        HeaderCheckBox1.Location = oPoint
    End Sub
    ''' <summary>
    ''' Same centring as ResetHeaderCheckBoxLocation1, applied to the box over column 2.
    ''' </summary>
    Private Sub ResetHeaderCheckBoxLocation2(ByVal ColumnIndex As Integer, ByVal RowIndex As Integer)
        Dim oRectangle As Rectangle = dgw.GetCellDisplayRectangle(ColumnIndex, RowIndex, True)
        Dim oPoint As New Point()
        oPoint.X = oRectangle.Location.X + (oRectangle.Width - HeaderCheckBox2.Width) / 2 + 1
        oPoint.Y = oRectangle.Location.Y + (oRectangle.Height - HeaderCheckBox2.Height) / 2 + 1
        HeaderCheckBox2.Location = oPoint
    End Sub
    Private Sub ResetHeaderCheckBoxLocation3(ByVal ColumnIndex As Integer, ByVal RowIndex As Integer)
        Dim oRectangle As Rectangle = dgw.GetCellDisplayRectangle(ColumnIndex, RowIndex, True)
        Dim oPoint As New Point()
        oPoint.X = oRectangle.Location.X + (oRectangle.Width - HeaderCheckBox3.Width) / 2 + 1
        oPoint.Y = oRectangle.Location.Y + (oRectangle.Height - HeaderCheckBox3.Height) / 2 + 1
        HeaderCheckBox3.Location = oPoint
    End Sub
    ''' <summary>
    ''' Places the box over column 4, taking its size from HeaderCheckBox3, which is also 15 by 15.
    ''' </summary>
    Private Sub ResetHeaderCheckBoxLocation4(ByVal ColumnIndex As Integer, ByVal RowIndex As Integer)
        Dim oRectangle As Rectangle = dgw.GetCellDisplayRectangle(ColumnIndex, RowIndex, True)
        Dim oPoint As New Point()
        oPoint.X = oRectangle.Location.X + (oRectangle.Width - HeaderCheckBox3.Width) / 2 + 1
        oPoint.Y = oRectangle.Location.Y + (oRectangle.Height - HeaderCheckBox3.Height) / 2 + 1
        HeaderCheckBox4.Location = oPoint
    End Sub
    ''' <summary>
    ''' Returns the form to new-entry mode: the default module list, all header boxes cleared, Save
    ''' enabled, Update and Delete disabled, and no user shown.
    ''' </summary>
    Public Sub Reset()
        ' Clearing before AddForms is required, because AddForms appends rows and would otherwise
        ' double the list.
        dgw.Rows.Clear()
        AddForms()
        ' Setting Checked in code raises neither MouseClick nor KeyUp, so this changes only the
        ' header boxes. The freshly added rows already start unchecked.
        HeaderCheckBox1.Checked = False
        HeaderCheckBox2.Checked = False
        HeaderCheckBox3.Checked = False
        HeaderCheckBox4.Checked = False
        btnUpdate.Enabled = False
        btnDelete.Enabled = False
        btnSave.Enabled = True
        dgw.ClearSelection()
        cmbUserID.SelectedIndex = -1
        txtUserType.Text = ""
        txtName.Text = ""
    End Sub
    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        Reset()
    End Sub
    ''' <summary>
    ''' Draws a 1-based row number in each row header and widens the header column when needed. The
    ''' rest of the method forces certain module/column cells unchecked and read-only.
    ''' </summary>
    Private Sub dgw_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles dgw.RowPostPaint
        Dim strRowNumber As String = (e.RowIndex + 1).ToString()
        Dim size As SizeF = e.Graphics.MeasureString(strRowNumber, Me.Font)
        ' The row header only ever grows, to the text width plus 20 pixels. That leaves room for
        ' the number drawn 15 pixels in from the row's left edge.
        If dgw.RowHeadersWidth < Convert.ToInt32((size.Width + 20)) Then
            dgw.RowHeadersWidth = Convert.ToInt32((size.Width + 20))
        End If
        Dim b As Brush = SystemBrushes.ControlText
        ' Centres the number vertically: Y = row top + (row height − text height) / 2.
        e.Graphics.DrawString(strRowNumber, Me.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + ((e.RowBounds.Height - size.Height) / 2))

        ''HIDE SPECIFIC COMBINATION
        If e.RowIndex = 1 Then

            Dim cell As DataGridViewCell = dgw.Rows(28).Cells(1)
            Dim cell1 As DataGridViewCheckBoxCell = TryCast(cell, DataGridViewCheckBoxCell)
            ' The value is forced to False on every paint of the triggering row, so a tick placed
            ' in a locked cell in code, for example by a header box, is undone at the next
            ' repaint.
            cell1.Value = False
            cell1.FlatStyle = FlatStyle.Flat
            cell1.Style.ForeColor = Color.LightSeaGreen
            ' Read-only stops the user from ticking the cell. Setting Value above is unaffected,
            ' because ReadOnly only limits user edits.
            cell.ReadOnly = True

            Dim cell2 As DataGridViewCell = dgw.Rows(27).Cells(1)
            Dim cell3 As DataGridViewCheckBoxCell = TryCast(cell2, DataGridViewCheckBoxCell)
            cell3.Value = False
            cell3.FlatStyle = FlatStyle.Flat
            cell3.Style.ForeColor = Color.LightSeaGreen
            cell2.ReadOnly = True

            Dim cell4 As DataGridViewCell = dgw.Rows(3).Cells(1)
            Dim cell5 As DataGridViewCheckBoxCell = TryCast(cell4, DataGridViewCheckBoxCell)
            cell5.Value = False
            cell5.FlatStyle = FlatStyle.Flat
            cell5.Style.ForeColor = Color.LightSeaGreen
            cell4.ReadOnly = True

            Dim cell6 As DataGridViewCell = dgw.Rows(25).Cells(1)
            Dim cell7 As DataGridViewCheckBoxCell = TryCast(cell6, DataGridViewCheckBoxCell)
            cell7.Value = False
            cell7.FlatStyle = FlatStyle.Flat
            cell7.Style.ForeColor = Color.LightSeaGreen
            cell6.ReadOnly = True

            Dim cell8 As DataGridViewCell = dgw.Rows(26).Cells(1)
            Dim cell9 As DataGridViewCheckBoxCell = TryCast(cell8, DataGridViewCheckBoxCell)
            cell9.Value = False
            cell9.FlatStyle = FlatStyle.Flat
            cell9.Style.ForeColor = Color.LightSeaGreen
            cell8.ReadOnly = True

            ' These two cells get a different colour from the five above, but are locked the same
            ' way.
            Dim cell10 As DataGridViewCell = dgw.Rows(32).Cells(1)
            Dim cell11 As DataGridViewCheckBoxCell = TryCast(cell10, DataGridViewCheckBoxCell)
            cell11.Value = False
            cell11.FlatStyle = FlatStyle.Flat
            cell11.Style.ForeColor = Color.MediumPurple
            cell10.ReadOnly = True

            Dim cell12 As DataGridViewCell = dgw.Rows(33).Cells(1)
            Dim cell13 As DataGridViewCheckBoxCell = TryCast(cell12, DataGridViewCheckBoxCell)
            cell13.Value = False
            cell13.FlatStyle = FlatStyle.Flat
            cell13.Style.ForeColor = Color.MediumPurple
            cell12.ReadOnly = True

        End If
        ' Column 2 (UR_Update) locks rows 3 and 25 to 33, including the three POS price and
        ' discount rows that column 1 leaves editable.
        If e.RowIndex = 2 Then
            Dim cell As DataGridViewCell = dgw.Rows(28).Cells(2)
            Dim cell1 As DataGridViewCheckBoxCell = TryCast(cell, DataGridViewCheckBoxCell)
            cell1.Value = False
            cell1.FlatStyle = FlatStyle.Flat
            cell1.Style.ForeColor = Color.MediumPurple
            cell.ReadOnly = True

            Dim cell2 As DataGridViewCell = dgw.Rows(27).Cells(2)
            Dim cell3 As DataGridViewCheckBoxCell = TryCast(cell2, DataGridViewCheckBoxCell)
            cell3.Value = False
            cell3.FlatStyle = FlatStyle.Flat
            cell3.Style.ForeColor = Color.LightSeaGreen
            cell2.ReadOnly = True

            Dim cell4 As DataGridViewCell = dgw.Rows(3).Cells(2)
            Dim cell5 As DataGridViewCheckBoxCell = TryCast(cell4, DataGridViewCheckBoxCell)
            cell5.Value = False
            cell5.FlatStyle = FlatStyle.Flat
            cell5.Style.ForeColor = Color.LightSeaGreen
            cell4.ReadOnly = True

            Dim cell6 As DataGridViewCell = dgw.Rows(25).Cells(2)
            Dim cell7 As DataGridViewCheckBoxCell = TryCast(cell6, DataGridViewCheckBoxCell)
            cell7.Value = False
            cell7.FlatStyle = FlatStyle.Flat
            cell7.Style.ForeColor = Color.LightSeaGreen
            cell6.ReadOnly = True

            Dim cell8 As DataGridViewCell = dgw.Rows(26).Cells(2)
            Dim cell9 As DataGridViewCheckBoxCell = TryCast(cell8, DataGridViewCheckBoxCell)
            cell9.Value = False
            cell9.FlatStyle = FlatStyle.Flat
            cell9.Style.ForeColor = Color.LightSeaGreen
            cell8.ReadOnly = True

            Dim cell10 As DataGridViewCell = dgw.Rows(29).Cells(2)
            Dim cell11 As DataGridViewCheckBoxCell = TryCast(cell10, DataGridViewCheckBoxCell)
            cell11.Value = False
            cell11.FlatStyle = FlatStyle.Flat
            cell11.Style.ForeColor = Color.MediumPurple
            cell10.ReadOnly = True

            Dim cell12 As DataGridViewCell = dgw.Rows(30).Cells(2)
            Dim cell13 As DataGridViewCheckBoxCell = TryCast(cell12, DataGridViewCheckBoxCell)
            cell13.Value = False
            cell13.FlatStyle = FlatStyle.Flat
            cell13.Style.ForeColor = Color.MediumPurple
            cell12.ReadOnly = True

            Dim cell14 As DataGridViewCell = dgw.Rows(31).Cells(2)
            Dim cell15 As DataGridViewCheckBoxCell = TryCast(cell14, DataGridViewCheckBoxCell)
            cell15.Value = False
            cell15.FlatStyle = FlatStyle.Flat
            cell15.Style.ForeColor = Color.MediumPurple
            cell14.ReadOnly = True

            Dim cell16 As DataGridViewCell = dgw.Rows(32).Cells(2)
            Dim cell17 As DataGridViewCheckBoxCell = TryCast(cell16, DataGridViewCheckBoxCell)
            cell17.Value = False
            cell17.FlatStyle = FlatStyle.Flat
            cell17.Style.ForeColor = Color.MediumPurple
            cell16.ReadOnly = True

            Dim cell18 As DataGridViewCell = dgw.Rows(33).Cells(2)
            Dim cell19 As DataGridViewCheckBoxCell = TryCast(cell18, DataGridViewCheckBoxCell)
            cell19.Value = False
            cell19.FlatStyle = FlatStyle.Flat
            cell19.Style.ForeColor = Color.MediumPurple
            cell18.ReadOnly = True
        End If
        ' Column 3 (UR_Delete) locks rows 27 to 33.
        If e.RowIndex = 3 Then
            Dim cell As DataGridViewCell = dgw.Rows(28).Cells(3)
            Dim cell1 As DataGridViewCheckBoxCell = TryCast(cell, DataGridViewCheckBoxCell)
            cell1.Value = False
            cell1.FlatStyle = FlatStyle.Flat
            cell1.Style.ForeColor = Color.MediumPurple
            cell.ReadOnly = True

            Dim cell2 As DataGridViewCell = dgw.Rows(27).Cells(3)
            Dim cell3 As DataGridViewCheckBoxCell = TryCast(cell2, DataGridViewCheckBoxCell)
            cell3.Value = False
            cell3.FlatStyle = FlatStyle.Flat
            cell3.Style.ForeColor = Color.LightSeaGreen
            cell2.ReadOnly = True

            Dim cell4 As DataGridViewCell = dgw.Rows(29).Cells(3)
            Dim cell5 As DataGridViewCheckBoxCell = TryCast(cell4, DataGridViewCheckBoxCell)
            cell5.Value = False
            cell5.FlatStyle = FlatStyle.Flat
            cell5.Style.ForeColor = Color.MediumPurple
            cell4.ReadOnly = True

            Dim cell6 As DataGridViewCell = dgw.Rows(30).Cells(3)
            Dim cell7 As DataGridViewCheckBoxCell = TryCast(cell6, DataGridViewCheckBoxCell)
            cell7.Value = False
            cell7.FlatStyle = FlatStyle.Flat
            cell7.Style.ForeColor = Color.MediumPurple
            cell6.ReadOnly = True

            Dim cell8 As DataGridViewCell = dgw.Rows(31).Cells(3)
            Dim cell9 As DataGridViewCheckBoxCell = TryCast(cell8, DataGridViewCheckBoxCell)
            cell9.Value = False
            cell9.FlatStyle = FlatStyle.Flat
            cell9.Style.ForeColor = Color.MediumPurple
            cell8.ReadOnly = True

            Dim cell10 As DataGridViewCell = dgw.Rows(32).Cells(3)
            Dim cell11 As DataGridViewCheckBoxCell = TryCast(cell10, DataGridViewCheckBoxCell)
            cell11.Value = False
            cell11.FlatStyle = FlatStyle.Flat
            cell11.Style.ForeColor = Color.MediumPurple
            cell10.ReadOnly = True

            Dim cell12 As DataGridViewCell = dgw.Rows(33).Cells(3)
            Dim cell13 As DataGridViewCheckBoxCell = TryCast(cell12, DataGridViewCheckBoxCell)
            cell13.Value = False
            cell13.FlatStyle = FlatStyle.Flat
            cell13.Style.ForeColor = Color.MediumPurple
            cell12.ReadOnly = True
        End If

        ' Column 4 (UR_View) locks only rows 29 to 31.
        If e.RowIndex = 4 Then
            Dim cell8 As DataGridViewCell = dgw.Rows(29).Cells(4)
            Dim cell9 As DataGridViewCheckBoxCell = TryCast(cell8, DataGridViewCheckBoxCell)
            cell9.Value = False
            cell9.FlatStyle = FlatStyle.Flat
            cell9.Style.ForeColor = Color.MediumPurple
            cell8.ReadOnly = True

            Dim cell10 As DataGridViewCell = dgw.Rows(30).Cells(4)
            Dim cell11 As DataGridViewCheckBoxCell = TryCast(cell10, DataGridViewCheckBoxCell)
            cell11.Value = False
            cell11.FlatStyle = FlatStyle.Flat
            cell11.Style.ForeColor = Color.MediumPurple
            cell10.ReadOnly = True

            Dim cell12 As DataGridViewCell = dgw.Rows(31).Cells(4)
            Dim cell13 As DataGridViewCheckBoxCell = TryCast(cell12, DataGridViewCheckBoxCell)
            cell13.Value = False
            cell13.FlatStyle = FlatStyle.Flat
            cell13.Style.ForeColor = Color.MediumPurple
            cell12.ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' Each new user choice runs two queries. The first shows the user's type and name. The second
    ''' only checks whether any rights are stored. If rights exist, LoadData fills the grid. If not,
    ''' the default list is shown with Save enabled.
    ''' </summary>
    Private Sub cmbUserID_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbUserID.SelectedIndexChanged
        Try

            con = New SqlClient.SqlConnection(ConnectionString.cs)
            con.Open()
            cmd = con.CreateCommand()
            cmd.CommandText = "SELECT RTRIM(UserType),RTRIM(Name) FROM Registration WHERE UserID=@d1"
            cmd.Parameters.AddWithValue("@d1", cmbUserID.Text)
            rdr = cmd.ExecuteReader()
            ' When no Registration row matches, the two text boxes keep whatever they showed
            ' before.
            If rdr.Read Then
                txtUserType.Text = rdr.GetValue(0)
                txtName.Text = rdr.GetValue(1)
            End If
            If rdr IsNot Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            con = New SqlClient.SqlConnection(ConnectionString.cs)
            con.Open()
            cmd = con.CreateCommand()
            cmd.CommandText = "SELECT RTRIM(ModuleName),UR_Save,UR_Update,UR_Delete,UR_View,ID FROM UserRights WHERE UserID=@d1"
            cmd.Parameters.AddWithValue("@d1", cmbUserID.Text)
            rdr = cmd.ExecuteReader()
            ' The grid is emptied before the branch, so each path rebuilds it from nothing:
            ' LoadData with saved rows, or AddForms with the defaults.
            dgw.Rows.Clear()
            ' Only the first row is read here, as a test for existence. LoadData runs its own
            ' ordered query rather than reusing this reader.
            If rdr.Read Then
                LoadData()
            Else : AddForms()
                btnUpdate.Enabled = False
                btnDelete.Enabled = False
                btnSave.Enabled = True
            End If

            If con.State = ConnectionState.Open Then
                con.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Replaces the grid with the selected user's saved rights, sorted by ID. Each reader column
    ''' goes into the grid column of the same index, so the ID lands in column 5 for
    ''' btnUpdate_Click.
    ''' </summary>
    Sub LoadData()
        Try
            con = New SqlClient.SqlConnection(ConnectionString.cs)
            con.Open()
            cmd = con.CreateCommand()
            cmd.CommandText = "SELECT RTRIM(ModuleName),UR_Save,UR_Update,UR_Delete,UR_View,ID FROM UserRights WHERE UserID=@d1 order by 6"
            cmd.Parameters.AddWithValue("@d1", cmbUserID.Text)
            rdr = cmd.ExecuteReader()
            dgw.Rows.Clear()
            While rdr.Read = True
                ' Setting the buttons inside the loop means they switch to update mode only when
                ' at least one row comes back. With no rows the grid is left empty and the buttons
                ' keep their previous state.
                btnUpdate.Enabled = True
                btnDelete.Enabled = True
                btnSave.Enabled = False
                dgw.Rows.Add(rdr(0), rdr(1), rdr(2), rdr(3), rdr(4), rdr(5))
            End While
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Inserts one UserRights row per grid row for the selected user, but only if that user has no
    ''' rights stored yet. Changes to existing rights go through btnUpdate_Click.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If cmbUserID.Text = "" Then
            MessageBox.Show("Please select user id", "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            cmbUserID.Focus()
            Exit Sub
        End If
        Try
            Dim Str As String
            con = New SqlClient.SqlConnection(ConnectionString.cs)
            con.Open()
            ' Any existing row for this UserID blocks the whole save, so a user's rights are never
            ' inserted twice.
            Str = "select userid from UserRights where userid=@d1"
            cmd = New SqlClient.SqlCommand(Str)
            cmd.Parameters.AddWithValue("@d1", cmbUserID.Text)
            cmd.Connection = con
            rdr = cmd.ExecuteReader()
            If rdr.Read Then
                MessageBox.Show("Record Already Exists", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                If rdr IsNot Nothing Then rdr.Close()
                con.Close()
                Exit Sub
            End If
            con.Close()

            ' Each row gets its own connection and insert. If one insert fails, the Catch reports
            ' it and the rows already inserted stay in the table.
            For Each row As DataGridViewRow In dgw.Rows
                ' Skips the grid's placeholder row for new entries, which holds no module.
                If Not row.IsNewRow Then
                    con = New SqlClient.SqlConnection(ConnectionString.cs)
                    con.Open()
                    Dim Str1 As String
                    Str1 = "insert into UserRights(ModuleName,UR_Save,UR_Update,UR_Delete,UR_View,UserID) VALUES (@d1,@d2,@d3,@d4,@d5,@d6)"
                    cmd = New SqlClient.SqlCommand(Str1)
                    cmd.Connection = con
                    ' A CommandTimeout of 0 makes each insert wait without a time limit.
                    cmd.CommandTimeout = 0
                    cmd.Parameters.AddWithValue("@d1", row.Cells(0).Value)
                    ' Convert.ToBoolean turns an empty cell (Nothing) into False. A default row
                    ' from AddForms that was never ticked is therefore saved with all four flags
                    ' False.
                    cmd.Parameters.AddWithValue("@d2", Convert.ToBoolean(row.Cells(1).Value))
                    cmd.Parameters.AddWithValue("@d3", Convert.ToBoolean(row.Cells(2).Value))
                    cmd.Parameters.AddWithValue("@d4", Convert.ToBoolean(row.Cells(3).Value))
                    cmd.Parameters.AddWithValue("@d5", Convert.ToBoolean(row.Cells(4).Value))
                    cmd.Parameters.AddWithValue("@d6", cmbUserID.Text)
                    cmd.ExecuteNonQuery()
                    cmd.Parameters.Clear()
                    con.Close()
                End If
            Next
            con.Close()
            MessageBox.Show("Successfully granted", "User Rights", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Reset()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Writes every grid row back to its UserRights record, matched by the ID held in column 5. It
    ''' shares one connection and one command across all rows.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        If cmbUserID.Text = "" Then
            MessageBox.Show("Please select user id", "", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            cmbUserID.Focus()
            Exit Sub
        End If
        Try
            Dim Str1 As String
            con = New SqlClient.SqlConnection(ConnectionString.cs)
            con.Open()
            Str1 = "Update UserRights set ModuleName=@d1,UR_Save=@d2,UR_Update=@d3,UR_Delete=@d4,UR_View=@d5 where ID=@d6"
            cmd = New SqlClient.SqlCommand(Str1)
            cmd.Connection = con
            cmd.CommandTimeout = 0
            cmd.Prepare()
            ' Parameters are cleared after each row so the same names can be added again for the
            ' next one. Otherwise the command would collect duplicate "@d1" to "@d6" entries.
            For Each row As DataGridViewRow In dgw.Rows
                If Not row.IsNewRow Then
                    ' ModuleName is rewritten from column 0 too, so the name shown in the grid is
                    ' what is stored.
                    cmd.Parameters.AddWithValue("@d1", row.Cells(0).Value)
                    cmd.Parameters.AddWithValue("@d2", Convert.ToBoolean(row.Cells(1).Value))
                    cmd.Parameters.AddWithValue("@d3", Convert.ToBoolean(row.Cells(2).Value))
                    cmd.Parameters.AddWithValue("@d4", Convert.ToBoolean(row.Cells(3).Value))
                    cmd.Parameters.AddWithValue("@d5", Convert.ToBoolean(row.Cells(4).Value))
                    ' Val reads the leading number from the cell's text. For example, a cell
                    ' holding 17 gives 17 for the WHERE ID match. A row whose ID matches no record
                    ' updates nothing and raises no error.
                    cmd.Parameters.AddWithValue("@d6", Val(row.Cells(5).Value))
                    cmd.ExecuteNonQuery()
                    cmd.Parameters.Clear()
                End If
            Next
            con.Close()
            MessageBox.Show("Successfully Updated", "User Rights", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Reset()
            Reset()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes only after a Yes answer. Any other answer leaves the data as it is.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            Dim strMessage As String = "Do you really want to delete this record?"
            Dim result As DialogResult = MessageBox.Show(strMessage, "Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If result = DialogResult.Yes Then DeleteRecord()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Removes every UserRights row for the chosen UserID in one statement. The affected-row count
    ''' decides which message is shown.
    ''' </summary>
    Private Sub DeleteRecord()
        Try
            Dim n As Integer = 0
            Dim Str1 As String
            con = New SqlClient.SqlConnection(ConnectionString.cs)
            con.Open()
            Str1 = "delete from UserRights where UserID=@d1"
            cmd = New SqlClient.SqlCommand(Str1)
            cmd.Parameters.AddWithValue("@d1", cmbUserID.Text)
            cmd.Connection = con
            n = cmd.ExecuteNonQuery()
            ' n is the number of rows deleted. Zero means the user had no stored rights, and the
            ' form is reset in both cases.
            If n > 0 Then
                MessageBox.Show("Successfully deleted", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Reset()
                Reset()
            Else
                MessageBox.Show("No Record found", "Sorry", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Reset()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Enter moves focus forward through tab stops, including controls nested in containers, and
    ''' stops at the last control instead of wrapping. The form sees keys typed in its child
    ''' controls only when its KeyPreview property is on.
    ''' </summary>
    Private Sub frmUserRights_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, False)
        End If
    End Sub
End Class
