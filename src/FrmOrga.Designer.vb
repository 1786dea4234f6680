<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmOrga
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()

        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.label1 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.lst = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbname = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbnotes = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.pnn = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txname = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txnotes = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.pnn.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.TabIndex = 7
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.label1)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(700, 26)
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.SteelBlue
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.TabIndex = 7
        Me.Button1.Location = New System.Drawing.Point(31, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(21, 19)
        Me.Button1.Text = "v"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'label1
        '
        Me.label1.Dock = System.Windows.Forms.DockStyle.Right
        Me.label1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.label1.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.label1.TabIndex = 6
        Me.label1.Location = New System.Drawing.Point(386, 0)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(314, 26)
        Me.label1.Text = "Label1"
        Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.SteelBlue
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.TabIndex = 5
        Me.Button3.Location = New System.Drawing.Point(4, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(21, 19)
        Me.Button3.Text = "X"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'lst
        '
        Me.lst.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lst.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.lst.FormattingEnabled = True
        Me.lst.ItemHeight = 19
        Me.lst.Location = New System.Drawing.Point(451, 37)
        Me.lst.Name = "lst"
        Me.lst.Size = New System.Drawing.Size(237, 400)
        Me.lst.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(380, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 19)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "الاسم"
        '
        'lbname
        '
        Me.lbname.BackColor = System.Drawing.Color.White
        Me.lbname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbname.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbname.Location = New System.Drawing.Point(130, 40)
        Me.lbname.Name = "lbname"
        Me.lbname.Size = New System.Drawing.Size(240, 26)
        Me.lbname.TabIndex = 6
        Me.lbname.Text = ""
        '
        'Button12
        '
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Location = New System.Drawing.Point(20, 40)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(100, 26)
        Me.Button12.TabIndex = 7
        Me.Button12.Text = "تعديل"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(380, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 19)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "ملاحظات"
        '
        'lbnotes
        '
        Me.lbnotes.BackColor = System.Drawing.Color.White
        Me.lbnotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbnotes.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbnotes.Location = New System.Drawing.Point(130, 75)
        Me.lbnotes.Name = "lbnotes"
        Me.lbnotes.Size = New System.Drawing.Size(240, 26)
        Me.lbnotes.TabIndex = 9
        Me.lbnotes.Text = ""
        '
        'Button13
        '
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Location = New System.Drawing.Point(20, 75)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(100, 26)
        Me.Button13.TabIndex = 10
        Me.Button13.Text = "تعديل"
        '
        'Button7
        '
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(330, 120)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(100, 26)
        Me.Button7.TabIndex = 11
        Me.Button7.Text = "جديد"
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(220, 120)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 26)
        Me.Button4.TabIndex = 12
        Me.Button4.Text = "حذف"
        '
        'pnn
        '
        Me.pnn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnn.Visible = False
        Me.pnn.Controls.Add(Me.Label5)
        Me.pnn.Controls.Add(Me.txname)
        Me.pnn.Controls.Add(Me.Label6)
        Me.pnn.Controls.Add(Me.txnotes)
        Me.pnn.Controls.Add(Me.Button8)
        Me.pnn.Controls.Add(Me.Button9)
        Me.pnn.Location = New System.Drawing.Point(20, 170)
        Me.pnn.Name = "pnn"
        Me.pnn.Size = New System.Drawing.Size(420, 160)
        Me.pnn.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(330, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 19)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "الاسم"
        '
        'txname
        '
        Me.txname.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txname.Location = New System.Drawing.Point(20, 12)
        Me.txname.Name = "txname"
        Me.txname.Size = New System.Drawing.Size(300, 22)
        Me.txname.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(330, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 19)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "ملاحظات"
        '
        'txnotes
        '
        Me.txnotes.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txnotes.Location = New System.Drawing.Point(20, 47)
        Me.txnotes.Name = "txnotes"
        Me.txnotes.Size = New System.Drawing.Size(300, 22)
        Me.txnotes.TabIndex = 17
        '
        'Button8
        '
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Location = New System.Drawing.Point(20, 100)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(100, 26)
        Me.Button8.TabIndex = 18
        Me.Button8.Text = "حفظ"
        '
        'Button9
        '
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Location = New System.Drawing.Point(130, 100)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(100, 26)
        Me.Button9.TabIndex = 19
        Me.Button9.Text = "إلغاء"
        '
        'FrmOrga
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 450)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnn)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.lbnotes)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.lbname)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lst)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmOrga"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "الجهات المستلمة"
        Me.Panel1.ResumeLayout(False)
        Me.pnn.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button1 As Button
    Friend WithEvents label1 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents lst As ListBox
    Friend WithEvents Label2 As Label
    Friend WithEvents lbname As Label
    Friend WithEvents Button12 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents lbnotes As Label
    Friend WithEvents Button13 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents pnn As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents txname As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents txnotes As TextBox
    Friend WithEvents Button8 As Button
    Friend WithEvents Button9 As Button
End Class
