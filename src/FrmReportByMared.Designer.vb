<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmReportByMared
    Inherits FrmZatyat

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Shadows Sub InitializeComponent()
        Me.lb = New System.Windows.Forms.Label()
        Me.cmb = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lb
        '
        Me.lb.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lb.AutoSize = True
        Me.lb.Location = New System.Drawing.Point(700, 39)
        Me.lb.Name = "lb"
        Me.lb.Size = New System.Drawing.Size(80, 19)
        Me.lb.TabIndex = 110
        Me.lb.Text = "اسم المورد"
        '
        'cmb
        '
        Me.cmb.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb.FormattingEnabled = True
        Me.cmb.Location = New System.Drawing.Point(450, 35)
        Me.cmb.Name = "cmb"
        Me.cmb.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmb.Size = New System.Drawing.Size(243, 23)
        Me.cmb.TabIndex = 111
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(310, 34)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(132, 25)
        Me.Button2.TabIndex = 112
        Me.Button2.Text = "استعلام"
        '
        'FrmReportByMared
        '
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.cmb)
        Me.Controls.Add(Me.lb)
        Me.Name = "FrmReportByMared"
        Me.Text = "السائقين بحسب المورد"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lb As Label
    Friend WithEvents cmb As ComboBox
    Friend WithEvents Button2 As Button
End Class
