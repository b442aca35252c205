Partial Class Form3
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'This call is required by the Windows Form Designer.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.crystalReport11 = New CrystalReport1
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.SuspendLayout()
        '
        'crystalReport11
        '
        Me.crystalReport11.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.DefaultPaperOrientation
        Me.crystalReport11.PrintOptions.PaperSize = CrystalDecisions.Shared.PaperSize.DefaultPaperSize
        Me.crystalReport11.PrintOptions.PaperSource = CrystalDecisions.Shared.PaperSource.Upper
        Me.crystalReport11.PrintOptions.PrinterDuplex = CrystalDecisions.Shared.PrinterDuplex.Default
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.ReportSource = Me.crystalReport11
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(664, 448)
        Me.CrystalReportViewer1.TabIndex = 0
        '
        'Form3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(664, 446)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.CrystalReportViewer1})
        Me.Name = "Form3"
        Me.Text = "Inventarier per organisation"
        Me.ResumeLayout(False)

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
        If disposing AndAlso Not (crystalReport11 Is Nothing) Then
            crystalReport11.Dispose()
        End If
    End Sub

    ' Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region
    Friend WithEvents crystalReport11 As CrystalReport1
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
