<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PdfCGuiPanel
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PdfCGuiPanel))
        Me.picOuter = New System.Windows.Forms.Panel
        Me.picHeading = New System.Windows.Forms.Panel
        Me.lblExplanation = New System.Windows.Forms.Label
        Me.lnLight = New System.Windows.Forms.Label
        Me.lnDark = New System.Windows.Forms.Label
        Me.lblHeading = New System.Windows.Forms.Label
        Me.picInner = New System.Windows.Forms.Panel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.picOuter.SuspendLayout()
        Me.picHeading.SuspendLayout()
        Me.SuspendLayout()
        '
        'picOuter
        '
        Me.picOuter.BackColor = System.Drawing.Color.Transparent
        Me.picOuter.Controls.Add(Me.picHeading)
        Me.picOuter.Controls.Add(Me.picInner)
        Me.picOuter.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.picOuter, "picOuter")
        Me.picOuter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picOuter.Name = "picOuter"
        Me.picOuter.TabStop = True
        '
        'picHeading
        '
        Me.picHeading.BackColor = System.Drawing.Color.Transparent
        Me.picHeading.Controls.Add(Me.lblExplanation)
        Me.picHeading.Controls.Add(Me.lnLight)
        Me.picHeading.Controls.Add(Me.lnDark)
        Me.picHeading.Controls.Add(Me.lblHeading)
        Me.picHeading.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.picHeading, "picHeading")
        Me.picHeading.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picHeading.Name = "picHeading"
        Me.picHeading.TabStop = True
        '
        'lblExplanation
        '
        Me.lblExplanation.BackColor = System.Drawing.Color.Transparent
        Me.lblExplanation.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.lblExplanation, "lblExplanation")
        Me.lblExplanation.ForeColor = System.Drawing.Color.Black
        Me.lblExplanation.Name = "lblExplanation"
        '
        'lnLight
        '
        Me.lnLight.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Me.lnLight, "lnLight")
        Me.lnLight.Name = "lnLight"
        '
        'lnDark
        '
        Me.lnDark.BackColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.lnDark, "lnDark")
        Me.lnDark.Name = "lnDark"
        '
        'lblHeading
        '
        Me.lblHeading.BackColor = System.Drawing.Color.Transparent
        Me.lblHeading.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.lblHeading, "lblHeading")
        Me.lblHeading.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.lblHeading.Name = "lblHeading"
        '
        'picInner
        '
        Me.picInner.BackColor = System.Drawing.SystemColors.Control
        Me.picInner.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picInner.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.picInner, "picInner")
        Me.picInner.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picInner.Name = "picInner"
        Me.picInner.TabStop = True
        '
        'PdfCGuiPanel
        '
        resources.ApplyResources(Me, "$this")
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.BackgroundImage = Global.PdfCGuiPanel.My.Resources.Resources.mainpanel_bkgd_tall
        Me.ControlBox = False
        Me.Controls.Add(Me.picOuter)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PdfCGuiPanel"
        Me.ShowInTaskbar = False
        Me.picOuter.ResumeLayout(False)
        Me.picHeading.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents picOuter As System.Windows.Forms.Panel
    Public WithEvents picHeading As System.Windows.Forms.Panel
    Public WithEvents lblExplanation As System.Windows.Forms.Label
    Public WithEvents lnLight As System.Windows.Forms.Label
    Public WithEvents lnDark As System.Windows.Forms.Label
    Public WithEvents lblHeading As System.Windows.Forms.Label
    Public WithEvents picInner As System.Windows.Forms.Panel
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
