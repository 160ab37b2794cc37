' Stand-in for the Crystal Reports viewer (CrystalDecisions.Windows.Forms.CrystalReportViewer),
' which can't be had. It shows the report's plain text (see Engine.vb) in a read-only text box.
' A Panel, as under Mono a plain Control does not lay the docked box out again once it is shown.
' Only the members the program calls.
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits Panel

        Private ReadOnly txtReport As New TextBox With {.Multiline = True, .ReadOnly = True, .WordWrap = False,
            .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill, .Font = New System.Drawing.Font(System.Drawing.FontFamily.GenericMonospace, 9)}
        Private vReportSource As Object

        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean = True
        Public Property SelectionFormula As String = ""
        Public Property ViewTimeSelectionFormula As String = ""

        Public Sub New()
            Controls.Add(txtReport)
        End Sub

        Public Shadows Property BorderStyle As BorderStyle
            Get
                Return txtReport.BorderStyle
            End Get
            Set(ByVal value As BorderStyle)
                txtReport.BorderStyle = value
            End Set
        End Property

        ''' <summary>The report shown; setting it shows the report's text.</summary>
        Public Property ReportSource As Object
            Get
                Return vReportSource
            End Get
            Set(ByVal value As Object)
                vReportSource = value
                Dim doc As ReportDocument = TryCast(value, ReportDocument)
                txtReport.Text = If(doc Is Nothing, "", doc.Render().Replace(vbLf, vbCrLf).Replace(vbCr & vbCrLf, vbCrLf))
            End Set
        End Property
    End Class

End Namespace
