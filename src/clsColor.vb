' Applies one colour and font scheme to a form's controls and wires their focus, key, hover and
' click events. Set_Col walks the form's direct children, and SET_GRP and SET_TAB call each other
' to reach controls inside group boxes and tab pages at any depth. Set_Main_Pannel and
' Set_Sub_Pannel hook panel buttons whose highlight depends on the shared Active_Main_Button_Name
' and Active_Sub_Button_Name. Only under Mono, Set_Text, Set_Grid and the NewRowView and ListCell
' classes change how bound text boxes and grids parse, show and add rows. Set_Col also stores its
' form in A_Newfrm, so Escape on any hooked form closes the last form styled.
Imports System.Data.SqlClient
Imports System.Math
Public Class clsColor
#Region "Control Intergration for Control Get/ lost focus change color and all among"
    'Change control intergration color when gain of focus
    Dim A_P As New Form
    Dim pTaxBox As New TextBox
    Dim pCmb As New ComboBox
    ''' <summary>
    ''' Enter handler for the text boxes the walkers visit; the sender is late bound, so any control
    ''' with a BackColor works.
    ''' </summary>
    Private Sub Got_Color(ByVal sender As Object, ByVal e As EventArgs)
        sender.BackColor = Color.Pink
    End Sub

    ''' <summary>
    ''' Leave handler; white is the same back colour the walkers give text boxes, so a box looks as
    ''' it did before it gained focus.
    ''' </summary>
    Private Sub Lost_Color(ByVal sender As Object, ByVal e As EventArgs)
        sender.BackColor = Color.White

    End Sub
#End Region
#Region "Active Button"
    ''' <summary>
    ''' MouseEnter handler for buttons inside a sub panel's group boxes. It compares by Name, so any
    ''' button whose name matches the active one keeps its colours.
    ''' </summary>
    Private Sub Set_SubButton_col_Got_Color(ByVal Sender As Object, ByVal e As System.EventArgs)
        If Sender.Name = Active_Sub_Button_Name Then
            Exit Sub
        End If
        Sender.BackColor = Color.FloralWhite
        Sender.ForeColor = Color.Blue
    End Sub
    ''' <summary>
    ''' Restores the idle sub-button colours, LightBlue on Brown, which differ from the main panel's
    ''' LightSkyBlue.
    ''' </summary>
    Private Sub Set_SubButton_Col_Lost_Color(ByVal Sender As Object, ByVal e As System.EventArgs)
        If Sender.Name = Active_Sub_Button_Name Then
            Exit Sub
        End If
        Sender.BackColor = Color.LightBlue
        Sender.ForeColor = Color.Brown
    End Sub
    ''' <summary>
    ''' Click handler for main panel buttons. It records the active name that the hover handlers
    ''' check. Nothing here repaints the previously active button; its colours change only at its
    ''' next MouseLeave, once its name no longer matches.
    ''' </summary>
    Private Sub Click_main(ByVal Sender As Object, ByVal e As System.EventArgs)
        Active_Main_Button_Name = Sender.Name
        Sender.backcolor = Color.FloralWhite
        Sender.ForeColor = Color.Blue
    End Sub
    ''' <summary>
    ''' Same as Click_main for sub buttons, recording the name that the sub-button hover handlers
    ''' skip.
    ''' </summary>
    Private Sub Click_Sub(ByVal Sender As Object, ByVal e As System.EventArgs)
        Active_Sub_Button_Name = Sender.Name
        Sender.backcolor = Color.FloralWhite
        Sender.ForeColor = Color.Blue
    End Sub

    ''' <summary>
    ''' MouseEnter handler for main panel buttons. The active main button is skipped so the
    ''' highlight Click_main gave it stays.
    ''' </summary>
    Private Sub Set_Button_col_Got_Color(ByVal Sender As Object, ByVal e As System.EventArgs)
        If Sender.Name = Active_Main_Button_Name Then
            Exit Sub
        End If
        Sender.BackColor = Color.FloralWhite
        Sender.ForeColor = Color.Blue
    End Sub
    Private Sub Set_Button_Col_Lost_Color(ByVal Sender As Object, ByVal e As System.EventArgs)
        If Sender.Name = Active_Main_Button_Name Then
            Exit Sub
        End If
        Sender.BackColor = Color.LightSkyBlue
        Sender.ForeColor = Color.Brown
    End Sub
    ''' <summary>
    ''' Styles the tab pages of a TabControl and their direct children, then recurses. Group boxes
    ''' go to SET_GRP and nested tab controls come back here, so tab, page and group nesting is
    ''' covered at any depth. Children of any other container inside a page are not visited.
    ''' Anything that is not a TabControl is left unchanged.
    ''' </summary>
    Private Function SET_TAB(ByVal A1 As Object)
        Dim Tab2 As New Control, CTL As New Control
        Dim ChildCTL As New Control
        Dim Tab_Cmb As New ComboBox, Grp1 As New Control
        Dim dt1 As New DateTimePicker, dg As New DataGrid, dgView As New DataGridView
        Dim Cmb As ComboBox, Lbl As New Label
        Tab2 = A1
        If TypeOf Tab2 Is TabControl Then
            For Each CTL In Tab2.Controls
                If TypeOf CTL Is TextBox Then
                    Dim CTL1 As New TextBox
                    CTL1 = CTL
                    ' Multiline text boxes get no KeyPress handler; every other child of the tab
                    ' control does.
                    If Not CTL1.Multiline = True Then
                        AddHandler CTL.KeyPress, AddressOf txtDiscount_KeyPress
                    End If

                Else
                    AddHandler CTL.KeyPress, AddressOf txtDiscount_KeyPress
                End If
                If TypeOf CTL Is TabPage Then
                    If TypeOf CTL Is DataGrid Then
                        dg = CTL
                        dg.BackgroundColor = Color.White
                    End If
                    If TypeOf CTL Is TabControl Then
                        CTL.Backcolor = Color.OldLace
                        CTL.ForeColor = Color.Blue
                        SET_TAB(CTL)
                    End If
                    CTL.Backcolor = Color.OldLace
                    CTL.ForeColor = Color.Blue
                    For Each ChildCTL In CTL.Controls
                        ' Only controls under 50 pixels high get the Enter-as-Tab handler. For
                        ' example, a 21-pixel text box gets it and a 200-pixel grid doesn't, so
                        ' tall controls keep Enter for their own use.
                        If ChildCTL.Height < 50 Then
                            AddHandler ChildCTL.KeyPress, AddressOf txtSheetName_KeyPress
                        End If
                        If TypeOf ChildCTL Is DataGrid Then
                            dg = ChildCTL
                            dg.BackgroundColor = Color.White
                            dg.Font = New Font("ARIAL", 9, FontStyle.Regular)

                        End If
                        If TypeOf ChildCTL Is DataGridView Then
                            dgView = ChildCTL
                            dgView.BackgroundColor = Color.White
                            dgView.Font = New Font("ARIAL", 9, FontStyle.Regular)
                            dgView.ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Regular)
                            ' Called after the grid's fonts are set; it returns at once except
                            ' under Mono.
                            Set_Grid(dgView)
                        End If
                        If TypeOf ChildCTL Is GroupBox Then
                            ChildCTL.Backcolor = Color.OldLace
                            ChildCTL.ForeColor = Color.Blue
                            ' A group box on a page gets the page colours here, and SET_GRP then
                            ' styles its own children.
                            SET_GRP(ChildCTL)
                        End If
                        If TypeOf ChildCTL Is Label Then
                            ChildCTL.ForeColor = Color.Blue
                        End If
                        If TypeOf ChildCTL Is TextBox Then
                            ChildCTL.Backcolor = Color.White
                            ChildCTL.ForeColor = Color.Brown
                            ChildCTL.Font = New Font("ARIAL", 9, FontStyle.Regular)
                            AddHandler ChildCTL.Enter, AddressOf Got_Color
                            AddHandler ChildCTL.Leave, AddressOf Lost_Color
                            ' Hooks the box's current data bindings under Mono; bindings added
                            ' after this call get no Parse handler.
                            Set_Text(ChildCTL)
                            Dim CTL1 As New TextBox
                            CTL1 = ChildCTL
                            If Not CTL1.Multiline = True Then
                                ' Only single-line boxes get the KeyDown handler, matching the
                                ' KeyPress rule above.
                                AddHandler ChildCTL.KeyDown, AddressOf TextBox1_KeyDown
                            End If
                        End If
                        If TypeOf ChildCTL Is Button Then
                            ChildCTL.Backcolor = Color.AntiqueWhite
                            ChildCTL.ForeColor = Color.Blue
                        End If
                        If TypeOf ChildCTL Is ListBox Then
                            ChildCTL.BackColor = Color.White
                            ChildCTL.ForeColor = Color.Brown
                            ChildCTL.Font = New Font("ARIAL", 9, FontStyle.Regular)
                        End If
                        If TypeOf ChildCTL Is DateTimePicker Then
                            dt1 = ChildCTL
                            dt1.BackColor = Color.White
                            dt1.ForeColor = Color.Brown
                            dt1.CalendarForeColor = Color.Brown
                        End If
                        If TypeOf ChildCTL Is ComboBox Then
                            ChildCTL.backcolor = Color.White
                            ChildCTL.ForeColor = Color.Brown
                            ChildCTL.Font = New Font("ARIAL", 9, FontStyle.Regular)
                            AddHandler ChildCTL.KeyDown, AddressOf cmb1_KeyDown
                            Tab_Cmb = ChildCTL
                            ' Widens the drop-down list to 300 pixels, independent of the box's
                            ' own width.
                            Tab_Cmb.DropDownWidth = 300
                        End If
                        If TypeOf ChildCTL Is ListView Then
                            ChildCTL.Font = New Font("ARIAL", 9, FontStyle.Regular)
                        End If
                        If TypeOf ChildCTL Is TabControl Then
                            ChildCTL.Backcolor = Color.OldLace
                            ChildCTL.ForeColor = Color.Blue
                            ' Recursion for a tab control nested in a page; each level styles only
                            ' its own pages' children.
                            SET_TAB(ChildCTL)
                        End If
                    Next
                End If
            Next
        End If
    End Function
    ''' <summary>
    ''' Styles the direct children of a GroupBox the way SET_TAB styles a page's children. It has no
    ''' branch for nested group boxes and no Height &lt; 50 Enter-as-Tab rule. Tab controls inside
    ''' the group go to SET_TAB, which can call back here.
    ''' </summary>
    Private Function SET_GRP(ByVal A1 As Object)
        Dim Tab1 As New Control, Tab2 As New Control
        Dim ChildCTL As New Control
        Dim Tab_Cmb As New ComboBox, Grp1 As New Control
        Dim dt1 As New DateTimePicker, dg As New DataGrid, dgView As New DataGridView
        Dim Cmb As ComboBox, Lbl As New Label
        Grp1 = A1
        If TypeOf Grp1 Is GroupBox Then
            For Each Child As Control In Grp1.Controls
                If TypeOf Child Is TextBox Then
                    Dim CTL1 As New TextBox
                    CTL1 = Child
                    If Not CTL1.Multiline = True Then
                        AddHandler Child.KeyPress, AddressOf txtDiscount_KeyPress
                    End If


                Else
                    AddHandler Child.KeyPress, AddressOf txtDiscount_KeyPress
                End If
                If TypeOf Child Is TabControl Then
                    Child.Backcolor = Color.OldLace
                    Child.ForeColor = Color.Blue
                    SET_TAB(Child)
                End If
                If TypeOf Child Is DataGrid Then
                    dg = Child
                    dg.BackgroundColor = Color.White
                End If
                If TypeOf Child Is DataGridView Then
                    dgView = Child
                    dgView.BackgroundColor = Color.White
                    dgView.Font = New Font("ARIAL", 9, FontStyle.Regular)
                    dgView.ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Regular)
                    Set_Grid(dgView)
                End If
                If TypeOf Child Is Label Then
                    Child.ForeColor = Color.Blue
                End If
                If TypeOf Child Is TextBox Then
                    Child.Backcolor = Color.White
                    Child.ForeColor = Color.Brown
                    AddHandler Child.Enter, AddressOf Got_Color
                    AddHandler Child.Leave, AddressOf Lost_Color
                    Set_Text(Child)
                    Child.Font = New Font("ARIAL", 9, FontStyle.Regular)
                    Dim CTL1 As New TextBox
                    CTL1 = Child
                    If Not CTL1.Multiline = True Then
                        AddHandler Child.KeyDown, AddressOf TextBox1_KeyDown
                    End If
                End If
                If TypeOf Child Is Button Then
                    Child.Backcolor = Color.AntiqueWhite
                    Child.ForeColor = Color.Blue
                End If
                If TypeOf Child Is ListBox Then
                    Child.BackColor = Color.White
                    Child.ForeColor = Color.Brown
                    Child.Font = New Font("ARIAL", 9, FontStyle.Regular)
                End If
                If TypeOf Child Is DateTimePicker Then
                    dt1 = Child
                    dt1.BackColor = Color.White
                    dt1.ForeColor = Color.Brown
                    dt1.CalendarForeColor = Color.Brown
                End If
                If TypeOf Child Is ListView Then
                    Child.Font = New Font("ARIAL", 9, FontStyle.Regular)
                End If
                If TypeOf Child Is ComboBox Then
                    Child.BackColor = Color.White
                    Child.ForeColor = Color.Brown
                    Child.Font = New Font("ARIAL", 9, FontStyle.Regular)
                    Tab_Cmb = Child
                    Tab_Cmb.DropDownWidth = 300
                    AddHandler Child.KeyDown, AddressOf cmb1_KeyDown
                End If
            Next
        End If
    End Function
    ''' <summary>
    ''' Hooks only Button controls that sit directly on the panel; buttons inside nested containers
    ''' get no hover or click colouring.
    ''' </summary>
    Public Function Set_Main_Pannel(ByVal A1 As Panel) As Object
        Dim Tab1 As New Control, Tab2 As New Control, P1 As New Control
        Dim ChildCTL As New Control, ct1 As New Control
        Dim Tab_Cmb As New ComboBox
        Dim dt1 As New DateTimePicker, dg As New DataGrid
        Dim Cmb As ComboBox, Lbl As New Label
        For Each P1 In A1.Controls
            If TypeOf P1 Is Button Then
                AddHandler P1.MouseEnter, AddressOf Set_Button_col_Got_Color
                AddHandler P1.MouseLeave, AddressOf Set_Button_Col_Lost_Color
                AddHandler P1.Click, AddressOf Click_main
            End If
        Next
    End Function
    ''' <summary>
    ''' Hooks buttons one level down, inside the group boxes on the panel; buttons placed directly
    ''' on the panel are not hooked.
    ''' </summary>
    Public Function Set_Sub_Pannel(ByVal A1 As Panel) As Object
        Dim Tab1 As New Control, Tab2 As New Control, P1 As New Control
        Dim ChildCTL As New Control, ct1 As New Control
        Dim Tab_Cmb As New ComboBox
        Dim dt1 As New DateTimePicker, dg As New DataGrid
        Dim Cmb As ComboBox, Lbl As New Label
        For Each P1 In A1.Controls
            If TypeOf P1 Is GroupBox Then
                For Each ct1 In P1.Controls
                    If TypeOf ct1 Is Button Then
                        AddHandler ct1.MouseEnter, AddressOf Set_SubButton_col_Got_Color
                        AddHandler ct1.MouseLeave, AddressOf Set_SubButton_Col_Lost_Color
                        AddHandler ct1.Click, AddressOf Click_Sub
                    End If
                Next
            End If
        Next
    End Function
    Private Sub txtDiscount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
        End If
    End Sub
    Private Sub cmb1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
        End If
    End Sub
    ''' <summary>
    ''' Under Mono a bound box left blank is not parsed into its numeric column, so the focus can't
    ''' leave it and its form can't close. There blank text writes DBNull, as .NET's formatting does.
    ''' </summary>
    Private Sub Set_Text(ByVal vBox As Control)
        ' Type.GetType("Mono.Runtime") returns Nothing on the .NET runtime, so this exits
        ' everywhere except under Mono.
        If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        For Each vBinding As Binding In vBox.DataBindings
            AddHandler vBinding.Parse, AddressOf Blank_Parse
        Next
    End Sub
    Private Sub Blank_Parse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        ' For example, "  " bound to a Decimal column becomes DBNull.Value, while the same text
        ' bound to a String column is left as typed. Non-string values pass through unchanged.
        If TypeOf e.Value Is String AndAlso CStr(e.Value).Trim.Length = 0 AndAlso e.DesiredType IsNot GetType(String) Then e.Value = DBNull.Value
    End Sub
    ''' <summary>
    ''' Under Mono a bound grid's new row adds its data row as soon as the cursor enters it (twice,
    ''' the first committed blank), and a list column shows and parses the stored code instead of
    ''' the list's text. There list columns use ListCell, and a grid that keeps its new row is bound,
    ''' when first entered (its form in place by then), to a NewRowView of its table, whose pending
    ''' new row stands last and is in the table only once something is typed in it and it is left
    ''' (or its last cell reached), as on .NET. Until then, from when it is bound, it keeps no new
    ''' row: one that does misses the rows code puts in its table.
    ''' </summary>
    Private Sub Set_Grid(ByVal dgView As DataGridView)
        If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        For Each vCol In dgView.Columns.OfType(Of DataGridViewComboBoxColumn)()
            ' Members that name their table first ("Table.Column", on a DataSet) are read from that table.
            Dim vTable = vCol.DisplayMember.Substring(0, Max(vCol.DisplayMember.LastIndexOf("."c), 0))
            ' For example, DisplayMember "Items.Name" and ValueMember "Items.Code" become "Name"
            ' and "Code" with the Items list as source. A member with no dot gives LastIndexOf -1,
            ' so Substring(0) keeps the whole name.
            vCol.CellTemplate = New ListCell With {.DataSource = If(vTable = "", vCol.DataSource, ListBindingHelper.GetList(vCol.DataSource, vTable)), .DisplayMember = vCol.DisplayMember.Substring(vCol.DisplayMember.LastIndexOf("."c) + 1), .ValueMember = vCol.ValueMember.Substring(vCol.ValueMember.LastIndexOf("."c) + 1)}
        Next
        ' A read-only grid keeps its list cells but needs no new-row handling, since nothing can
        ' be added to it.
        If dgView.ReadOnly Then Exit Sub
        ' A form without an MdiParent is not yet in the main window, so the check waits for the
        ' grid's next BindingContextChanged; otherwise it runs now.
        If dgView.FindForm().MdiParent Is Nothing Then AddHandler dgView.BindingContextChanged, AddressOf Grid_Bound Else Grid_Bound(dgView, Nothing)
    End Sub
    ''' <summary>
    ''' The grid bound, its form in the main window (reading AllowUserToAddRows reaches the
    ''' BindingContext, so not before): one that keeps its new row drops it until first entered.
    ''' </summary>
    Private Sub Grid_Bound(ByVal sender As Object, ByVal e As EventArgs)
        Dim vGrid As DataGridView = sender
        ' Makes the handler one-shot, so later binding context changes do not re-run it. When it
        ' was called directly, the handler was never added and removing it does nothing.
        RemoveHandler vGrid.BindingContextChanged, AddressOf Grid_Bound
        ' Grids that never allowed adding rows keep their binding and get no Enter hook.
        If Not vGrid.AllowUserToAddRows Then Exit Sub
        vGrid.AllowUserToAddRows = False
        AddHandler vGrid.Enter, AddressOf Grid_Open
    End Sub
    ''' <summary>
    ''' The grid first entered is bound to a NewRowView of its table (one on no table gets its new
    ''' row back).
    ''' </summary>
    Private Sub Grid_Open(ByVal sender As Object, ByVal e As EventArgs)
        Dim vGrid As DataGridView = sender
        RemoveHandler vGrid.Enter, AddressOf Grid_Open
        ' A DataSet uses the table named by DataMember, and an unknown name yields Nothing. A
        ' DataTable is used directly. Any other source, such as a BindingSource, gives Nothing,
        ' and such a grid gets its new row back and stays bound as before.
        Dim vTable = If(TypeOf vGrid.DataSource Is DataSet, CType(vGrid.DataSource, DataSet).Tables(vGrid.DataMember), TryCast(vGrid.DataSource, DataTable))
        vGrid.AllowUserToAddRows = vTable Is Nothing
        If vTable Is Nothing Then Exit Sub
        vGrid.DataSource = Nothing
        ' The old DataMember names a table of the DataSet, which the view does not have, so it is
        ' cleared before the view becomes the source.
        vGrid.DataMember = ""
        ' The NewRowView constructor already opens a pending new row, so the grid shows it at
        ' once.
        vGrid.DataSource = New NewRowView(vTable)
        ' Grid_Next runs both on cell moves and on edits, so the last-cell check also catches a
        ' value typed into the last cell.
        AddHandler vGrid.CellEnter, AddressOf Grid_Next
        AddHandler vGrid.CellValueChanged, AddressOf Grid_Next
        AddHandler vGrid.Leave, AddressOf Grid_Close
    End Sub
    ''' <summary>
    ''' Whether anything is typed in a row: a cell of the grid differs from its column's default
    ''' (computed columns aside).
    ''' </summary>
    Private Function Grid_Typed(ByVal dgView As DataGridView, ByVal vRow As DataRow) As Boolean
        ' Only columns bound to a data property are checked, and read-only table columns, which
        ' include expression columns, are skipped. For example, a pending row with Qty default 0
        ' and Name default DBNull counts as typed once Name holds "A" or Qty holds 5.
        Return dgView.Columns.Cast(Of DataGridViewColumn)().Any(Function(c) c.DataPropertyName <> "" AndAlso Not vRow.Table.Columns(c.DataPropertyName).ReadOnly AndAlso Not Equals(vRow(c.DataPropertyName), vRow.Table.Columns(c.DataPropertyName).DefaultValue))
    End Function
    ''' <summary>
    ''' Moving about the grid (the pending new row joins the table when the cursor leaves it) drops
    ''' rows nothing is typed in, but the current one. The last cell of the new row reached with
    ''' something typed in it makes it a row of the table, and the next new row opens below it,
    ''' where Tab goes on.
    ''' </summary>
    Private Sub Grid_Next(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        ' Late bound; this is safe to read as a NewRowView because Grid_Open attaches this handler
        ' only after binding that view.
        Dim vView As NewRowView = sender.DataSource
        Dim vGrid As DataGridView = sender
        ' Rows in Added state are those that joined the table since its last AcceptChanges. The
        ' pending new row is still detached, so it is not among them.
        For Each vRow In vView.Table.Select("", "", DataViewRowState.Added)
            ' Deleting an Added row removes it from the table outright. The row under the cursor
            ' is spared so it is not lost while its cells are still being filled.
            If Not Grid_Typed(vGrid, vRow) AndAlso (vGrid.CurrentRow Is Nothing OrElse vGrid.CurrentRow.DataBoundItem.Row IsNot vRow) Then vRow.Delete()
        Next
        ' Continues only when the cursor is on the view's last row and that row is still the
        ' pending new one.
        If vGrid.CurrentCellAddress.Y <> vView.Count - 1 OrElse Not vView(vView.Count - 1).IsNew Then Exit Sub
        ' The last cell is found by the highest DisplayIndex among visible columns. For example,
        ' with columns at indexes 0, 1 and 2 and column 2 hidden, the maximum is 1, so reaching
        ' column 1 of a typed new row calls AddNew.
        If vGrid.CurrentCell.OwningColumn.DisplayIndex = vGrid.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Max(Function(c) c.DisplayIndex) AndAlso Grid_Typed(vGrid, vView(vView.Count - 1).Row) Then vView.AddNew()
    End Sub
    ''' <summary>
    ''' Leaving the grid (for Save, say) ends the edit of its current row, so a typed new row joins
    ''' the table (an empty one stays pending).
    ''' </summary>
    Private Sub Grid_Close(ByVal sender As Object, ByVal e As EventArgs)
        ' The currency manager of the grid's NewRowView; its Position is -1 when the view has no
        ' rows.
        Dim vCM As BindingManagerBase = sender.BindingContext(sender.DataSource)
        ' Committed rows always end their edit. The pending new row ends its edit only if
        ' Grid_Typed finds a typed value, so an untouched one stays pending and out of the table.
        If vCM.Position >= 0 AndAlso (Not vCM.Current.IsNew OrElse Grid_Typed(sender, vCM.Current.Row)) Then vCM.EndCurrentEdit()
        ' Grid_Next does not read its event arguments, so Nothing is passed; this drops any
        ' untyped rows that joined the table.
        Grid_Next(sender, Nothing)
    End Sub
    ''' <summary>
    ''' The DataView a Mono grid is bound to, which keeps a pending new row at its end. A new row is
    ''' reported twice (when added, and again when it joins the table, as IBindingList does); Mono's
    ''' grid and CurrencyManager take the second report for another row, so it is not passed on.
    ''' </summary>
    Private Class NewRowView
        Inherits DataView
        ''' <summary>
        ''' The row returned by the latest AddNew. It is held until its second ItemAdded report,
        ''' sent once it joins the table, is swallowed.
        ''' </summary>
        Private vNewRow As DataRow
        ''' <summary>
        ''' vOpen stays False while the base constructor raises its own ListChanged events, so no
        ''' AddNew runs before the constructor body. vAdding stops OnListChanged from calling AddNew
        ''' again while AddNew is raising its own events.
        ''' </summary>
        Private vOpen, vAdding As Boolean
        Public Sub New(ByVal vTable As DataTable)
            MyBase.New(vTable)
            ' vOpen is set before the first AddNew, so from here on the view keeps a pending row
            ' at its end.
            vOpen = True
            AddNew()
        End Sub
        Public Overrides Function AddNew() As DataRowView
            vAdding = True
            ' In VB the function name acts as the result variable; AddNew.Row on the next line
            ' reads this result.
            AddNew = MyBase.AddNew()
            vAdding = False
            vNewRow = AddNew.Row
        End Function
        Protected Overrides Sub OnListChanged(ByVal e As System.ComponentModel.ListChangedEventArgs)
            ' The first report of a new row arrives while the row is still Detached, so it passes.
            ' Once the row has joined the table, the next ItemAdded is dropped and vNewRow is
            ' cleared, so only one report per row is swallowed.
            If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso vNewRow IsNot Nothing AndAlso vNewRow.RowState <> DataRowState.Detached Then
                vNewRow = Nothing
            Else
                MyBase.OnListChanged(e)
            End If
            ' After any change, such as a commit, a delete or a reset, this reopens a pending row
            ' if the view is empty or its last row is committed. For example, after the pending
            ' row joins the table, Me(Count - 1).IsNew is False, so a fresh pending row is added.
            If vOpen AndAlso Not vAdding AndAlso (Count = 0 OrElse Not Me(Count - 1).IsNew) Then AddNew()
        End Sub
    End Class
    ''' <summary>
    ''' A list cell that shows the list's text for the stored value, takes the value of the text
    ''' picked, and opens its list on the current entry, as .NET's does.
    ''' </summary>
    Private Class ListCell
        Inherits DataGridViewComboBoxCell
        ''' <summary>
        ''' Scans the cell's DataSource for the first item whose vFrom property equals the key as a
        ''' string, and returns that item's vTo property. Because comparison is by string, the
        ''' integer 5 matches "5". A Nothing or DBNull key converts to "" and never matches, so the
        ''' result is Nothing.
        ''' </summary>
        Private Function Find(ByVal vFrom As String, ByVal vTo As String, ByVal vKey As Object) As Object
            Dim vProps = ListBindingHelper.GetListItemProperties(DataSource)
            For Each vItem In CType(ListBindingHelper.GetList(DataSource), IList)
                If Convert.ToString(vKey) <> "" AndAlso Convert.ToString(vProps(vFrom).GetValue(vItem)) = Convert.ToString(vKey) Then Return vProps(vTo).GetValue(vItem)
            Next
            Return Nothing
        End Function
        Protected Overrides Function GetFormattedValue(ByVal value As Object, ByVal rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, ByVal valueTypeConverter As System.ComponentModel.TypeConverter, ByVal formattedValueTypeConverter As System.ComponentModel.TypeConverter, ByVal context As DataGridViewDataErrorContexts) As Object
            ' A value with no list entry is shown as itself rather than blank.
            Return MyBase.GetFormattedValue(If(Find(ValueMember, DisplayMember, value), value), rowIndex, cellStyle, valueTypeConverter, formattedValueTypeConverter, context)
        End Function
        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, ByVal formattedValueTypeConverter As System.ComponentModel.TypeConverter, ByVal valueTypeConverter As System.ComponentModel.TypeConverter) As Object
            ' Text that matches no entry, blank included, stores DBNull.Value.
            Return If(Find(DisplayMember, ValueMember, formattedValue), DBNull.Value)
        End Function
        Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)
            MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)
            ' FindStringExact returns -1 for text not in the list, which leaves no entry selected.
            CType(DataGridView.EditingControl, ComboBox).SelectedIndex = CType(DataGridView.EditingControl, ComboBox).FindStringExact(initialFormattedValue)
        End Sub
    End Class
    ''' <summary>
    ''' The form last passed to Set_Col. New_KeyDown closes this form, whichever hooked form raised
    ''' the key event.
    ''' </summary>
    Dim A_Newfrm As New Form
    Private Sub New_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' A form gets KeyDown for keys typed in its controls only when its KeyPreview is True;
        ' nothing here sets it.
        If e.KeyCode = Keys.Escape Then
            A_Newfrm.Close()
        End If
    End Sub
    ''' <summary>
    ''' Entry point that styles a form's direct children and hands group boxes to SET_GRP and tab
    ''' controls to SET_TAB. Controls inside panels or other containers are not visited. Each call
    ''' adds handlers again, so styling the same form twice runs each handler twice per event. Any
    ''' exception is shown in a message box and ends the walk, leaving the later children unstyled.
    ''' </summary>
    Public Function Set_Col(ByVal A1 As Form) As Object
        Try

            A_Newfrm = A1
            ' Stores the form in the shared field before hooking Escape, so New_KeyDown closes
            ' this form until Set_Col is called again.
            AddHandler A_Newfrm.KeyDown, AddressOf New_KeyDown

            A1.AutoScaleMode = Windows.Forms.AutoScaleMode.None
            A1.StartPosition = FormStartPosition.CenterScreen
            Dim Tab1 As New Control, Tab2 As New Control, Tab3 As New Control, Grp1 As New Control
            Dim ChildCTL As New Control, Grp2 As New Control
            Dim Tab_Cmb As New ComboBox
            Dim dt1 As New DateTimePicker, dg As New DataGrid, dgView As New DataGridView
            Dim Cmb As ComboBox, Lbl As New Label
            A1.BackColor = Color.AntiqueWhite
            For Each child As Control In A1.Controls
                If TypeOf child Is TextBox Then
                    Dim CTL1 As New TextBox
                    CTL1 = child
                    If Not CTL1.Multiline = True Then
                        AddHandler child.KeyPress, AddressOf txtDiscount_KeyPress
                    End If
                Else
                    AddHandler child.KeyPress, AddressOf txtDiscount_KeyPress
                End If

                ' The group box takes the group colours here, and SET_GRP then styles its
                ' children.
                If TypeOf child Is GroupBox Then
                    Grp1 = child
                    Grp1.Backcolor = Color.OldLace
                    Grp1.ForeColor = Color.Blue
                    SET_GRP(Grp1)
                End If
                If TypeOf child Is ListView Then
                    child.Font = New Font("ARIAL", 9, FontStyle.Regular)
                End If
                If TypeOf child Is MenuStrip Then
                    child.BackColor = Color.LightGreen
                    child.ForeColor = Color.White
                End If
                If TypeOf child Is Label Then
                    child.ForeColor = Color.Blue
                End If
                ' Unlike SET_GRP and SET_TAB, text boxes placed directly on the form get no
                ' KeyDown handler.
                If TypeOf child Is TextBox Then
                    child.Backcolor = Color.White
                    child.ForeColor = Color.Brown
                    AddHandler child.Enter, AddressOf Got_Color
                    AddHandler child.Leave, AddressOf Lost_Color
                    Set_Text(child)
                    child.Font = New Font("ARIAL", 9, FontStyle.Regular)
                End If
                If TypeOf child Is DataGrid Then
                    dg = child
                    dg.BackgroundColor = Color.White
                    dg.Font = New Font("ARIAL", 9, FontStyle.Regular)
                End If
                If TypeOf child Is DataGridView Then
                    dgView = child
                    dgView.BackgroundColor = Color.White
                    dgView.Font = New Font("ARIAL", 9, FontStyle.Regular)
                    dgView.ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Regular)
                    ' Called after the grid's fonts are set; it only acts under Mono.
                    Set_Grid(dgView)
                End If
                If TypeOf child Is DateTimePicker Then
                    dt1 = child
                    dt1.BackColor = Color.White
                    dt1.ForeColor = Color.Brown
                    dt1.CalendarForeColor = Color.Brown
                End If
                If TypeOf child Is ComboBox Then
                    child.Backcolor = Color.White
                    child.ForeColor = Color.Brown
                    Cmb = child
                    ' Widens the drop-down list to 300 pixels, independent of the box's width.
                    Cmb.DropDownWidth = 300
                    Cmb.Font = New Font("ARIAL", 9, FontStyle.Regular)
                    AddHandler child.KeyDown, AddressOf cmb1_KeyDown
                End If
                If TypeOf child Is ListBox Then
                    child.BackColor = Color.White
                    child.ForeColor = Color.Brown
                    child.Font = New Font("ARIAL", 9, FontStyle.Regular)
                End If
                If TypeOf child Is Button Then
                    child.BackColor = Color.AntiqueWhite
                    child.ForeColor = Color.Blue
                End If
                If TypeOf child Is TabControl Then
                    child.ForeColor = Color.OldLace
                    child.BackColor = Color.AntiqueWhite
                    ' The tab control's colours are set here, and SET_TAB then recolours its pages
                    ' and styles their children.
                    SET_TAB(child)
                End If
                If TypeOf child Is TabPage Then
                    child.BackColor = Color.OldLace
                    child.ForeColor = Color.AntiqueWhite
                End If

            Next
        Catch ex As Exception
            ' Shows only the message; the exception is not rethrown, so the caller continues with
            ' a partly styled form.
            MsgBox(ex.Message)
        End Try

    End Function
    Private Sub txtSheetName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' ControlChars.Cr is the carriage return that KeyPress reports for the Enter key.
        If e.keychar = ControlChars.Cr Then
            ' SendKeys.Send queues a Tab keystroke for the active window, so focus moves to the
            ' next control in tab order. The Enter keypress itself is not marked handled.
            SendKeys.Send("{tab}")
        End If
    End Sub

    ''' <summary>
    ''' Setting Get_Form or Lost_Form stores the form and its MdiParent, then calls Get_cmd or
    ''' Lost_cmd. The parent must convert to frmMain, otherwise the cast error is shown in a message
    ''' box. Neither property's getter returns a value.
    ''' </summary>
    Structure Set_cmdColor_Form
        Private form1 As Form
        Private mdiForm1 As frmMain
        Dim Get_Col_Name As String
        Dim Lost_Col_Name As String
        Dim Get_Tag_Name As String



#Region "Set Control colour"

        Public Property Get_Form() As Object
            Get

            End Get
            Set(ByVal value As Object)
                Try
                    form1 = value
                    ' A form with no MdiParent stores Nothing here without error.
                    mdiForm1 = form1.MdiParent
                    Get_cmd()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End Set
        End Property
        Public Property Lost_Form() As Object
            Get

            End Get
            Set(ByVal value As Object)
                Try
                    form1 = value
                    mdiForm1 = form1.MdiParent
                    Lost_cmd()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End Set
        End Property

        Private Sub Visible_False()
        End Sub
        Private Sub Get_cmd()
        End Sub
        Private Sub Lost_cmd()
        End Sub

    End Structure
#End Region
#End Region
End Class
