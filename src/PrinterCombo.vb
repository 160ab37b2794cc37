' Loads the names of the installed printers into the printer combo box when the control loads.
' Picking a printer then fills the pages combo box with the paper size names that printer reports.
Imports System.Drawing.Printing
Imports System.Windows.Forms

Public Class PrinterCombo

    Private Sub PrinterCombo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        For Each sp As String In PrinterSettings.InstalledPrinters

            cmbPrinter.Items.Add(sp)

        Next

    End Sub

    Private Sub cmbPrinter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPrinter.SelectedIndexChanged

        ' SelectedIndexChanged can fire with no selection (index -1), so paper sizes are read only
        ' when a real printer is chosen.
        If cmbPrinter.Items.Count > 0 AndAlso cmbPrinter.SelectedIndex >= 0 Then

            Dim oPd As New PrintDocument()

            ' Setting PrinterName makes PaperSizes report the chosen printer's sizes, and the list
            ' is cleared first so sizes from the previous printer don't pile up.
            oPd.PrinterSettings.PrinterName = cmbPrinter.Text

            cmbPages.Items.Clear()

            For iSeq As Integer = 0 To oPd.PrinterSettings.PaperSizes.Count - 1

                cmbPages.Items.Add(oPd.PrinterSettings.PaperSizes(iSeq).PaperName.ToString)

            Next

        End If

    End Sub

    Private Sub cmbPages_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPages.SelectedIndexChanged

    End Sub
End Class
