''' <summary>
''' Shows a tax table in a read-only grid and lets the user set a new rate or a flat amount for the
''' tax picked in the combo box. DT_TaxTable is bound to the grid when the form loads, so it must be
''' filled before then. cmdUpdate writes the new figures into that table through clsRowFunctions. OK
''' and Cancel record the choice in OKCancle and close the form, so the caller reads OKCancle and
''' DT_TaxTable afterwards.
''' </summary>
Public Class frmChangeRateofTax
    ''' <summary>
    ''' Set True only by cmdOK, so Cancel or closing the window leaves it False.
    ''' </summary>
    Public OKCancle As Boolean = False
    Public DT_TaxTable As New DataTable
    Public DV_TaxTable As New DataView

    Private Sub Refresh_Form()

        Call Create_Stru()

    End Sub

    Private Sub Create_Stru()
        ' An upper bound of 3 gives four column slots, indexes 0 to 3.
        Dim GrbCol(3) As DataGridTextBoxColumn
        ''add columns to the datagrid
        GrbCol(0) = New DataGridTextBoxColumn
        With GrbCol(0)
            .HeaderText = "taxCode"
            .MappingName = "ntaxcode"
            ' A width of 1 keeps the tax code column bound but nearly invisible.
            .Width = 1
            .ReadOnly = True
        End With


        GrbCol(1) = New DataGridTextBoxColumn
        With GrbCol(1)
            .HeaderText = "Tax Name"
            .MappingName = "cTaxName"
            .Width = 360
            .ReadOnly = True
        End With


        GrbCol(2) = New DataGridTextBoxColumn
        With GrbCol(2)
            .HeaderText = "Tax"
            .MappingName = "fTaxRate"
            .Width = 80
            .ReadOnly = True
        End With

        GrbCol(3) = New DataGridTextBoxColumn
        With GrbCol(3)
            .HeaderText = "Amount"
            .MappingName = "fTaxAmt"
            .Width = 80
            .ReadOnly = True
        End With

        With GrdTaxTable
            .BackColor = Color.GhostWhite
            .BorderStyle = BorderStyle.None
            .Font = New Font("Arial Narrow", 10)
            .DataSource = DT_TaxTable
        End With


        Dim dgTableStyle As New DataGridTableStyle
        With dgTableStyle
            .AlternatingBackColor = Color.GhostWhite
            .BackColor = Color.GhostWhite
            .ForeColor = Color.MidnightBlue
            .GridLineColor = Color.RoyalBlue
            .HeaderBackColor = Color.MidnightBlue
            .HeaderFont = New Font("Arial Narrow", 10, FontStyle.Bold)
            .HeaderForeColor = Color.Lavender
            .SelectionBackColor = Color.Teal
            .SelectionForeColor = Color.PaleGreen

            ' The DataGrid applies this style only when its MappingName matches the bound table's
            ' name.
            .MappingName = DT_TaxTable.TableName
            .PreferredColumnWidth = 125
            .PreferredRowHeight = 13
        End With

        dgTableStyle.GridColumnStyles.AddRange(GrbCol)
        ' Turning off new, delete and edit on the view leaves cmdUpdate as the only way the user
        ' can change values.
        With DT_TaxTable.DefaultView
            .AllowNew = False
            .AllowDelete = False
            .AllowEdit = False
        End With
        ' Clearing first stops repeated calls from stacking duplicate styles.
        GrdTaxTable.TableStyles.Clear()
        GrdTaxTable.TableStyles.Add(dgTableStyle)
        GrdTaxTable.Text = "Tax Detail"
        GrdTaxTable.CaptionText = "Tax Detail"

    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        OKCancle = True
        Me.Close()
    End Sub

    Private Sub cmdCancle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancle.Click
        OKCancle = False
        Me.Close()
    End Sub

    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        Dim cls As clsRowFunctions
        Dim recno As Integer
        ' Val turns non-numeric text into 0, so blank or invalid entries in both boxes are
        ' rejected.
        If Val(txtAmount.Text) <= 0 And Val(txtRate.Text) <= 0 Then
            MsgBox("Please specify the Rate or amount, Zero is not valid")
            txtRate.Focus()
            Exit Sub
        End If

        ' Rate takes priority: rate 5 with amount 100 stores rate 5 and amount 0, while rate 0
        ' with amount 100 stores amount 100 and rate 0.
        If Val(txtRate.Text) > 0 Then
            txtAmount.Text = 0
        Else
            txtRate.Text = 0
        End If

        cls = New clsRowFunctions
        cls.DT_table = DT_TaxTable
        ' Finds the row whose ntaxcode equals the combo's selected value; -1 means no match, and
        ' nothing is changed.
        recno = cls.Get_Recno("ntaxcode", cmbTax.SelectedValue)
        If recno > -1 Then
            cls.Update_row(recno, "fTaxRate", Val(txtRate.Text), "fTaxAmt", Val(txtAmount.Text))
            DT_TaxTable = cls.DT_table
        End If
    End Sub

    Private Sub frmChangeRateofTax_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cls As clsColor
        cls = New clsColor
        ' Applies the clsColor colour settings to the form before the grid is built.
        cls.Set_Col(Me)
        cls = Nothing

        Refresh_Form()
    End Sub
End Class
