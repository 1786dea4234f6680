<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmMoardin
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
        Me.lblast = New System.Windows.Forms.Label()
        Me.lbname = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbcity = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.lbmob2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbmob1 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.lbnotes = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.txname = New System.Windows.Forms.TextBox()
        Me.txlast = New System.Windows.Forms.TextBox()
        Me.txcity = New System.Windows.Forms.TextBox()
        Me.txmob1 = New System.Windows.Forms.TextBox()
        Me.txmob2 = New System.Windows.Forms.TextBox()
        Me.pnn = New System.Windows.Forms.Panel()
        Me.txnotes = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.pnn.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.label1)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1000, 26)
        Me.Panel1.TabIndex = 7
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.SteelBlue
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(31, 3)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(21, 19)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "v"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'label1
        '
        Me.label1.Dock = System.Windows.Forms.DockStyle.Right
        Me.label1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.label1.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.label1.Location = New System.Drawing.Point(686, 0)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(314, 26)
        Me.label1.TabIndex = 6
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
        Me.Button3.Location = New System.Drawing.Point(4, 3)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(21, 19)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "X"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'lst
        '
        Me.lst.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.lst.FormattingEnabled = True
        Me.lst.ItemHeight = 19
        Me.lst.Location = New System.Drawing.Point(751, 37)
        Me.lst.Name = "lst"
        Me.lst.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lst.Size = New System.Drawing.Size(237, 498)
        Me.lst.TabIndex = 0
        '
        'lblast
        '
        Me.lblast.BackColor = System.Drawing.Color.White
        Me.lblast.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lblast.ForeColor = System.Drawing.Color.Black
        Me.lblast.Location = New System.Drawing.Point(168, 66)
        Me.lblast.Name = "lblast"
        Me.lblast.Size = New System.Drawing.Size(360, 23)
        Me.lblast.TabIndex = 9
        Me.lblast.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbname
        '
        Me.lbname.BackColor = System.Drawing.Color.White
        Me.lbname.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbname.ForeColor = System.Drawing.Color.Black
        Me.lbname.Location = New System.Drawing.Point(168, 37)
        Me.lbname.Name = "lbname"
        Me.lbname.Size = New System.Drawing.Size(360, 23)
        Me.lbname.TabIndex = 10
        Me.lbname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Silver
        Me.Label4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(529, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(155, 23)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "الكنية"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Silver
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(529, 37)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(155, 23)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "الاسم"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Silver
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(529, 95)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(155, 23)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "المحافظة"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbcity
        '
        Me.lbcity.BackColor = System.Drawing.Color.White
        Me.lbcity.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbcity.ForeColor = System.Drawing.Color.Black
        Me.lbcity.Location = New System.Drawing.Point(168, 95)
        Me.lbcity.Name = "lbcity"
        Me.lbcity.Size = New System.Drawing.Size(360, 23)
        Me.lbcity.TabIndex = 17
        Me.lbcity.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.SteelBlue
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(85, 66)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(77, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "تعديل"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Red
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(85, 212)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 24)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "حذف"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.SteelBlue
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(85, 95)
        Me.Button6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(77, 23)
        Me.Button6.TabIndex = 3
        Me.Button6.Text = "تعديل"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.SteelBlue
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(446, 212)
        Me.Button7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(77, 24)
        Me.Button7.TabIndex = 7
        Me.Button7.Text = "جديد"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Silver
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(529, 212)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(156, 24)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "اضف مورد جديد"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.SteelBlue
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(85, 153)
        Me.Button10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(77, 23)
        Me.Button10.TabIndex = 5
        Me.Button10.Text = "تعديل"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.SteelBlue
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(85, 124)
        Me.Button11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(77, 23)
        Me.Button11.TabIndex = 4
        Me.Button11.Text = "تعديل"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'lbmob2
        '
        Me.lbmob2.BackColor = System.Drawing.Color.White
        Me.lbmob2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbmob2.ForeColor = System.Drawing.Color.Black
        Me.lbmob2.Location = New System.Drawing.Point(168, 153)
        Me.lbmob2.Name = "lbmob2"
        Me.lbmob2.Size = New System.Drawing.Size(360, 23)
        Me.lbmob2.TabIndex = 28
        Me.lbmob2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Silver
        Me.Label11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(529, 153)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(155, 23)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "رقم التواصل"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Silver
        Me.Label12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(529, 124)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(155, 23)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "رقم الموبايل"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbmob1
        '
        Me.lbmob1.BackColor = System.Drawing.Color.White
        Me.lbmob1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbmob1.ForeColor = System.Drawing.Color.Black
        Me.lbmob1.Location = New System.Drawing.Point(168, 124)
        Me.lbmob1.Name = "lbmob1"
        Me.lbmob1.Size = New System.Drawing.Size(360, 23)
        Me.lbmob1.TabIndex = 25
        Me.lbmob1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.SteelBlue
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(85, 36)
        Me.Button12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(77, 23)
        Me.Button12.TabIndex = 1
        Me.Button12.Text = "تعديل"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Silver
        Me.Label15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(168, 211)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(154, 24)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "حذف المورد الحالي"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.SteelBlue
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(85, 182)
        Me.Button13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(77, 23)
        Me.Button13.TabIndex = 6
        Me.Button13.Text = "تعديل"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'lbnotes
        '
        Me.lbnotes.BackColor = System.Drawing.Color.White
        Me.lbnotes.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbnotes.ForeColor = System.Drawing.Color.Black
        Me.lbnotes.Location = New System.Drawing.Point(168, 182)
        Me.lbnotes.Name = "lbnotes"
        Me.lbnotes.Size = New System.Drawing.Size(360, 23)
        Me.lbnotes.TabIndex = 34
        Me.lbnotes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Silver
        Me.Label17.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(529, 182)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(155, 23)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "ملاحظات"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.SteelBlue
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(155, 197)
        Me.Button8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(77, 26)
        Me.Button8.TabIndex = 6
        Me.Button8.Text = "حفظ"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.SteelBlue
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(55, 197)
        Me.Button9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(77, 26)
        Me.Button9.TabIndex = 7
        Me.Button9.Text = "الغاء"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'txname
        '
        Me.txname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txname.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txname.Location = New System.Drawing.Point(51, 6)
        Me.txname.Name = "txname"
        Me.txname.Size = New System.Drawing.Size(359, 27)
        Me.txname.TabIndex = 0
        '
        'txlast
        '
        Me.txlast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txlast.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txlast.Location = New System.Drawing.Point(51, 36)
        Me.txlast.Name = "txlast"
        Me.txlast.Size = New System.Drawing.Size(359, 27)
        Me.txlast.TabIndex = 1
        '
        'txcity
        '
        Me.txcity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txcity.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txcity.Location = New System.Drawing.Point(51, 68)
        Me.txcity.Name = "txcity"
        Me.txcity.Size = New System.Drawing.Size(359, 27)
        Me.txcity.TabIndex = 2
        '
        'txmob1
        '
        Me.txmob1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txmob1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txmob1.Location = New System.Drawing.Point(51, 99)
        Me.txmob1.Name = "txmob1"
        Me.txmob1.Size = New System.Drawing.Size(359, 27)
        Me.txmob1.TabIndex = 3
        '
        'txmob2
        '
        Me.txmob2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txmob2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txmob2.Location = New System.Drawing.Point(51, 129)
        Me.txmob2.Name = "txmob2"
        Me.txmob2.Size = New System.Drawing.Size(359, 27)
        Me.txmob2.TabIndex = 4
        '
        'pnn
        '
        Me.pnn.Controls.Add(Me.txnotes)
        Me.pnn.Controls.Add(Me.Label3)
        Me.pnn.Controls.Add(Me.txmob2)
        Me.pnn.Controls.Add(Me.Label8)
        Me.pnn.Controls.Add(Me.txmob1)
        Me.pnn.Controls.Add(Me.Label9)
        Me.pnn.Controls.Add(Me.txcity)
        Me.pnn.Controls.Add(Me.Label13)
        Me.pnn.Controls.Add(Me.txlast)
        Me.pnn.Controls.Add(Me.txname)
        Me.pnn.Controls.Add(Me.Label18)
        Me.pnn.Controls.Add(Me.Label19)
        Me.pnn.Controls.Add(Me.Button9)
        Me.pnn.Controls.Add(Me.Button8)
        Me.pnn.Location = New System.Drawing.Point(117, 273)
        Me.pnn.Name = "pnn"
        Me.pnn.Size = New System.Drawing.Size(602, 256)
        Me.pnn.TabIndex = 24
        Me.pnn.Visible = False
        '
        'txnotes
        '
        Me.txnotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txnotes.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txnotes.Location = New System.Drawing.Point(52, 160)
        Me.txnotes.Name = "txnotes"
        Me.txnotes.Size = New System.Drawing.Size(359, 27)
        Me.txnotes.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Silver
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(412, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(155, 27)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "ملاحظات"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Silver
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(412, 129)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(155, 27)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "رقم التواصل"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Silver
        Me.Label9.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(412, 99)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(155, 27)
        Me.Label9.TabIndex = 41
        Me.Label9.Text = "رقم الموبايل"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Silver
        Me.Label13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(412, 68)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(155, 27)
        Me.Label13.TabIndex = 39
        Me.Label13.Text = "المحافظة"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Silver
        Me.Label18.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(412, 6)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(155, 27)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "الاسم"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Silver
        Me.Label19.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(412, 36)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(155, 27)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "الكنية"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmMoardin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSlateGray
        Me.ClientSize = New System.Drawing.Size(1000, 550)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.lbnotes)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.lbmob2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lbmob1)
        Me.Controls.Add(Me.pnn)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.lbcity)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbname)
        Me.Controls.Add(Me.lblast)
        Me.Controls.Add(Me.lst)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmMoardin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "إدارة الموردين"
        Me.Panel1.ResumeLayout(False)
        Me.pnn.ResumeLayout(False)
        Me.pnn.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button3 As Button
    Friend WithEvents label1 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents lst As ListBox
    Friend WithEvents lblast As Label
    Friend WithEvents lbname As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents lbcity As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents lbmob2 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents lbmob1 As Label
    Friend WithEvents Button12 As Button
    Friend WithEvents Label15 As Label
    Friend WithEvents Button13 As Button
    Friend WithEvents lbnotes As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Button8 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents txname As TextBox
    Friend WithEvents txlast As TextBox
    Friend WithEvents txcity As TextBox
    Friend WithEvents txmob1 As TextBox
    Friend WithEvents txmob2 As TextBox
    Friend WithEvents pnn As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents txnotes As TextBox
End Class
